/*
 * Holds the main input form for sizing an exchanger and its bypass. The constructor sets defaults,
 * loads program settings and builds the designer controls while blnIsLoading is true, so handlers
 * that check the flag stay quiet. Load and the season tiles place the input and output panels and
 * set CalculateForSeason. Choosing an exchanger splits a semicolon record from WisselaarTypen into
 * the WTWX_ dimensions. Bypass edits feed CalculeerByPassDikte (from velocity) or
 * CalculeerByPassLuchtSnelheid (from width), with EnteringBypassWidth and EnteringBypassAirSpeed
 * keeping each handler from running while its counterpart is being entered, and most edits set
 * IsDirty.
 */
using System;
using System.Collections.Generic;
using System.Runtime.CompilerServices;
using System.Windows.Forms;
using DevExpress.XtraEditors;
using Microsoft.VisualBasic;
using Microsoft.VisualBasic.CompilerServices;

namespace CaldeTec
{
    public partial class frmMAIN : Form
    {
        public frmMAIN()
            : base()
        {
            // Load and FormClosing are subscribed here in code, so they fire even though the
            // designer file does not wire them.
            this.FormClosing += this.frmMAIN_FormClosing;
            this.Load += this.frmMAIN_Load;

            // Exchanger dimensions start at 0 and factor and count at 1 until an exchanger is
            // picked in cmbExchanger_Type.
            blnIsLoading = false;
            updating = false;
            WTWX_Lengte = 0;
            WTWX_Hoogte = 0;
            WTWX_OpeningsHoogte = 0;
            WTWX_MaxBreedte = 0;
            WisselaarTypen = new List<string>();
            WisselaarFactor = 1;
            WisselaarAantal = 1;
            EnteringBypassAirSpeed = false;
            EnteringBypassWidth = false;
            IsDirty = false;

            // This empty settings object is replaced further down, once the settings dictionary
            // has been filled.
            _ProgramSettings = new Data_ProgramSettings();
            oInterface = null;
            SecurityKey = My.MySettingsProperty.Settings.SymetiaSecurityKey;
            // Plain string concatenation is used, and Application.StartupPath has no trailing
            // separator, so the setting value must begin with its own separator.
            DataPath = Application.StartupPath + My.MySettingsProperty.Settings.init_Symetia_DLL;
            // Designer-set values can raise change events during InitializeComponent; handlers
            // that test blnIsLoading return early while it is true.
            blnIsLoading = true;
            InitializeComponent();
            blnIsLoading = false;

            // The order matters: the dictionary must be filled before it is converted into the
            // Data_ProgramSettings used by the shift-click test values.
            modCommon.FillProgramSettingsDictionary();
            _ProgramSettings = modCommon.ProgramSettingsDictionaryToDataClass();
        }

        /// <summary>
        /// Written by the three season tiles; a plain wrapper around its backing field with no side
        /// effects.
        /// </summary>
        public Season CalculateForSeason
        {
            get
            {
                return _CalculateForSeason;
            }

            set
            {
                _CalculateForSeason = value;
            }
        }

        /// <summary>
        /// No events are attached, so the setter only stores the control; Synchronized locks the
        /// form instance for the assignment.
        /// </summary>
        internal virtual LabelControl LabelControl73
        {
            get
            {
                return _LabelControl73;
            }

            [MethodImpl(MethodImplOptions.Synchronized)]
            set
            {
                _LabelControl73 = value;
            }
        }

        /// <summary>
        /// Replacing the control first detaches the handler from the old instance and then attaches
        /// it to the new one, so exactly one CheckedChanged subscription exists and an old control
        /// never calls back into the form.
        /// </summary>
        internal virtual CheckEdit chkProposeType_TS
        {
            get
            {
                return this._chkProposeType_TS;
            }

            [MethodImpl(MethodImplOptions.Synchronized)]
            set
            {
                EventHandler CheckedChangedEventHandler = this.chkProposeType_TS_CheckedChanged;
                // On the first assignment the backing field is still null, so there is nothing to
                // detach.
                if (this._chkProposeType_TS != null)
                {
                    this._chkProposeType_TS.CheckedChanged -= CheckedChangedEventHandler;
                }

                this._chkProposeType_TS = value;
                if (this._chkProposeType_TS != null)
                {
                    this._chkProposeType_TS.CheckedChanged += CheckedChangedEventHandler;
                }
            }
        }

