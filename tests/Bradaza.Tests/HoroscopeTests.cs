/*
 * Checks that CHoroscope computes planet longitudes and house cusps that agree with published
 * reference values within one degree. It also covers the natal, karmic, daily-transit and
 * two-person chart modes. Dati stores the birth date in CalcDate and the clock time in CalcTime,
 * and fills the other part of each field with fixed values. The two persons are shared by every
 * test.
 */
using System;
using System.Collections.Generic;
using System.Linq;
using Bradaza.Common;
using Bradaza.Common.EnumDef;
using Xunit;

namespace Bradaza.Tests
{
	public class HoroscopeTests
	{
		private static CEnvironment Env()
		{
			CEnvironment env = new CEnvironment();
			env.LoadInfo();
			return env;
		}

		private static CDatiOroscopo Dati(int anno, int mese, int giorno, int ora, int minuti, double lat, double lon, double fuso)
		{
			CDatiOroscopo dati = new CDatiOroscopo();
			dati.CalcDate = new DateTime(anno, mese, giorno, 23, 59, 0);
			dati.CalcTime = new DateTime(2001, 1, 1, ora, minuti, 0);
			dati.Latitude = lat;
			dati.Longitude = lon;
			dati.TimeZone = fuso;
			return dati;
		}

		private static readonly CPerson Mario = new CPerson("Mario", Dati(1970, 5, 15, 8, 30, 41.9, 12.5, 1));
		private static readonly CPerson Anna = new CPerson("Anna", Dati(1975, 11, 2, 22, 10, 45.46, 9.19, 1));

		private static Dictionary<Planet, CPlanetData> Calc(CHoroscope h, CDatiOroscopo dati, Dictionary<int, CHouseData> houses, bool calcHouses)
		{
			Dictionary<Planet, CPlanetData> planets = new Dictionary<Planet, CPlanetData>();
			// CalcOroscopo fills the dictionaries it is given. With houses null and calcHouses
			// false, it works out planets only.
			h.CalcOroscopo(dati, planets, houses, calcHouses);
			return planets;
		}

		private static double Scarto(double a, double b)
		{
			// Used as the angular gap between two longitudes; every check needs it to be under 1°.
			return Generali.DiffAng(a, b);
		}

		[Fact]
		public void SunAndMoonMatchMeeus()
		{
			CHoroscope h = new CHoroscope(Env());
			// Meeus, Astronomical Algorithms, example 25.a: 1992 Oct 13 0h, Sun's apparent longitude 199°54'22".
			Assert.True(Scarto(Calc(h, Dati(1992, 10, 13, 0, 0, 0, 0, 0), null, false)[Planet.Sole].Position, 199.906) < 1);
			// Meeus, example 47.a: 1992 Apr 12 0h, Moon's apparent longitude 133.162655°; here in Rome's time zone.
			Assert.True(Scarto(Calc(h, Dati(1992, 4, 12, 1, 0, 41.9, 12.5, 1), null, false)[Planet.Luna].Position, 133.163) < 1);
		}

		[Fact]
		public void AscendantMatchesTableOfHouses()
		{
			// Meeus, example 12.a: Greenwich mean sidereal time at 1987 Apr 10 0h UT is 13h10m46.37s, so it is 0h
			// at 10h47m27s UT. Raphael's Tables of Houses for London (51°32'N), sidereal time 0h: Ascendant 26°36' Cancer,
			// and in Porphyry's houses the 2nd cusp is a third of the way from it to the IC (180°).
			CHoroscope h = new CHoroscope(Env());
			Dictionary<int, CHouseData> houses = new Dictionary<int, CHouseData>();
			// Greenwich longitude and time zone 0 make clock time equal UT.
			CDatiOroscopo dati = Dati(1987, 4, 10, 10, 47, 51.533, 0, 0);
			// Dati takes whole minutes only, so the 27 seconds are added here.
			dati.CalcTime = dati.CalcTime.AddSeconds(27);
			Calc(h, dati, houses, true);
			// 26°36' Cancer is 90 + 26.6 = 116.6° of ecliptic longitude.
			Assert.True(Scarto(houses[1].Cuspide, 116.6) < 1);
			Assert.True(Scarto(houses[10].Cuspide, 0) < 1);
			// (180 − 116.6) / 3 ≈ 21.13, so the 2nd cusp is about 137.73°.
			Assert.True(Scarto(houses[2].Cuspide, 116.6 + (180 - 116.6) / 3) < 1);
		}

