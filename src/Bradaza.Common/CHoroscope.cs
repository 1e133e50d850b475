using System.Collections.Generic;
using Bradaza.Common.EnumDef;

namespace Bradaza.Common
{
	/// <summary>
	/// How a chart is drawn. Sinastia, Relazione and Cinastriaco are one value: the two-person
	/// chart, read under those names by different controls. Composito is the two-person chart
	/// drawn with both house sets.
	/// </summary>
	public enum TipoOroscopo
	{
		Natale,
		TransitoNatale,
		Sinastia,
		Relazione = Sinastia,
		Cinastriaco = Sinastia,
		Composito
	}

	/// <summary>
	/// A chart: the planets, houses and aspects of one person, or of two.
	/// </summary>
	public class CHoroscope
	{
		public CEnvironment Env;
		public TipoOroscopo Mode;
		public CPerson Persona;
		public CPerson Persona2;
		public Dictionary<Planet, CPlanetData> Planets;
		public Dictionary<Planet, CPlanetData> Planets2;
		public Dictionary<int, CHouseData> Houses;
		public Dictionary<int, CHouseData> Houses2;
		/// <summary>
		/// The aspects found, 1-based.
		/// </summary>
		public Dictionary<int, CAspectData> Aspects;

		public CHoroscope(CEnvironment env)
		{
			Env = env;
		}

		/// <summary>
		/// The natal chart of a person.
		/// </summary>
		public CHoroscope(CEnvironment env, CPerson person) : this(env)
		{
			Natale(person, false);
		}

		/// <summary>
		/// The daily chart of a person for the given day.
		/// </summary>
		public CHoroscope(CEnvironment env, CPerson person, CDatiOroscopo giorno) : this(env)
		{
			Mode = TipoOroscopo.TransitoNatale;
			Persona = person;
			Houses = new Dictionary<int, CHouseData>();
			CalcOroscopo(person.Nascita, new Dictionary<Planet, CPlanetData>(), Houses, true);
			Planets = new Dictionary<Planet, CPlanetData>();
			CalcOroscopo(giorno, Planets, Houses, false);
			Aspects = CAspectData.LoadAll(ref Planets, ref Env, Tolleranza.Giornaliera, ref Houses);
		}

		/// <summary>
		/// The two-person chart.
		/// </summary>
		public CHoroscope(CEnvironment env, CPerson person, CPerson person2) : this(env)
		{
			Mode = TipoOroscopo.Sinastia;
			Persona = person;
			Persona2 = person2;
			Planets = new Dictionary<Planet, CPlanetData>();
			Houses = new Dictionary<int, CHouseData>();
			CalcOroscopo(person.Nascita, Planets, Houses, true);
			Planets2 = new Dictionary<Planet, CPlanetData>();
			Houses2 = new Dictionary<int, CHouseData>();
			CalcOroscopo(person2.Nascita, Planets2, Houses2, true);
			Aspects = CAspectData.LoadAll(ref Planets, ref Planets2, ref Env, Tolleranza.Born, ref Houses);
		}

		/// <summary>
		/// Makes this the karmic chart of the person.
		/// </summary>
		public void OroscopoKarmico(CPerson person)
		{
			Natale(person, true);
		}

		private void Natale(CPerson person, bool karmico)
		{
			Mode = TipoOroscopo.Natale;
			Persona = person;
			Planets = new Dictionary<Planet, CPlanetData>();
			Houses = new Dictionary<int, CHouseData>();
			CalcOroscopo(person.Nascita, Planets, Houses, true);
			Aspects = CAspectData.LoadAll(ref Planets, ref Env, Tolleranza.Born, ref Houses, karmico);
		}

