/*
 * Reads the exchanger inputs from the form into a Data_Exchanger object, and drives an external
 * calculation engine held in oInterface. PrepareOpt creates a new engine instance and starts its
 * service with DataPath and SecurityKey. It then asks the engine for its field names, turns those
 * beginning with "i_" into a three-column input table, fills that table for the chosen calculation
 * type and binds it to grdInput. CalculateWTW must run after PrepareOpt: it reads that bound table
 * back, joins the filled values into one "name=value;..." string with AddField, calls the engine,
 * and shows the results for the calculation type. For a proposal, a dialog picks an exchanger, and
 * the method then runs further PrepareOpt/CalculateWTW passes for EN308 (depending on season),
 * NORMAL and STANDARD. The error paths colour txtErr and put "NC" in both Norm308 boxes.
 */
using System;
using System.Data;
using System.Windows.Forms;
using Microsoft.VisualBasic;
using Microsoft.VisualBasic.CompilerServices;

namespace CaldeTec
{
    public partial class frmMAIN : System.Windows.Forms.Form
    {
        private Data_Exchanger TextToExchangerClass()
        {
            Data_Exchanger WTWExchanger = new Data_Exchanger();
            WTWExchanger.AvailableWidth = Conversions.ToDouble(txtAvailableWidth.Text);
            // Only the part before the first hyphen is kept as the type, e.g. "AB12-600" gives
            // "AB12". Text without a hyphen is kept whole.
            string[] swisselaar = Strings.Split(txtType.Text, "-");
            WTWExchanger.Exchanger_Type = swisselaar[0];
            WTWExchanger.Exchanger_Quantity = Conversions.ToInteger(txtExchanger_Quantity.Text);
            int i;
            // Each list item is appended followed by " - ", e.g. items "2x600" and "1x400" give
            // "2x600 - 1x400 - ". The Substring below then cuts off the last three characters, the
            // trailing separator, leaving "2x600 - 1x400".
            var loopTo = lbxWisselaars.ItemCount - 1;
            for (i = 0; i <= loopTo; i++)
                WTWExchanger.Exchanger_QuantityAndSizes = WTWExchanger.Exchanger_QuantityAndSizes + lbxWisselaars.Items[i] + " - ";
            WTWExchanger.Exchanger_QuantityAndSizes = WTWExchanger.Exchanger_QuantityAndSizes.Substring(0, Strings.Len(WTWExchanger.Exchanger_QuantityAndSizes) - 3);
            WTWExchanger.Exchanger_Width = Conversions.ToDouble(txtExchanger_Width.Text);
            // These three come from form fields, not text boxes; the proposal branch of
            // CalculateWTW sets them from the WisselaarTypen entry of the chosen exchanger.
            WTWExchanger.Exchanger_Length = WTWX_Lengte;
            WTWExchanger.Exchanger_Height = WTWX_Hoogte;
            WTWExchanger.Exchanger_OpeningHeight = WTWX_OpeningsHoogte;
            // The bypass values are set only when the box is checked; otherwise they keep whatever
            // Data_Exchanger starts with. Inside this branch the CheckState comparison is always
            // true.
            if (chkBypass.Checked)
            {
                WTWExchanger.Bypass = chkBypass.CheckState != CheckState.Unchecked;
                WTWExchanger.Bypass_MaxAirVelocity = Conversions.ToDouble(txtBypass_MaxAirVelocity.Text);
                WTWExchanger.Bypass_Height = Conversions.ToDouble(txtBypass_Height.Text);
                WTWExchanger.Bypass_Width = Conversions.ToDouble(txtBypass_Width.Text);
            }

            WTWExchanger.BarometricPressure = Conversions.ToDouble(txtBarometricPressure.Text);
            // The Norm308 boxes can hold the placeholder "NC" written by ResetSomeItems and the
            // error paths. TryParse rejects it, so the value is stored as 0 instead of throwing.
            if (double.TryParse(txtNorm308_Capacity.Text, out _))
                WTWExchanger.Norm308_Capacity = Conversions.ToDouble(txtNorm308_Capacity.Text);
            else
                WTWExchanger.Norm308_Capacity = 0d;
            if (double.TryParse(txtNorm308_Efficiency.Text, out _))
                WTWExchanger.Norm308_Efficiency = Conversions.ToDouble(txtNorm308_Efficiency.Text);
            else
                WTWExchanger.Norm308_Efficiency = 0d;
            WTWExchanger.oWT_Airflow = Conversions.ToInteger(txtoWT_Airflow.Text);
            WTWExchanger.oWA_Airflow = Conversions.ToInteger(txtoWA_Airflow.Text);
            WTWExchanger.oZT_Airflow = Conversions.ToInteger(txtoZT_Airflow.Text);
            WTWExchanger.oZA_Airflow = Conversions.ToInteger(txtoZA_Airflow.Text);
            WTWExchanger.oWT_Actualairflow = Conversions.ToInteger(txtoWT_Actualairflow.Text);
            WTWExchanger.oWA_Actualairflow = Conversions.ToInteger(txtoWA_Actualairflow.Text);
            WTWExchanger.oZT_Actualairflow = Conversions.ToInteger(txtoZT_Actualairflow.Text);
            WTWExchanger.oZA_Actualairflow = Conversions.ToInteger(txtoZA_Actualairflow.Text);
            WTWExchanger.oWT_Temp = Conversions.ToDouble(txtoWT_Temp.Text);
            WTWExchanger.oWA_Temp = Conversions.ToDouble(txtoWA_Temp.Text);
            WTWExchanger.oZT_Temp = Conversions.ToDouble(txtoZT_Temp.Text);
            WTWExchanger.oZA_Temp = Conversions.ToDouble(txtoZA_Temp.Text);
            WTWExchanger.oWT_Watercontent = Conversions.ToDouble(txtoWT_Watercontent.Text);
            WTWExchanger.oWA_Watercontent = Conversions.ToDouble(txtoWA_Watercontent.Text);
            WTWExchanger.oZT_Watercontent = Conversions.ToDouble(txtoZT_Watercontent.Text);
            WTWExchanger.oZA_Watercontent = Conversions.ToDouble(txtoZA_Watercontent.Text);
            WTWExchanger.oWT_RH = Conversions.ToDouble(txtoWT_RH.Text);
            WTWExchanger.oWA_RH = Conversions.ToDouble(txtoWA_RH.Text);
            WTWExchanger.oZT_RH = Conversions.ToDouble(txtoZT_RH.Text);
            WTWExchanger.oZA_RH = Conversions.ToDouble(txtoZA_RH.Text);
            WTWExchanger.oWT_Enthalpy = Conversions.ToDouble(txtoWT_Enthalpy.Text);
            WTWExchanger.oWA_Enthalpy = Conversions.ToDouble(txtoWA_Enthalpy.Text);
            WTWExchanger.oZT_Enthalpy = Conversions.ToDouble(txtoZT_Enthalpy.Text);
            WTWExchanger.oZA_Enthalpy = Conversions.ToDouble(txtoZA_Enthalpy.Text);
            WTWExchanger.o2WT_Actualairflow = Conversions.ToInteger(txto2WT_Actualairflow.Text);
            WTWExchanger.o2WA_Actualairflow = Conversions.ToInteger(txto2WA_Actualairflow.Text);
            WTWExchanger.o2ZT_Actualairflow = Conversions.ToInteger(txto2ZT_Actualairflow.Text);
            WTWExchanger.o2ZA_Actualairflow = Conversions.ToInteger(txto2ZA_Actualairflow.Text);
            WTWExchanger.o2WT_ActualairMassflow = Conversions.ToInteger(txto2WT_ActualairMassflow.Text);
            WTWExchanger.o2WA_ActualairMassflow = Conversions.ToInteger(txto2WA_ActualairMassflow.Text);
            WTWExchanger.o2ZT_ActualairMassflow = Conversions.ToInteger(txto2ZT_ActualairMassflow.Text);
            WTWExchanger.o2ZA_ActualairMassflow = Conversions.ToInteger(txto2ZA_ActualairMassflow.Text);
            WTWExchanger.o2WT_Temp = Conversions.ToDouble(txto2WT_Temp.Text);
            WTWExchanger.o2WA_Temp = Conversions.ToDouble(txto2WA_Temp.Text);
            WTWExchanger.o2ZT_Temp = Conversions.ToDouble(txto2ZT_Temp.Text);
            WTWExchanger.o2ZA_Temp = Conversions.ToDouble(txto2ZA_Temp.Text);
            WTWExchanger.o2WT_Watercontent = Conversions.ToDouble(txto2WT_Watercontent.Text);
            WTWExchanger.o2WA_Watercontent = Conversions.ToDouble(txto2WA_Watercontent.Text);
            WTWExchanger.o2ZT_Watercontent = Conversions.ToDouble(txto2ZT_Watercontent.Text);
            WTWExchanger.o2ZA_Watercontent = Conversions.ToDouble(txto2ZA_Watercontent.Text);
            WTWExchanger.o2WT_RH = Conversions.ToDouble(txto2WT_RH.Text);
            WTWExchanger.o2WA_RH = Conversions.ToDouble(txto2WA_RH.Text);
            WTWExchanger.o2ZT_RH = Conversions.ToDouble(txto2ZT_RH.Text);
            WTWExchanger.o2ZA_RH = Conversions.ToDouble(txto2ZA_RH.Text);
            WTWExchanger.o2WT_Enthalpy = Conversions.ToDouble(txto2WT_Enthalpy.Text);
            WTWExchanger.o2WA_Enthalpy = Conversions.ToDouble(txto2WA_Enthalpy.Text);
            WTWExchanger.o2ZT_Enthalpy = Conversions.ToDouble(txto2ZT_Enthalpy.Text);
            WTWExchanger.o2ZA_Enthalpy = Conversions.ToDouble(txto2ZA_Enthalpy.Text);
            WTWExchanger.o2WT_Airvelocity = Conversions.ToDouble(txto2WT_Airvelocity.Text);
            WTWExchanger.o2WA_Airvelocity = Conversions.ToDouble(txto2WA_Airvelocity.Text);
            WTWExchanger.o2ZT_Airvelocity = Conversions.ToDouble(txto2ZT_Airvelocity.Text);
            WTWExchanger.o2ZA_Airvelocity = Conversions.ToDouble(txto2ZA_Airvelocity.Text);
            WTWExchanger.o2WT_Pressdrop = Conversions.ToDouble(txto2WT_Pressdrop.Text);
            WTWExchanger.o2WA_Pressdrop = Conversions.ToDouble(txto2WA_Pressdrop.Text);
            WTWExchanger.o2ZT_Pressdrop = Conversions.ToDouble(txto2ZT_Pressdrop.Text);
            WTWExchanger.o2ZA_Pressdrop = Conversions.ToDouble(txto2ZA_Pressdrop.Text);
            WTWExchanger.o2WT_PressdropStandardCondition = Conversions.ToDouble(txto2WT_PressdropStandardCondition.Text);
            WTWExchanger.o2WA_PressdropStandardCondition = Conversions.ToDouble(txto2WA_PressdropStandardCondition.Text);
            WTWExchanger.o2ZT_PressdropStandardCondition = Conversions.ToDouble(txto2ZT_PressdropStandardCondition.Text);
            WTWExchanger.o2ZA_PressdropStandardCondition = Conversions.ToDouble(txto2ZA_PressdropStandardCondition.Text);
            // Dry and wet efficiencies exist only for the WT and ZT groups, and condensate only
            // for WA and ZT, so those properties have just two assignments each.
            WTWExchanger.o2WT_Efficiencydry = Conversions.ToDouble(txto2WT_Efficiencydry.Text);
            WTWExchanger.o2ZT_Efficiencydry = Conversions.ToDouble(txto2ZT_Efficiencydry.Text);
            WTWExchanger.o2WT_Efficiencywet = Conversions.ToDouble(txto2WT_Efficiencywet.Text);
            WTWExchanger.o2ZT_Efficiencywet = Conversions.ToDouble(txto2ZT_Efficiencywet.Text);
            WTWExchanger.o2WT_Heatrecodry = Conversions.ToDouble(txto2WT_Heatrecodry.Text);
            WTWExchanger.o2WA_Heatrecodry = Conversions.ToDouble(txto2WA_Heatrecodry.Text);
            WTWExchanger.o2ZT_Heatrecodry = Conversions.ToDouble(txto2ZT_Heatrecodry.Text);
            WTWExchanger.o2ZA_Heatrecodry = Conversions.ToDouble(txto2ZA_Heatrecodry.Text);
            WTWExchanger.o2WT_Heatrecowet = Conversions.ToDouble(txto2WT_Heatrecowet.Text);
            WTWExchanger.o2WA_Heatrecowet = Conversions.ToDouble(txto2WA_Heatrecowet.Text);
            WTWExchanger.o2ZT_Heatrecowet = Conversions.ToDouble(txto2ZT_Heatrecowet.Text);
            WTWExchanger.o2ZA_Heatrecowet = Conversions.ToDouble(txto2ZA_Heatrecowet.Text);
            WTWExchanger.o2WA_Condens = Conversions.ToDouble(txto2WA_Condens.Text);
            WTWExchanger.o2ZT_Condens = Conversions.ToDouble(txto2ZT_Condens.Text);
            // Math.Round defaults to rounding halves to even: a weight of 2.5 becomes 2 and 3.5
            // becomes 4. The price keeps two decimals.
            WTWExchanger.TotalWeight = Math.Round(Conversions.ToDouble(txtTotalWeight.Text), 0);
            WTWExchanger.TotalPrice = Math.Round(Conversions.ToDouble(txtTotalPrice.Text), 2);
            return WTWExchanger;
        }

