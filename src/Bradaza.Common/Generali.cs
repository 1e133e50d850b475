namespace Bradaza.Common
{
	/// <summary>
	/// General helpers.
	/// </summary>
	public static class Generali
	{
		/// <summary>
		/// The angular distance between two longitudes, from 0 to 180 degrees.
		/// </summary>
		public static double DiffAng(double a, double b)
		{
			double d = System.Math.Abs(a - b) % 360d;
			return d > 180d ? 360d - d : d;
		}

		/// <summary>
		/// Turns a colour stored as RGB (red in the low byte, as VB's RGB gives it) into an opaque Color.
		/// </summary>
		public static System.Drawing.Color RGB2ARGB(int rgb)
		{
			return System.Drawing.Color.FromArgb(255, rgb & 0xFF, (rgb >> 8) & 0xFF, (rgb >> 16) & 0xFF);
		}
	}
}
