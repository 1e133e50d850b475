using System.ComponentModel;

namespace Bradaza.Common
{
	/// <summary>
	/// This stores the static information on Arguments.
	/// </summary>
	/// <remarks>
	/// Keyed on ID (pass to Values of the dictionary object).
	/// </remarks>
	public class CArgumentInfo : CBaseInfo
	{
		/// <summary>
		/// ID of the Argument (enum).
		/// </summary>
		public Bradaza.Common.EnumDef.ArgumentType ID;
		/// <summary>
		/// Name of the Argument.
		/// </summary>
		public string Name;
		/// <summary>
		/// A Description of the Argument in text.
		/// </summary>
		public string Description;
		/// <summary>
		/// Name of the Image for this Argument.
		/// </summary>
		public string ArgumentExt;
		/// <summary>
		/// Color assigned to this argument.
		/// </summary>
		public System.Drawing.Color Colore;
		/// <summary>
		/// Graphic Symbol for this argument.
		/// </summary>
		public string Symbol;

		/// <summary>
		/// Loads the Information about all the Argument Types.
		/// </summary>
		/// <returns>Dictionary: ID = Key / Value = structure CArgumentInfo.</returns>
		public static System.Collections.Generic.Dictionary<Bradaza.Common.EnumDef.ArgumentType, CArgumentInfo> LoadAll()
		{
			System.Collections.Generic.Dictionary<Bradaza.Common.EnumDef.ArgumentType, CArgumentInfo> functionReturnValue;
			Bradaza.Common.Absolute.Reader rdr = new Bradaza.Common.Absolute.Reader();
			functionReturnValue = new System.Collections.Generic.Dictionary<Bradaza.Common.EnumDef.ArgumentType, CArgumentInfo>();

			try
			{
				rdr.Open();
				rdr.OpenQuery(StringHelpers.FromBase64Unicode("UwBFAEwARQBDAFQAIAAqACAARgBSAE8ATQAgAEgAbwB1AHMAZQBzAA=="));

				while(rdr.Read())
				{
					CArgumentInfo InfoArg = new CArgumentInfo();

					InfoArg.ID = (Bradaza.Common.EnumDef.ArgumentType) Microsoft.VisualBasic.CompilerServices.
						Conversions.ToInteger(rdr.GetNumber(StringHelpers.FromBase64Unicode("SQBEAEgAbwB1AHMAZQA=")));
					InfoArg.Name = Microsoft.VisualBasic.CompilerServices.Conversions.
						ToString(rdr.GetString(StringHelpers.FromBase64Unicode("TgBhAG0AZQA=")));
					InfoArg.ArgumentExt = Microsoft.VisualBasic.CompilerServices.Conversions.
						ToString(rdr.GetString(StringHelpers.FromBase64Unicode("QQByAGcAdQBtAGUAbgB0AEUAeAB0AA==")));
					InfoArg.Description = Microsoft.VisualBasic.CompilerServices.Conversions.
						ToString(rdr.GetString(StringHelpers.FromBase64Unicode("RABlAHMAYwByAGkAcAB0AGkAbwBuAA==")));
					InfoArg.Colore = System.Drawing.Color.FromArgb(Microsoft.
						VisualBasic.CompilerServices.Conversions.ToInteger(rdr.GetNumber(StringHelpers.FromBase64Unicode("QwBvAGwAbwByAGUA"))));
					InfoArg.intVisible = Microsoft.VisualBasic.CompilerServices.Conversions.
						ToBoolean(rdr.GetNumber(StringHelpers.FromBase64Unicode("VgBpAHMAaQBiAGwAZQA=")));

					functionReturnValue.Add(InfoArg.ID, InfoArg);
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
