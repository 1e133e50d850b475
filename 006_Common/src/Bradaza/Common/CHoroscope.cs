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
			throw new System.NotImplementedException();
		}

		/// <summary>
		/// The daily chart of a person for the given day.
		/// </summary>
		public CHoroscope(CEnvironment env, CPerson person, CDatiOroscopo giorno) : this(env)
		{
			throw new System.NotImplementedException();
		}

		/// <summary>
		/// The two-person chart.
		/// </summary>
		public CHoroscope(CEnvironment env, CPerson person, CPerson person2) : this(env)
		{
			throw new System.NotImplementedException();
		}

		/// <summary>
		/// Makes this the karmic chart of the person.
		/// </summary>
		public void OroscopoKarmico(CPerson person)
		{
			throw new System.NotImplementedException();
		}

		/// <summary>
		/// Places every planet of Env.PlanetsInfo for the moment and place of data into planets.
		/// </summary>
		public void CalcOroscopo(CDatiOroscopo data, Dictionary<Planet, CPlanetData> planets, Dictionary<int, CHouseData> houses, bool calcHouses)
		{
			throw new System.NotImplementedException();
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
		public CSessagesimale(double gradi)
		{
			throw new System.NotImplementedException();
		}

		public string GradiString
		{
			get { throw new System.NotImplementedException(); }
		}
	}

	/// <summary>
	/// Where a planet is drawn on the wheel.
	/// </summary>
	public class CPlanetChart
	{
		public System.Drawing.PointF Trans;
		public CPlanetData PlanetData;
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
	}
}
