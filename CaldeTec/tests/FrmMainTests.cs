/*
 * Drives frmMAIN through its controls and private handlers and checks the values it derives:
 * exchanger dimensions from a chosen type, the split of a width into units, bypass width and
 * velocity, airflow and massflow, default values and the flyout. Each form comes from NewForm, so
 * Load never runs. Text is set on the editor boxes so their change events run the form's own
 * recalculation. Focus, leave and click handlers are called directly by name. Modal message boxes
 * are answered through Answering, whose count is checked where a dialog is expected or must not
 * appear.
 */
using System;
using System.Data;
using System.IO;
using System.Linq;
using System.Threading;
using System.Windows.Forms;
using Xunit;
using static CaldeTec.Tests.FormHelper;

namespace CaldeTec.Tests
{
    public class FrmMainTests
    {
        [Fact]
        public void ChoosingAnExchangerTypeSetsItsDimensionsAndFactor()
        {
            var f = NewForm();
            var types = modCommon.FillWisselaarArray();
            Set(f, "WisselaarTypen", types);
            foreach (string t in types)
                f.cmbExchanger_Type.Properties.Items.Add(t.Split(';')[0]);
            // The prefix includes the ';' so only the entry named exactly TSK-800 matches, not a
            // longer name that starts with it.
            f.cmbExchanger_Type.SelectedIndex = types.FindIndex(t => t.StartsWith("TSK-800;"));
            Handler(f, "cmbExchanger_Type_SelectedIndexChanged");
            Assert.Equal(new[] { 1131d, 900d, 800d }, new[] { Get<double>(f, "WTWX_Lengte"), Get<double>(f, "WTWX_Hoogte"), Get<double>(f, "WTWX_OpeningsHoogte") });
            Assert.Equal("max build width = 1500 mm", f.lblMaxBuildWidth.Text);
            Assert.Equal(2, Get<int>(f, "WisselaarFactor"));
            Assert.Equal(Data_ProgramSettings.WisselaarModel.TSK, Get<Data_ProgramSettings>(f, "_ProgramSettings").CalculationType);
        }

        [Fact]
        public void TheWidthIsSplitIntoUnitsNoWiderThanTheMaximum()
        {
            var f = NewForm();
            // Set directly so the split below works against a known maximum of 1200.
            Set(f, "WTWX_MaxBreedte", 1200d);
            f.txtAvailableWidth.Text = "2500";
            // With no bypass, the exchanger width is expected to equal the whole available width.
            Assert.Equal("2500", f.txtExchanger_Width.Text);
            // 2500 over a maximum of 1200 needs 3 units, and 2500 / 3 is 833.33. So two units get
            // 833 and one gets 834, which adds up to exactly 2500.
            Assert.Equal(new[] { "2 x 833", "1 x 834" }, f.lbxWisselaars.Items.Cast<string>());
            Assert.Equal("3", f.txtExchanger_Quantity.Text);
        }

        [Fact]
        public void BelowTheMinimumWidthOnlyTheMessageIsListed()
        {
            var f = NewForm();
            Set(f, "WTWX_MaxBreedte", 1200d);
            f.txtAvailableWidth.Text = "200";
            // 200 is below the 300 mm minimum, so the list holds the two-line message instead of
            // units and the quantity stays empty.
            Assert.Equal(new[] { "Minimal exchanger width = ", "300 mm" }, f.lbxWisselaars.Items.Cast<string>());
            Assert.Equal("", f.txtExchanger_Quantity.Text);
        }

        [Fact]
        public void BypassWidthFollowsFromVelocityAndVelocityFromWidth()
        {
            var f = NewForm();
            f.txtAvailableWidth.Text = "3000";
            f.txtiWT_Airflow.Text = "7200";
            f.txtiZT_Airflow.Text = "3600";
            // Checking the bypass is expected to open exactly one question, answered No; Answering
            // returns 1 only if a single modal dialog appeared.
            Assert.Equal(1, Answering(DialogResult.No, () => f.chkBypass.Checked = true));
            f.txtBypass_Height.Text = "1000";
            // The GotFocus handler runs before the text is set, as when a user enters the box, so
            // the velocity typed next is the value the width is derived from.
            Handler(f, "txtBypass_MaxAirVelocity_GotFocus");
            f.txtBypass_MaxAirVelocity.Text = "4";
            // 500 fits 7200 / 3600 = 2 per second through a 1000 mm high opening at 4: 2 / (1 × 4)
            // = 0.5 m. The exchanger keeps the rest of the 3000, which is 2500.
            Assert.Equal("500", f.txtBypass_Width.Text);
            Assert.Equal("2500", f.txtExchanger_Width.Text);
            Handler(f, "txtBypass_Width_GotFocus");
            f.txtBypass_Width.Text = "400";
            // In the other direction, 2 / (1 × 0.4) = 5 for the velocity and 3000 − 400 = 2600 for
            // the exchanger.
            Assert.Equal("5", f.txtBypass_MaxAirVelocity.Text);
            Assert.Equal("2600", f.txtExchanger_Width.Text);
        }

