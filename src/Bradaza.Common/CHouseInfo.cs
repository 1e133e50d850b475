using System.Collections.Generic;
using Bradaza.Common.EnumDef;

namespace Bradaza.Common
{
	/// <summary>
	/// The static information on a house, keyed on its number (1 to 12).
	/// </summary>
	public class CHouseInfo : CBaseInfo
	{
		public int ID;
		public string Symbol;
		/// <summary>
		/// The argument the house stands for.
		/// </summary>
		public CArgumentInfo Argument;

		/// <summary>
		/// Loads the twelve houses, each with its argument.
		/// </summary>
		public static Dictionary<int, CHouseInfo> LoadAll(Dictionary<ArgumentType, CArgumentInfo> arguments)
		{
			Dictionary<int, CHouseInfo> functionReturnValue = new Dictionary<int, CHouseInfo>();
			Absolute.Reader rdr = new Absolute.Reader();
			try
			{
				rdr.Open();
				rdr.OpenQuery("SELECT * FROM Houses ORDER BY IDHouse");
				while(rdr.Read())
				{
					CHouseInfo info = new CHouseInfo();
					info.ID = System.Convert.ToInt32(rdr.GetNumber("IDHouse"));
					info.Symbol = System.Convert.ToString(rdr.GetString("Symbol"));
					info.Argument = arguments[(ArgumentType) info.ID];
					info.intVisible = true;
					functionReturnValue.Add(info.ID, info);
				}
			}
			finally
			{
				rdr.Close();
			}
			return functionReturnValue;
		}
	}
}
