/*
 * Reads every row of the Signs table, in IDSign order, into a dictionary keyed on sign ID, each
 * entry with its name, symbol, colour, and visibility on.
 */
using System.Collections.Generic;
using Bradaza.Common.EnumDef;

namespace Bradaza.Common
{
	/// <summary>
	/// The static information on a sign, keyed on its ID.
	/// </summary>
	public class CSignInfo : CBaseInfo
	{
		public Signs ID;
		public string Name;
		public string Symbol;
		public System.Drawing.Color Colore;

		/// <summary>
		/// Loads the information on the twelve signs.
		/// </summary>
		public static Dictionary<Signs, CSignInfo> LoadAll(CEnvironment env)
		{
			Dictionary<Signs, CSignInfo> functionReturnValue = new Dictionary<Signs, CSignInfo>();
			Absolute.Reader rdr = new Absolute.Reader();
			try
			{
				rdr.Open();
				rdr.OpenQuery("SELECT * FROM Signs ORDER BY IDSign");
				while(rdr.Read())
				{
					CSignInfo info = new CSignInfo();
					info.ID = (Signs) System.Convert.ToInt32(rdr.GetNumber("IDSign"));
					info.Name = System.Convert.ToString(rdr.GetString("Name"));
					info.Symbol = System.Convert.ToString(rdr.GetString("Symbol"));
					// The stored colour has red in the low byte, and RGB2ARGB turns it into an
					// opaque Color.
					info.Colore = Generali.RGB2ARGB(System.Convert.ToInt32(rdr.GetNumber("Colore")));
					// The field is set directly, so no OnVisibleChanged is raised while loading.
					info.intVisible = true;
					// A duplicate IDSign makes Add throw, which ends the load.
					functionReturnValue.Add(info.ID, info);
				}
			}
			finally
			{
				// Sits in finally so it runs even when a read or conversion throws.
				rdr.Close();
			}
			return functionReturnValue;
		}
	}
}
