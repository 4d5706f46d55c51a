/*
 * Holds one row of thirteen values. Each public setter copies its argument into one private field,
 * and no setter touches any other field. Nullable ints and dates let each of those values stay
 * null.
 */
using System;
namespace SydeFen.Model
{
	/// <summary>
	/// 实体类Ws_BookComment 。(属性说明自动提取数据库字段的描述信息)
	/// </summary>
	public class Ws_BookComment
	{
		/// <summary>
		/// With nothing set, _id and _bid are 0, while the strings and every nullable field are
		/// null.
		/// </summary>
		public Ws_BookComment()
		{}
		#region Model
		private int _id;
		private int? _uid;
		private string _username;
		/// <summary>
		/// Unlike the nullable _uid, this is a plain int, so it holds 0 rather than null until bid
		/// is set.
		/// </summary>
		private int _bid;
		private string _bookcomment;
		private DateTime? _bookcommenttime;
		private int? _appearance;
		private int? _essence;
		private string _booktitle;
		private int? _reply;
		private int? _click;
		private DateTime? _replyendtime;
		private string _replyby;
		public int id
		{
			set{ _id=value;}
		}
		public int? uid
		{
			set{ _uid=value;}
		}
		public string username
		{
			set{ _username=value;}
		}
		public int bid
		{
			set{ _bid=value;}
		}
		public string bookcomment
		{
			set{ _bookcomment=value;}
		}
		public DateTime? bookcommenttime
		{
			set{ _bookcommenttime=value;}
		}
		/// <summary>
		/// Appearance, Essence, Reply, Click, ReplyEndTime and Replyby use capitalised names but
		/// still store into lowercase fields such as _appearance.
		/// </summary>
		public int? Appearance
		{
			set{ _appearance=value;}
		}
		public int? Essence
		{
			set{ _essence=value;}
		}
		public string booktitle
		{
			set{ _booktitle=value;}
		}
		public int? Reply
		{
			set{ _reply=value;}
		}
		public int? Click
		{
			set{ _click=value;}
		}
		public DateTime? ReplyEndTime
		{
			set{ _replyendtime=value;}
		}
		public string Replyby
		{
			set{ _replyby=value;}
		}
		#endregion Model

	}
}
