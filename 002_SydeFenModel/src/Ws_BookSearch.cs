/*
 * Keeps one row made of an int id, a string searchkey and a nullable DateTime keytime, each stored
 * by its setter without validation.
 */
using System;
namespace SydeFen.Model
{
	/// <summary>
	/// 实体类Ws_BookSearch 。(属性说明自动提取数据库字段的描述信息)
	/// </summary>
	public class Ws_BookSearch
	{
		public Ws_BookSearch()
		{}
		#region Model
		private int _id;
		private string _searchkey;
		private DateTime? _keytime;
		public int id
		{
			set{ _id=value;}
		}
		public string searchkey
		{
			set{ _searchkey=value;}
		}
		public DateTime? keytime
		{
			set{ _keytime=value;}
		}
		#endregion Model

	}
}
