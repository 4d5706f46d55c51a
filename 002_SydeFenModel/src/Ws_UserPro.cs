/*
 * Holds one user row of twenty-two values: an int id, nine strings, eight nullable ints, two
 * nullable DateTimes and two nullable decimals. Each setter copies its argument into exactly one
 * private field, and no setter reads or changes any other. All fields are independent, so they can
 * be assigned in any order.
 */
using System;
namespace SydeFen.Model
{
	/// <summary>
	/// 实体类Ws_UserPro 。(属性说明自动提取数据库字段的描述信息)
	/// </summary>
	public class Ws_UserPro
	{
		/// <summary>
		/// Until assigned, _id is 0 and every other field is null.
		/// </summary>
		public Ws_UserPro()
		{}
		#region Model
		private int _id;
		private string _username;
		private string _busername;
		/// <summary>
		/// Each password-related field stores its string exactly as passed; this class does not
		/// transform the value.
		/// </summary>
		private string _userpass;
		private string _usermail;
		private string _usersum;
		private int? _uservip;
		private int? _groupid;
		private int? _systemid;
		private string _userpassts;
		private string _userpassas;
		private int? _userlogin;
		private DateTime? _userlogintime;
		private string _userloginlastip;
		/// <summary>
		/// _usermoney and _userrever use decimal?, so fractional values are kept exactly, unlike
		/// the int? counters around them.
		/// </summary>
		private decimal? _usermoney;
		private decimal? _userrever;
		private int? _userpost;
		/// <summary>
		/// _userregtime and _userlogintime are nullable, so a row with no date keeps null rather
		/// than DateTime.MinValue.
		/// </summary>
		private DateTime? _userregtime;
		private int? _userlock;
		private int? _uservoteday;
		private int? _uservotenum;
		private string _userimg;
		public int id
		{
			set{ _id=value;}
		}
		public string username
		{
			set{ _username=value;}
		}
		public string busername
		{
			set{ _busername=value;}
		}
		public string userpass
		{
			set{ _userpass=value;}
		}
		public string usermail
		{
			set{ _usermail=value;}
		}
		public string usersum
		{
			set{ _usersum=value;}
		}
		public int? uservip
		{
			set{ _uservip=value;}
		}
		public int? groupid
		{
			set{ _groupid=value;}
		}
		public int? systemid
		{
			set{ _systemid=value;}
		}
		public string userpassts
		{
			set{ _userpassts=value;}
		}
		public string userpassas
		{
			set{ _userpassas=value;}
		}
		public int? userlogin
		{
			set{ _userlogin=value;}
		}
		public DateTime? userlogintime
		{
			set{ _userlogintime=value;}
		}
		public string userloginlastip
		{
			set{ _userloginlastip=value;}
		}
		public decimal? usermoney
		{
			set{ _usermoney=value;}
		}
		public decimal? userrever
		{
			set{ _userrever=value;}
		}
		public int? userpost
		{
			set{ _userpost=value;}
		}
		public DateTime? userregtime
		{
			set{ _userregtime=value;}
		}
		public int? userlock
		{
			set{ _userlock=value;}
		}
		public int? uservoteday
		{
			set{ _uservoteday=value;}
		}
		public int? uservotenum
		{
			set{ _uservotenum=value;}
		}
		public string userimg
		{
			set{ _userimg=value;}
		}
		#endregion Model

	}
}
