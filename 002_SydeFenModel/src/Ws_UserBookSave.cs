/*
 * Same shape as Ws_UserBookRecom: an int id plus nullable userid and bookid, each written
 * unchanged into its private field.
 */
namespace SydeFen.Model
{
	/// <summary>
	/// 实体类Ws_UserBookSave 。(属性说明自动提取数据库字段的描述信息)
	/// </summary>
	public class Ws_UserBookSave
	{
		public Ws_UserBookSave()
		{}
		#region Model
		private int _id;
		private int? _userid;
		private int? _bookid;
		public int id
		{
			set{ _id=value;}
		}
		public int? userid
		{
			set{ _userid=value;}
		}
		public int? bookid
		{
			set{ _bookid=value;}
		}
		#endregion Model

	}
}
