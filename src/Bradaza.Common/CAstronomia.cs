using System;
using Bradaza.Common.EnumDef;

namespace Bradaza.Common
{
	/// <summary>
	/// Low-precision positions (about a minute of arc for the Sun, a few for the Moon and planets):
	/// mean Keplerian orbital elements of date with the main perturbation terms of the Moon, Jupiter,
	/// Saturn and Uranus, and a periodic series for Pluto. Times are days from 1999 Dec 31 0h UT.
	/// </summary>
	internal static class CAstronomia
	{
		private const double Rad = Math.PI / 180d;

		/// <summary>
		/// Days from 1999 Dec 31 0h UT (JD 2451543.5) to the universal time ut.
		/// </summary>
		public static double Giorni(DateTime ut)
		{
			return (ut - new DateTime(1999, 12, 31)).TotalDays;
		}

		public static double Norm(double gradi)
		{
			gradi %= 360d;
			return gradi < 0d ? gradi + 360d : gradi;
		}

		private static double Sin(double gradi) { return Math.Sin(gradi * Rad); }
		private static double Cos(double gradi) { return Math.Cos(gradi * Rad); }
		private static double Atan2(double y, double x) { return Norm(Math.Atan2(y, x) / Rad); }

		/// <summary>
		/// Obliquity of the ecliptic.
		/// </summary>
		private static double Obliquita(double d)
		{
			return 23.4393d - 3.563E-7d * d;
		}

		/// <summary>
		/// Solves Kepler's equation; returns the true anomaly and the distance in units of a.
		/// </summary>
		private static void Keplero(double m, double e, out double v, out double r)
		{
			double ee = m + e / Rad * Sin(m) * (1d + e * Cos(m));
			for(int k = 0; k < 10; k++)
			{
				ee = ee - (ee - e / Rad * Sin(ee) - m) / (1d - e * Cos(ee));
			}
			double x = Cos(ee) - e;
			double y = Math.Sqrt(1d - e * e) * Sin(ee);
			v = Atan2(y, x);
			r = Math.Sqrt(x * x + y * y);
		}

		/// <summary>
		/// Orbital elements: node, inclination, argument of perihelion, semi-major axis,
		/// eccentricity, mean anomaly.
		/// </summary>
		private static double[] Elementi(Planet p, double d)
		{
			switch(p)
			{
				case Planet.Sole:
					return new double[] { 0d, 0d, 282.9404d + 4.70935E-5d * d, 1d, 0.016709d - 1.151E-9d * d, 356.0470d + 0.9856002585d * d };
				case Planet.Luna:
					return new double[] { 125.1228d - 0.0529538083d * d, 5.1454d, 318.0634d + 0.1643573223d * d, 60.2666d, 0.0549d, 115.3654d + 13.0649929509d * d };
				case Planet.Mercurio:
					return new double[] { 48.3313d + 3.24587E-5d * d, 7.0047d + 5.0E-8d * d, 29.1241d + 1.01444E-5d * d, 0.387098d, 0.205635d + 5.59E-10d * d, 168.6562d + 4.0923344368d * d };
				case Planet.Venere:
					return new double[] { 76.6799d + 2.4659E-5d * d, 3.3946d + 2.75E-8d * d, 54.891d + 1.38374E-5d * d, 0.72333d, 0.006773d - 1.302E-9d * d, 48.0052d + 1.6021302244d * d };
				case Planet.Marte:
					return new double[] { 49.5574d + 2.11081E-5d * d, 1.8497d - 1.78E-8d * d, 286.5016d + 2.92961E-5d * d, 1.523688d, 0.093405d + 2.516E-9d * d, 18.6021d + 0.5240207766d * d };
				case Planet.Giove:
					return new double[] { 100.4542d + 2.76854E-5d * d, 1.303d - 1.557E-7d * d, 273.8777d + 1.64505E-5d * d, 5.20256d, 0.048498d + 4.469E-9d * d, 19.895d + 0.0830853001d * d };
				case Planet.Saturno:
					return new double[] { 113.6634d + 2.3898E-5d * d, 2.4886d - 1.081E-7d * d, 339.3939d + 2.97661E-5d * d, 9.55475d, 0.055546d - 9.499E-9d * d, 316.967d + 0.0334442282d * d };
				case Planet.Urano:
					return new double[] { 74.0005d + 1.3978E-5d * d, 0.7733d + 1.9E-8d * d, 96.6612d + 3.0565E-5d * d, 19.18171d - 1.55E-8d * d, 0.047318d + 7.45E-9d * d, 142.5905d + 0.011725806d * d };
				default:
					return new double[] { 131.7806d + 3.0173E-5d * d, 1.77d - 2.55E-7d * d, 272.8461d - 6.027E-6d * d, 30.05826d + 3.313E-8d * d, 0.008606d + 2.15E-9d * d, 260.2471d + 0.005995147d * d };
			}
		}

