/*
 * Checks the shared astrology data layer. CEnvironment.LoadInfo must fill its lookup tables, Exec
 * and Reader must round-trip a parameterised row, and CAspectData.LoadAll must find aspects among
 * planet positions and credit their power to houses. Most tests start from a freshly loaded
 * environment. Chart builds planet sets from a list of longitudes and places every planet in house
 * 1. The houses dictionary is handed to LoadAll by ref, so the sums LoadAll adds to house 1 can be
 * checked afterwards.
 */
using System.Collections.Generic;
using System.Data.OleDb;
using System.Linq;
using Bradaza.Common;
using Bradaza.Common.Absolute;
using Bradaza.Common.EnumDef;
using Xunit;

public class CommonTests
{
	private static CEnvironment LoadedEnvironment()
	{
		// LoadInfo has to run before any of the Info tables are read; a bare CEnvironment is not
		// used on its own.
		CEnvironment env = new CEnvironment();
		env.LoadInfo();
		return env;
	}

	[Fact]
	public void LoadInfoFillsEveryTableFromTheDataFile()
	{
		CEnvironment env = LoadedEnvironment();

		Assert.Equal(12, env.ArgumentsInfo.Count);
		Assert.Equal(12, env.HousesInfo.Count);
		Assert.Equal(7, env.AspectsInfo.Count);
		Assert.Equal(14, env.PlanetsInfo.Count);
		Assert.Equal(12, env.SignsInfo.Count);
		// Assert.Same shows that a house refers to the very ArgumentInfo object held in
		// ArgumentsInfo, so a change to one is seen through the other.
		Assert.Same(env.ArgumentsInfo[ArgumentType.Unioni], env.HousesInfo[7].Argument);
		Assert.Equal(180, env.AspectsInfo[Aspects.Opposizione].Degrees);
		Assert.Equal(Effetto.Negativo, env.AspectsInfo[Aspects.Quadratura].Effetto);
		Assert.True(env.PlanetsInfo[Planet.Lilith].Karmico);
		Assert.Equal("Bilancia", env.SignsInfo[Signs.Libra].Name);
	}

	[Fact]
	public void ExecWritesWithAParameterAndReaderReadsItBack()
	{
		// IF NOT EXISTS lets repeated runs reuse the table; each run inserts another identical
		// row, so the query below may match several rows and only the first is read.
		new Exec().ExecuteSQL("CREATE TABLE IF NOT EXISTS Notes (Testo TEXT)");
		new Exec().ExecuteSQL("INSERT INTO Notes (Testo) VALUES (?)", new OleDbParameter("Testo", "Sole in Ariete"));

		// OleDb binds ? placeholders by position, so the parameter name does not select the
		// column.
		Reader rdr = new Reader("", "SELECT * FROM Notes WHERE Testo = ?", new OleDbParameter("Testo", "Sole in Ariete"));
		Assert.True(rdr.Read());
		Assert.Equal("Sole in Ariete", rdr.GetString("Testo"));
		rdr.Close();
	}

	/// <summary>
	/// Every planet at the given longitude, all in the first of twelve houses.
	/// </summary>
	private static Dictionary<Planet, CPlanetData> Chart(CEnvironment env, Dictionary<int, CHouseData> houses, params double[] positions)
	{
		// The i-th longitude goes to the planet whose enum value is i + 1.
		Dictionary<Planet, CPlanetData> planets = new Dictionary<Planet, CPlanetData>();
		for(int i = 1; i <= 12; i++)
		{
			// Houses already present are left alone, so a second chart built on the same
			// dictionary reuses the first chart's houses.
			if(!houses.ContainsKey(i))
			{
				houses.Add(i, new CHouseData { House = env.HousesInfo[i] });
			}
		}
		for(int i = 0; i < positions.Length; i++)
		{
			// Every planet is put in houses[1], so all aspect power ends up on that house.
			planets.Add((Planet) (i + 1), new CPlanetData { Planet = env.PlanetsInfo[(Planet) (i + 1)], Position = positions[i], InHouse = houses[1] });
		}
		return planets;
	}

	/// <summary>
	/// Fourteen longitudes, one for each planet that LoadInfo loads.
	/// </summary>
	private static readonly double[] Positions = { 10, 115, 200, 260, 13, 300, 330, 155, 350, 275, 20, 50, 230, 70 };

