using System.Collections.Generic;

namespace Bradaza.Common
{
	/// <summary>
	/// This class provides information for each aspect between two planets.
	/// </summary>
	/// <remarks>This class is used to deal with the data of aspects.</remarks>
	public class CAspectData : CBaseData
	{
		/// <summary>
		/// Information for the first planet.
		/// </summary>
		public CPlanetInfo Pianeta1;
		/// <summary>
		/// Information for the second planet.
		/// </summary>
		public CPlanetInfo Pianeta2;
		/// <summary>
		/// Info on the aspect between the two planets.
		/// </summary>
		public CAspectInfo Aspetto;
		/// <summary>
		/// Real value between the two planets.
		/// </summary>
		public double Valore;
		/// <summary>
		/// Power value of the aspect.
		/// </summary>
		public double Power;
		/// <summary>
		/// Information for the single argument.
		/// </summary>
		public CArgumentInfo Argument;

		/// <summary>
		/// Loads all the aspects between planets (of the same framework).
		/// </summary>
		/// <param name="Planets"></param>
		/// <param name="env"></param>
		/// <param name="Tolleranza"></param>
		/// <param name="Houses"></param>
		/// <param name="Karmico"></param>
		/// <returns></returns>
		public static Dictionary<int, CAspectData> LoadAll(ref 
			Dictionary<Bradaza.Common.EnumDef.Planet, CPlanetData> Planets, ref CEnvironment 
			env, Bradaza.Common.EnumDef.Tolleranza Tolleranza, ref 
			Dictionary<int, CHouseData> Houses, bool Karmico)
		{
			Dictionary<int, CAspectData> functionReturnValue = new Dictionary<int, CAspectData>();
			double Diff;
			int i = 1;
			do
			{
				Houses[i].Power = 0d;
				i++;
			} while(i <= 12);

			for(i = 1; i <= Planets.Count; i++)
			{
				for(int j = i + 1; j <= Planets.Count; j++)
				{
					//'O: relazione non appartenente al dataFrame Karmico
					//'O: relazione appartenente al dataFrame Karmico
					if(IsRelationIncluded(Karmico, ref Planets[(Bradaza.Common.EnumDef.Planet) i].Planet, ref 
						Planets[(Bradaza.Common.EnumDef.Planet) j].Planet))
					{
						Diff = Generali.DiffAng(Planets[(Bradaza.Common.EnumDef.Planet) i].Position, 
							Planets[(Bradaza.Common.EnumDef.Planet) j].Position);

						//'aggiungo l'aspetto alla nostra classe (if Adding is = null --> nn c'è 
						//l'aspetto)
						CPlanetData planetA = Planets[(Bradaza.Common.EnumDef.Planet) i];
						CPlanetData planetB = Planets[(Bradaza.Common.EnumDef.Planet) j];
						AddAspect(Diff, ref planetA, ref planetB, env, Tolleranza, 
							ref functionReturnValue, ref Houses);
						Planets[(Bradaza.Common.EnumDef.Planet) j] = planetB;
						Planets[(Bradaza.Common.EnumDef.Planet) i] = planetA;
					}
				}
			}

			return functionReturnValue;
		}

		private static bool IsRelationAllowed(ref CPlanetInfo planetA, ref CPlanetInfo planetB)
		{
			//'NON appartengono allo stesso gruppo
			//'oppure entrambi senza gruppo
			return !(planetA.GruppoAspetti == planetB.GruppoAspetti) | planetA.GruppoAspetti == 0 & planetB.
				GruppoAspetti == 0;
		}

		private static bool IsRelationIncluded(bool karmic, ref CPlanetInfo planetA, ref CPlanetInfo planetB)
		{
			if(karmic)
			{
				return IsRelationAllowed(ref planetA, ref planetB) & (planetA.Karmico | planetB.Karmico);
			}
			else
			{
				return IsRelationAllowed(ref planetA, ref planetB);
			}
		}

		/// <summary>
		/// Loads all the aspects between planets (of the same framework).
		/// </summary>
		/// <param name="Planets"></param>
		/// <param name="env"></param>
		/// <param name="Tolleranza"></param>
		/// <param name="Houses"></param>
		/// <returns></returns>
		public static Dictionary<int, CAspectData> LoadAll(ref 
			Dictionary<Bradaza.Common.EnumDef.Planet, CPlanetData> Planets, ref CEnvironment 
			env, Bradaza.Common.EnumDef.Tolleranza Tolleranza, ref 
			Dictionary<int, CHouseData> Houses)
		{
			return LoadAll(ref Planets, ref env, Tolleranza, ref Houses, false);
		}

