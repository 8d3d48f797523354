/*
 * Drives the main form's calculation passes by reflection and checks what it shows against the
 * engine called directly with matching inputs. Form builds a configured form, Run and Calculate
 * invoke the passes, and Engine returns the engine's name=value output. The Num overloads parse
 * engine strings in invariant culture and box text in Dutch culture, so both sides compare as
 * numbers. Proposal tests must call AnswerProposal before Run, because the proposal dialog blocks
 * inside Run and is answered by a timer.
 */
using System;
using System.Collections.Generic;
using System.Drawing;
using System.Globalization;
using System.Linq;
using System.Windows.Forms;
using braretia.Eng.Hol;
using DevExpress.XtraEditors;
using DevExpress.XtraGrid.Views.Grid;
using Xunit;
using static CaldeTec.Tests.FormHelper;

namespace CaldeTec.Tests
{
    /// <summary>
    /// The passes TileCalculate_Click runs after its date check (PrepareOpt then CalculateWTW),
    /// read back against the engine called directly with the inputs the form should send.
    /// </summary>
    public class CalculationTests
    {
        /// <summary>
        /// Shared by the form and by each direct engine start, so both read the same data files.
        /// </summary>
        static readonly string DataPath = AppDomain.CurrentDomain.BaseDirectory + "\\Data\\";
        /// <summary>
        /// Inputs the tests assume the form sends once the default-values handler has run and the
        /// width is 1000: bypass 0, pressure 101300, and entering temperatures and humidities for
        /// both seasons.
        /// </summary>
        const string Entered = "I_Width=1000;I_BypWidth=0;I_BypPos=0;I_Pressure=101300;I_AirTleZL1=-10;I_AirTleAL1=22;I_AirTleZL2=30;I_AirTleAL2=24;I_AirRfeZL1=90;I_AirRfeAL1=40;I_AirRfeZL2=40;I_AirRfeAL2=50";

        /// <summary>
        /// Selects the exchanger whose list entry begins with type followed by ';' and sets all
        /// four entered airflows to 3000. It then fires the default-values click handler, so later
        /// passes read filled inputs.
        /// </summary>
        static frmMAIN Form(string type, Season season)
        {
            var f = NewForm();
            f.DataPath = DataPath;
            var settings = Get<Data_ProgramSettings>(f, "_ProgramSettings");
            // Zeroing both delays lets the passes run without waiting.
            settings.CalculationDelay1 = settings.CalculationDelay2 = 0;
            var types = modCommon.FillWisselaarArray();
            Set(f, "WisselaarTypen", types);
            // The combo shows only the part of each entry before the first ';', while the full
            // entries are stored on the form.
            foreach (string t in types)
                f.cmbExchanger_Type.Properties.Items.Add(t.Split(';')[0]);
            // The ';' in the match keeps a prefix such as TS from matching TSK entries.
            f.cmbExchanger_Type.SelectedIndex = types.FindIndex(t => t.StartsWith(type + ";"));
            f.CalculateForSeason = season;
            f.txtAvailableWidth.Text = "1000";
            foreach (var t in new[] { f.txtiWT_Airflow, f.txtiWA_Airflow, f.txtiZT_Airflow, f.txtiZA_Airflow })
                t.Text = "3000";
            Handler(f, "btnDefaultWaarden_Click");
            return f;
        }

        /// <summary>
        /// PrepareOpt must run before CalculateWTW for the same calculation type.
        /// </summary>
        static void Run(frmMAIN f, CalculationType type, string serie, string size)
        {
            Call(f, "PrepareOpt", type, serie, size);
            Call(f, "CalculateWTW", type);
        }

        // The passes of TileCalculate_Click for a chosen exchanger.
        static void Calculate(frmMAIN f, string serie, string size)
        {
            // The EN308 pass runs for Winter and WinterSummer only; NORMAL and STANDARD always
            // follow, in that order.
            if (f.CalculateForSeason != Season.Summer)
                Run(f, CalculationType.EN308, serie, size);
            Run(f, CalculationType.NORMAL, serie, size);
            Run(f, CalculationType.STANDARD, serie, size);
        }