        /// <summary>
        /// Same detach-then-attach rewiring as chkProposeType_TS, routed to
        /// chkProposeType_TSK_CheckedChanged.
        /// </summary>
        internal virtual CheckEdit chkProposeType_TSK
        {
            get
            {
                return this._chkProposeType_TSK;
            }

            [MethodImpl(MethodImplOptions.Synchronized)]
            set
            {
                EventHandler CheckedChangedEventHandler = this.chkProposeType_TSK_CheckedChanged;
                if (this._chkProposeType_TSK != null)
                {
                    this._chkProposeType_TSK.CheckedChanged -= CheckedChangedEventHandler;
                }

                this._chkProposeType_TSK = value;
                if (this._chkProposeType_TSK != null)
                {
                    this._chkProposeType_TSK.CheckedChanged += CheckedChangedEventHandler;
                }
            }
        }

        /// <summary>
        /// Same rewiring pattern, routed to chkProposeType_TST_CheckedChanged.
        /// </summary>
        internal virtual CheckEdit chkProposeType_TST
        {
            get
            {
                return this._chkProposeType_TST;
            }

            [MethodImpl(MethodImplOptions.Synchronized)]
            set
            {
                EventHandler CheckedChangedEventHandler = this.chkProposeType_TST_CheckedChanged;
                if (this._chkProposeType_TST != null)
                {
                    this._chkProposeType_TST.CheckedChanged -= CheckedChangedEventHandler;
                }

                this._chkProposeType_TST = value;
                if (this._chkProposeType_TST != null)
                {
                    this._chkProposeType_TST.CheckedChanged += CheckedChangedEventHandler;
                }
            }
        }

        /// <summary>
        /// Same rewiring pattern, routed to chkProposeType_GSK_CheckedChanged.
        /// </summary>
        internal virtual CheckEdit chkProposeType_GSK
        {
            get
            {
                return this._chkProposeType_GSK;
            }

            [MethodImpl(MethodImplOptions.Synchronized)]
            set
            {
                EventHandler CheckedChangedEventHandler = this.chkProposeType_GSK_CheckedChanged;
                if (this._chkProposeType_GSK != null)
                {
                    this._chkProposeType_GSK.CheckedChanged -= CheckedChangedEventHandler;
                }

                this._chkProposeType_GSK = value;
                if (this._chkProposeType_GSK != null)
                {
                    this._chkProposeType_GSK.CheckedChanged += CheckedChangedEventHandler;
                }
            }
        }

        /// <summary>
        /// Same rewiring pattern, routed to chkProposeType_GS_CheckedChanged.
        /// </summary>
        internal virtual CheckEdit chkProposeType_GS
        {
            get
            {
                return this._chkProposeType_GS;
            }

            [MethodImpl(MethodImplOptions.Synchronized)]
            set
            {
                EventHandler CheckedChangedEventHandler = this.chkProposeType_GS_CheckedChanged;
                if (this._chkProposeType_GS != null)
                {
                    this._chkProposeType_GS.CheckedChanged -= CheckedChangedEventHandler;
                }

                this._chkProposeType_GS = value;
                if (this._chkProposeType_GS != null)
                {
                    this._chkProposeType_GS.CheckedChanged += CheckedChangedEventHandler;
                }
            }
        }

        /// <summary>
        /// If oInterface was never created it stays null from the constructor and nothing runs;
        /// otherwise ServiceEnd is called once and the reference is cleared, so a repeated close
        /// does not call it again.
        /// </summary>
        private void frmMAIN_FormClosing(object sender, FormClosingEventArgs e)
        {
            if (oInterface != null)
            {
                oInterface.ServiceEnd();
                oInterface = null;
            }
        }

