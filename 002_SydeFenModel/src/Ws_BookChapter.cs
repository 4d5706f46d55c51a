/*
 * Holds one row of eight values: three plain ints, three strings and two nullable values. Each
 * setter stores its argument unchanged in the private field of the same name.
 */
using System;
namespace SydeFen.Model
{
	/// <summary>
	/// 实体类Ws_BookChapter 。(属性说明自动提取数据库字段的描述信息)
	/// </summary>
	public class Ws_BookChapter
	{
		/// <summary>
		/// Leaves _id, _bookid and _ruleid at 0 and the strings and nullable fields at null until
		/// their setters run.
		/// </summary>
		public Ws_BookChapter()
		{}
		#region Model
		private int _id;
		private int _bookid;
		private string _booktitle;
		private string _chaptertitle;
		private DateTime? _chaptertime;
		private int _ruleid;
		private string _chapterurl;
		private int? _chapterframe;
		public int id
		{
			set{ _id=value;}
		}
		public int bookid
		{
			set{ _bookid=value;}
		}
		public string booktitle
		{
			set{ _booktitle=value;}
		}
		public string chaptertitle
		{
			set{ _chaptertitle=value;}
		}
		public DateTime? chaptertime
		{
			set{ _chaptertime=value;}
		}
		public int ruleid
		{
			set{ _ruleid=value;}
		}
		public string chapterurl
		{
			set{ _chapterurl=value;}
		}
		/// <summary>
		/// The property is spelled chapterFrame but writes the lowercase field _chapterframe.
		/// </summary>
		public int? chapterFrame
		{
			set{ _chapterframe=value;}
		}
		#endregion Model

	}
}
