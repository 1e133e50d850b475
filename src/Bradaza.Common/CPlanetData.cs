namespace Bradaza.Common
{
	/// <summary>
	/// A planet placed in a chart.
	/// </summary>
	public class CPlanetData : CBaseData
	{
		public CPlanetInfo Planet;
		/// <summary>
		/// Ecliptic longitude, 0 to 360 from the start of Aries.
		/// </summary>
		public double Position;
		/// <summary>
		/// The house the planet stands in.
		/// </summary>
		public CHouseData InHouse;
	}

	/// <summary>
	/// A house of a chart.
	/// </summary>
	public class CHouseData : CBaseData
	{
		public CHouseInfo House;
		/// <summary>
		/// The sum of the power of the aspects of the planets in the house.
		/// </summary>
		public double Power;
		/// <summary>
		/// Ecliptic longitude of the cusp, 0 to 360.
		/// </summary>
		public double Cuspide;
	}
}
