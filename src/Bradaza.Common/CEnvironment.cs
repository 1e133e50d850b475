/*
 * Holds the lookup tables for planets, signs, houses, aspects and arguments, plus a simple
 * layout-suspension flag. LoadInfo replaces every table with freshly loaded data.
 */
using Bradaza.Common.EnumDef;
using System.Collections.Generic;


namespace Bradaza.Common
{
    public class CEnvironment
    {

        #region "Metodi di framework"

        public CEnvironment()
        {
            // AspectsInfo is not created here, so it stays null until LoadInfo runs.
            PlanetsInfo = new Dictionary<Planet, CPlanetInfo>();
            SignsInfo = new Dictionary<Signs, CSignInfo>();
            HousesInfo = new Dictionary<int, CHouseInfo>();
            ArgumentsInfo = new Dictionary<ArgumentType, CArgumentInfo>();
            LayoutSuspended = false;
        }

        static CEnvironment()
        {
        }

        #endregion

        #region "Metodi di classe"

        public void LoadInfo()
        {
            // Arguments load first because CHouseInfo.LoadAll receives them. Signs load last and
            // receive this environment, with the other tables already filled.
            ArgumentsInfo = CArgumentInfo.LoadAll();
            HousesInfo = CHouseInfo.LoadAll(ArgumentsInfo);
            AspectsInfo = CAspectInfo.LoadAll();
            PlanetsInfo = CPlanetInfo.LoadAll();
            SignsInfo = CSignInfo.LoadAll(this);
        }

        public void SuspendLayout()
        {
            // This is a plain flag, not a counter, so a single ResumeLayout clears any number of
            // earlier SuspendLayout calls.
            LayoutSuspended = true;
        }

        public void ResumeLayout()
        {
            LayoutSuspended = false;
        }

        public bool IsLayoutSuspended()
        {
            return LayoutSuspended;
        }

        #endregion

        #region "Variabili d'instanza"

        public Dictionary<Aspects, CAspectInfo> AspectsInfo;
        public Dictionary<Planet, CPlanetInfo> PlanetsInfo;
        public Dictionary<Signs, CSignInfo> SignsInfo;
        public Dictionary<int, CHouseInfo> HousesInfo;
        public Dictionary<ArgumentType, CArgumentInfo> ArgumentsInfo;

        private bool LayoutSuspended;

        #endregion

    }
}
