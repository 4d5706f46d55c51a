/*
 * Holds one row of six values: an int id, three nullable ints and two strings. Each setter writes
 * only its own field.
 */
namespace SydeFen.Model
{
	/// <summary>
	/// 实体类Ws_RuleChapter 。(属性说明自动提取数据库字段的描述信息)
	/// </summary>
	public class Ws_RuleChapter
	{
		public Ws_RuleChapter()
		{}
		#region Model
		private int _id;
		/// <summary>
		/// _ruleid, _bookid and _chapterid are all nullable, so an unset one stays null; only _id
		/// starts at 0.
		/// </summary>
		private int? _ruleid;
		private int? _bookid;
		private int? _chapterid;
		private string _chaptertitle;
		private string _chapterurl;
		public int id
		{
			set{ _id=value;}
		}
		public int? ruleid
		{
			set{ _ruleid=value;}
		}
		public int? bookid
		{
			set{ _bookid=value;}
		}
		public int? chapterid
		{
			set{ _chapterid=value;}
		}
		public string chaptertitle
		{
			set{ _chaptertitle=value;}
		}
		public string chapterurl
		{
			set{ _chapterurl=value;}
		}
		#endregion Model

	}
}