		/// <summary>
		/// Places every planet of Env.PlanetsInfo for the moment and place of data into planets.
		/// </summary>
		public void CalcOroscopo(CDatiOroscopo data, Dictionary<Planet, CPlanetData> planets, Dictionary<int, CHouseData> houses, bool calcHouses)
		{
			double d = CAstronomia.Giorni(data.CalcDate.Date + data.CalcTime.TimeOfDay) - data.TimeZone / 24d;
			double asc, mc;
			CAstronomia.Angoli(d, data.Latitude, data.Longitude, out asc, out mc);
			if(calcHouses)
			{
				// Porphyry houses: each quadrant between the angles (ascendant, IC, descendant, MC)
				// is divided into three equal arcs of longitude.
				double[] angoli = { asc, mc + 180d, asc + 180d, mc };
				for(int i = 1; i <= 12; i++)
				{
					if(!houses.ContainsKey(i))
					{
						CHouseData casa = new CHouseData();
						casa.House = Env.HousesInfo[i];
						houses.Add(i, casa);
					}
					double inizio = angoli[(i - 1) / 3];
					double arco = CAstronomia.Norm(angoli[((i - 1) / 3 + 1) % 4] - inizio);
					houses[i].Cuspide = CAstronomia.Norm(inizio + arco * ((i - 1) % 3) / 3d);
				}
			}
			foreach(CPlanetInfo info in Env.PlanetsInfo.Values)
			{
				CPlanetData pianeta = new CPlanetData();
				pianeta.Planet = info;
				switch(info.ID)
				{
					case Planet.PuntoDellaFortuna:
						pianeta.Position = CAstronomia.Norm(asc + CAstronomia.Longitudine(Planet.Luna, d) - CAstronomia.Longitudine(Planet.Sole, d));
						break;
					case Planet.NodoNord:
						pianeta.Position = CAstronomia.NodoLunare(d);
						break;
					case Planet.NodoSud:
						pianeta.Position = CAstronomia.Norm(CAstronomia.NodoLunare(d) + 180d);
						break;
					case Planet.Lilith:
						pianeta.Position = CAstronomia.Apogeo(d);
						break;
					default:
						pianeta.Position = CAstronomia.Longitudine(info.ID, d);
						break;
				}
				if(houses != null)
				{
					foreach(CHouseData casa in houses.Values)
					{
						double fine = houses[casa.House.ID % 12 + 1].Cuspide;
						if(CAstronomia.Norm(pianeta.Position - casa.Cuspide) < CAstronomia.Norm(fine - casa.Cuspide))
						{
							pianeta.InHouse = casa;
						}
					}
				}
				planets.Add(info.ID, pianeta);
			}
		}
	}

	/// <summary>
	/// A person and the data of his or her birth.
	/// </summary>
	public class CPerson
	{
		public string NomeCompleto;
		public CDatiOroscopo Nascita;

		public CPerson(string nomeCompleto, CDatiOroscopo nascita)
		{
			NomeCompleto = nomeCompleto;
			Nascita = nascita;
		}
	}

	/// <summary>
	/// The moment and place of a chart.
	/// </summary>
	public class CDatiOroscopo
	{
		/// <summary>The day (its time part is not read).</summary>
		public System.DateTime CalcDate;
		/// <summary>The local time of day (its date part is not read).</summary>
		public System.DateTime CalcTime;
		/// <summary>Degrees, north positive.</summary>
		public double Latitude;
		/// <summary>Degrees, east positive.</summary>
		public double Longitude;
		/// <summary>Hours ahead of Greenwich (Rome in winter: 1).</summary>
		public double TimeZone;
	}

	/// <summary>
	/// An angle as degrees and minutes.
	/// </summary>
	public class CSessagesimale
	{
		private int Minuti;

		public CSessagesimale(double gradi)
		{
			Minuti = (int) System.Math.Floor(gradi * 60d + 1E-9d);
		}

		/// <summary>
		/// Degrees and minutes, as 12°34'.
		/// </summary>
		public string GradiString
		{
			get { return (Minuti / 60).ToString() + "°" + (Minuti % 60).ToString("00") + "'"; }
		}
	}

	/// <summary>
	/// Where a planet is drawn on the wheel.
	/// </summary>
	public class CPlanetChart
	{
		public System.Drawing.PointF Trans;
		public CPlanetData PlanetData;
		/// <summary>
		/// Where the symbol is drawn; Trans is where the aspect lines end.
		/// </summary>
		public System.Drawing.PointF SymbolPoint;
	}

	/// <summary>
	/// A sign drawn on the wheel.
	/// </summary>
	public class CSignChart
	{
		public CSignInfo Sign;
	}

	/// <summary>
	/// A house drawn on the wheel.
	/// </summary>
	public class CHouseChart
	{
		public CHouseData HouseData;
		/// <summary>
		/// Where the house number is drawn.
		/// </summary>
		public System.Drawing.PointF SymbolPoint;
	}
}