        /// <summary>
        /// Each call starts a fresh engine, and any nonzero return code from start, calculate or
        /// result fails the test.
        /// </summary>
        static Dictionary<string, string> Engine(string data)
        {
            var engine = new HolEngine();
            Assert.Equal(0, engine.ServiceStart(DataPath, ""));
            Assert.Equal(0, engine.Calculate(data));
            string result = "";
            Assert.Equal(0, engine.GetResult(1, ref result));
            // Keeps only the fragments that contain '=' and takes the text between the first and
            // second '=' as the value; a repeated name makes ToDictionary throw.
            return result.Split(';').Where(p => p.Contains("=")).ToDictionary(p => p.Split('=')[0], p => p.Split('=')[1]);
        }

        /// <summary>
        /// Engine output uses a dot decimal separator.
        /// </summary>
        static double Num(string engineValue) => double.Parse(engineValue, CultureInfo.InvariantCulture);

        /// <summary>
        /// Form boxes are read as Dutch-formatted numbers, so "12,5" parses as 12.5.
        /// </summary>
        static double Num(TextEdit box) => double.Parse(box.Text, new CultureInfo("nl-NL"));

        static TextEdit Box(frmMAIN f, string name) => Get<TextEdit>(f, name);

        [Theory]
        [InlineData(Season.Winter, "TS-600", "TS", 1, 0)]
        [InlineData(Season.Summer, "GS-600", "GS", 0, 1)]
        [InlineData(Season.WinterSummer, "TSK-600", "TS", 1, 1)]
        public void AChosenExchangerShowsTheEngineResults(Season season, string type, string serie, int winter, int summer)
        {
            var f = Form(type, season);
            Calculate(f, serie, "600");
            // A TSK type counts as two units, so the engine gets half of each airflow: 3000 / 2 =
            // 1500.
            int factor = type.StartsWith("TSK") ? 2 : 1;
            var o = Engine($"I_Serie={serie};I_Size=600;I_Active1={winter};I_Active2={summer};{Entered};I_AirflowZL1={3000 / factor};I_AirflowAL1={3000 / factor};I_AirflowZL2={3000 / factor};I_AirflowAL2={3000 / factor}");

            Assert.Equal(type, f.txtType.Text);
            // For two units the weight is doubled and 1000 * 0.015 = 15 is added: an engine weight
            // of 40 gives round(80 + 15) = 95.
            Assert.Equal(Math.Round(Num(o["O_Weight"]) * factor + (factor - 1) * 1000 * 0.015), Num(f.txtTotalWeight));
            Assert.Equal(Num(o["O_Price"]) * factor, Num(f.txtTotalPrice), 2);
            // W1 is checked only when winter is active and Z2 only when summer is active; the
            // digit picks the engine suffix.
            foreach (var s in new[] { "W1", "Z2" }.Where(s => s[1] == '1' ? winter == 1 : summer == 1))
            {
                string side = s.Substring(0, 1), n = s.Substring(1);
                Assert.Equal("3000", Box(f, $"txto{side}T_Airflow").Text);
                Assert.Equal(Num(o["O_AirTlaZL" + n]), Num(Box(f, $"txto2{side}T_Temp")), 2);
                Assert.Equal(Num(o["O_EtatZL" + n]), Num(Box(f, $"txto2{side}T_Efficiencydry")), 2);
                // Each extra unit adds five times the exhaust velocity to the exhaust pressure
                // drop before rounding.
                Assert.Equal(Math.Round(Num(o["O_DpatAL" + n]) + (factor - 1) * Num(o["O_VeloAL" + n]) * 5), Num(Box(f, $"txto2{side}A_Pressdrop")));
            }
            var grid = (System.Data.DataTable)f.grdOutput.DataSource;
            // Rows.Find needs a primary key on the output table, and the raw engine string is
            // compared with no parsing.
            Assert.Equal(o["O_EtatZL1"], grid.Rows.Find("O_EtatZL1")["Waarde1"]);
        }

        [Fact]
        public void TheEN308BoxesShowTheEngineAtTheTestConditions()
        {
            var f = Form("TSK-800", Season.Winter);
            Calculate(f, "TS", "800");
            // Fixed EN308 conditions: 101325 Pa, 1500 per side (half of 3000 for the two-unit
            // type), 5 and 25 degrees, and humidity 0.
            var o = Engine("I_Serie=TS;I_Size=800;I_Width=1000;I_Pressure=101325;I_Active1=1;I_Active2=0;I_AirflowZL1=1500;I_AirflowAL1=1500;I_AirTleZL1=5;I_AirTleAL1=25;I_AirRfeZL1=0;I_AirRfeAL1=0");
            Assert.Equal(Num(o["O_EtafZL1"]), Num(f.txtNorm308_Efficiency));
            // Capacity is doubled for the two units, but efficiency is compared as it is.
            Assert.Equal(Num(o["O_PTotZL1"]) * 2, Num(f.txtNorm308_Capacity), 2);
        }