	private static CAspectData Between(Dictionary<int, CAspectData> aspects, Planet a, Planet b)
	{
		// Matches only the pair in the order (a, b); a reversed pair is not found. SingleOrDefault
		// gives null when there is no aspect and throws if the pair occurs twice.
		return aspects.Values.SingleOrDefault(x => x.Pianeta1.ID == a && x.Pianeta2.ID == b);
	}

	[Fact]
	public void LoadAllFindsAspectsWithinToleranceAndSumsHousePower()
	{
		CEnvironment env = LoadedEnvironment();
		Dictionary<int, CHouseData> houses = new Dictionary<int, CHouseData>();
		Dictionary<Planet, CPlanetData> planets = Chart(env, houses, Positions);

		Dictionary<int, CAspectData> aspects = CAspectData.LoadAll(ref planets, ref env, Tolleranza.Born, ref houses);

		CAspectData sunMars = Between(aspects, Planet.Sole, Planet.Marte);
		Assert.Equal(Aspects.Congiunzione, sunMars.Aspetto.ID);
		Assert.True(sunMars.Power < 0);
		Assert.Null(Between(aspects, Planet.Sole, Planet.Luna));
		Assert.Null(Between(aspects, Planet.NodoNord, Planet.NodoSud));
		// Both planets of every aspect sit in house 1, and house 1's power is twice the sum of all
		// aspect powers, compared to six decimal places.
		Assert.Equal(2 * aspects.Values.Sum(x => x.Power), houses[1].Power, 6);
		// Aspect keys run from 1 up to the count with no gaps.
		Assert.Equal(Enumerable.Range(1, aspects.Count), aspects.Keys);
	}

	[Fact]
	public void KarmicLoadAllKeepsOnlyAspectsOfKarmicPoints()
	{
		CEnvironment env = LoadedEnvironment();
		Dictionary<int, CHouseData> houses = new Dictionary<int, CHouseData>();
		Dictionary<Planet, CPlanetData> planets = Chart(env, houses, Positions);

		// The trailing true selects karmic mode, which keeps only aspects that involve a karmic
		// planet such as Lilith.
		Dictionary<int, CAspectData> aspects = CAspectData.LoadAll(ref planets, ref env, Tolleranza.Born, ref houses, true);

		Assert.NotEmpty(aspects);
		Assert.All(aspects.Values, x => Assert.True(x.Pianeta1.Karmico || x.Pianeta2.Karmico));
		Assert.Equal(Aspects.Sestile, Between(aspects, Planet.Sole, Planet.Lilith).Aspetto.ID);
	}

	[Fact]
	public void LoadAllOfTwoChartsPairsEachPlanetWithTheOtherSet()
	{
		CEnvironment env = LoadedEnvironment();
		Dictionary<int, CHouseData> houses = new Dictionary<int, CHouseData>();
		Dictionary<Planet, CPlanetData> first = Chart(env, houses, Positions);
		// The second chart is every longitude turned by 90°, for example 300 becomes 30. It shares
		// the first chart's houses dictionary.
		Dictionary<Planet, CPlanetData> second = Chart(env, houses, Positions.Select(x => (x + 90) % 360).ToArray());

		Dictionary<int, CAspectData> aspects = CAspectData.LoadAll(ref first, ref second, ref env, Tolleranza.Born, ref houses);

		// Each planet meets its own rotated copy exactly 90° away, which gives a square.
		Assert.Equal(Aspects.Quadratura, Between(aspects, Planet.Sole, Planet.Sole).Aspetto.ID);
		Assert.Equal(Aspects.Opposizione, Between(aspects, Planet.Luna, Planet.Mercurio).Aspetto.ID);
	}

	[Fact]
	public void SettingVisibleRaisesOnVisibleChangedAlsoWhenUnchanged()
	{
		CPlanetInfo sun = LoadedEnvironment().PlanetsInfo[Planet.Sole];
		int raised = 0;
		sun.OnVisibleChanged += () => raised++;

		// Assigning the same value still raises the event, so two assignments count as two.
		sun.Visible = sun.Visible;
		sun.Visible = false;

		Assert.Equal(2, raised);
		Assert.False(sun.Visible);
	}
}
