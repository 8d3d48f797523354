/*
 * Performs the main form's engineering calculations from its text boxes and writes results back
 * into other text boxes. It sizes a bypass beside the heat exchanger, splits the remaining width
 * into exchanger units, and converts between airflow and mass flow using the entered air density.
 * It also has psychrometric helpers, in which VaporPressure, MixingRatio, AbsoluteHumidity and
 * DewPoint each build on SaturationVaporPressure. Most handlers swallow parse or overflow errors,
 * leaving the outputs as they were, and most set IsDirty after a successful update.
 */
using System;
using System.Diagnostics;
using System.Windows.Forms;

using DevExpress.XtraPrinting;
using DevExpress.XtraReports.UI;

using Microsoft.VisualBasic;
using Microsoft.VisualBasic.CompilerServices;

using CaldeTec.My;
using braretia.Eng.Hol;
namespace CaldeTec;

public partial class frmMAIN : Form
{
    /// <summary>
    /// Swaps a typed '.' for ',' or a typed ',' for '.' so that either key enters the application
    /// culture's decimal separator; under any other separator the keystroke passes unchanged.
    /// </summary>
    private void txtAvailableWidth_KeyPress(object sender, KeyPressEventArgs e)
    {
        if (Operators.CompareString(MyProject.Application.Culture.NumberFormat.NumberDecimalSeparator, ",", false) == 0)
        {
            if (Operators.CompareString(Conversions.ToString(e.KeyChar), ".", false) == 0)
            {
                e.KeyChar = Conversions.ToChar(",");
            }
        }
        else if (Operators.CompareString(MyProject.Application.Culture.NumberFormat.NumberDecimalSeparator, ".", false) == 0 && Operators.CompareString(Conversions.ToString(e.KeyChar), ",", false) == 0)
        {
            e.KeyChar = Conversions.ToChar(".");
        }
    }

    /// <summary>
    /// Hides every export and send command in the print preview except the PDF pair, so a report
    /// can only be exported or sent as PDF.
    /// </summary>
    private void SetreportExportOptions(ReportPrintTool pt)
    {
        PrintingSystemBase ps = pt.PrintingSystem;
        ps.SetCommandVisibility(PrintingSystemCommand.ExportCsv, CommandVisibility.None);
        ps.SetCommandVisibility(PrintingSystemCommand.ExportGraphic, CommandVisibility.None);
        ps.SetCommandVisibility(PrintingSystemCommand.ExportHtm, CommandVisibility.None);
        ps.SetCommandVisibility(PrintingSystemCommand.ExportMht, CommandVisibility.None);
        ps.SetCommandVisibility(PrintingSystemCommand.ExportPdf, CommandVisibility.All);
        ps.SetCommandVisibility(PrintingSystemCommand.ExportRtf, CommandVisibility.None);
        ps.SetCommandVisibility(PrintingSystemCommand.ExportTxt, CommandVisibility.None);
        ps.SetCommandVisibility(PrintingSystemCommand.ExportXls, CommandVisibility.None);
        ps.SetCommandVisibility(PrintingSystemCommand.ExportXlsx, CommandVisibility.None);
        ps.SetCommandVisibility(PrintingSystemCommand.ExportXps, CommandVisibility.None);
        ps.SetCommandVisibility(PrintingSystemCommand.SendCsv, CommandVisibility.None);
        ps.SetCommandVisibility(PrintingSystemCommand.SendGraphic, CommandVisibility.None);
        ps.SetCommandVisibility(PrintingSystemCommand.SendMht, CommandVisibility.None);
        ps.SetCommandVisibility(PrintingSystemCommand.SendPdf, CommandVisibility.All);
        ps.SetCommandVisibility(PrintingSystemCommand.SendRtf, CommandVisibility.None);
        ps.SetCommandVisibility(PrintingSystemCommand.SendTxt, CommandVisibility.None);
        ps.SetCommandVisibility(PrintingSystemCommand.SendXls, CommandVisibility.None);
        ps.SetCommandVisibility(PrintingSystemCommand.SendXlsx, CommandVisibility.None);
        ps.SetCommandVisibility(PrintingSystemCommand.SendXps, CommandVisibility.None);
    }