        [Theory]
        [InlineData("TS-1000", "TS", 0)]
        [InlineData("TSK-1000", "TS", 5)]
        public void PressureDropsOnStandardConditionComeFromStandardAir(string type, string serie, double extra)
        {
            var f = Form(type, Season.WinterSummer);
            Calculate(f, serie, "1000");
            // Only the TSK case has a nonzero extra, so it alone halves the airflow.
            int factor = extra > 0 ? 2 : 1;
            var o = Engine($"I_Serie={serie};I_Size=1000;I_Width=1000;I_Pressure=101325;I_Active1=1;I_Active2=1;I_AirflowZL1={3000 / factor};I_AirflowAL1={3000 / factor};I_AirflowZL2={3000 / factor};I_AirflowAL2={3000 / factor};"
                + "I_AirTleZL1=20;I_AirTleAL1=20;I_AirTleZL2=20;I_AirTleAL2=20;I_AirRfeZL1=50;I_AirRfeAL1=50;I_AirRfeZL2=50;I_AirRfeAL2=50");
            // Each pair maps a form box prefix to an engine suffix; for TS the expected value is
            // just the rounded engine drop, since extra is 0.
            foreach (var s in new[] { "WT:ZL1", "WA:AL1", "ZT:ZL2", "ZA:AL2" }.Select(s => s.Split(':')))
                Assert.Equal(Math.Round(Num(o["O_Dpat" + s[1]]) + Num(o["O_Velo" + s[1]]) * extra), Num(Box(f, $"txto2{s[0]}_PressdropStandardCondition")));
        }

        // Answers the proposal dialog: picks the column of choice, or cancels when choice is null.
        static void AnswerProposal(string choice, List<string> shown, List<System.Data.DataTable> tables = null)
        {
            // A WinForms timer ticks on the UI thread while the modal dialog pumps messages, so it
            // can find and close the dialog that blocks Run.
            var timer = new Timer { Interval = 50 };
            timer.Tick += (s, e) =>
            {
                // Ticks before the dialog opens do nothing, so polling goes on every 50 ms.
                var dialog = Application.OpenForms.OfType<frmProposeSelection>().FirstOrDefault();
                if (dialog == null)
                    return;
                // Disposing stops further ticks, so the dialog is answered only once.
                timer.Dispose();
                shown.AddRange(dialog.Data.Columns.Cast<System.Data.DataColumn>().Select(c => c.ColumnName));
                tables?.Add(dialog.Data);
                if (choice != null)
                    dialog.grdProposals.CurrentCell = dialog.grdProposals[dialog.Data.Columns.IndexOf(choice), 0];
                // Setting DialogResult on a modal dialog closes it and returns that result to the
                // caller.
                dialog.DialogResult = choice == null ? DialogResult.Cancel : DialogResult.OK;
            };
            timer.Start();
        }

        [Fact]
        public void AProposalCalculatesTheChosenSizeInFull()
        {
            var f = Form("TS-400", Season.WinterSummer);
            f.chkProposeType_TSK.Checked = true;
            var shown = new List<string>();
            AnswerProposal("TSK-800", shown);
            // The size is empty because the proposal, not the caller, picks it.
            Run(f, CalculationType.PROPOSAL, "TS", "");
            Assert.Equal(new[] { "Type", "TSK-400", "TSK-600", "TSK-800", "TSK-1000" }, shown);
            Assert.Equal("TSK-800", f.txtType.Text);
            // The chosen size carries into the opening height, 800 for TSK-800.
            Assert.Equal(800d, Get<double>(f, "WTWX_OpeningsHoogte"));
            Assert.Equal("3000", f.txtoZT_Airflow.Text);
            Assert.NotEqual("NC", f.txtNorm308_Efficiency.Text);
        }

