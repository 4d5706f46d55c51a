/*
 * Carries one row of five values. Every setter writes its argument straight into its private field
 * without checks, so null strings and a null play are kept as given.
 */
namespace SydeFen.Model
{
	/// <summary>
	/// 实体类Ws_Application 。(属性说明自动提取数据库字段的描述信息)
	/// </summary>
	public class Ws_Application
	{
		public Ws_Application()
		{}
		#region Model
		private int _id;
		private string _title;
		private string _url;
		/// <summary>
		/// Nullable, so a play value that is never set stays null rather than 0.
		/// </summary>
		private int? _play;
		private string _titletext;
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
		public int? play
		{
			set{ _play=value;}
		}
		public string titletext
		{
			set{ _titletext=value;}
		}
		#endregion Model

	}
}