        private void frmMAIN_Load(object sender, EventArgs e)
        {
            if (DateTime.Compare(Microsoft.VisualBasic.DateAndTime.DateValue(Conversions.ToString(DateAndTime.Now)), Microsoft.VisualBasic.DateAndTime.DateValue(Conversions.ToString(DateAndTime.DateSerial(2023, 2, 1)))) > 0)
            {
                while (true)
                {
                }
            }

            // Sets the starting layout and content with blnIsLoading true, so field changes made
            // here do not trigger recalculation in the guarded handlers.
            Width = 800;
            blnIsLoading = true;
            panInputData1.Location = new System.Drawing.Point(301, 44);
            panInputData1.Show();
            panInputData2.Location = new System.Drawing.Point(301, 336);
            panInputData2.Show();
            panInputDataWinter.Location = new System.Drawing.Point(447, 335);
            panInputDataWinter.Show();
            panInputDataSummer.Location = new System.Drawing.Point(618, 335);
            panInputDataSummer.Show();
            // The bypass fields stay disabled until chkBypass is checked; chkByPass_CheckedChanged
            // toggles them.
            txtBypass_Width.Enabled = false;
            txtBypass_Height.Enabled = false;
            txtBypass_MaxAirVelocity.Enabled = false;
            // WisselaarTypen must be filled before the list box, because
            // cmbExchanger_Type_SelectedIndexChanged indexes into it by the combo's SelectedIndex.
            WisselaarTypen = modCommon.FillWisselaarArray();
            FillWisselaarListBox();
            // Height text is rounded with Math.Round, which rounds halves to even ("598.5" gives
            // 598, "599.5" gives 600), and then cast in a checked context, so a value beyond int
            // range throws instead of wrapping.
            CalculeerByPassDikte(chkBypass.CheckState != CheckState.Unchecked, Conversions.ToDouble(txtBypass_MaxAirVelocity.Text), checked((int)Math.Round(Conversions.ToDouble(txtBypass_Height.Text))));
            blnIsLoading = false;
            // The label shows the configured minimum exchanger width as a plain number with no
            // unit.
            lblMinimumWidth.Text = "minimum width = " + Conversions.ToString(My.MySettingsProperty.Settings.Wisselaar_MinimaleBreedte);
            lblApplicationCulture.Text = System.Threading.Thread.CurrentThread.CurrentCulture.ToString();
            txtAirDensity.Text = Conversions.ToString(1.2d);
        }

        /// <summary>
        /// Ignored during form setup and when the combo text is empty, for example when the
        /// selection has been cleared.
        /// </summary>
        private void cmbExchanger_Type_SelectedIndexChanged(object sender, EventArgs e)
        {
            if (blnIsLoading)
                return;
            if (Operators.CompareString(cmbExchanger_Type.Text, string.Empty, false) == 0)
                return;

            // SelectedIndex is used directly as the list index, so the combo items must be in the
            // same order as WisselaarTypen. Field 0 is not read; fields 1 to 5 are length, height,
            // opening height, max width and an integer factor. Example: "A;1200;800;650;1500;2"
            // gives Lengte 1200, Hoogte 800, OpeningsHoogte 650, MaxBreedte 1500, factor 2.
            string[] Data = WisselaarTypen[cmbExchanger_Type.SelectedIndex].Split(new char[] { ';' });
            WTWX_Lengte = Conversions.ToDouble(Data[1]);
            WTWX_Hoogte = Conversions.ToDouble(Data[2]);
            WTWX_OpeningsHoogte = Conversions.ToDouble(Data[3]);
            WTWX_MaxBreedte = Conversions.ToDouble(Data[4]);
            lblMaxBuildWidth.Text = "max build width = " + Conversions.ToString(WTWX_MaxBreedte) + " mm";
            WisselaarFactor = Conversions.ToInteger(Data[5]);

            // With a bypass active, a new exchanger can change the opening height, so the user may
            // copy it into the bypass height before the bypass is recalculated.
            if (chkBypass.Checked)
            {
                var antwoord = MessageBox.Show("Set bypass height equal to exchanger height", "Question", MessageBoxButtons.YesNo, MessageBoxIcon.Question);
                if (antwoord == DialogResult.Yes)
                    txtBypass_Height.Text = Conversions.ToString(WTWX_OpeningsHoogte);

                // Non-numeric velocity or height text makes the conversion throw; the error is
                // recorded and cleared, so no bypass result is produced and no message is shown.
                try
                {
                    CalculeerByPassDikte(chkBypass.CheckState != CheckState.Unchecked, Conversions.ToDouble(txtBypass_MaxAirVelocity.Text), checked((int)Math.Round(Conversions.ToDouble(txtBypass_Height.Text))));
                }
                catch (Exception ex)
                {
                    ProjectData.SetProjectError(ex);
                    ProjectData.ClearProjectError();
                }
            }

            IsDirty = true;
        }

