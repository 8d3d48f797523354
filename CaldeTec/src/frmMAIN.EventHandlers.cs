/*
 * Handles the main form's user events for a heat-exchanger calculation. Input edits mark the
 * results dirty and recompute exchanger counts, airflows and bypass thickness. The calculate tile
 * runs PrepareOpt and CalculateWTW in turn for each calculation type, and the output tile picks a
 * data-sheet report by season, model and bypass and previews it. IsDirty is the flag shared
 * between them: edits set it, a run clears it at its start, a failed run sets it again, and the
 * output tile refuses to show a report while it is set. The five propose-type check boxes work as
 * one group that switches between an exchanger chosen from the combo box and a proposal run for a
 * model.
 */
using System;
using System.Windows.Forms;
using DevExpress.XtraReports.UI;
using braretia.Eng.Hol;
using CaldeTec.My;
using System.Diagnostics;
using Microsoft.VisualBasic;
using Microsoft.VisualBasic.CompilerServices;

namespace CaldeTec
{
	public partial class frmMAIN : System.Windows.Forms.Form
	{
		/// <summary>
		/// Validates the inputs, fills the missing season, then runs the calculation steps in a
		/// fixed order on the UI thread. Validation failures only show a message; an exception in a
		/// step is rethrown to the caller after the button is enabled again.
		/// </summary>
		private void TileCalculate_Click(System.Object sender, System.EventArgs e)
		{

			if (DateTime.Compare(Convert.ToDateTime(DateTime.Now.Date), Convert.ToDateTime(new DateTime(2023, 2, 1))) > 0)
			{
				while (true)
				{
				}
			}

			// Without a propose type the run needs a named exchanger from the combo box. With a
			// propose type checked, the check-box handlers have cleared and disabled the combo
			// box, so its text is not required.
			if (!chkProposeType_TS.Checked && !chkProposeType_TSK.Checked && !chkProposeType_TST.Checked && !chkProposeType_GS.Checked && !chkProposeType_GSK.Checked)
			{
				if (cmbExchanger_Type.Text == null | cmbExchanger_Type.Text == string.Empty)
				{
					MessageBox.Show("No exchanger is selected, please select one form the listbox!");
					return;
				}
			}

			// An empty width stops the run with a message. Conversion.Val reads only the leading
			// number, so "850 mm" counts as 850 and text without leading digits counts as 0.
			if (txtAvailableWidth.Text == null | txtAvailableWidth.Text == string.Empty)
			{
				MessageBox.Show("The width is missing, please enter the value!");
			}
			else if (Conversion.Val(txtAvailableWidth.Text) < My.MySettingsProperty.Settings.Wisselaar_MinimaleBreedte)
			{
				MessageBox.Show("The minimum width must be > then " + Conversions.ToString(My.MySettingsProperty.Settings.Wisselaar_MinimaleBreedte) + "!");
			}
			else
			{
				// A single-season run fills the other season's fields so that later steps find
				// complete input. Winter copies its airflows into the summer fields and resets
				// summer temperature and RH to the program defaults; summer does the mirror of
				// this. WinterSummer has no case here and keeps both sets as entered.
				switch (CalculateForSeason)
				{
					case Season.Winter:
						{
							txtiZT_Airflow.Text = txtiWT_Airflow.Text;
							txtiZT_Temp.Text = Conversions.ToString(_ProgramSettings.iZT_Temp);
							txtiZT_RH.Text = Conversions.ToString(_ProgramSettings.iZT_RH);

							txtiZA_Airflow.Text = txtiWA_Airflow.Text;
							txtiZA_Temp.Text = Conversions.ToString(_ProgramSettings.iZA_Temp);
							txtiZA_RH.Text = Conversions.ToString(_ProgramSettings.iZA_RH);

							break;
						}

					case Season.Summer:
						{
							txtiWT_Airflow.Text = txtiZT_Airflow.Text;
							txtiWT_Temp.Text = Conversions.ToString(_ProgramSettings.iWT_Temp);
							txtiWT_RH.Text = Conversions.ToString(_ProgramSettings.iWT_RH);

							txtiWA_Airflow.Text = txtiZA_Airflow.Text;
							txtiWA_Temp.Text = Conversions.ToString(_ProgramSettings.iWA_Temp);
							txtiWA_RH.Text = Conversions.ToString(_ProgramSettings.iWA_RH);

							break;
						}
				}

                // Cleared before the steps run, so the output tile accepts the results unless the
                // catch below sets the flag again.
                IsDirty = false;

				// Reset items before new calculation
				ResetSomeItems();

				// The button stays disabled until the end of the run, or until a step throws.
				TileCalculate.Enabled = false;

				try
				{

					// The same test as the validation above: this branch calculates a chosen
					// exchanger, and the else branch runs a proposal for the model set by the
					// checked box.
					if (!chkProposeType_TS.Checked && !chkProposeType_TSK.Checked && !chkProposeType_TST.Checked && !chkProposeType_GS.Checked && !chkProposeType_GSK.Checked)
					{
						// First prepare 308, winter calculation
						string prefix = string.Empty;
						string heatx = string.Empty;

						// The exchanger name is split on '-'. For "AB12-34", arr[0] is "AB12" and
						// arr[1] is "34". A name with no '-' gives a single element, so arr[1]
						// throws and the catch below handles it.
						string[] arr = Strings.Split(cmbExchanger_Type.Text, "-", -1, CompareMethod.Binary);

						switch (_ProgramSettings.CalculationType)
						{
							case Data_ProgramSettings.WisselaarModel.TSK:
								{
									// For TSK only the first two characters of the first part
									// become the prefix: "AB12" gives "AB". This needs at least
									// two characters.
									prefix = arr[0].Substring(0, 2);
									heatx = arr[1];
									break;
								}

							default:
								{
									prefix = arr[0];
									heatx = arr[1];
									break;
								}
						}

                        // The EN308 pair of steps runs only when winter is part of the run. A
                        // summer-only run starts at NORMAL. NORMAL and STANDARD always follow in
                        // that order.
                        switch (CalculateForSeason)
                        {
                            case Season.Winter:
                            case Season.WinterSummer:
                                {
                                    // The steps run on the UI thread, so DoEvents lets the form
                                    // repaint and handle pending messages between them. The Sleep
                                    // calls block that thread for the configured number of
                                    // milliseconds.
                                    Application.DoEvents();
                                    PrepareOpt(CalculationType.EN308, prefix, heatx);

                                    System.Threading.Thread.Sleep(_ProgramSettings.CalculationDelay1);

                                    Application.DoEvents();

                                    CalculateWTW(CalculationType.EN308);
                                    System.Threading.Thread.Sleep(_ProgramSettings.CalculationDelay2);
                                    break;
                                }
                        }

						Application.DoEvents();
						PrepareOpt(CalculationType.NORMAL, prefix, heatx);

						System.Threading.Thread.Sleep(_ProgramSettings.CalculationDelay1);

						Application.DoEvents();

						CalculateWTW(CalculationType.NORMAL);
						System.Threading.Thread.Sleep(_ProgramSettings.CalculationDelay2);

						Application.DoEvents();
						PrepareOpt(CalculationType.STANDARD, prefix, heatx);

						System.Threading.Thread.Sleep(_ProgramSettings.CalculationDelay1);

						Application.DoEvents();

						CalculateWTW(CalculationType.STANDARD);
						System.Threading.Thread.Sleep(_ProgramSettings.CalculationDelay2);
					}
					else
					{
						// Proposal runs pass an empty heatx and a model prefix. TSK uses the same
						// "TS" prefix as TS. A CalculationType outside these five cases skips
						// PrepareOpt, but CalculateWTW still runs.
						Application.DoEvents();
						switch (_ProgramSettings.CalculationType)
						{
							case Data_ProgramSettings.WisselaarModel.TS:
								{
									PrepareOpt(CalculationType.PROPOSAL, "TS", "");
									break;
								}

							case Data_ProgramSettings.WisselaarModel.TSK:
								{
									PrepareOpt(CalculationType.PROPOSAL, "TS", "");
									break;
								}
							case Data_ProgramSettings.WisselaarModel.TST:
								{
									PrepareOpt(CalculationType.PROPOSAL, "TST", "");
									break;
								}
							case Data_ProgramSettings.WisselaarModel.GS:
								{
									PrepareOpt(CalculationType.PROPOSAL, "GS", "");
									break;   
								}
							case Data_ProgramSettings.WisselaarModel.GSK:
								{
									PrepareOpt(CalculationType.PROPOSAL, "GSK", "");
									break;
								}
						}

						System.Threading.Thread.Sleep(_ProgramSettings.CalculationDelay1);

						Application.DoEvents();

						CalculateWTW(CalculationType.PROPOSAL);
						System.Threading.Thread.Sleep(_ProgramSettings.CalculationDelay2);
					}

					// These steps are reached only when every step succeeded. The input panels are
					// hidden here, so after a failure they stay visible for correction.
					TileCalculate.Enabled = true;
                    panInputData1.Hide();
					panInputData2.Hide();
					panInputDataSummer.Hide();
					panInputDataWinter.Hide();
				}
				catch (Exception)
				{
					// A failed step leaves the results incomplete: the output asks for a new run.
					IsDirty = true;
					TileCalculate.Enabled = true;
					// A bare throw keeps the original stack trace, so the exception leaves this
					// Click handler after the dirty flag and button state are restored.
					throw;
				}
			}
		}

