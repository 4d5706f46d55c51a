/*
 * Holds one row of twenty-one values: an int id, a nullable int rulelevel, a bool isqw and
 * eighteen strings. Every setter copies its argument into exactly one private field and does
 * nothing else. No field depends on another, so the values can be assigned in any order.
 */
namespace SydeFen.Model
{
	/// <summary>
	/// 实体类Ws_Rule 。(属性说明自动提取数据库字段的描述信息)
	/// </summary>
	public class Ws_Rule
	{
		/// <summary>
		/// Until assigned, _id is 0, _isqw is false, and _rulelevel and all eighteen strings are
		/// null.
		/// </summary>
		public Ws_Rule()
		{}
		#region Model
		private int _id;
		private string _ruletitle;
		private int? _rulelevel;
		private string _rulecharset;
		/// <summary>
		/// Plain bool, so isqw is false until it is set.
		/// </summary>
		private bool _isqw;
		private string _hosturl;
		/// <summary>
		/// _bookid is a string here, unlike the int bookid fields of the other entities, so it
		/// holds text exactly as given.
		/// </summary>
		private string _bookid;
		private string _listurl;
		private string _bookurl;
		private string _errtxt;
		private string _booktitle;
		private string _bookwriter;
		/// <summary>
		/// _bookstate is a string here, whereas Ws_BookInfo stores bookstate as int?.
		/// </summary>
		private string _bookstate;
		private string _booksum;
		private string _bookimg;
		private string _volumeurl;
		private string _booksumreplace;
		private string _chaptername;
		private string _chapterurl;
		private string _chapterrealurl;
		private string _volumetitle;
		public int id
		{
			set{ _id=value;}
		}
		public string ruletitle
		{
			set{ _ruletitle=value;}
		}
		public int? rulelevel
		{
			set{ _rulelevel=value;}
		}
		public string rulecharset
		{
			set{ _rulecharset=value;}
		}
		public bool isqw
		{
			set{ _isqw=value;}
		}
		public string hosturl
		{
			set{ _hosturl=value;}
		}
		public string bookid
		{
			set{ _bookid=value;}
		}
		public string listurl
		{
			set{ _listurl=value;}
		}
		public string bookurl
		{
			set{ _bookurl=value;}
		}
		public string errtxt
		{
			set{ _errtxt=value;}
		}
		public string booktitle
		{
			set{ _booktitle=value;}
		}
		public string bookwriter
		{
			set{ _bookwriter=value;}
		}
		public string bookstate
		{
			set{ _bookstate=value;}
		}
		public string booksum
		{
			set{ _booksum=value;}
		}
		public string bookimg
		{
			set{ _bookimg=value;}
		}
		/// <summary>
		/// The property is spelled volumeUrl but writes the lowercase field _volumeurl.
		/// </summary>
		public string volumeUrl
		{
			set{ _volumeurl=value;}
		}
		public string booksumreplace
		{
			set{ _booksumreplace=value;}
		}
		public string chaptername
		{
			set{ _chaptername=value;}
		}
		public string chapterurl
		{
			set{ _chapterurl=value;}
		}
		public string chapterrealurl
		{
			set{ _chapterrealurl=value;}
		}
		public string volumetitle
		{
			set{ _volumetitle=value;}
		}
		#endregion Model

	}
}