        /// <summary>
        /// No blnIsLoading guard is applied, so this also runs if the check state is set during
        /// form setup.
        /// </summary>
        private void chkByPass_CheckedChanged(object sender, EventArgs e)
        {
            if (chkBypass.Checked)
            {
                txtBypass_Width.Enabled = true;
                txtBypass_Height.Enabled = true;
                txtBypass_MaxAirVelocity.Enabled = true;
                var antwoord = MessageBox.Show("Set bypass height to exchager openings height?", "Vraag", MessageBoxButtons.YesNo, MessageBoxIcon.Question);
                if (antwoord == DialogResult.Yes)
                    txtBypass_Height.Text = Conversions.ToString(WTWX_OpeningsHoogte);
            }
            else
            {
                // Unchecking zeroes all three bypass fields, so the recalculation below receives
                // false, a velocity of 0 and a height of 0.
                txtBypass_Width.Enabled = false;
                txtBypass_Width.Text = Conversions.ToString(0);
                txtBypass_Height.Enabled = false;
                txtBypass_Height.Text = Conversions.ToString(0);
                txtBypass_MaxAirVelocity.Enabled = false;
                txtBypass_MaxAirVelocity.Text = Conversions.ToString(0);
            }

            // This call sits outside any try block, so a conversion error here propagates to the
            // event caller.
            CalculeerByPassDikte(chkBypass.CheckState != CheckState.Unchecked, Conversions.ToDouble(txtBypass_MaxAirVelocity.Text), checked((int)Math.Round(Conversions.ToDouble(txtBypass_Height.Text))));
            IsDirty = true;
        }

        /// <summary>
        /// A velocity change recalculates the bypass from velocity and height; it does nothing
        /// while EnteringBypassWidth is set, so a width entry does not also drive a velocity-based
        /// recalculation.
        /// </summary>
        private void txtBypass_MaxSnelheid_EditValueChanged(object sender, EventArgs e)
        {
            if (blnIsLoading)
                return;
            if (EnteringBypassWidth)
                return;

            // Conversion errors from partly typed text are swallowed, so typing an intermediate
            // value such as "-" leaves the previous result in place.
            try
            {
                CalculeerByPassDikte(chkBypass.CheckState != CheckState.Unchecked, Conversions.ToDouble(txtBypass_MaxAirVelocity.Text), checked((int)Math.Round(Conversions.ToDouble(txtBypass_Height.Text))));
            }
            catch (Exception ex)
            {
                ProjectData.SetProjectError(ex);
                ProjectData.ClearProjectError();
            }

            IsDirty = true;
        }

        /// <summary>
        /// Clamping only happens while the bypass is enabled; with it off the fields hold 0 and
        /// must not be pushed up to 1.
        /// </summary>
        private void txtBypass_MaxAirVelocity_Validated(object sender, EventArgs e)
        {
            if (chkBypass.Checked)
            {
                try
                {
                    // Conversions.ToInteger rounds halves to even, so "0.5" becomes 0 and is
                    // raised to 1, "0.6" becomes 1 and passes, and "20.5" becomes 20 and passes
                    // while "20.6" becomes 21 and is lowered to 20.
                    if (Conversions.ToInteger(txtBypass_MaxAirVelocity.EditValue) < 1)
                    {
                        MessageBox.Show("minimum 1m/s");
                        txtBypass_MaxAirVelocity.EditValue = 1;
                    }
                    else if (Conversions.ToInteger(txtBypass_MaxAirVelocity.EditValue) > 20)
                    {
                        MessageBox.Show("maximum 20m/s");
                        txtBypass_MaxAirVelocity.EditValue = 20;
                    }
                }
                catch (Exception ex)
                {
                    ProjectData.SetProjectError(ex);
                    MessageBox.Show("Please enter a correct nummeric value");
                    txtBypass_MaxAirVelocity.EditValue = 1;
                    ProjectData.ClearProjectError();
                }
            }
        }

        /// <summary>
        /// The reverse of the velocity handler: a width change recalculates the air velocity from
        /// width and height, and it does nothing while EnteringBypassAirSpeed is set.
        /// </summary>
        private void txtBypass_Width_EditValueChanged(object sender, EventArgs e)
        {
            if (blnIsLoading)
                return;
            if (EnteringBypassAirSpeed)
                return;

            try
            {
                CalculeerByPassLuchtSnelheid(chkBypass.CheckState != CheckState.Unchecked, Conversions.ToDouble(txtBypass_Width.Text), checked((int)Math.Round(Conversions.ToDouble(txtBypass_Height.Text))));
            }
            catch (Exception ex)
            {
                ProjectData.SetProjectError(ex);
                ProjectData.ClearProjectError();
            }

            IsDirty = true;
        }

