/*
 * Holds one row of nine values. _id and _ruleid are plain ints, _ruletitle is a string, and the
 * other six are nullable ints. Each setter writes its value unchanged.
 */
namespace SydeFen.Model
{
	/// <summary>
	/// 实体类Ws_RuleClass 。(属性说明自动提取数据库字段的描述信息)
	/// </summary>
	public class Ws_RuleClass
	{
		public Ws_RuleClass()
		{}
		#region Model
		private int _id;
		/// <summary>
		/// A plain int, so _ruleid is 0 until set, although every other integer field except _id
		/// can be null.
		/// </summary>
		private int _ruleid;
		private string _ruletitle;
		private int? _isyc;
		private int? _isred;
		private int? _rulelevel;
		private int? _frame;
		private int? _urlping;
		private int? _error;
		public int id
		{
			set{ _id=value;}
		}
		public int ruleid
		{
			set{ _ruleid=value;}
		}
		public string ruletitle
		{
			set{ _ruletitle=value;}
		}
		public int? isyc
		{
			set{ _isyc=value;}
		}
		public int? isred
		{
			set{ _isred=value;}
		}
		public int? rulelevel
		{
			set{ _rulelevel=value;}
		}
		/// <summary>
		/// 采集框架
		/// </summary>
		public int? frame
		{
			set{ _frame=value;}
		}
		/// <summary>
		/// 测试URL是否可用,0=检测所有,1=检测目录有一个不可用则停止
		/// </summary>
		public int? UrlPing
		{
			set{ _urlping=value;}
		}
		/// <summary>
		/// The capitalised Error setter writes the lowercase _error field.
		/// </summary>
		public int? Error
		{
			set{ _error=value;}
		}
		#endregion Model

	}
}
