namespace Bradaza.Common.EnumDef
{
	/// <summary>
	/// The argument of each house: the value is the number of the house it belongs to.
	/// </summary>
	public enum ArgumentType
	{
		Personalita = 1,
		Denaro = 2,
		Comunicazione = 3,
		Famiglia = 4,
		Amore = 5,
		Lavoro = 6,
		Unioni = 7,
		Trasformazione = 8,
		Viaggi = 9,
		Carriera = 10,
		Amicizie = 11,
		/// <summary>The karmic knots of the twelfth house.</summary>
		Nodes = 12
	}

	/// <summary>
	/// Planets and points, 1-based and contiguous: the aspect loops run from 1 to Count.
	/// </summary>
	public enum Planet
	{
		Sole = 1,
		Luna = 2,
		Mercurio = 3,
		Venere = 4,
		Marte = 5,
		Giove = 6,
		Saturno = 7,
		Urano = 8,
		Nettuno = 9,
		Plutone = 10,
		PuntoDellaFortuna = 11,
		NodoNord = 12,
		NodoSud = 13,
		Lilith = 14
	}

	/// <summary>
	/// Which tolerance of an aspect applies: Born uses BornTollerance, the others DailyTollerance.
	/// </summary>
	public enum Tolleranza
	{
		Born,
		Giornaliera,
		Minimo
	}

	/// <summary>
	/// Aspects, 1-based and contiguous, in order of degrees.
	/// </summary>
	public enum Aspects
	{
		Congiunzione = 1,
		Semisestile = 2,
		Sestile = 3,
		Quadratura = 4,
		Trigono = 5,
		Quinconce = 6,
		Opposizione = 7
	}

	/// <summary>
	/// The effect of an aspect; the value is its factor in the aspect's power.
	/// </summary>
	public enum Effetto
	{
		Negativo = -1,
		Neutro = 0,
		Positivo = 1
	}

	/// <summary>
	/// The signs, 1-based from Aries; the names are the keys of their images.
	/// </summary>
	public enum Signs
	{
		Aries = 1,
		Taurus = 2,
		Gemini = 3,
		Cancer = 4,
		Leo = 5,
		Virgo = 6,
		Libra = 7,
		Scorpio = 8,
		Sagittarius = 9,
		Capricorn = 10,
		Aquarius = 11,
		Pisces = 12
	}
}
