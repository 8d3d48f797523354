/*
 * Fills an engine input DataTable from the form's fields and supplies readable labels for the
 * engine's field names. The table holds one row per parameter, found by its primary key, and each
 * value is stored as text in the "Waarde" column. NormalCondition copies the entered values.
 * Norm308 and StandardCondition first run NormalCondition and then overwrite selected rows, so
 * their results depend on that order. GetNote is a separate lookup from a field name to its
 * description.
 */
using System.Data;
using Microsoft.VisualBasic;
using Microsoft.VisualBasic.CompilerServices;

namespace CaldeTec
{
    public partial class frmMAIN : System.Windows.Forms.Form
    {
        /// <summary>
        /// The entered conditions. Flows are sent per exchanger (divided by WisselaarFactor),
        /// because the results are multiplied by it again. An empty size asks for a proposal.
        /// </summary>
        private void SetDataExchanger_NormalCondition(DataTable _InputData, string ExchangerSerie, string NominalExchangerSize)
        {
            // Series and size are passed as received.
            SetInput(_InputData, "I_Serie", ExchangerSerie);
            SetInput(_InputData, "I_Size", NominalExchangerSize);
            SetInput(_InputData, "I_Width", txtAvailableWidth.Text);
            SetInput(_InputData, "I_BypWidth", txtBypass_Width.Text);
            // A checked bypass box is sent as 1, an unchecked one as 0.
            SetInput(_InputData, "I_BypPos", chkBypass.Checked ? 1 : 0);
            // The barometric pressure is entered in hPa, the engine takes Pa.
            SetInput(_InputData, "I_Pressure", Conversions.ToDouble(txtBarometricPressure.Text) * 100);
            // The two flags follow the season: Winter gives Active1 = 1 and Active2 = 0, Summer
            // gives 0 and 1, and WinterSummer matches neither comparison, so both are 1.
            SetInput(_InputData, "I_Active1", CalculateForSeason == Season.Summer ? 0 : 1);
            SetInput(_InputData, "I_Active2", CalculateForSeason == Season.Winter ? 0 : 1);
            SetInput(_InputData, "I_AirflowZL1", Conversions.ToDouble(txtiWT_Airflow.Text) / WisselaarFactor);
            SetInput(_InputData, "I_AirflowAL1", Conversions.ToDouble(txtiWA_Airflow.Text) / WisselaarFactor);
            SetInput(_InputData, "I_AirflowZL2", Conversions.ToDouble(txtiZT_Airflow.Text) / WisselaarFactor);
            SetInput(_InputData, "I_AirflowAL2", Conversions.ToDouble(txtiZA_Airflow.Text) / WisselaarFactor);
            // Temperatures and RH are copied as typed and are not divided, because they hold for
            // each exchanger alike.
            SetInput(_InputData, "I_AirTleZL1", txtiWT_Temp.Text);
            SetInput(_InputData, "I_AirTleAL1", txtiWA_Temp.Text);
            SetInput(_InputData, "I_AirTleZL2", txtiZT_Temp.Text);
            SetInput(_InputData, "I_AirTleAL2", txtiZA_Temp.Text);
            SetInput(_InputData, "I_AirRfeZL1", txtiWT_RH.Text);
            SetInput(_InputData, "I_AirRfeAL1", txtiWA_RH.Text);
            SetInput(_InputData, "I_AirRfeZL2", txtiZT_RH.Text);
            SetInput(_InputData, "I_AirRfeAL2", txtiZA_RH.Text);
        }

        /// <summary>
        /// EN 308 test conditions on the same exchanger: winter only, supply 5 °C and exhaust 25 °C,
        /// dry air so nothing condenses, both streams at the entered winter supply flow.
        /// </summary>
        private void SetDataExchanger_Norm308(DataTable _InputData, string ExchangerSerie, string NominalExchangerSize)
        {
            // The normal fill must run first, because the next line reads a row that this call
            // writes.
            SetDataExchanger_NormalCondition(_InputData, ExchangerSerie, NominalExchangerSize);
            // This copies the winter supply flow, already divided by WisselaarFactor, into the
            // winter exhaust, so both streams carry the same flow per exchanger.
            SetInput(_InputData, "I_AirflowAL1", _InputData.Rows.Find("I_AirflowZL1")["Waarde"]);
            SetInput(_InputData, "I_AirTleZL1", 5);
            SetInput(_InputData, "I_AirTleAL1", 25);
            // An RH of 0 on both winter streams keeps the test air dry.
            SetInput(_InputData, "I_AirRfeZL1", 0);
            SetInput(_InputData, "I_AirRfeAL1", 0);
            SetInput(_InputData, "I_Pressure", 101325);
            // Winter is forced on and summer off whatever season is selected, so the summer rows
            // keep the normal values but are not active.
            SetInput(_InputData, "I_Active1", 1);
            SetInput(_InputData, "I_Active2", 0);
        }