        [Fact]
        public void AnEmptyBypassFieldStopsNoEditOfTheForm()
        {
            var f = NewForm();
            Answering(DialogResult.No, () => f.chkBypass.Checked = true);
            f.txtBypass_Height.Text = "";
            // IsDirty is cleared so the next assert shows that the width edit alone marks the form
            // changed, even while the bypass height is empty.
            Set(f, "IsDirty", false);
            f.txtAvailableWidth.Text = "2000";
            Assert.True(Get<bool>(f, "IsDirty"));
            // Leaving the empty height box must open no dialog (count 0), and the defaults button
            // must still work afterwards.
            Assert.Equal(0, Answering(DialogResult.OK, () => Handler(f, "txtBypass_Hoogte_Leave")));
            Handler(f, "btnDefaultWaarden_Click");
            Assert.Equal("22", f.txtiWA_Temp.Text);
        }

        [Fact]
        public void TheBypassVelocityIsKeptBetween1And20()
        {
            var f = NewForm();
            Answering(DialogResult.No, () => f.chkBypass.Checked = true);
            f.txtBypass_MaxAirVelocity.Text = "25";
            // 25 is above the range, so one message is shown and the box is reset to the upper
            // bound 20.
            Assert.Equal(1, Answering(DialogResult.OK, () => Handler(f, "txtBypass_MaxAirVelocity_Validated")));
            Assert.Equal("20", f.txtBypass_MaxAirVelocity.Text);
            f.txtBypass_MaxAirVelocity.Text = "0,4";
            // Below 1 the box is raised to the lower bound 1, again with exactly one message.
            Assert.Equal(1, Answering(DialogResult.OK, () => Handler(f, "txtBypass_MaxAirVelocity_Validated")));
            Assert.Equal("1", f.txtBypass_MaxAirVelocity.Text);
        }

        [Fact]
        public void AirflowAndMassflowFollowEachOtherThroughTheAirDensity()
        {
            var f = NewForm();
            f.txtiWT_Airflow.Text = "500";
            // 500 → 600 and 1200 → 1000 both fit a factor of 1.2: it multiplies an airflow into a
            // massflow and divides a massflow back into an airflow.
            Assert.Equal("600", f.txtiWT_AirMassflow.Text);
            f.txtiZA_AirMassflow.Text = "1200";
            Assert.Equal("1000", f.txtiZA_Airflow.Text);
        }

        [Fact]
        public void CopyAirflowToAllFillsTheOtherStreams()
        {
            var f = NewForm();
            f.txtiWT_Airflow.Text = "500";
            Handler(f, "btnCopyAirflowToAll_Click");
            Assert.All(new[] { f.txtiWA_Airflow, f.txtiZT_Airflow, f.txtiZA_Airflow }, t => Assert.Equal("500", t.Text));
            // ZA massflow reaching 600 shows that each copied airflow also runs its own massflow
            // update.
            Assert.Equal("600", f.txtiZA_AirMassflow.Text);
        }

        [Fact]
        public void LeavingTheWinterSupplyFlowFillsOnlyEmptyFlows()
        {
            var f = NewForm();
            f.txtiZT_Airflow.Text = "300";
            f.txtiWT_Airflow.Text = "500";
            Handler(f, "txtWinter_TV_LHH_Leave");
            // WA and ZA were empty and take WT's 500; ZT already held 300 and keeps it.
            Assert.Equal(new[] { "500", "300", "500" }, new[] { f.txtiWA_Airflow.Text, f.txtiZT_Airflow.Text, f.txtiZA_Airflow.Text });
        }