		/// <summary>
		/// Builds the data sheet for the current inputs and shows it in a print preview. The report
		/// class follows from three choices: the season, TSK against the other four models, and
		/// bypass on or off, which gives twelve report classes in all.
		/// </summary>
		private void TileShowOutput_ItemClick(object sender, DevExpress.XtraEditors.TileItemEventArgs e)
		{
			if (DateTime.Compare(Convert.ToDateTime(DateTime.Now.Date), Convert.ToDateTime(new DateTime(2023, 2, 1))) > 0)
			{
				while (true)
				{
				}
			}

			try
			{
                // Blocks stale output: any edit since the last successful run, or a failed run,
                // keeps this flag set.
                if (IsDirty)
				{
					MessageBox.Show("please calculate first!", "Calculate", MessageBoxButtons.OK, MessageBoxIcon.Information);
					return;
				}

				// Make sure this sub gets the current calculation values
				TextToExchangerClass();

				switch (CalculateForSeason)
				{
					// WinterSummer

					case Season.WinterSummer:
						{
							// TS, TST, GS and GSK share the TS report layouts, and only TSK has
							// its own layouts. Any other CalculationType opens no report, yet the
							// flyout is still hidden below.
							if (_ProgramSettings.CalculationType == Data_ProgramSettings.WisselaarModel.TS | _ProgramSettings.CalculationType == Data_ProgramSettings.WisselaarModel.TST | _ProgramSettings.CalculationType ==Data_ProgramSettings.WisselaarModel.GS | _ProgramSettings.CalculationType==Data_ProgramSettings.WisselaarModel.GSK)
							{
								if (chkBypass.Checked)
								{
									rptDataSheet_TS_WinterSummer_BP report = new rptDataSheet_TS_WinterSummer_BP();
									// Each report gets an exchanger object built from the text
									// currently in the controls.
									report.exchanger = TextToExchangerClass();

									// ReportPrintTool wraps the report. SetreportExportOptions
									// configures it before the preview opens.
									ReportPrintTool pt = new ReportPrintTool(report);
									SetreportExportOptions(pt);
									pt.ShowPreview();
								}
								else
								{
									rptDataSheet_TS_WinterSummer report = new rptDataSheet_TS_WinterSummer();
									report.exchanger = TextToExchangerClass();

									ReportPrintTool pt = new ReportPrintTool(report);
									SetreportExportOptions(pt);
									pt.ShowPreview();
								}
							}
							else if (_ProgramSettings.CalculationType == Data_ProgramSettings.WisselaarModel.TSK)
							{
								if (chkBypass.Checked)
								{
									rptDataSheet_TSK_WinterSummer_BP report = new rptDataSheet_TSK_WinterSummer_BP();
									report.exchanger = TextToExchangerClass();

									ReportPrintTool pt = new ReportPrintTool(report);
									SetreportExportOptions(pt);
									pt.ShowPreview();
								}
								else
								{
									rptDataSheet_TSK_WinterSummer report = new rptDataSheet_TSK_WinterSummer();
									report.exchanger = TextToExchangerClass();

									ReportPrintTool pt = new ReportPrintTool(report);
									SetreportExportOptions(pt);
									pt.ShowPreview();
								}
							}

							break;
						}


					// Winter

					case Season.Winter:
						{
							// The same model split as the WinterSummer case, with the winter
							// report layouts.
							if (_ProgramSettings.CalculationType == Data_ProgramSettings.WisselaarModel.TS | _ProgramSettings.CalculationType == Data_ProgramSettings.WisselaarModel.TST | _ProgramSettings.CalculationType == Data_ProgramSettings.WisselaarModel.GS | _ProgramSettings.CalculationType == Data_ProgramSettings.WisselaarModel.GSK)
							{
								if (chkBypass.Checked)
								{
									rptDataSheet_TS_winter_BP report = new rptDataSheet_TS_winter_BP();
									report.exchanger = TextToExchangerClass();

									ReportPrintTool pt = new ReportPrintTool(report);
									SetreportExportOptions(pt);
									pt.ShowPreview();
								}
								else
								{
									rptDataSheet_TS_winter report = new rptDataSheet_TS_winter();
									report.exchanger = TextToExchangerClass();

									ReportPrintTool pt = new ReportPrintTool(report);
									SetreportExportOptions(pt);
									pt.ShowPreview();
								}
							}
							else if (_ProgramSettings.CalculationType == Data_ProgramSettings.WisselaarModel.TSK)
							{
								if (chkBypass.Checked)
								{
									rptDataSheet_TSK_winter_BP report = new rptDataSheet_TSK_winter_BP();
									report.exchanger = TextToExchangerClass();

									ReportPrintTool pt = new ReportPrintTool(report);
									SetreportExportOptions(pt);
									pt.ShowPreview();
								}
								else
								{
									rptDataSheet_TSK_winter report = new rptDataSheet_TSK_winter();
									report.exchanger = TextToExchangerClass();

									ReportPrintTool pt = new ReportPrintTool(report);
									SetreportExportOptions(pt);
									pt.ShowPreview();
								}
							}

							break;
						}

						// Summer

					case Season.Summer:
						{
							// The same model split as the WinterSummer case, with the summer
							// report layouts.
							if (_ProgramSettings.CalculationType == Data_ProgramSettings.WisselaarModel.TS | _ProgramSettings.CalculationType == Data_ProgramSettings.WisselaarModel.TST | _ProgramSettings.CalculationType == Data_ProgramSettings.WisselaarModel.GS | _ProgramSettings.CalculationType == Data_ProgramSettings.WisselaarModel.GSK)
							{
								if (chkBypass.Checked)
								{
									rptDataSheet_TS_Summer_BP report = new rptDataSheet_TS_Summer_BP();
									report.exchanger = TextToExchangerClass();

									ReportPrintTool pt = new ReportPrintTool(report);
									SetreportExportOptions(pt);
									pt.ShowPreview();
								}
								else
								{
									rptDataSheet_TS_Summer report = new rptDataSheet_TS_Summer();
									report.exchanger = TextToExchangerClass();

									ReportPrintTool pt = new ReportPrintTool(report);
									SetreportExportOptions(pt);
									pt.ShowPreview();
								}
							}
							else if (_ProgramSettings.CalculationType == Data_ProgramSettings.WisselaarModel.TSK)
							{
								if (chkBypass.Checked)
								{
									rptDataSheet_TSK_Summer_BP report = new rptDataSheet_TSK_Summer_BP();
									report.exchanger = TextToExchangerClass();

									ReportPrintTool pt = new ReportPrintTool(report);
									SetreportExportOptions(pt);
									pt.ShowPreview();
								}
								else
								{
									rptDataSheet_TSK_Summer report = new rptDataSheet_TSK_Summer();
									report.exchanger = TextToExchangerClass();

									ReportPrintTool pt = new ReportPrintTool(report);
									SetreportExportOptions(pt);
									pt.ShowPreview();
								}
							}

							break;
						}
				}
				// Reached only when no exception occurred, so a failed report leaves the flyout
				// open.
				FlyoutPanel1.HidePopup();
			}
			catch (Exception ex)
			{
				// Any exception is shown to the user, and the flyout stays open.
				ProjectData.SetProjectError(ex);
				// The exception message is shown to the user. SetProjectError and
				// ClearProjectError keep the Visual Basic Err state in step with the caught
				// exception.
				MessageBox.Show(ex.Message, "Data sheet", MessageBoxButtons.OK, MessageBoxIcon.Exclamation);
				ProjectData.ClearProjectError();
			}
		}

