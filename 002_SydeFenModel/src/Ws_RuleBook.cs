/*
 * Holds one row of eight values. Each setter stores its argument unchanged in one private field.
 */
namespace SydeFen.Model
{
	/// <summary>
	/// 实体类Ws_RuleBook 。(属性说明自动提取数据库字段的描述信息)
	/// </summary>
	public class Ws_RuleBook
	{
		public Ws_RuleBook()
		{}
		#region Model
		private int _id;
		/// <summary>
		/// _bookid and _ruleid are nullable here, whereas Ws_BookChapter keeps bookid and ruleid as
		/// plain ints.
		/// </summary>
		private int? _bookid;
		private string _booktitle;
		private int? _ruleid;
		private string _ruletitle;
		/// <summary>
		/// _bookgetid is a string kept apart from the nullable int _bookid; setting one never
		/// affects the other.
		/// </summary>
		private string _bookgetid;
		private string _bookurl;
		private string _volumeurl;
		public int id
		{
			set{ _id=value;}
		}
		public int? bookid
		{
			set{ _bookid=value;}
		}
		public string booktitle
		{
			set{ _booktitle=value;}
		}
		public int? ruleid
		{
			set{ _ruleid=value;}
		}
		public string ruletitle
		{
			set{ _ruletitle=value;}
		}
		public string bookgetid
		{
			set{ _bookgetid=value;}
		}
		public string bookurl
		{
			set{ _bookurl=value;}
		}
		public string volumeurl
		{
			set{ _volumeurl=value;}
		}
		#endregion Model

	}
}