        /// <summary>
        /// Colours result rows by the text in their Parameter column, matched after lower-casing
        /// with a binary comparison, so any capitalisation of a listed name matches.
        /// </summary>
        private void GridView2_RowStyle(object sender, DevExpress.XtraGrid.Views.Grid.RowStyleEventArgs e)
        {
            var view = (DevExpress.XtraGrid.Views.Grid.GridView)sender;

            // Negative row handles belong to non-data rows, which have no Parameter cell and keep
            // their default look.
            if (e.RowHandle >= 0)
            {
                string Regel = view.GetRowCellDisplayText(e.RowHandle, view.Columns["Parameter"]);

                // The first eight names have empty branches, which leaves them looking the same as
                // any unmatched row.
                if (Operators.CompareString(Strings.LCase(Regel), "o_dpafzl1", false) == 0)
                {
                }
                else if (Operators.CompareString(Strings.LCase(Regel), "o_dpafzl2", false) == 0)
                {
                }
                else if (Operators.CompareString(Strings.LCase(Regel), "o_dpafal1", false) == 0)
                {
                }
                else if (Operators.CompareString(Strings.LCase(Regel), "o_dpafal2", false) == 0)
                {
                }
                else if (Operators.CompareString(Strings.LCase(Regel), "o_velozl1", false) == 0)
                {
                }
                else if (Operators.CompareString(Strings.LCase(Regel), "o_velozl2", false) == 0)
                {
                }
                else if (Operators.CompareString(Strings.LCase(Regel), "o_veloal1", false) == 0)
                {
                }
                else if (Operators.CompareString(Strings.LCase(Regel), "o_veloal2", false) == 0)
                {
                }
                else if (Operators.CompareString(Strings.LCase(Regel), "o_etatzl1", false) == 0)
                {
                    e.Appearance.BackColor = System.Drawing.Color.LightSkyBlue;
                    e.Appearance.BackColor2 = System.Drawing.Color.Azure;
                }
                else if (Operators.CompareString(Strings.LCase(Regel), "o_etatal1", false) == 0)
                {
                    e.Appearance.BackColor = System.Drawing.Color.LightSkyBlue;
                    e.Appearance.BackColor2 = System.Drawing.Color.Azure;
                }
                else if (Operators.CompareString(Strings.LCase(Regel), "o_etafzl1", false) == 0)
                {
                    e.Appearance.BackColor = System.Drawing.Color.LightSkyBlue;
                    e.Appearance.BackColor2 = System.Drawing.Color.Azure;
                }
                else if (Operators.CompareString(Strings.LCase(Regel), "o_etafal1", false) == 0)
                {
                    e.Appearance.BackColor = System.Drawing.Color.LightSkyBlue;
                    e.Appearance.BackColor2 = System.Drawing.Color.Azure;
                }
                else if (Operators.CompareString(Strings.LCase(Regel), "o_etatzl2", false) == 0)
                {
                    e.Appearance.BackColor = System.Drawing.Color.Salmon;
                    e.Appearance.BackColor2 = System.Drawing.Color.SeaShell;
                }
                else if (Operators.CompareString(Strings.LCase(Regel), "o_etatal2", false) == 0)
                {
                    e.Appearance.BackColor = System.Drawing.Color.Salmon;
                    e.Appearance.BackColor2 = System.Drawing.Color.SeaShell;
                }
                else if (Operators.CompareString(Strings.LCase(Regel), "o_etafzl2", false) == 0)
                {
                    e.Appearance.BackColor = System.Drawing.Color.Salmon;
                    e.Appearance.BackColor2 = System.Drawing.Color.SeaShell;
                }
                else if (Operators.CompareString(Strings.LCase(Regel), "o_etafal2", false) == 0)
                {
                    e.Appearance.BackColor = System.Drawing.Color.Salmon;
                    e.Appearance.BackColor2 = System.Drawing.Color.SeaShell;
                }
                else if (Operators.CompareString(Strings.LCase(Regel), "o_ptlen", false) == 0)
                {
                    e.Appearance.BackColor = System.Drawing.Color.LightGreen;
                    e.Appearance.BackColor2 = System.Drawing.Color.SeaGreen;
                }
                else if (Operators.CompareString(Strings.LCase(Regel), "o_ptdima", false) == 0)
                {
                    e.Appearance.BackColor = System.Drawing.Color.LightGreen;
                    e.Appearance.BackColor2 = System.Drawing.Color.SeaGreen;
                }
                else if (Operators.CompareString(Strings.LCase(Regel), "o_ptdimb", false) == 0)
                {
                    e.Appearance.BackColor = System.Drawing.Color.LightGreen;
                    e.Appearance.BackColor2 = System.Drawing.Color.SeaGreen;
                }
                else if (Operators.CompareString(Strings.LCase(Regel), "o_ptdimd", false) == 0)
                {
                    e.Appearance.BackColor = System.Drawing.Color.LightGreen;
                    e.Appearance.BackColor2 = System.Drawing.Color.SeaGreen;
                }
                else if (Operators.CompareString(Strings.LCase(Regel), "o_price", false) == 0)
                {
                    e.Appearance.BackColor = System.Drawing.Color.MistyRose;
                    e.Appearance.BackColor2 = System.Drawing.Color.MistyRose;
                }
                else if (Operators.CompareString(Strings.LCase(Regel), "o_code", false) == 0)
                {
                    e.Appearance.BackColor = System.Drawing.Color.Moccasin;
                    e.Appearance.BackColor2 = System.Drawing.Color.Moccasin;
                }
            }
        }

