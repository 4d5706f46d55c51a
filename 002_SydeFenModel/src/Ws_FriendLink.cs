/*
 * Holds five values for one row. img is a nullable int while logo is a string, and each setter
 * stores its value in the private field unchanged.
 */
namespace SydeFen.Model
{
	/// <summary>
	/// 实体类Ws_FriendLink 。(属性说明自动提取数据库字段的描述信息)
	/// </summary>
	public class Ws_FriendLink
	{
		public Ws_FriendLink()
		{}
		#region Model
		private int _id;
		private string _title;
		private string _url;
		private string _logo;
		private int? _img;
		public int id
		{
			set{ _id=value;}
		}
		public string title
		{
			set{ _title=value;}
		}
		public string url
		{
			set{ _url=value;}
		}
		public string logo
		{
			set{ _logo=value;}
		}
		public int? img
		{
			set{ _img=value;}
		}
		#endregion Model

	}
}