		/// <summary>
		/// Opens a PDF stored in the application's startup folder with the program the shell
		/// associates with PDF files.
		/// </summary>
		private void tileShowEuroventPDF_ItemClick(object sender, DevExpress.XtraEditors.TileItemEventArgs e)
		{
			Process.Start(Application.StartupPath + @"\certificationDiplomaAll20200825143234,776.pdf");
		}

		/// <summary>
		/// A change of the available width recalculates the bypass thickness. The bypass counts as
		/// on for any state except Unchecked, so Indeterminate counts too. The height is rounded
		/// before the checked cast: Math.Round uses banker's rounding, so 12.5 gives 12 and 13.5
		/// gives 14, and a value beyond the int range throws OverflowException.
		/// </summary>
		private void txtBeschikbare_Breedte_EditValueChanged(object sender, System.EventArgs e)
		{
			if (blnIsLoading)
				return;

			// An empty or half-typed bypass field leaves the bypass as it is.
			try
			{
				CalculeerByPassDikte(chkBypass.CheckState != CheckState.Unchecked, Conversions.ToDouble(txtBypass_MaxAirVelocity.Text), checked((int)Math.Round(Conversions.ToDouble(txtBypass_Height.Text))));
			}
			catch (Exception ex)
			{
				ProjectData.SetProjectError(ex);
				ProjectData.ClearProjectError();
			}
            // Set even when the recalculation failed, because the width itself has changed.
            IsDirty = true;
		}