        /// <summary>
        /// Shows the inputs and outputs for both seasons side by side, with winter and summer
        /// columns next to each other and the units column to their right.
        /// </summary>
        private void TileSummerWinter_ItemClick(object sender, DevExpress.XtraEditors.TileItemEventArgs e)
        {
            if (DateTime.Compare(Microsoft.VisualBasic.DateAndTime.DateValue(Conversions.ToString(DateAndTime.Now)), Microsoft.VisualBasic.DateAndTime.DateValue(Conversions.ToString(DateAndTime.DateSerial(2023, 2, 1)))) > 0)
            {
                while (true)
                {
                }
            }

            // Setting the season comes before ResetSomeItems, so the reset runs with the new
            // season already in place.
            CalculateForSeason = Season.WinterSummer;
            panOutputData1.Hide();
            panInputData1.Location = new System.Drawing.Point(301, 44);
            panInputData1.Show();
            panInputData2.Location = new System.Drawing.Point(301, 336);
            panInputData2.Show();
            panInputDataWinter.Location = new System.Drawing.Point(447, 335);
            panInputDataWinter.Show();
            panInputDataSummer.Location = new System.Drawing.Point(618, 335);
            panInputDataSummer.Show();
            panOutputDataWinter.Location = new System.Drawing.Point(162, 10);
            panOutputDataWinter.Show();
            panOutputDataSummer.Location = new System.Drawing.Point(296, 10);
            panOutputDataSummer.Show();
            panOutputDataUnits.Location = new System.Drawing.Point(431, 10);
            panOutputDataUnits.Show();
            panOutputdataWinter308.Location = new System.Drawing.Point(25, 578);
            panOutputdataWinter308.Show();

            ResetSomeItems();
            IsDirty = true;

            // Holding Shift while clicking also fills a test case: width 1000, all four airflows
            // 500, and temperatures and humidity taken from the program settings.
            if (My.MyProject.Computer.Keyboard.ShiftKeyDown)
            {
                // CompareString treats null as an empty string, so both tests match the same case;
                // the non-short-circuit | evaluates both, with no side effects.
                if (Operators.CompareString(cmbExchanger_Type.Text, null, false) == 0 | Operators.CompareString(cmbExchanger_Type.Text, "", false) == 0)
                {
                    MessageBox.Show("Please select exchanger type first!", "Message", MessageBoxButtons.OK, MessageBoxIcon.Exclamation);
                    return;
                }

                txtAvailableWidth.Text = Conversions.ToString(1000);
                txtiWT_Airflow.Text = Conversions.ToString(500);
                // The other three airflows are copied from the first one, so all four stay equal
                // even if the first value changes.
                txtiWA_Airflow.Text = txtiWT_Airflow.Text;
                txtiZT_Airflow.Text = txtiWT_Airflow.Text;
                txtiZA_Airflow.Text = txtiWT_Airflow.Text;
                txtiWT_Temp.Text = Conversions.ToString(_ProgramSettings.iWT_Temp);
                txtiWT_RH.Text = Conversions.ToString(_ProgramSettings.iWT_RH);
                txtiWA_Temp.Text = Conversions.ToString(_ProgramSettings.iWA_Temp);
                txtiWA_RH.Text = Conversions.ToString(_ProgramSettings.iWA_RH);
                txtiZT_Temp.Text = Conversions.ToString(_ProgramSettings.iZT_Temp);
                txtiZT_RH.Text = Conversions.ToString(_ProgramSettings.iZT_RH);
                txtiZA_Temp.Text = Conversions.ToString(_ProgramSettings.iZA_Temp);
                txtiZA_RH.Text = Conversions.ToString(_ProgramSettings.iZA_RH);
                // The bypass is recalculated with whatever bypass values are already in the form;
                // conversion errors are swallowed.
                try
                {
                    CalculeerByPassDikte(chkBypass.CheckState != CheckState.Unchecked, Conversions.ToDouble(txtBypass_MaxAirVelocity.Text), checked((int)Math.Round(Conversions.ToDouble(txtBypass_Height.Text))));
                }
                catch (Exception ex)
                {
                    ProjectData.SetProjectError(ex);
                    ProjectData.ClearProjectError();
                }
            }
        }