		/// <summary>
		/// Returns all the aspects between two planetary frameworks.
		/// </summary>
		/// <param name="Planets1"></param>
		/// <param name="Planets2"></param>
		/// <param name="env"></param>
		/// <param name="Tolleranza"></param>
		/// <param name="Houses"></param>
		/// <returns></returns>
		public static Dictionary<int, CAspectData> LoadAll(ref 
			Dictionary<Bradaza.Common.EnumDef.Planet, CPlanetData> Planets1, ref 
			Dictionary<Bradaza.Common.EnumDef.Planet, CPlanetData> Planets2, ref CEnvironment 
			env, Bradaza.Common.EnumDef.Tolleranza Tolleranza, ref 
			Dictionary<int, CHouseData> Houses)
		{
			Dictionary<int, CAspectData> functionReturnValue = new Dictionary<int, CAspectData>();
			double Diff;
			int i = 1;
			do
			{
				Houses[i].Power = 0d;
				i++;
			} while(i <= 12);

			for(i = 1; i <= Planets1.Count; i++)
			{
				for(int j = 1; j <= Planets2.Count; j++)
				{
					if(IsRelationAllowed(ref Planets1[(Bradaza.Common.EnumDef.Planet) i].Planet, ref 
						Planets2[(Bradaza.Common.EnumDef.Planet) j].Planet))
					{
						Diff = Generali.DiffAng(Planets1[(Bradaza.Common.EnumDef.Planet) i].Position, 
							Planets2[(Bradaza.Common.EnumDef.Planet) j].Position);

						//'aggiungo l'aspetto alla nostra classe (if Adding is = null --> nn c'è 
						//l'aspetto)
						CPlanetData planetA = Planets1[(Bradaza.Common.EnumDef.Planet) i];
						CPlanetData planetB = Planets2[(Bradaza.Common.EnumDef.Planet) j];
						AddAspect(Diff, ref planetA, ref planetB, env, Tolleranza, 
							ref functionReturnValue, ref Houses);
						Planets2[(Bradaza.Common.EnumDef.Planet) j] = planetB;
						Planets1[(Bradaza.Common.EnumDef.Planet) i] = planetA;
					}
				}
			}

			return functionReturnValue;
		}

		private float GetEffect()
		{
			//'Qui c'è la solita manfrina:
			//'in questo modo esprimiamo l'effetto degli aspetti: negativo,
			//'positivo o incerto (ricorrendo ad un segno e usando i numeri)
			//'L'unica differenza è nella congiunzione, che può riflettersi
			//'sia positivamente che negativamente e il fatto che alcune
			//'congiunzioni (per esempio Sole/Mercurio in serie qui) factuals
			//'come negativo se presente una delle seguenti congiunzioni: Marte,
			//'Urano, Saturno, Plutone;

			if(Aspetto.ID == Bradaza.Common.EnumDef.Aspects.Congiunzione)
			{
				Bradaza.Common.EnumDef.Planet PL1, PL2;
				//'Ricostruisco i pianeti per poterli mettere nell'ordine astronomico
				if((int) Pianeta1.ID < (int) Pianeta2.ID)
				{
					PL1 = Pianeta1.ID;
					PL2 = Pianeta2.ID;
				}
				else
				{
					PL1 = Pianeta2.ID;
					PL2 = Pianeta1.ID;
				}

				//'L'elenco partirà col Sole (per poter avere degli esempi)
				switch(PL1)
				{
					//' --- Questo dovrebbe andare sempre bene; se manca un evento è ok (ma non MIN PRIORITY) ---
					case Bradaza.Common.EnumDef.Planet.Sole:
						//' Il Sole viene "sporcato" se si congiunge a: Marte, Saturno, Urano, Plutone
						switch(PL2)
						{
							case Bradaza.Common.EnumDef.Planet.Marte:
							case Bradaza.Common.EnumDef.Planet.Saturno:
							case Bradaza.Common.EnumDef.Planet.Urano:
							case Bradaza.Common.EnumDef.Planet.Plutone:
								return -1f;
							default:
								return 1f;
						}

					//' --- Questo dovrebbe andare sempre bene --- 
					case Bradaza.Common.EnumDef.Planet.Luna:
						//' la Luna "sporca" se si congiunge a: Marte, Saturno, Nettuno, Plutone
						switch(PL2)
						{
							case Bradaza.Common.EnumDef.Planet.Marte:
							case Bradaza.Common.EnumDef.Planet.Saturno:
							case Bradaza.Common.EnumDef.Planet.Nettuno:
							case Bradaza.Common.EnumDef.Planet.Plutone:
								return -1f;
							default:
								return 1f;
						}

					//' --- Questo dovrebbe andare sempre bene --- 
					case Bradaza.Common.EnumDef.Planet.Mercurio:
						//' Mercurio si sporca se si congiunge con: Marte, Urano, Saturno
						switch(PL2)
						{
							case Bradaza.Common.EnumDef.Planet.Marte:
							case Bradaza.Common.EnumDef.Planet.Saturno:
							case Bradaza.Common.EnumDef.Planet.Urano:
								return -1f;
							default:
								return 1f;
						}

					//' --- Questo dovrebbe andare sempre bene --- 
					case Bradaza.Common.EnumDef.Planet.Venere:
						//' Venere/Marte è sempre negativo
						switch(PL2)
						{
							case Bradaza.Common.EnumDef.Planet.Marte:
								return -1f;
							default:
								return 1f;
						}

					//' --- Questo dovrebbe andare sempre bene --- 
					//' Marte congiunzione è solitamente negativo
					case Bradaza.Common.EnumDef.Planet.Marte:
						return -1f;

					//' --- Questo dovrebbe andare sempre bene --- 
					case Bradaza.Common.EnumDef.Planet.Giove:
						//' Giove/Plutone è negativo
						switch(PL2)
						{
							case Bradaza.Common.EnumDef.Planet.Plutone:
								return -1f;
							default:
								return 1f;
						}

					//' --- Questo dovrebbe andare sempre bene --- 
					case Bradaza.Common.EnumDef.Planet.Saturno:
						//'Saturno congiunzione è solitamente negativo
						return -1f;

					//' --- Questo anche ---
					//' la congiunzione di Nettuno NON ha effetto (3 a 5)
					case Bradaza.Common.EnumDef.Planet.Nettuno:
						return 0f;

					case Bradaza.Common.EnumDef.Planet.Urano:
						return 0f;

					case Bradaza.Common.EnumDef.Planet.Plutone:
						return -1f;
					default:
						return 0f;
				}
			}

			return (int) Aspetto.Effetto;
		}