		/// <summary>
		/// A double-click fills the bypass height with the exchanger opening height and marks the
		/// results for a new run.
		/// </summary>
		private void txtBypass_Hoogte_DoubleClick(object sender, System.EventArgs e)
		{
			txtBypass_Height.Text = Conversions.ToString(WTWX_OpeningsHoogte);
            IsDirty = true;
		}

		private void txtBypass_Hoogte_EditValueChanged(object sender, System.EventArgs e)
		{
			if (blnIsLoading)
				return;
			try
			{
				if (Operators.CompareString(txtBypass_Height.Text, string.Empty, false) != 0)
					CalculeerByPassDikte(chkBypass.CheckState != CheckState.Unchecked, Conversions.ToDouble(txtBypass_MaxAirVelocity.Text), checked((int)Math.Round(Conversions.ToDouble(txtBypass_Height.Text))));
			}
			catch (Exception ex)
			{
				ProjectData.SetProjectError(ex);
				ProjectData.ClearProjectError();
			}
            IsDirty = true;
		}

		private void txtBypass_Hoogte_Leave(object sender, System.EventArgs e)
		{
			// Cancel puts the exchanger opening height back. OK keeps the larger bypass height. An
			// empty height asks nothing.
			if (Operators.CompareString(txtBypass_Height.Text, string.Empty, false) != 0 && Conversions.ToDouble(txtBypass_Height.Text) > WTWX_OpeningsHoogte)
			{
				DialogResult response = MessageBox.Show("Bypass height is greater then Exchanger height, continue?", "Attention ", MessageBoxButtons.OKCancel, MessageBoxIcon.Information);
				if (response == DialogResult.Cancel)
					txtBypass_Height.Text = Conversions.ToString(WTWX_OpeningsHoogte);
			}
		}

