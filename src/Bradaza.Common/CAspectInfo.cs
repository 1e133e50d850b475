using System.Collections.Generic;
using Bradaza.Common.EnumDef;
using System.Drawing;


namespace Bradaza.Common
{
    public class CAspectInfo : CBaseInfo
    {

        #region "Metodi di Framework"

        static CAspectInfo()
        {
        }

        #endregion

        #region "Metodi di classe"

        public static Dictionary<Aspects, CAspectInfo> LoadAll()
        {
            Dictionary<Aspects, CAspectInfo> functionReturnValue = default;

            Absolute.Reader ad = new Absolute.Reader();
            functionReturnValue = new Dictionary<Aspects, CAspectInfo>();
            try
            {
                ad.Open();
                ad.OpenQuery(StringHelpers.FromBase64Unicode("UwBFAEwARQBDAFQAIAAqACAARgBSAE8ATQAgAEEAcwBwAGUAYwB0AHMA"));
                while (ad.Read())
                {
                    var pi = new CAspectInfo();
                    pi.ID = (Aspects)Microsoft.VisualBasic.CompilerServices.Conversions.ToInteger(ad.GetNumber(StringHelpers.FromBase64Unicode("SQBEAEEAcwBwAGUAYwB0AA==")));
                    pi.Name = Microsoft.VisualBasic.CompilerServices.Conversions.ToString(ad.GetString(StringHelpers.FromBase64Unicode("TgBhAG0AZQA=")));
                    pi.Description = Microsoft.VisualBasic.CompilerServices.Conversions.ToString(ad.GetString(StringHelpers.FromBase64Unicode("RABlAHMAYwByAGkAcAB0AGkAbwBuAA==")));
                    pi.BornTollerance = Microsoft.VisualBasic.CompilerServices.Conversions.ToDouble(ad.GetNumber(StringHelpers.FromBase64Unicode("QgBvAHIAbgBUAG8AbABsAGUAcgBhAG4AYwBlAA==")));
                    pi.DailyTollerance = Microsoft.VisualBasic.CompilerServices.Conversions.ToDouble(ad.GetNumber(StringHelpers.FromBase64Unicode("RABhAGkAbAB5AFQAbwBsAGwAZQByAGEAbgBjAGUA")));
                    pi.Degrees = Microsoft.VisualBasic.CompilerServices.Conversions.ToInteger(ad.GetString(StringHelpers.FromBase64Unicode("RABlAGcAcgBlAGUAcwA=")));
                    pi.Power = Microsoft.VisualBasic.CompilerServices.Conversions.ToDouble(ad.GetNumber(StringHelpers.FromBase64Unicode("UABvAHcAZQByAA==")));
                    pi.Effetto = (Effetto)Microsoft.VisualBasic.CompilerServices.Conversions.ToInteger(ad.GetString(StringHelpers.FromBase64Unicode("RQBmAGYAZQB0AHQAbwA=")));
                    pi.Colore = Generali.RGB2ARGB(Microsoft.VisualBasic.CompilerServices.Conversions.ToInteger(ad.GetNumber(StringHelpers.FromBase64Unicode("QwBvAGwAbwByAGUA"))));
                    pi.Symbol = Microsoft.VisualBasic.CompilerServices.Conversions.ToString(ad.GetString(StringHelpers.FromBase64Unicode("UwB5AG0AYgBvAGwA")));
                    pi.DefaultVisible = Microsoft.VisualBasic.CompilerServices.Conversions.ToBoolean(ad.GetNumber(StringHelpers.FromBase64Unicode("RABlAGYAYQB1AGwAdABWAGkAcwBpAGIAbABlAA==")));
                    pi.intVisible = Microsoft.VisualBasic.CompilerServices.Conversions.ToBoolean(ad.GetNumber(StringHelpers.FromBase64Unicode("VgBpAHMAaQBiAGwAZQA=")));
                    functionReturnValue.Add(pi.ID, pi);
                }
            }
            finally
            {
                ad.Close();
            }

            return functionReturnValue;

        }

        #endregion

        #region "Variabili d'istanza"

        public Aspects ID;
        public string Name;
        public string Description;
        public double BornTollerance;
        public double DailyTollerance;
        public int Degrees;
        public double Power;
        public Effetto Effetto;
        public Color Colore;
        public string Symbol;
        public bool DefaultVisible;
        #endregion
    }
}