        /// <summary>
        /// Hides the flyout and writes "NC" into both Norm308 boxes, the same placeholder the error
        /// paths use, which TextToExchangerClass reads back as 0.
        /// </summary>
        private void ResetSomeItems()
        {
            FlyoutPanel1.HidePopup();
            txtNorm308_Capacity.Text = "NC";
            txtNorm308_Efficiency.Text = "NC";
        }

        /// <summary>
        /// Plain wrapper over _SecurityKey. PrepareOpt passes it to ServiceStart, so it must be set
        /// before any calculation is prepared.
        /// </summary>
        public string SecurityKey
        {
            get
            {
                return _SecurityKey;
            }

            set
            {
                _SecurityKey = value;
            }
        }

        /// <summary>
        /// Plain wrapper over _DataPath. It is the other argument to ServiceStart in PrepareOpt.
        /// </summary>
        public string DataPath
        {
            get
            {
                return _DataPath;
            }

            set
            {
                _DataPath = value;
            }
        }

        /// <summary>
        /// Starts a fresh engine session and builds the grid of input parameters for one
        /// calculation type, series and nominal size. On success the session in oInterface stays
        /// open for the CalculateWTW call that must follow. On a failed start it returns without
        /// ending the service; on a failed GetFields it ends the service first.
        /// </summary>
        private void PrepareOpt(CalculationType _Calculationtype, string ExchangerSerie, string NominalExchangerSize)
        {
            try
            {
                // Parameter is the primary key, so a field name that appears twice in the engine's
                // list makes Rows.Add throw, and the outer catch reports the error. Parameter and
                // Omschrijving are read-only columns, which leaves Waarde as the only column whose
                // values can change after a row is added.
                var _InputData = new DataTable("Input");
                var pkCol = new DataColumn[1];
                // Set initial properties of the new Table's columns.
                pkCol[0] = _InputData.Columns.Add("Parameter", typeof(string));
                pkCol[0].ReadOnly = true;
                _InputData.PrimaryKey = pkCol;
                _InputData.Columns.Add("Waarde", typeof(string));
                DataColumn dcNote = _InputData.Columns.Add("Omschrijving", typeof(string));
                dcNote.ReadOnly = true;

                int iRes;
                // Each call replaces oInterface with a new engine, so CalculateWTW always talks to
                // the instance created by the most recent PrepareOpt.
                oInterface = new braretia.Eng.Hol.HolEngine();
                iRes = oInterface.ServiceStart(DataPath, SecurityKey);
                Application.DoEvents();
                // A non-zero result code is an error; MessageText turns the code into the text
                // shown as "code: text".
                if (iRes != 0)
                {
                    txtErr.BackColor = System.Drawing.Color.LightSalmon;
                    txtErr.Text = string.Format("{0}: {1}", iRes, braretia.Eng.Hol.HolEngine.MessageText(iRes));
                    Interaction.Beep();
                    txtNorm308_Capacity.Text = "NC";
                    txtNorm308_Efficiency.Text = "NC";
                    return;
                }

                txtErr.BackColor = System.Drawing.Color.DimGray;
                string sFields = "";
                // The engine fills sFields through the ref argument with a semicolon-separated
                // list of field names.
                iRes = oInterface.GetFields(ref sFields);
                if (iRes != 0)
                {
                    txtErr.BackColor = System.Drawing.Color.LightSalmon;
                    txtErr.Text = string.Format("{0}: {1}", iRes, braretia.Eng.Hol.HolEngine.MessageText(iRes));
                    Interaction.Beep();
                    oInterface.ServiceEnd();
                    txtNorm308_Capacity.Text = "NC";
                    txtNorm308_Efficiency.Text = "NC";
                    return;
                }

                txtErr.BackColor = System.Drawing.Color.DimGray;
                // Only names starting with "i_", in any letter case, become rows. For example,
                // "i_Temp;o_Eff;I_Flow" gives rows for "i_Temp" and "I_Flow". Each row starts with
                // an empty value and a note from GetNote.
                var sArray = sFields.Split(new[] { ';' });
                var loopTo = sArray.Length - 1;
                int i;
                for (i = 0; i <= loopTo; i++)
                {
                    if (sArray[i].StartsWith("i_", System.StringComparison.OrdinalIgnoreCase))
                    {
                        _InputData.Rows.Add(new object[] { sArray[i], "", GetNote(sArray[i]) });
                    }
                }

                // The setter chosen here writes the values for the selected condition. PROPOSAL
                // uses the same setter as NORMAL, and a value with no case leaves every Waarde
                // empty.
                switch (_Calculationtype)
                {
                    case CalculationType.NORMAL:
                        {
                            SetDataExchanger_NormalCondition(_InputData, ExchangerSerie, NominalExchangerSize);
                            break;
                        }

                    case CalculationType.EN308:
                        {
                            SetDataExchanger_Norm308(_InputData, ExchangerSerie, NominalExchangerSize);
                            break;
                        }

                    case CalculationType.STANDARD:
                        {
                            SetDataExchanger_StandardCondition(_InputData, ExchangerSerie, NominalExchangerSize);
                            break;
                        }

                    case CalculationType.PROPOSAL:
                        {
                            SetDataExchanger_NormalCondition(_InputData, ExchangerSerie, NominalExchangerSize);
                            break;
                        }
                }

                // CalculateWTW later casts grdInput.DataSource back to a DataTable and reads these
                // rows, so the grid must stay bound to this table until then.
                grdInput.DataSource = _InputData;
                ((DevExpress.XtraGrid.Views.Grid.GridView)grdInput.FocusedView).BestFitColumns();
                GridView1.Columns["Parameter"].OptionsColumn.AllowEdit = false;
                GridView1.Columns["Omschrijving"].OptionsColumn.AllowEdit = false;
                _InputData.Dispose();
            }
            catch (Exception)
            {
                // Any exception in the steps above ends up here; the engine service is not ended
                // on this path.
                txtErr.BackColor = System.Drawing.Color.LightSalmon;
                txtErr.Text = "Error calculating exchanger, please try again!";
                txtNorm308_Capacity.Text = "NC";
                txtNorm308_Efficiency.Text = "NC";
            }
        }