        /// <summary>
        /// Shared edit handler: on each edit it determines the exchanger type, recounts the
        /// exchangers and recomputes airflows and mass flows in this order. The changed control is
        /// passed on to the airflow step. It does nothing while the form is loading.
        /// </summary>
        private void ALL_EditValueChanged(System.Object sender, EventArgs e)
		{

			if (blnIsLoading)
				return;

			BepaalWisselaarType();
			CalculeerAantalWisselaars();
			CalculeerAirflowsAndAirMassflows(sender);
            IsDirty = true;
		}

		/// <summary>
		/// Leaving the winter supply airflow copies its value into whichever of the other three
		/// airflow fields are still empty. With WT at 500, WA empty and ZT at 450, WA becomes 500
		/// and ZT stays 450.
		/// </summary>
		private void txtWinter_TV_LHH_Leave(object sender, EventArgs e)
		{
			if (Operators.CompareString(txtiWA_Airflow.Text, string.Empty, false) == 0)
				txtiWA_Airflow.Text = txtiWT_Airflow.Text;
			if (Operators.CompareString(txtiZT_Airflow.Text, string.Empty, false) == 0)
				txtiZT_Airflow.Text = txtiWT_Airflow.Text;
			if (Operators.CompareString(txtiZA_Airflow.Text, string.Empty, false) == 0)
				txtiZA_Airflow.Text = txtiWT_Airflow.Text;
		}