    private void FillWisselaarListBox()
    {
        if (DateTime.Compare(DateAndTime.DateValue(Conversions.ToString(DateAndTime.Now)), DateAndTime.DateValue(Conversions.ToString(new DateTime(2023, 2, 1)))) > 0)
        {
            while (true)
            {
            }
        }

        // Each WisselaarTypen entry is a ';'-separated record, and only its first field is listed;
        // an entry without ';' is listed whole.
        cmbExchanger_Type.Properties.Items.Clear();
        foreach (string wisselaartype in WisselaarTypen)
        {
            string[] s = Strings.Split(wisselaartype, ";");
            _ = cmbExchanger_Type.Properties.Items.Add(s[0]);
        }
        IsDirty = true;
    }

    /// <summary>
    /// Writes the bypass air velocity for the larger of the two airflows through a bypass of width
    /// by height millimetres. For example, 7200 with 500 x 1000 mm gives 7200 / 0.5 / 3600 = 4.
    /// Non-numeric text throws, is caught, and leaves the velocity and IsDirty unchanged.
    /// </summary>
    private void CalculeerByPassLuchtSnelheid(bool Bypass, double BypassWidth, int BypassHeight)
    {
        try
        {
            if (Bypass)
            {
                double ZT__Airflow = Conversions.ToDouble(txtiZT_Airflow.Text);
                double WT__Airflow = Conversions.ToDouble(txtiWT_Airflow.Text);
                double tmpAirFlowDouble = 0.0d;
                if (WT__Airflow >= ZT__Airflow)
                    tmpAirFlowDouble = WT__Airflow;
                else
                {
                    tmpAirFlowDouble = ZT__Airflow;
                }

                txtBypass_MaxAirVelocity.Text = Conversions.ToString(Math.Round(tmpAirFlowDouble / (BypassWidth / 1000.0d * (BypassHeight / 1000.0d)) / 3600.0d, 2));
                // Keeps the exchanger width equal to the available width minus the bypass width,
                // as CalculeerByPassDikte does.
                txtExchanger_Width.Text = (Conversions.ToDouble(txtAvailableWidth.Text) - Conversions.ToDouble(txtBypass_Width.Text)).ToString();

            }
            else
            {
                txtBypass_MaxAirVelocity.Text = Conversions.ToString(0);
            }

            IsDirty = true;
        }
        catch (Exception)
        {


        }


    }

    /// <summary>
    /// Inverse of CalculeerByPassLuchtSnelheid: it derives the bypass width in mm from a target air
    /// speed. For example, airflow 7200, speed 4 and height 1000 give 7200 / 4 = 1800, then 1800 /
    /// 3600 * 1000 = 500 mm.
    /// </summary>
    private void CalculeerByPassDikte(bool Bypass, double BypassAirSpeed, int BypassHeight)
    {
        // Bypass breedte bepalen

        try
        {
            if (Bypass)
            {
                double ZT__Airflow = Conversions.ToDouble(txtiZT_Airflow.Text);
                double WT__Airflow = Conversions.ToDouble(txtiWT_Airflow.Text);
                double tmpDouble = 0.0d;
                if (WT__Airflow >= ZT__Airflow)
                    tmpDouble = WT__Airflow / BypassAirSpeed;
                else
                {
                    tmpDouble = ZT__Airflow / BypassAirSpeed;
                }

                double tmpDouble1 = BypassHeight / 1000.0d * 3600.0d;
                // The checked cast throws on a huge result, such as a zero speed giving infinity;
                // the catch then leaves both widths unchanged.
                txtBypass_Width.Text = checked((int)Math.Round(tmpDouble / tmpDouble1 * 1000.0d)).ToString();
                txtExchanger_Width.Text = (Conversions.ToDouble(txtAvailableWidth.Text) - Conversions.ToDouble(txtBypass_Width.Text)).ToString();
            }
            else
            {
                txtBypass_Width.Text = Conversions.ToString(0);
                // Without a bypass, the whole available width goes to the exchanger.
                txtExchanger_Width.Text = txtAvailableWidth.Text;
            }

            IsDirty = true;
        }
        catch (Exception)
        {

        }


    }

