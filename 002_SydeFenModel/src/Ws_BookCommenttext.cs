/*
 * Holds one row of nine values. Each setter stores its argument in its private field, and no value
 * is checked or changed on the way.
 */
using System;
namespace SydeFen.Model
{
	/// <summary>
	/// 实体类Ws_BookCommenttext 。(属性说明自动提取数据库字段的描述信息)
	/// </summary>
	public class Ws_BookCommenttext
	{
		public Ws_BookCommenttext()
		{}
		#region Model
		private int _id;
		/// <summary>
		/// A plain int, so _commentid stays 0 until commentid is assigned.
		/// </summary>
		private int _commentid;
		private int? _uid;
		private string _username;
		private string _bookcomment;
		private string _bookcommenttext;
		private DateTime? _bookcommenttime;
		private int? _examine;
		/// <summary>
		/// _total is non-nullable and starts at 0, whereas _examine can hold null.
		/// </summary>
		private int _total;
		public int id
		{
			set{ _id=value;}
		}
		public int commentid
		{
			set{ _commentid=value;}
		}
		public int? uid
		{
			set{ _uid=value;}
		}
		public string username
		{
			set{ _username=value;}
		}
		public string bookcomment
		{
			set{ _bookcomment=value;}
		}
		public string bookcommenttext
		{
			set{ _bookcommenttext=value;}
		}
		public DateTime? bookcommenttime
		{
			set{ _bookcommenttime=value;}
		}
		public int? Examine
		{
			set{ _examine=value;}
		}
		public int Total
		{
			set{ _total=value;}
		}
		#endregion Model

	}
}
