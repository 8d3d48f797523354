/*
 * Holds settings the main form uses during a calculation, among them the exchanger model found in
 * the chosen type's name and the pauses between a proposal's prepare and calculate steps.
 */
namespace CaldeTec
{
    public class Data_ProgramSettings
    {
        public enum WisselaarModel
        {
            TS,
            TSK,
            TST,
            GS,
            GSK
        }

        public WisselaarModel CalculationType { get; set; }
        /// <summary>
        /// Delays in milliseconds for Thread.Sleep: this one follows each PrepareOpt, and
        /// CalculationDelay2 follows each CalculateWTW.
        /// </summary>
        public int CalculationDelay1 { get; set; }
        public int CalculationDelay2 { get; set; }
        public int iWT_Temp { get; set; }
        public int iWT_RH { get; set; }
        public int iWA_Temp { get; set; }
        public int iWA_RH { get; set; }
        public int iZT_Temp { get; set; }
        public int iZT_RH { get; set; }
        public int iZA_Temp { get; set; }
        public int iZA_RH { get; set; }
        public double AirdensityWinterRefTemp { get; set; }
        public double AirdensityZomerRefTemp { get; set; }
    }
}