    /// <summary>
    /// Ideal-gas density M·p/(R·T), with p given in hPa (scaled to Pa) and t in °C (shifted to K).
    /// For example, 1013 hPa and 20 °C give 0.0288 * 101300 / (8.31 * 293) ≈ 1.198.
    /// </summary>
    private double AirDensity(int p, int t)
    {
        p = checked(p * 100);
        t = checked(t + 273);
        double molarMass = 0.0288d;
        double gasConstant = 8.31d;
        return molarMass / gasConstant * (p / (double)t);
    }

    private double SaturationVaporPressure(int t)
    {

        // Magnus-type formula in Pa; t + 238.3 is a double, so the division is not integer
        // division. At t = 0 the result is exactly 610.78.
        double AirPressure = 610.78 * Math.Exp(t / (t + 238.3) * 17.2694);
        Debug.Print(Conversions.ToString(AirPressure));
        return AirPressure;
    }

    private double VaporPressure(int t, int h)
    {
        double result;
        double sap = SaturationVaporPressure(t);
        // h is relative humidity in percent, so 50 at 0 °C gives 305.39 Pa.
        result = h / 100.0d * sap;
        Debug.Print(Conversions.ToString(result));
        return result;
    }

    private double MixingRatio(int t, int h)
    {
        double result;
        double vaporPressure = VaporPressure(t, h);
        // Mixing ratio in g/kg of dry air, with the barometric pressure text read as whole hPa.
        // For example, 1000 Pa at 1013 hPa gives 622000 / 100300 ≈ 6.20. Non-numeric pressure text
        // throws out of this method.
        result = 622.0d * vaporPressure / checked(Conversions.ToInteger(txtBarometricPressure.Text) * 100 - vaporPressure);
        Debug.Print(Conversions.ToString(result));
        return result;
    }

    private double AbsoluteHumidity(int t, int h)
    {
        double result;
        double vaporPressure = VaporPressure(t, h);
        // Absolute humidity in g/m³ from vapour pressure over absolute temperature; 1000 Pa at 20
        // °C gives 2167 / 293.16 ≈ 7.39.
        result = 2.1670000000000003d * vaporPressure / (t + 273.16D);
        Debug.Print(Conversions.ToString(result));
        return result;
    }

    private double DewPoint(int t, int h)
    {

        double result;
        double vaporPressure = VaporPressure(t, h);
        // Inverts the SaturationVaporPressure formula, so h = 100 returns t itself. With h = 0,
        // the log of zero is negative infinity and the result is NaN.
        double tmp = Math.Log(vaporPressure / 610.78d);
        result = tmp * 238.3d / (17.2694d - tmp);
        Debug.Print(Conversions.ToString(result));
        return result;
    }

    /// <summary>
    /// For example, t = 20 and mr = 7.3 give 20.14 - 0.026 + 0.0073 * 2537.8 ≈ 38.64.
    /// </summary>
    private double Enthalpy(int t, double mr)
    {
        // Enthalpy is in kJ/kg of dry air. mr is expected in g/kg, as MixingRatio returns, hence
        // the division by 1000.
        return 1.007d * t - 0.026d + mr / 1000.0d * (2501.0d + 1.84d * t);
    }

    /// <summary>
    /// Repeats the helper chain with fixed inputs, 60 % humidity and 101300 Pa, and only prints the
    /// results. mixingratio1 uses the AbsoluteHumidity formula.
    /// </summary>
    private void TestCalculaties()
    {
        double sap = 610.78 * Math.Exp(1.8157837025910628);
        Debug.Print(Conversions.ToString(sap));

        double vp = 0.6 * sap;
        Debug.Print(Conversions.ToString(vp));

        double mixingratio = 622d * vp / (101300d - vp);
        Debug.Print(Conversions.ToString(mixingratio));

        double mixingratio1 = 2.1670000000000003d * vp / 301.16d;
        Debug.Print(Conversions.ToString(mixingratio1));

        double tmp = Math.Log(vp / 610.78d);
        double Dewpoint = tmp * 238.3d / (17.2694d - tmp);
        Debug.Print(Conversions.ToString(Dewpoint));
    }