        [Fact]
        public void DefaultValuesResetTemperaturesAndHumidities()
        {
            var f = NewForm();
            f.txtiWT_Temp.Text = "5";
            f.txtiWT_Airflow.Text = "500";
            Handler(f, "btnDefaultWaarden_Click");
            // The eight expected texts are temperature then humidity for WT, WA, ZT and ZA, in
            // that order; the airflow typed before must survive the reset.
            Assert.Equal(new[] { "-10", "90", "22", "40", "30", "40", "24", "50" },
                new[] { f.txtiWT_Temp, f.txtiWT_RH, f.txtiWA_Temp, f.txtiWA_RH, f.txtiZT_Temp, f.txtiZT_RH, f.txtiZA_Temp, f.txtiZA_RH }.Select(t => t.Text));
            Assert.Equal("500", f.txtiWT_Airflow.Text);
        }

        [Fact]
        public void ResetSomeItemsClosesTheFlyoutAndClearsTheEn308Boxes()
        {
            var f = NewForm();
            f.FlyoutPanel1.ShowPopup();
            f.txtNorm308_Capacity.Text = "12";
            // ResetSomeItems is private and reached by name. It must close the flyout opened above
            // and set both EN308 boxes to NC.
            Call(f, "ResetSomeItems");
            Assert.False(f.FlyoutPanel1.IsPopupOpen);
            Assert.Equal("NC NC", f.txtNorm308_Capacity.Text + " " + f.txtNorm308_Efficiency.Text);
        }

        [Fact]
        public void TheFlyoutShowsTheUnitsAndCloses()
        {
            var f = NewForm();
            Set(f, "WTWX_MaxBreedte", 1200d);
            f.txtExchanger_Width.Text = "1000";
            // A width of 1000 fits under the maximum of 1200, so the flyout lists a single unit of
            // 1000.
            Handler(f, "btnShow_FlyPopUp_Click");
            Assert.True(f.FlyoutPanel1.IsPopupOpen);
            Assert.Equal(new[] { "1 x 1000" }, f.lbxWisselaars.Items.Cast<string>());
            Handler(f, "btnClose_FlyPopUp_Click");
            Assert.False(f.FlyoutPanel1.IsPopupOpen);
        }

        [Fact]
        public void ADecimalKeyInTheWidthBecomesTheCulturesSeparator()
        {
            var f = NewForm();
            var e = new KeyPressEventArgs('.');
            // The handler changes KeyChar on the same KeyPressEventArgs object, which the test
            // then reads back. Comparing with the current culture's separator keeps the test valid
            // in any culture.
            Call(f, "txtAvailableWidth_KeyPress", null, e);
            Assert.Equal(Thread.CurrentThread.CurrentCulture.NumberFormat.NumberDecimalSeparator, e.KeyChar.ToString());
        }

        [Fact]
        public void ClosingTheFormEndsTheEngineService()
        {
            var f = NewForm();
            var engine = new braretia.Eng.Hol.HolEngine();
            // A real engine is started on the Data folder next to the test binaries, and
            // ServiceStart is expected to give 0 there.
            Assert.Equal(0, engine.ServiceStart(Path.Combine(AppDomain.CurrentDomain.BaseDirectory, "Data"), ""));
            // The engine is also held in a local so it can still be called after the close handler
            // clears the form's field; the test then expects 10 from Calculate.
            Set(f, "oInterface", engine);
            Call(f, "frmMAIN_FormClosing", null, new FormClosingEventArgs(CloseReason.UserClosing, false));
            Assert.Null(Get<object>(f, "oInterface"));
            Assert.Equal(10, engine.Calculate(""));
        }

        [Fact]
        public void TheProgramSettingsDialogSavesWhatTheProgramReadsBack()
        {
            // The settings file is read first so the finally block can write it back and reload
            // the dictionary. That leaves later tests with the original settings even if an assert
            // fails.
            string file = modCommon.ProgramSettingsFile, saved = File.ReadAllText(file);
            try
            {
                var dlg = new frmProgramSettings();
                // Settings rows hold the key in column 0 and the value as text in column 1; First
                // throws if no iWT_Temp row exists.
                dlg.Settings.Rows.Cast<DataRow>().First(r => (string)r[0] == "iWT_Temp")[1] = "-15";
                dlg.btnSave_Click(null, EventArgs.Empty);
                Assert.Equal(-15, modCommon.ProgramSettingsDictionaryToDataClass().iWT_Temp);
            }
            finally
            {
                File.WriteAllText(file, saved);
                modCommon.FillProgramSettingsDictionary();
            }
        }
    }
}