        [Fact]
        public void UnderADotDecimalCultureTheResultsKeepTheirValues()
        {
            var culture = System.Threading.Thread.CurrentThread.CurrentCulture;
            // A dot-decimal culture checks that values written and parsed by the form do not shift
            // with the thread culture.
            System.Threading.Thread.CurrentThread.CurrentCulture = new CultureInfo("en-US");
            try
            {
                var f = Form("TSK-800", Season.Winter);
                f.txtiWT_Airflow.Text = "3001";
                f.chkProposeType_TSK.Checked = true;
                var tables = new List<System.Data.DataTable>();
                AnswerProposal("TSK-800", new List<string>(), tables);
                Run(f, CalculationType.PROPOSAL, "TS", "");
                // 3001 / 2 = 1500.5 per side, and only winter is active.
                var o = Engine("I_Serie=TS;I_Size=800;I_Width=1000;I_Pressure=101325;I_Active1=1;I_Active2=0;I_AirflowZL1=1500.5;I_AirflowAL1=1500.5;I_AirTleZL1=5;I_AirTleAL1=25;I_AirRfeZL1=0;I_AirRfeAL1=0");
                // The proposal table shows the entered total, not the halved engine input.
                Assert.Equal("3001", tables[0].Rows.Find("Airflow supply winter [m3/h]")["TSK-800"]);
                Assert.Equal("3001", f.txtoWT_Airflow.Text);
                // Here the box is parsed in the current en-US culture, so its text must use dot
                // decimals.
                Assert.Equal(Num(o["O_EtafZL1"]), double.Parse(f.txtNorm308_Efficiency.Text));
                Assert.Equal(Num(o["O_PTotZL1"]) * 2, double.Parse(f.txtNorm308_Capacity.Text), 2);
            }
            finally
            {
                // Restores the thread culture even when an assertion fails, so later tests keep
                // their culture.
                System.Threading.Thread.CurrentThread.CurrentCulture = culture;
            }
        }

        [Fact]
        public void ACancelledProposalMarksTheFormDirty()
        {
            var f = Form("TS-400", Season.Winter);
            f.chkProposeType_GS.Checked = true;
            // Clearing the flag first shows that the cancel itself sets it.
            Set(f, "IsDirty", false);
            var shown = new List<string>();
            AnswerProposal(null, shown);
            Run(f, CalculationType.PROPOSAL, "GS", "");
            Assert.Equal(new[] { "Type", "GS-400", "GS-600", "GS-800" }, shown);
            Assert.True(Get<bool>(f, "IsDirty"));
            Assert.Equal("", f.txtType.Text);
        }

        [Fact]
        public void AnEngineErrorIsShownWithItsCodeAndText()
        {
            var f = Form("TS-400", Season.Winter);
            // Size 999 makes the engine return error 14, which the form shows as its code, a colon
            // and the engine's message text.
            Run(f, CalculationType.NORMAL, "TS", "999");
            Assert.Equal("14: " + HolEngine.MessageText(14), f.txtErr.Text);
            Assert.Equal(Color.LightSalmon, f.txtErr.BackColor);
        }

        [Fact]
        public void TheOutputRowsAreColouredByParameter()
        {
            var f = Form("TS-600", Season.Winter);
            Run(f, CalculationType.NORMAL, "TS", "600");
            var colours = new Dictionary<string, Color>();
            var parameter = f.GridView2.Columns["Parameter"];
            for (int row = 0; row < ((System.Data.DataTable)f.grdOutput.DataSource).Rows.Count; row++)
            {
                // The handler is invoked directly for each row, and the key is the displayed
                // Parameter text with its resulting back colour.
                var e = new RowStyleEventArgs(row);
                Call(f, "GridView2_RowStyle", f.GridView2, e);
                colours[f.GridView2.GetRowCellDisplayText(row, parameter)] = e.Appearance.BackColor;
            }
            Assert.Equal(Color.LightSkyBlue, colours["O_EtatZL1"]);
            Assert.Equal(Color.Salmon, colours["O_EtafAL2"]);
            Assert.Equal(Color.LightGreen, colours["O_PTLen"]);
            Assert.Equal(Color.MistyRose, colours["O_Price"]);
            Assert.Equal(Color.Moccasin, colours["O_Code"]);
            // A parameter with no colour rule keeps an empty back colour.
            Assert.True(colours["O_DpafZL1"].IsEmpty);
        }
    }
}