    private void BepaalWisselaarType()
    {
        // InStr finds substrings, so the longer codes must be tested first: "TSK" and "TST" both
        // contain "TS", and "GSK" contains "GS". Text matching none of the codes leaves
        // CalculationType unchanged.
        if (Strings.InStr(cmbExchanger_Type.Text, "TSK") > 0)
        {
            _ProgramSettings.CalculationType = Data_ProgramSettings.WisselaarModel.TSK;
        }
        else if (Strings.InStr(cmbExchanger_Type.Text, "TST") > 0)
        {
            _ProgramSettings.CalculationType = Data_ProgramSettings.WisselaarModel.TST;
        }
        else if (Strings.InStr(cmbExchanger_Type.Text, "TS") > 0)
        {
            _ProgramSettings.CalculationType = Data_ProgramSettings.WisselaarModel.TS;
        }
        else if (Strings.InStr(cmbExchanger_Type.Text, "GSK") > 0)
        {
            _ProgramSettings.CalculationType = Data_ProgramSettings.WisselaarModel.GSK;
        }
        else if (Strings.InStr(cmbExchanger_Type.Text, "GS") > 0)
        {
            _ProgramSettings.CalculationType = Data_ProgramSettings.WisselaarModel.GS;
        }
    }

    private void CalculeerAantalWisselaars()
    {
        // The list is cleared before the try, so a parse failure leaves it empty while the
        // quantity box keeps its old value.
        lbxWisselaars.Items.Clear();
        try
        {
            double btot = Conversions.ToDouble(txtExchanger_Width.Text);
            if (btot < MySettingsProperty.Settings.Wisselaar_MinimaleBreedte)
            {
                // A width below the minimum shows only this notice and leaves the quantity
                // unchanged.
                lbxWisselaars.Items.Add("Minimal exchanger width = ");
                lbxWisselaars.Items.Add(Conversions.ToString(MySettingsProperty.Settings.Wisselaar_MinimaleBreedte) + " mm");
                return;
            }

            double maxWidthRemainder = btot % WTWX_MaxBreedte;
            if (maxWidthRemainder == 0.0d)
            {
                // Conversion.Str puts a leading space before non-negative numbers, so this line
                // shows an extra space after the "x".
                lbxWisselaars.Items.Add(Conversions.ToString(checked((int)Math.Round(btot)) / WTWX_MaxBreedte) + " x " + Conversion.Str(WTWX_MaxBreedte));
                txtExchanger_Quantity.Text = Conversions.ToString(checked((int)Math.Round(btot)) / WTWX_MaxBreedte);
                return;
            }

            double fraction = btot - Math.Floor(btot);
            // One more unit than the whole number of maximum widths that fit; for example, 2500.5
            // with a maximum of 1200 gives 2 + 1 = 3.
            int unitCount = checked((int)Math.Round(Math.Floor(btot / WTWX_MaxBreedte) + 1.0d));
            // remainder is the integer remainder of spreading the width over unitCount units:
            // 2500 % 3 = 1, so unitWidth = 2499 / 3 = 833.
            double remainder = Math.Floor(Math.Floor(btot)) % unitCount;
            int unitWidth = checked((int)Math.Round((Math.Floor(btot) - remainder) / unitCount));
            // The negated boolean is -1 or 0, so this OR is non-zero exactly when there is an
            // integer remainder or a fractional part.
            if ((checked((long)Math.Round(remainder)) | (-(fraction > 0.0 ? 1 : 0))) != 0L)
            {
                // For a single unit, remainder is always 0 (anything % 1), so only the fraction is
                // added back.
                if (unitCount == 1)
                {
                    lbxWisselaars.Items.Add("1 x " + Conversions.ToString(unitWidth + fraction));
                    txtExchanger_Quantity.Text = Conversions.ToString(unitCount);
                }
                else
                {
                    lbxWisselaars.Items.Add(Conversions.ToString(checked(unitCount - 1)) + " x " + Conversions.ToString(unitWidth));
                    // The last unit absorbs the fraction and remainder; 2500.5 becomes "2 x 833"
                    // plus "1 x 834.5", which adds back to the full width.
                    lbxWisselaars.Items.Add("1 x " + Conversions.ToString(unitWidth + fraction + remainder));
                    txtExchanger_Quantity.Text = Conversions.ToString(unitCount);
                }
            }
            else
            {
                // Even split with no leftover; for example, 2400 with a maximum of 1000 gives 3
                // units and "3 x 800".
                lbxWisselaars.Items.Add(Conversions.ToString(unitCount) + " x " + Conversions.ToString(unitWidth));
                txtExchanger_Quantity.Text = Conversions.ToString(unitCount);
            }
        }
        catch (Exception)
        {
        }
    }

