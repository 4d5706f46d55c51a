/*
 * Holds one row of ten values: an int, six strings, a nullable DateTime, a nullable int and a
 * bool. Each setter writes only its matching private field.
 */
using System;
namespace SydeFen.Model
{
	/// <summary>
	/// 实体类Ws_News 。(属性说明自动提取数据库字段的描述信息)
	/// </summary>
	public class Ws_News
	{
		/// <summary>
		/// Until assigned, _id is 0, _newsonoff is false, and every other field is null.
		/// </summary>
		public Ws_News()
		{}
		#region Model
		private int _id;
		private string _nclass;
		private string _newstitle;
		private string _newsimg;
		private string _newstext;
		private DateTime? _newstime;
		private string _newswriter;
		private string _newsfrom;
		private int? _newshits;
		/// <summary>
		/// A non-nullable bool, so it cannot represent an unset state, unlike the nullable
		/// _newshits and _newstime.
		/// </summary>
		private bool _newsonoff;
		public int id
		{
			set{ _id=value;}
		}
		public string nclass
		{
			set{ _nclass=value;}
		}
		public string newstitle
		{
			set{ _newstitle=value;}
		}
		public string newsimg
		{
			set{ _newsimg=value;}
		}
		public string newstext
		{
			set{ _newstext=value;}
		}
		public DateTime? newstime
		{
			set{ _newstime=value;}
		}
		public string newswriter
		{
			set{ _newswriter=value;}
		}
		public string newsfrom
		{
			set{ _newsfrom=value;}
		}
		public int? newshits
		{
			set{ _newshits=value;}
		}
		public bool newsonoff
		{
			set{ _newsonoff=value;}
		}
		#endregion Model

	}
}