		/// <summary>
		/// Heliocentric (geocentric for the Sun's orbit and the Moon) ecliptic longitude, latitude and distance.
		/// </summary>
		private static void Eliocentrica(Planet p, double d, out double lon, out double lat, out double r)
		{
			if(p == Planet.Plutone)
			{
				double s = 50.03d + 0.033459652d * d, pp = 238.95d + 0.003968789d * d;
				// The series is for the equinox of 2000: precession brings it to the date.
				lon = 238.9508d + 0.00400703d * d - 19.799d * Sin(pp) + 19.848d * Cos(pp) + 0.897d * Sin(2 * pp) - 4.956d * Cos(2 * pp)
					+ 0.61d * Sin(3 * pp) + 1.211d * Cos(3 * pp) - 0.341d * Sin(4 * pp) - 0.19d * Cos(4 * pp) + 0.128d * Sin(5 * pp)
					- 0.034d * Cos(5 * pp) - 0.038d * Sin(6 * pp) + 0.031d * Cos(6 * pp) + 0.02d * Sin(s - pp) - 0.01d * Cos(s - pp)
					+ 3.82394E-5d * (d - 1.5d);
				lat = -3.9082d - 5.453d * Sin(pp) - 14.975d * Cos(pp) + 3.527d * Sin(2 * pp) + 1.673d * Cos(2 * pp)
					- 1.051d * Sin(3 * pp) + 0.328d * Cos(3 * pp) + 0.179d * Sin(4 * pp) - 0.292d * Cos(4 * pp);
				r = 40.72d + 6.68d * Sin(pp) + 6.9d * Cos(pp) - 1.18d * Sin(2 * pp) - 0.03d * Cos(2 * pp)
					+ 0.15d * Sin(3 * pp) - 0.14d * Cos(3 * pp);
				return;
			}
			double[] el = Elementi(p, d);
			double v;
			Keplero(Norm(el[5]), el[4], out v, out r);
			r *= el[3];
			double u = v + el[2];
			lon = Atan2(Sin(u) * Cos(el[1]), Cos(u)) + el[0];
			lat = Math.Asin(Sin(u) * Sin(el[1])) / Rad;

			// Main perturbations in longitude.
			double mj = Elementi(Planet.Giove, d)[5], ms = Elementi(Planet.Saturno, d)[5], mu = Elementi(Planet.Urano, d)[5];
			switch(p)
			{
				case Planet.Luna:
					double[] sole = Elementi(Planet.Sole, d);
					double msole = sole[5], mm = el[5];
					double dd = mm + el[2] + el[0] - msole - sole[2], f = mm + el[2];
					lon += -1.274d * Sin(mm - 2 * dd) + 0.658d * Sin(2 * dd) - 0.186d * Sin(msole) - 0.059d * Sin(2 * mm - 2 * dd)
						- 0.057d * Sin(mm - 2 * dd + msole) + 0.053d * Sin(mm + 2 * dd) + 0.046d * Sin(2 * dd - msole)
						+ 0.041d * Sin(mm - msole) - 0.035d * Sin(dd) - 0.031d * Sin(mm + msole) - 0.015d * Sin(2 * f - 2 * dd)
						+ 0.011d * Sin(mm - 4 * dd);
					break;
				case Planet.Giove:
					lon += -0.332d * Sin(2 * mj - 5 * ms - 67.6d) - 0.056d * Sin(2 * mj - 2 * ms + 21d) + 0.042d * Sin(3 * mj - 5 * ms + 21d)
						- 0.036d * Sin(mj - 2 * ms) + 0.022d * Cos(mj - ms) + 0.023d * Sin(2 * mj - 3 * ms + 52d) - 0.016d * Sin(mj - 5 * ms - 69d);
					break;
				case Planet.Saturno:
					lon += 0.812d * Sin(2 * mj - 5 * ms - 67.6d) - 0.229d * Cos(2 * mj - 4 * ms - 2d) + 0.119d * Sin(mj - 2 * ms - 3d)
						+ 0.046d * Sin(2 * mj - 6 * ms - 69d) + 0.014d * Sin(mj - 3 * ms + 32d);
					break;
				case Planet.Urano:
					lon += 0.04d * Sin(ms - 2 * mu + 6d) + 0.035d * Sin(ms - 3 * mu + 33d) - 0.015d * Sin(mj - mu + 20d);
					break;
			}
		}

		/// <summary>
		/// Geocentric ecliptic longitude of date of Sole..Plutone.
		/// </summary>
		public static double Longitudine(Planet p, double d)
		{
			double lon, lat, r;
			if(p == Planet.Sole)
			{
				// The Earth's orbit seen the other way round.
				Eliocentrica(Planet.Sole, d, out lon, out lat, out r);
				return Norm(lon);
			}
			Eliocentrica(p, d, out lon, out lat, out r);
			if(p == Planet.Luna)
			{
				return Norm(lon);
			}
			double ls, bs, rs;
			Eliocentrica(Planet.Sole, d, out ls, out bs, out rs);
			double x = r * Cos(lat) * Cos(lon) + rs * Cos(ls);
			double y = r * Cos(lat) * Sin(lon) + rs * Sin(ls);
			return Atan2(y, x);
		}

		/// <summary>
		/// Mean ascending node of the Moon.
		/// </summary>
		public static double NodoLunare(double d)
		{
			return Norm(Elementi(Planet.Luna, d)[0]);
		}

		/// <summary>
		/// Mean lunar apogee (Lilith): the mean perigee plus 180 degrees.
		/// </summary>
		public static double Apogeo(double d)
		{
			double[] el = Elementi(Planet.Luna, d);
			return Norm(el[0] + el[2] + 180d);
		}

		/// <summary>
		/// Ascendant and midheaven for the place (degrees, east positive).
		/// </summary>
		public static void Angoli(double d, double latitudine, double longitudine, out double asc, out double mc)
		{
			// Greenwich mean sidereal time (Meeus, Astronomical Algorithms, 12.4) plus the longitude.
			double t = (d - 1.5d) / 36525d;
			double ramc = Norm(280.46061837d + 360.98564736629d * (d - 1.5d) + 0.000387933d * t * t + longitudine);
			double eps = Obliquita(d);
			mc = Atan2(Sin(ramc), Cos(ramc) * Cos(eps));
			asc = Atan2(Cos(ramc), -(Sin(ramc) * Cos(eps) + Math.Tan(latitudine * Rad) * Sin(eps)));
		}
	}
}