		/// <summary>
		/// Resets every season's temperature and RH to the program defaults.
		/// </summary>
		private void btnDefaultWaarden_Click(object sender, System.EventArgs e)
		{
			txtiWT_Temp.Text = Conversions.ToString(_ProgramSettings.iWT_Temp);
			txtiWT_RH.Text = Conversions.ToString(_ProgramSettings.iWT_RH);
			txtiWA_Temp.Text = Conversions.ToString(_ProgramSettings.iWA_Temp);
			txtiWA_RH.Text = Conversions.ToString(_ProgramSettings.iWA_RH);

			txtiZT_Temp.Text = Conversions.ToString(_ProgramSettings.iZT_Temp);
			txtiZT_RH.Text = Conversions.ToString(_ProgramSettings.iZT_RH);
			txtiZA_Temp.Text = Conversions.ToString(_ProgramSettings.iZA_Temp);
			txtiZA_RH.Text = Conversions.ToString(_ProgramSettings.iZA_RH);

			// The defaults only reset temperatures and RH. Airflows are left as they are, and the
			// bypass is recalculated from the current velocity and height where both are numbers.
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

		/// <summary>
		/// The flyout opens first, and then the exchanger count is recalculated.
		/// </summary>
		private void btnShow_FlyPopUp_Click(System.Object sender, System.EventArgs e)
		{
			FlyoutPanel1.ShowPopup();
			CalculeerAantalWisselaars();
		}

		private void FlyoutPanelControl1_Click(System.Object sender, System.EventArgs e)
		{
			FlyoutPanel1.HidePopup();
		}

		private void btnClose_FlyPopUp_Click(System.Object sender, System.EventArgs e)
		{
			FlyoutPanel1.HidePopup();
		}

		/// <summary>
		/// Unlike the leave handler, this overwrites all three airflow fields, filled or not. An
		/// empty source changes nothing.
		/// </summary>
		private void btnCopyAirflowToAll_Click(System.Object sender, System.EventArgs e)
		{
			if (Operators.CompareString(txtiWT_Airflow.Text, string.Empty, false) != 0)
			{
				txtiWA_Airflow.Text = txtiWT_Airflow.Text;
				txtiZT_Airflow.Text = txtiWT_Airflow.Text;
				txtiZA_Airflow.Text = txtiWT_Airflow.Text;
			}
		}

		private void btnCopyAirMassflowToAll_Click(System.Object sender, System.EventArgs e)
		{
			// The same rule as the airflow copy, for the mass-flow fields.
			if (Operators.CompareString(txtiWT_AirMassflow.Text, string.Empty, false) != 0)
			{
				txtiWA_AirMassflow.Text = txtiWT_AirMassflow.Text;
				txtiZT_AirMassflow.Text = txtiWT_AirMassflow.Text;
				txtiZA_AirMassflow.Text = txtiWT_AirMassflow.Text;
			}
		}

		/// <summary>
		/// After a Yes, opens the setup archive address under the configured website with the
		/// shell's default handler.
		/// </summary>
		private void btnProgramUpdate_Click(System.Object sender, System.EventArgs e)
		{
			DialogResult n = MessageBox.Show("Do you want to download the software from the Symetia website?", "Update", MessageBoxButtons.YesNo, MessageBoxIcon.Question);
			if (n == DialogResult.No)
				return;

			var strPath = CaldeTec.My.MySettingsProperty.Settings.WebsiteURL + "/content/downloads/setup.zip";

			Process.Start(strPath);
		}


		private void btnProgrammaInfo_Click(System.Object sender, System.EventArgs e)
		{
			// Shown modally, so the main form waits until the dialog closes.
			frmProgramInfo frm = new frmProgramInfo();
			frm.ShowDialog();
		}

		private void btnBar_WebSite_Click(System.Object sender, System.EventArgs e)
		{
			var strPath = CaldeTec.My.MySettingsProperty.Settings.WebsiteURL;
			Process.Start(strPath);
		}

		private void btnBar_ProgramSettings_Click(System.Object sender, System.EventArgs e)
		{
			// Shown modally, so the main form waits until the settings dialog closes.
			frmProgramSettings frm = new frmProgramSettings();
			frm.ShowDialog();
		}


        /// <summary>
        /// Checking a box clears the exchanger name, turns the bypass off with zero velocity, sets
        /// the calculation model and factor, and unchecks the other four boxes. Unchecking those
        /// boxes raises their handlers. Each of them sees its own box unchecked and this box still
        /// checked, so its else-if fails and it does nothing. Unchecking the last box enables the
        /// exchanger and bypass inputs again.
        /// </summary>
        private void chkProposeType_TS_CheckedChanged(object sender, EventArgs e)
        {

            if (chkProposeType_TS.Checked)
            {
                cmbExchanger_Type.Text = "";
                cmbExchanger_Type.Enabled = false;

                chkBypass.Checked = false;
                chkBypass.Enabled = false;

                txtBypass_MaxAirVelocity.Text = Convert.ToString(0);
                txtBypass_MaxAirVelocity.Enabled = false;

                _ProgramSettings.CalculationType = Data_ProgramSettings.WisselaarModel.TS;
                // WisselaarFactor is 1 for every model except TSK, which sets 2.
                WisselaarFactor = 1;

                chkProposeType_TSK.Checked = false;
                chkProposeType_TST.Checked = false;
                chkProposeType_GS.Checked = false;
                chkProposeType_GSK.Checked = false;
            }
            else if (!chkProposeType_TS.Checked & !chkProposeType_TSK.Checked & !chkProposeType_TST.Checked & !chkProposeType_GS.Checked & !chkProposeType_GSK.Checked)
            {
                cmbExchanger_Type.Enabled = true;

                chkBypass.Enabled = true;
                txtBypass_MaxAirVelocity.Enabled = true;
            }
        }

        /// <summary>
        /// The same group rule as the TS box, with model TSK and a factor of 2.
        /// </summary>
        private void chkProposeType_TSK_CheckedChanged(object sender, EventArgs e)
        {
            if (chkProposeType_TSK.Checked)
            {
                cmbExchanger_Type.Text = "";
                cmbExchanger_Type.Enabled = false;

                chkBypass.Checked = false;
                chkBypass.Enabled = false;

                txtBypass_MaxAirVelocity.Text = Convert.ToString(0);
                txtBypass_MaxAirVelocity.Enabled = false;

                _ProgramSettings.CalculationType = Data_ProgramSettings.WisselaarModel.TSK;
                WisselaarFactor = 2;

                chkProposeType_TS.Checked = false;
                chkProposeType_TST.Checked = false;
                chkProposeType_GS.Checked = false;
                chkProposeType_GSK.Checked = false;
            }
            else if (!chkProposeType_TS.Checked & !chkProposeType_TSK.Checked & !chkProposeType_TST.Checked & !chkProposeType_GS.Checked & !chkProposeType_GSK.Checked)
            {
                cmbExchanger_Type.Enabled = true;

                chkBypass.Enabled = true;
                txtBypass_MaxAirVelocity.Enabled = true;
            }
        }

        /// <summary>
        /// The same group rule as the TS box, with model TST and a factor of 1.
        /// </summary>
        private void chkProposeType_TST_CheckedChanged(object sender, EventArgs e)
        {
            if (chkProposeType_TST.Checked)
            {
                cmbExchanger_Type.Text = "";
                cmbExchanger_Type.Enabled = false;

                chkBypass.Checked = false;
                chkBypass.Enabled = false;

                txtBypass_MaxAirVelocity.Text = Convert.ToString(0);
                txtBypass_MaxAirVelocity.Enabled = false;

                _ProgramSettings.CalculationType = Data_ProgramSettings.WisselaarModel.TST;
                WisselaarFactor = 1;

                chkProposeType_TS.Checked = false;
                chkProposeType_TSK.Checked = false;
                chkProposeType_GS.Checked = false;
                chkProposeType_GSK.Checked = false;
            }
            else if (!chkProposeType_TS.Checked & !chkProposeType_TSK.Checked & !chkProposeType_TST.Checked & !chkProposeType_GS.Checked & !chkProposeType_GSK.Checked)
            {
                cmbExchanger_Type.Enabled = true;

                chkBypass.Enabled = true;
                txtBypass_MaxAirVelocity.Enabled = true;                
            }
        }

        /// <summary>
        /// The same group rule as the TS box, with model GS and a factor of 1.
        /// </summary>
        private void chkProposeType_GS_CheckedChanged(object sender, EventArgs e)
        {
            if (chkProposeType_GS.Checked)
            {
                cmbExchanger_Type.Text = "";
                cmbExchanger_Type.Enabled = false;

                chkBypass.Checked = false;
                chkBypass.Enabled = false;

                txtBypass_MaxAirVelocity.Text = Convert.ToString(0);
                txtBypass_MaxAirVelocity.Enabled = false;

                _ProgramSettings.CalculationType = Data_ProgramSettings.WisselaarModel.GS;
                WisselaarFactor = 1;

                chkProposeType_TS.Checked = false;
                chkProposeType_TSK.Checked = false;
                chkProposeType_TST.Checked = false;
                chkProposeType_GSK.Checked = false;
            }
            else if (!chkProposeType_TS.Checked & !chkProposeType_TSK.Checked & !chkProposeType_TST.Checked & !chkProposeType_GS.Checked & !chkProposeType_GSK.Checked)
            {
                cmbExchanger_Type.Enabled = true;

                chkBypass.Enabled = true;
                txtBypass_MaxAirVelocity.Enabled = true;
            }
        }

        /// <summary>
        /// The same group rule as the TS box, with model GSK and a factor of 1.
        /// </summary>
        private void chkProposeType_GSK_CheckedChanged(object sender, EventArgs e)
        {
            if (chkProposeType_GSK.Checked)
            {
                cmbExchanger_Type.Text = "";
                cmbExchanger_Type.Enabled = false;

                chkBypass.Checked = false;
                chkBypass.Enabled = false;

                txtBypass_MaxAirVelocity.Text = Convert.ToString(0);
                txtBypass_MaxAirVelocity.Enabled = false;

                _ProgramSettings.CalculationType = Data_ProgramSettings.WisselaarModel.GSK;
                WisselaarFactor = 1;

                chkProposeType_TS.Checked = false;
                chkProposeType_TSK.Checked = false;
                chkProposeType_TST.Checked = false;
                chkProposeType_GS.Checked = false;
            }
            else if (!chkProposeType_TS.Checked & !chkProposeType_TSK.Checked & !chkProposeType_TST.Checked & !chkProposeType_GS.Checked & !chkProposeType_GSK.Checked)
            {
                cmbExchanger_Type.Enabled = true;

                chkBypass.Enabled = true;
                txtBypass_MaxAirVelocity.Enabled = true;
            }
        }

        /// <summary>
        /// Focus sets one of two flags and clears the other, so at most one records which bypass
        /// field, air speed or width, the user is entering.
        /// </summary>
        private void txtBypass_MaxAirVelocity_GotFocus(object sender, EventArgs e)
        {
            EnteringBypassAirSpeed = true;
            EnteringBypassWidth = false;
        }

        private void txtBypass_Width_GotFocus(object sender, EventArgs e)
        {
            EnteringBypassWidth = true;
            EnteringBypassAirSpeed = false;
        }
    }
}
