/*
 * Holds one row of eleven values: an int id, five nullable ints, two bools and two strings. Each
 * setter stores its argument in one private field.
 */
namespace SydeFen.Model
{
	/// <summary>
	/// 实体类Ws_UserGroup 。(属性说明自动提取数据库字段的描述信息)
	/// </summary>
	public class Ws_UserGroup
	{
		/// <summary>
		/// Until assigned, _id is 0, both bools are false, and every other field is null.
		/// </summary>
		public Ws_UserGroup()
		{}
		#region Model
		private int _id;
		private int? _grouptype;
		/// <summary>
		/// _groupsystem and _groupreadonly are non-nullable bools, so neither can be null, while
		/// every numeric field except _id can be.
		/// </summary>
		private bool _groupsystem;
		private bool _groupreadonly;
		private string _grouptitle;
		private string _groupimg;
		/// <summary>
		/// _groupmoney is an int?, whereas Ws_UserPro keeps _usermoney as decimal?.
		/// </summary>
		private int? _groupmoney;
		private int? _groupnumads;
		private int? _groupnumsave;
		private int? _groupnumcom;
		private int? _groupnumuser;
		public int id
		{
			set{ _id=value;}
		}
		public int? grouptype
		{
			set{ _grouptype=value;}
		}
		public bool groupsystem
		{
			set{ _groupsystem=value;}
		}
		public bool groupreadonly
		{
			set{ _groupreadonly=value;}
		}
		public string grouptitle
		{
			set{ _grouptitle=value;}
		}
		public string groupimg
		{
			set{ _groupimg=value;}
		}
		public int? groupmoney
		{
			set{ _groupmoney=value;}
		}
		public int? groupnumads
		{
			set{ _groupnumads=value;}
		}
		public int? groupnumsave
		{
			set{ _groupnumsave=value;}
		}
		public int? groupnumcom
		{
			set{ _groupnumcom=value;}
		}
		public int? groupnumuser
		{
			set{ _groupnumuser=value;}
		}
		#endregion Model

	}
}
