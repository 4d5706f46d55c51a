/*
 * Holds one row of four values: an int, two strings and a nullable DateTime. Each setter only
 * stores its argument in the matching private field.
 */
using System;
namespace SydeFen.Model
{
	/// <summary>
	/// 实体类Ws_Announce 。(属性说明自动提取数据库字段的描述信息)
	/// </summary>
	public class Ws_Announce
	{
		public Ws_Announce()
		{}
		#region Model
		private int _id;
		private string _username;
		private string _texttype;
		private DateTime? _times;
		public int id
		{
			set{ _id=value;}
		}
		public string username
		{
			set{ _username=value;}
		}
		public string texttype
		{
			set{ _texttype=value;}
		}
		public DateTime? times
		{
			set{ _times=value;}
		}
		#endregion Model

	}
}