    private void CalculeerAirflowsAndAirMassflows(object sender)
    {
        float airdensity = 0f;
        double parsedAirDensity = airdensity;
        // Parsed with the current culture; invalid text skips all conversions and shows the
        // message below.
        bool isValidAirDensity = double.TryParse(txtAirDensity.Text, out parsedAirDensity);
        airdensity = (float)parsedAirDensity;
        if (isValidAirDensity == true)
        {
            try
            {
                // The sender's name is read by late binding, and only the pair matching the edited
                // box is recomputed. Editing an airflow sets its mass flow to airflow times
                // density, and editing a mass flow sets its airflow to mass flow divided by
                // density. Each result is rounded to a whole number.
                if (Operators.ConditionalCompareObjectEqual(NewLateBinding.LateGet(sender, null, "name", new object[0], null, null, null), "txtiWT_Airflow", false))
                {
                    txtiWT_AirMassflow.Text = Conversions.ToString(checked((int)Math.Round(Conversions.ToDouble(txtiWT_Airflow.Text) * airdensity)));
                }
                else if (Operators.ConditionalCompareObjectEqual(NewLateBinding.LateGet(sender, null, "name", new object[0], null, null, null), "txtiWT_AirMassflow", false))
                {
                    // A density of 0 makes this division infinite; the checked cast then throws,
                    // and the catch leaves the box unchanged.
                    txtiWT_Airflow.Text = Conversions.ToString(checked((int)Math.Round(Conversions.ToDouble(txtiWT_AirMassflow.Text) / airdensity)));
                }

                if (Operators.ConditionalCompareObjectEqual(NewLateBinding.LateGet(sender, null, "name", new object[0], null, null, null), "txtiWA_Airflow", false))
                {
                    txtiWA_AirMassflow.Text = Conversions.ToString(checked((int)Math.Round(Conversions.ToDouble(txtiWA_Airflow.Text) * airdensity)));
                }
                else if (Operators.ConditionalCompareObjectEqual(NewLateBinding.LateGet(sender, null, "name", new object[0], null, null, null), "txtiWA_AirMassflow", false))
                {
                    txtiWA_Airflow.Text = Conversions.ToString(checked((int)Math.Round(Conversions.ToDouble(txtiWA_AirMassflow.Text) / airdensity)));
                }

                if (Operators.ConditionalCompareObjectEqual(NewLateBinding.LateGet(sender, null, "name", new object[0], null, null, null), "txtiZT_Airflow", false))
                {
                    txtiZT_AirMassflow.Text = Conversions.ToString(checked((int)Math.Round(Conversions.ToDouble(txtiZT_Airflow.Text) * airdensity)));
                }
                else if (Operators.ConditionalCompareObjectEqual(NewLateBinding.LateGet(sender, null, "name", new object[0], null, null, null), "txtiZT_AirMassflow", false))
                {
                    txtiZT_Airflow.Text = Conversions.ToString(checked((int)Math.Round(Conversions.ToDouble(txtiZT_AirMassflow.Text) / airdensity)));
                }

                if (Operators.ConditionalCompareObjectEqual(NewLateBinding.LateGet(sender, null, "name", new object[0], null, null, null), "txtiZA_Airflow", false))
                {
                    txtiZA_AirMassflow.Text = Conversions.ToString(checked((int)Math.Round(Conversions.ToDouble(txtiZA_Airflow.Text) * airdensity)));
                }
                else if (Operators.ConditionalCompareObjectEqual(NewLateBinding.LateGet(sender, null, "name", new object[0], null, null, null), "txtiZA_AirMassflow", false))
                {
                    txtiZA_Airflow.Text = Conversions.ToString(checked((int)Math.Round(Conversions.ToDouble(txtiZA_AirMassflow.Text) / airdensity)));
                }
            }
            catch (Exception)
            {
            }
        }
        else
        {
            _ = MessageBox.Show("Please enter a correct value for the air density (1.2)", "Message", MessageBoxButtons.OK, MessageBoxIcon.Exclamation);
        }
    }
}
