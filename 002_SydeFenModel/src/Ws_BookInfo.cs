/*
 * Holds one row of ten values: an int id, five strings, three nullable ints and a nullable
 * DateTime. Each setter writes only its own private field.
 */
using System;
namespace SydeFen.Model
{
	/// <summary>
	/// 实体类Ws_BookInfo 。(属性说明自动提取数据库字段的描述信息)
	/// </summary>
	public class Ws_BookInfo
	{
		/// <summary>
		/// Leaves _id at 0 and every other field null until assigned.
		/// </summary>
		public Ws_BookInfo()
		{}
		#region Model
		private int _id;
		private string _booktitle;
		private string _bookauthor;
		private string _booksum;
		private string _bookimg;
		private int? _bookstate;
		private int? _booksq;
		private string _bookupdatetitle;
		/// <summary>
		/// _bookupdateid, _bookupdatetitle and _bookupdatetime are separate fields. Setting one
		/// leaves the other two unchanged, so the three can hold values from different assignments.
		/// </summary>
		private int? _bookupdateid;
		private DateTime? _bookupdatetime;
		public int id
		{
			set{ _id=value;}
		}
		public string booktitle
		{
			set{ _booktitle=value;}
		}
		public string bookauthor
		{
			set{ _bookauthor=value;}
		}
		public string booksum
		{
			set{ _booksum=value;}
		}
		public string bookimg
		{
			set{ _bookimg=value;}
		}
		public int? bookstate
		{
			set{ _bookstate=value;}
		}
		public int? booksq
		{
			set{ _booksq=value;}
		}
		public string bookupdatetitle
		{
			set{ _bookupdatetitle=value;}
		}
		public int? bookupdateid
		{
			set{ _bookupdateid=value;}
		}
		public DateTime? bookupdatetime
		{
			set{ _bookupdatetime=value;}
		}
		#endregion Model

	}
}
