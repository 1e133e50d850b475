using System.Collections.Generic;
using Bradaza.Common.EnumDef;

namespace Bradaza.Common
{
	/// <summary>
	/// The static information on a planet or point, keyed on its ID.
	/// </summary>
	public class CPlanetInfo : CBaseInfo
	{
		public Planet ID;
		public string Name;
		public string Symbol;
		/// <summary>
		/// Planets of the same group (other than 0) make no aspect with each other.
		/// </summary>
		public int GruppoAspetti;
		/// <summary>
		/// A point of the karmic chart.
		/// </summary>
		public bool Karmico;
		public System.Drawing.Color Colore;
		public bool DefaultVisible;

		/// <summary>
		/// Loads the information on all the planets.
		/// </summary>
		public static Dictionary<Planet, CPlanetInfo> LoadAll()
		{
			Dictionary<Planet, CPlanetInfo> functionReturnValue = new Dictionary<Planet, CPlanetInfo>();
			Absolute.Reader rdr = new Absolute.Reader();
			try
			{
				rdr.Open();
				rdr.OpenQuery("SELECT * FROM Planets ORDER BY IDPlanet");
				while(rdr.Read())
				{
					CPlanetInfo info = new CPlanetInfo();
					info.ID = (Planet) System.Convert.ToInt32(rdr.GetNumber("IDPlanet"));
					info.Name = System.Convert.ToString(rdr.GetString("Name"));
					info.Symbol = System.Convert.ToString(rdr.GetString("Symbol"));
					info.GruppoAspetti = System.Convert.ToInt32(rdr.GetNumber("GruppoAspetti"));
					info.Karmico = System.Convert.ToBoolean(rdr.GetNumber("Karmico"));
					info.Colore = Generali.RGB2ARGB(System.Convert.ToInt32(rdr.GetNumber("Colore")));
					info.DefaultVisible = System.Convert.ToBoolean(rdr.GetNumber("DefaultVisible"));
					info.intVisible = info.DefaultVisible;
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