		/// <summary>
		/// Adds an aspect with no argument info between two planets.
		/// </summary>
		/// <param name="Relation">The value of the aspect (degrees).</param>
		/// <param name="Planet1">the first planet</param>
		/// <param name="Planet2">the second planet</param>
		/// <param name="Env">The environment (year taken into account).</param>
		/// <param name="Tolleranza">Tollerance (recentered degreees).</param>
		/// <param name="Aspects">The Dictionary to add the aspect to.</param>
		/// <returns></returns>
		public static CAspectData AddAspect(double Relation, ref CPlanetData Planet1, 
			ref CPlanetData Planet2, CEnvironment Env, 
			Bradaza.Common.EnumDef.Tolleranza Tolleranza, ref Dictionary<int, 
			CAspectData> Aspects, ref Dictionary<int, CHouseData> Houses)
		{
			double TollaQui;

			for(int i = 1; i <= Env.AspectsInfo.Count; i++)
			{
				//' Check up if the aspect is close to the right aspect degree.
				//' The first matching aspect is taken.

				if(Tolleranza == Bradaza.Common.EnumDef.Tolleranza.Born)
				{
					TollaQui = Env.AspectsInfo[(Bradaza.Common.EnumDef.Aspects) i].BornTollerance;
				}
				else
				{
					TollaQui = Env.AspectsInfo[(Bradaza.Common.EnumDef.Aspects) i].DailyTollerance;
				}

				if((Relation <= Env.AspectsInfo[(Bradaza.Common.EnumDef.Aspects) i].Degrees + TollaQui 
					& Relation >= Env.AspectsInfo[(Bradaza.Common.EnumDef.Aspects) i].Degrees - 
					TollaQui))
				{
					//'New objects
					CAspectData AspectAdd = new CAspectData();
					AspectAdd.Pianeta1 = Planet1.Planet;
					AspectAdd.Pianeta2 = Planet2.Planet;
					AspectAdd.Aspetto = Env.AspectsInfo[(Bradaza.Common.EnumDef.Aspects) i];
					AspectAdd.Valore = Relation;

					//'Pippone mentali:
					//'La power dell'aspetto farà riferimento a diversi fattori:
					//'1) ASPETTO: 
					//'   è già una "power" predefinita di tutti gli aspetti
					//'2) Valore: 
					//'   la differenza effettiva dal valore dell'aspetto, rapportata alla tolleranza
					//'3) Effetto dell'aspetto:
					//'   Per questo verrà utilizzata la funzione qui implementata.
					AspectAdd.Power = (AspectAdd.Aspetto.Power / 2d + System.Math.Abs(Relation - 
						Env.AspectsInfo[(Bradaza.Common.EnumDef.Aspects) i].Degrees) / 50d * TollaQui) * 
						AspectAdd.GetEffect();

					//'Le Power vanno calcolate per le case
					Planet1.InHouse.Power = Planet1.InHouse.Power + AspectAdd.Power;
					Planet2.InHouse.Power = Planet2.InHouse.Power + AspectAdd.Power;

					Aspects.Add(checked (Aspects.Count + 1), AspectAdd);
					return AspectAdd;
				}
			}
			return null;
		}
	}
}
