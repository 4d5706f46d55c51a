/*
 * Holds one row of five values. Each setter stores its argument unchanged; the capitalised
 * Logintime setter still writes the lowercase _logintime.
 */
using System;

namespace SydeFen.Model
{
	/// <summary>
	///实体类Ws_LoginLog 。(属性说明自动提取数据库字段的描述信息)
	/// </summary>
	public class Ws_LoginLog
	{
		public Ws_LoginLog()
		{}
		#region Model
		private int _id;
		private string _username;
		private string _ip;
		private DateTime? _logintime;
		/// <summary>
		/// Nullable, so an ispass value that is never set stays null instead of 0.
		/// </summary>
		private int? _ispass;
		public int id
		{
			set{ _id=value;}
		}
		public string username
		{
			set{ _username=value;}
		}
		public string ip
		{
			set{ _ip=value;}
		}
		public DateTime? Logintime
		{
			set{ _logintime=value;}
		}
		public int? ispass
		{
			set{ _ispass=value;}
		}
		#endregion Model

	}
}