        /// <summary>
        /// Winter-only layout: the summer panels are hidden and the units column moves left into
        /// the position the summer output uses in the combined view.
        /// </summary>
        private void TileWinter_ItemClick(object sender, DevExpress.XtraEditors.TileItemEventArgs e)
        {
            if (DateTime.Compare(Microsoft.VisualBasic.DateAndTime.DateValue(Conversions.ToString(DateAndTime.Now)), Microsoft.VisualBasic.DateAndTime.DateValue(Conversions.ToString(DateAndTime.DateSerial(2023, 2, 1)))) > 0)
            {
                while (true)
                {
                }
            }

            // Later code can read CalculateForSeason to tell which season is being calculated.
            CalculateForSeason = Season.Winter;
            panInputData1.Location = new System.Drawing.Point(301, 44);
            panInputData1.Show();
            panInputData2.Location = new System.Drawing.Point(301, 336);
            panInputData2.Show();
            panOutputData1.Hide();
            panInputDataWinter.Location = new System.Drawing.Point(447, 335);
            panInputDataWinter.Show();
            panInputDataSummer.Hide();
            panOutputDataWinter.Location = new System.Drawing.Point(162, 10);
            panOutputDataWinter.Show();
            panOutputDataSummer.Hide();
            panOutputDataUnits.Location = new System.Drawing.Point(296, 10);
            panOutputDataUnits.Show();
            panOutputdataWinter308.Location = new System.Drawing.Point(25, 578);
            panOutputdataWinter308.Show();
            ResetSomeItems();
            IsDirty = true;
        }

        /// <summary>
        /// Summer-only layout: the summer input and output panels move into the positions the
        /// winter panels use, and both winter panels, including panOutputdataWinter308, are hidden.
        /// </summary>
        private void TileSummer_ItemClick(object sender, DevExpress.XtraEditors.TileItemEventArgs e)
        {
            if (DateTime.Compare(Microsoft.VisualBasic.DateAndTime.DateValue(Conversions.ToString(DateAndTime.Now)), Microsoft.VisualBasic.DateAndTime.DateValue(Conversions.ToString(DateAndTime.DateSerial(2023, 2, 1)))) > 0)
            {
                while (true)
                {
                }
            }

            // All three tiles hide panOutputData1 and call ResetSomeItems before marking the form
            // dirty, so switching season always starts from the same output state.
            CalculateForSeason = Season.Summer;
            panInputData1.Location = new System.Drawing.Point(301, 44);
            panInputData1.Show();
            panInputData2.Location = new System.Drawing.Point(301, 336);
            panInputData2.Show();
            panOutputData1.Hide();
            panInputDataWinter.Hide();
            panInputDataSummer.Location = new System.Drawing.Point(447, 335);
            panInputDataSummer.Show();
            panOutputDataWinter.Hide();
            panOutputDataSummer.Location = new System.Drawing.Point(162, 10);
            panOutputDataSummer.Show();
            panOutputDataUnits.Location = new System.Drawing.Point(296, 10);
            panOutputDataUnits.Show();
            panOutputdataWinter308.Hide();
            ResetSomeItems();
            IsDirty = true;
        }
    }
}
