/*
 * Builds the table of aspect definitions from a database query, returning one CAspectInfo per row
 * keyed by its Aspects value. LoadAll opens an Absolute.Reader, runs the query and copies each
 * named column into a new object's public fields through the Visual Basic conversion helpers. The
 * reader is closed in a finally block, so it is released even when a read or conversion throws,
 * and the exception then reaches the caller.
 */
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

            // The reader is created outside the try, so a failure in its constructor is not
            // followed by Close.
            Absolute.Reader rdr = new Absolute.Reader();
            functionReturnValue = new Dictionary<Aspects, CAspectInfo>();
            try
            {
                rdr.Open();
                rdr.OpenQuery(StringHelpers.FromBase64Unicode("UwBFAEwARQBDAFQAIAAqACAARgBSAE8ATQAgAEEAcwBwAGUAYwB0AHMA"));
                // Each Read advances one row. An empty result yields an empty dictionary rather
                // than null.
                while (rdr.Read())
                {
                    var info = new CAspectInfo();
                    info.ID = (Aspects)Microsoft.VisualBasic.CompilerServices.Conversions.ToInteger(rdr.GetNumber(StringHelpers.FromBase64Unicode("SQBEAEEAcwBwAGUAYwB0AA==")));
                    info.Name = Microsoft.VisualBasic.CompilerServices.Conversions.ToString(rdr.GetString(StringHelpers.FromBase64Unicode("TgBhAG0AZQA=")));
                    info.Description = Microsoft.VisualBasic.CompilerServices.Conversions.ToString(rdr.GetString(StringHelpers.FromBase64Unicode("RABlAHMAYwByAGkAcAB0AGkAbwBuAA==")));
                    info.BornTollerance = Microsoft.VisualBasic.CompilerServices.Conversions.ToDouble(rdr.GetNumber(StringHelpers.FromBase64Unicode("QgBvAHIAbgBUAG8AbABsAGUAcgBhAG4AYwBlAA==")));
                    info.DailyTollerance = Microsoft.VisualBasic.CompilerServices.Conversions.ToDouble(rdr.GetNumber(StringHelpers.FromBase64Unicode("RABhAGkAbAB5AFQAbwBsAGwAZQByAGEAbgBjAGUA")));
                    // Two columns are fetched with GetString but stored as numbers.
                    // Conversions.ToInteger parses the text, and throws if it is not numeric.
                    info.Degrees = Microsoft.VisualBasic.CompilerServices.Conversions.ToInteger(rdr.GetString(StringHelpers.FromBase64Unicode("RABlAGcAcgBlAGUAcwA=")));
                    info.Power = Microsoft.VisualBasic.CompilerServices.Conversions.ToDouble(rdr.GetNumber(StringHelpers.FromBase64Unicode("UABvAHcAZQByAA==")));
                    info.Effetto = (Effetto)Microsoft.VisualBasic.CompilerServices.Conversions.ToInteger(rdr.GetString(StringHelpers.FromBase64Unicode("RQBmAGYAZQB0AHQAbwA=")));
                    // The stored numeric color is passed through Generali.RGB2ARGB to produce the
                    // Color held in Colore.
                    info.Colore = Generali.RGB2ARGB(Microsoft.VisualBasic.CompilerServices.Conversions.ToInteger(rdr.GetNumber(StringHelpers.FromBase64Unicode("QwBvAGwAbwByAGUA"))));
                    info.Symbol = Microsoft.VisualBasic.CompilerServices.Conversions.ToString(rdr.GetString(StringHelpers.FromBase64Unicode("UwB5AG0AYgBvAGwA")));
                    // Conversions.ToBoolean turns a numeric flag into a bool, where zero gives
                    // false and any other value gives true.
                    info.DefaultVisible = Microsoft.VisualBasic.CompilerServices.Conversions.ToBoolean(rdr.GetNumber(StringHelpers.FromBase64Unicode("RABlAGYAYQB1AGwAdABWAGkAcwBpAGIAbABlAA==")));
                    info.intVisible = Microsoft.VisualBasic.CompilerServices.Conversions.ToBoolean(rdr.GetNumber(StringHelpers.FromBase64Unicode("VgBpAHMAaQBiAGwAZQA=")));
                    // Dictionary.Add throws on a repeated ID, so two rows with the same ID abort
                    // the whole load after the reader is closed.
                    functionReturnValue.Add(info.ID, info);
                }
            }
            finally
            {
                rdr.Close();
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
