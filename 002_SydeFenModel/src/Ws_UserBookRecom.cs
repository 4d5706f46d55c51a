/*
 * Pairs a nullable userid with a nullable bookid under an int id. Each setter stores its value
 * unchanged, so either id may be null.
 */
namespace SydeFen.Model
{
	/// <summary>
	/// 实体类Ws_UserBookRecom 。(属性说明自动提取数据库字段的描述信息)
	/// </summary>
	public class Ws_UserBookRecom
	{
		public Ws_UserBookRecom()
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