		[Fact]
		public void NatalAndKarmicCharts()
		{
			CEnvironment env = Env();
			CHoroscope natale = new CHoroscope(env, Mario);
			CHoroscope karmico = new CHoroscope(env);
			// The karmic chart is built on an environment-only horoscope and then filled by
			// OroscopoKarmico.
			karmico.OroscopoKarmico(Mario);
			Assert.Equal(TipoOroscopo.Natale, natale.Mode);
			Assert.Equal(14, natale.Planets.Count);
			Assert.NotEmpty(natale.Aspects);
			Assert.NotEmpty(karmico.Aspects);
			// Karmic filtering keeps a strict subset of the natal aspects.
			Assert.True(karmico.Aspects.Count < natale.Aspects.Count);
			Assert.All(karmico.Aspects.Values, a => Assert.True(a.Pianeta1.Karmico || a.Pianeta2.Karmico));
		}

		[Fact]
		public void PlanetsStandInTheHouseWhoseCuspsEncloseThem()
		{
			CHoroscope h = new CHoroscope(Env(), Mario);
			foreach(CPlanetData p in h.Planets.Values)
			{
				// ID % 12 + 1 gives the next house and wraps from house 12 back to house 1.
				double inizio = p.InHouse.Cuspide, fine = h.Houses[p.InHouse.House.ID % 12 + 1].Cuspide;
				// Adding 360 before % 360 handles arcs that cross 0°. For a cusp at 350, the next
				// at 20 and a planet at 5: 15 < 30.
				Assert.True((p.Position - inizio + 360) % 360 < (fine - inizio + 360) % 360, p.Planet.Name);
			}
			// Without houses (the transits graph) no house is given.
			Assert.All(Calc(h, Anna.Nascita, null, false).Values, p => Assert.Null(p.InHouse));
		}

		[Fact]
		public void DailyChartPlacesTheDayInTheNatalHouses()
		{
			CEnvironment env = Env();
			CHoroscope natale = new CHoroscope(env, Mario);
			// A third argument with new date data makes a daily transit chart for Mario.
			CHoroscope giorno = new CHoroscope(env, Mario, Dati(2024, 3, 1, 12, 0, 41.9, 12.5, 1));
			Assert.Equal(TipoOroscopo.TransitoNatale, giorno.Mode);
			// The transit chart keeps the natal house cusps and recomputes only the planets.
			Assert.Equal(natale.Houses.Values.Select(c => c.Cuspide), giorno.Houses.Values.Select(c => c.Cuspide));
			Assert.NotEqual(natale.Planets[Planet.Sole].Position, giorno.Planets[Planet.Sole].Position);
			Assert.NotEmpty(giorno.Aspects);
		}

		[Fact]
		public void TwoPersonChart()
		{
			CHoroscope coppia = new CHoroscope(Env(), Mario, Anna);
			Assert.Equal(TipoOroscopo.Sinastia, coppia.Mode);
			Assert.Same(Anna, coppia.Persona2);
			Assert.Equal(14, coppia.Planets2.Count);
			Assert.Equal(12, coppia.Houses2.Count);
			// Each of the second person's planets is placed in one of the second person's own
			// houses.
			Assert.All(coppia.Planets2.Values, p => Assert.Contains(p.InHouse, coppia.Houses2.Values));
			Assert.NotEmpty(coppia.Aspects);
		}
	}
}