        /// <summary>
        /// Sends the values entered in grdInput to the engine opened by PrepareOpt, then shows the
        /// results for the given type. For PROPOSAL, it also lets the user pick an exchanger and
        /// then calls itself for the follow-up passes. The normal paths end with ServiceEnd; the
        /// catch does not.
        /// </summary>
        private void CalculateWTW(CalculationType _CalculationType)
        {
            try
            {
                txtErr.Text = "Calculate...";
                Application.DoEvents();

                // Format data for engine only
                var _InputData = (DataTable)grdInput.DataSource;
                var sData = new System.Text.StringBuilder();
                try
                {
                    // If a row throws while being read, the error is only printed to the debug
                    // output, and the calculation goes on with the fields gathered up to that
                    // point.
                    foreach (DataRow r in _InputData.Rows)
                    {
                        object oValue = r[1];
                        if (!Information.IsDBNull(oValue))
                        {
                            // The late-bound Length means only non-empty values are sent: a value
                            // of "" is skipped and "20" is added.
                            if (Conversions.ToBoolean(Operators.ConditionalCompareObjectGreater(NewLateBinding.LateGet(oValue, null, "Length", new object[] { }, null, null, null), 0, false)))
                                AddField(sData, r[0].ToString(), oValue);
                        }
                    }
                }
                catch (Exception ex)
                {
                    System.Diagnostics.Debug.Print(ex.Message);
                }

                Application.DoEvents();
                // Replace with start 1 and count -1 changes every comma into a dot, so a value
                // entered as "20,5" reaches the engine as "i_T=20.5". Commas inside text values
                // are changed too.
                int iRes = oInterface.Calculate(Strings.Replace(sData.ToString(), ",", ".", 1, -1));
                // Result codes 0, 2 and 3 are treated as success and lead on to the results. For
                // code 9999 the engine's SystemMessage is shown when it is non-empty; any other
                // failing code is shown through MessageText.
                if (iRes != 2 & iRes != 3 & iRes != 0)
                {
                    if (iRes == 9999 & oInterface.SystemMessage.Length > 0)
                    {
                        txtErr.BackColor = System.Drawing.Color.LightSalmon;
                        txtErr.Text = string.Format("{0}: {1}", iRes, oInterface.SystemMessage);
                    }
                    else
                    {
                        txtErr.BackColor = System.Drawing.Color.LightSalmon;
                        txtErr.Text = string.Format("{0}: {1}", iRes, braretia.Eng.Hol.HolEngine.MessageText(iRes));
                    }
                    Interaction.Beep();
                    oInterface.ServiceEnd();

                    txtNorm308_Capacity.Text = "NC";
                    txtNorm308_Efficiency.Text = "NC";
                    return;
                }

                txtErr.BackColor = System.Drawing.Color.DimGray;
                txtErr.Text = "Load Results";

                // The three direct types place the output panel at the same fixed point, show it,
                // and then fill it with their own result method.
                switch (_CalculationType)
                {
                    case CalculationType.NORMAL:
                        {
                            panOutputData1.Location = new System.Drawing.Point(308, 44);
                            panOutputData1.Show();
                            ShowResult_NormalCondition();
                            break;
                        }

                    case CalculationType.EN308:
                        {
                            panOutputData1.Location = new System.Drawing.Point(308, 44);
                            panOutputData1.Show();
                            ShowResult_Norm308();
                            break;
                        }

                    case CalculationType.STANDARD:
                        {
                            panOutputData1.Location = new System.Drawing.Point(308, 44);
                            panOutputData1.Show();
                            ShowResult_StandardCondition();
                            break;
                        }

                    case CalculationType.PROPOSAL:
                        {
                            // The dialog gets the return value of ShowResult_ProposeSelection as
                            // its Data, together with the program settings.
                            ShowResult_ProposeSelection();
                            var myForm = new frmProposeSelection();
                            myForm.Data = ShowResult_ProposeSelection();
                            myForm.ProgramSettings = _ProgramSettings;
                            var r2 = myForm.ShowDialog(this);
                            if (r2 == DialogResult.OK)
                            {
                                // The proposal's service ends here: each pass below starts and
                                // ends its own.
                                oInterface.ServiceEnd();
                                // WisselaarTypen entries are semicolon-separated as
                                // name;length;height;opening height;max width;factor. The first
                                // entry whose name matches the chosen type exactly,
                                // case-sensitive, is used and the loop stops.
                                bool foundWisselaar = false;
                                foreach (var item in WisselaarTypen)
                                {
                                    string[] typeArray = Strings.Split(item, ";");
                                    if (Operators.CompareString(typeArray[0], myForm.ExchangerType, false) == 0)
                                    {
                                        WTWX_Lengte = Conversions.ToDouble(typeArray[1]);
                                        WTWX_Hoogte = Conversions.ToDouble(typeArray[2]);
                                        WTWX_OpeningsHoogte = Conversions.ToDouble(typeArray[3]);
                                        WTWX_MaxBreedte = Conversions.ToDouble(typeArray[4]);
                                        lblMaxBuildWidth.Text = "max build width = " + Conversions.ToString(WTWX_MaxBreedte) + " mm";
                                        WisselaarFactor = Conversions.ToInteger(typeArray[5]);
                                        foundWisselaar = true;
                                        break;
                                    }
                                }

                                // If no entry matches, the method returns here. The service has
                                // already been ended above, and the ServiceEnd at the end of the
                                // try is skipped.
                                if (!foundWisselaar)
                                {
                                    MessageBox.Show("Exchanger not supported!");
                                    return;
                                }

                                CalculeerAantalWisselaars();

                                string wtSerie = string.Empty;
                                string nominalSize = string.Empty;
                                // The chosen type must contain a hyphen, or the index 1 below
                                // throws and the catch reports it. With "AB12-600", the TSK model
                                // gives series "AB" and size "600", and the other models give
                                // "AB12" and "600". The Substring also needs at least two
                                // characters before the hyphen.
                                string[] arrayExchangerType = Strings.Split(myForm.ExchangerType, "-");

                                switch (_ProgramSettings.CalculationType)
                                {
                                    case Data_ProgramSettings.WisselaarModel.TSK:
                                        {
                                            wtSerie = arrayExchangerType[0].Substring(0, 2);
                                            nominalSize = arrayExchangerType[1];
                                            break;
                                        }

                                    default:
                                        {
                                            wtSerie = arrayExchangerType[0];
                                            nominalSize = arrayExchangerType[1];
                                            break;
                                        }
                                }

                                // The EN308 pass runs only for Winter or WinterSummer. The NORMAL
                                // and STANDARD passes always follow.
                                switch (CalculateForSeason)
                                {
                                    // Both seasons fall through to the same block, so Winter and
                                    // WinterSummer each get the EN308 pass; any other season skips
                                    // it.
                                    case Season.Winter:
                                    case Season.WinterSummer:
                                        {
                                            // The DoEvents calls let the form repaint between
                                            // passes, because the Thread.Sleep delays block the UI
                                            // thread while they run.
                                            Application.DoEvents();
                                            PrepareOpt(CalculationType.EN308, wtSerie, nominalSize);
                                            System.Threading.Thread.Sleep(_ProgramSettings.CalculationDelay1);
                                            Application.DoEvents();
                                            CalculateWTW(CalculationType.EN308);
                                            System.Threading.Thread.Sleep(_ProgramSettings.CalculationDelay2);
                                            break;
                                        }
                                }

                                Application.DoEvents();
                                // Each nested call uses a non-PROPOSAL type, so it only shows its
                                // results and ends the session that the preceding PrepareOpt
                                // opened.
                                PrepareOpt(CalculationType.NORMAL, wtSerie, nominalSize);
                                System.Threading.Thread.Sleep(_ProgramSettings.CalculationDelay1);
                                Application.DoEvents();
                                CalculateWTW(CalculationType.NORMAL);
                                System.Threading.Thread.Sleep(_ProgramSettings.CalculationDelay2);
                                Application.DoEvents();
                                PrepareOpt(CalculationType.STANDARD, wtSerie, nominalSize);
                                System.Threading.Thread.Sleep(_ProgramSettings.CalculationDelay1);
                                Application.DoEvents();
                                CalculateWTW(CalculationType.STANDARD);
                                System.Threading.Thread.Sleep(_ProgramSettings.CalculationDelay2);
                            }
                            else
                            {
                                // On cancel the form is flagged dirty and the output panel is
                                // hidden. The break then reaches the ServiceEnd below, which ends
                                // the proposal's session.
                                IsDirty = true;
                                panOutputData1.Hide();
                            }

                            break;
                        }
                }

                // Ends the session for the NORMAL, EN308 and STANDARD types and for a cancelled
                // proposal.
                oInterface.ServiceEnd();
            }
            catch (Exception)
            {
                // Any exception, including a missing type part or a bad dimension in
                // WisselaarTypen, lands here. The output panel is hidden and the engine service is
                // not ended.
                txtNorm308_Capacity.Text = "NC";
                txtNorm308_Efficiency.Text = "NC";
                txtErr.BackColor = System.Drawing.Color.LightSalmon;
                txtErr.Text = "Error calculating exchanger, please try again!";
                panOutputData1.Hide();
            }
        }

        /// <summary>
        /// Appends one "name=value" pair, with a ";" before every pair after the first. For
        /// example, two calls give "i_A=5;i_B=2.5". A non-string value goes through Conversion.Str,
        /// which always writes a dot as decimal point and puts a leading space before a
        /// non-negative number; Trim removes that space.
        /// </summary>
        private static void AddField(System.Text.StringBuilder sData, string sField, object oValue)
        {
            string sValue;
            if (Information.VarType(oValue) == VariantType.String)
            {
                sValue = oValue.ToString();
            }
            else
            {
                sValue = Conversion.Str(oValue);
            }

            if (sData.Length > 0)
                sData.Append(";");
            sData.Append(sField);
            sData.Append("=");
            sData.Append(sValue.Trim());
        }
    }
}