        /// <summary>
        /// Standard air (20 °C, 50 % RH, 101325 Pa, density 1.2) at the entered flows, for the
        /// pressure drops on standard condition.
        /// </summary>
        private void SetDataExchanger_StandardCondition(DataTable _InputData, string ExchangerSerie, string NominalExchangerSize)
        {
            // Geometry, flows and season flags are kept from the normal fill. Only temperature,
            // RH, pressure and density are replaced.
            SetDataExchanger_NormalCondition(_InputData, ExchangerSerie, NominalExchangerSize);
            // All four streams are set, including those of a season that is not active.
            foreach (string sStream in new[] { "ZL1", "AL1", "ZL2", "AL2" })
            {
                SetInput(_InputData, "I_AirTle" + sStream, 20);
                SetInput(_InputData, "I_AirRfe" + sStream, 50);
            }
            SetInput(_InputData, "I_Pressure", 101325);
            // I_BaseDens is written only here. Neither of the other two fills writes it.
            SetInput(_InputData, "I_BaseDens", 1.2d);
        }

        /// <summary>
        /// Writes a value as text into the "Waarde" of the input row whose Parameter is sField.
        /// </summary>
        private static void SetInput(DataTable _InputData, string sField, object oValue)
        {
            // Rows.Find needs a primary key on the table and returns null for an unknown name, so
            // a misspelled field ends in an exception. Conversions.ToString turns numbers such as
            // 101325 or 1.2 into text before they are stored.
            _InputData.Rows.Find(sField)["Waarde"] = Conversions.ToString(oValue);
        }

        /// <summary>
        /// The description of an engine field; a field the form does not know keeps its name.
        /// </summary>
        private string GetNote(string sField)
        {
            // The name is lowercased first, so "I_Serie" and "i_serie" both give "Series".
            switch (Strings.LCase(sField))
            {
                case "i_serie": return "Series";
                case "i_size": return "Nominal size";
                case "i_width": return "Width incl. bypass [mm]";
                case "i_bypwidth": return "Bypass width [mm]";
                case "i_byppos": return "Bypass position";
                case "i_pressure": return "Barometric pressure [Pa]";
                case "i_basedens": return "Base air density [kg/m3]";
                case "i_active1": return "Winter active";
                case "i_active2": return "Summer active";
                // Input and output flow rows share the same label text and differ only in their I_
                // or O_ prefix.
                case "i_airflowzl1": return "Airflow supply winter [m3/h]";
                case "i_airflowal1": return "Airflow exhaust winter [m3/h]";
                case "i_airflowzl2": return "Airflow supply summer [m3/h]";
                case "i_airflowal2": return "Airflow exhaust summer [m3/h]";
                case "i_airtlezl1": return "Temperature supply winter [°C]";
                case "i_airtleal1": return "Temperature exhaust winter [°C]";
                case "i_airtlezl2": return "Temperature supply summer [°C]";
                case "i_airtleal2": return "Temperature exhaust summer [°C]";
                case "i_airrfezl1": return "RH supply winter [%]";
                case "i_airrfeal1": return "RH exhaust winter [%]";
                case "i_airrfezl2": return "RH supply summer [%]";
                case "i_airrfeal2": return "RH exhaust summer [%]";
                case "o_code": return "Type";
                case "o_weight": return "Weight [kg]";
                case "o_airflowzl1": return "Airflow supply winter [m3/h]";
                case "o_airflowal1": return "Airflow exhaust winter [m3/h]";
                case "o_airflowzl2": return "Airflow supply summer [m3/h]";
                case "o_airflowal2": return "Airflow exhaust summer [m3/h]";
                case "o_velozl1": return "Air velocity supply winter [m/s]";
                case "o_veloal1": return "Air velocity exhaust winter [m/s]";
                case "o_velozl2": return "Air velocity supply summer [m/s]";
                case "o_veloal2": return "Air velocity exhaust summer [m/s]";
                case "o_dpatzl1": return "Pressure drop supply winter [Pa]";
                case "o_dpatal1": return "Pressure drop exhaust winter [Pa]";
                case "o_dpatzl2": return "Pressure drop supply summer [Pa]";
                case "o_dpatal2": return "Pressure drop exhaust summer [Pa]";
                // The etat rows are labelled as dry efficiencies and the etaf rows as wet ones.
                case "o_etatzl1": return "Efficiency dry supply winter [%]";
                case "o_etatal1": return "Efficiency dry exhaust winter [%]";
                case "o_etatzl2": return "Efficiency dry supply summer [%]";
                case "o_etatal2": return "Efficiency dry exhaust summer [%]";
                case "o_etafzl1": return "Efficiency wet supply winter [%]";
                case "o_etafal1": return "Efficiency wet exhaust winter [%]";
                case "o_etafzl2": return "Efficiency wet supply summer [%]";
                case "o_etafal2": return "Efficiency wet exhaust summer [%]";
                // An unknown name comes back in its original casing, not lowercased.
                default: return sField;
            }
        }
    }
}
