/*
 * Stores seven integer values for one row. _bid is a plain int and the other six are nullable, so
 * a count that is never set stays null rather than 0.
 */
namespace SydeFen.Model
{
	/// <summary>
	/// 实体类Ws_BookData 。(属性说明自动提取数据库字段的描述信息)
	/// </summary>
	public class Ws_BookData
	{
		public Ws_BookData()
		{}
		#region Model
		private int _bid;
		private int? _bhits;
		private int? _bmhits;
		private int? _bwhits;
		private int? _brecom;
		private int? _bmrecom;
		private int? _bwrecom;
		public int bid
		{
			set{ _bid=value;}
		}
		public int? bhits
		{
			set{ _bhits=value;}
		}
		/// <summary>
		/// 月点击数
		/// </summary>
		public int? bmhits
		{
			set{ _bmhits=value;}
		}
		/// <summary>
		/// 周点击数
		/// </summary>
		public int? bwhits
		{
			set{ _bwhits=value;}
		}
		/// <summary>
		/// brecom, bmrecom and bwrecom follow the same pattern as the three hit setters above, each
		/// writing only its own field.
		/// </summary>
		public int? brecom
		{
			set{ _brecom=value;}
		}
		public int? bmrecom
		{
			set{ _bmrecom=value;}
		}
		public int? bwrecom
		{
			set{ _bwrecom=value;}
		}
		#endregion Model

	}
}
