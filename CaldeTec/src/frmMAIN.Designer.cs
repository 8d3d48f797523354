using System;
using System.Collections.Generic;
using System.Data;
using System.Drawing;
using System.Windows.Forms;
using DevExpress.XtraEditors;
using DevExpress.XtraGrid;
using DevExpress.XtraGrid.Views.Grid;
using Microsoft.VisualBasic;
using Microsoft.VisualBasic.CompilerServices;
using braretia.Eng.Hol;

namespace CaldeTec
{

public partial class frmMAIN : System.Windows.Forms.Form
{

    private void ShowResult_NormalCondition()
    {

        try {
            double winterDichtheid = AirDensity(Conversions.ToInteger(txtBarometricPressure.Text), (int)Math.Round(_ProgramSettings.AirdensityWinterRefTemp));
            double zomerDichtheid = AirDensity(Conversions.ToInteger(txtBarometricPressure.Text), (int)Math.Round(_ProgramSettings.AirdensityZomerRefTemp));
            int numResults = oInterface.NumberOfResults();

            if (numResults == 0)
            {
                txtErr.BackColor = System.Drawing.Color.LightSalmon;
                txtErr.Text = "No results";
                txtNorm308_Capacity.Text = "NC";
                txtNorm308_Efficiency.Text = "NC";
                return;
            }

            txtErr.BackColor = System.Drawing.Color.DimGray;
            DataTable outputTable = new DataTable("Input");
            outputTable.Columns.Add("Parameter", typeof(string));
            outputTable.PrimaryKey = new DataColumn[] {
                    outputTable.Columns["Parameter"]
                };

            for (int resIndex = 1, loopTo = numResults;
                    resIndex <= loopTo; resIndex++)
                outputTable.Columns.Add("Waarde" + Conversions.ToString(resIndex), typeof(object));
            outputTable.Columns.Add("Omschrijving", typeof(string));

            // Result list containing Parameter / Value pairs
            for (int resInd = 1, loopTo1 = numResults;
                    resInd <= loopTo1; resInd++)
            {
                string result = "";
                int errorNo = oInterface.GetResult(resInd, ref result);
                if ((errorNo != 0))
                {
                    txtErr.BackColor = System.Drawing.Color.LightSalmon;
                    txtErr.Text = $"{errorNo}: {HolEngine.MessageText(errorNo)}";
                    Interaction.Beep();
                    txtNorm308_Capacity.Text = "NC";
                    txtNorm308_Efficiency.Text = "NC";
                    return;
                }

                txtErr.Text = "";
                txtErr.BackColor = System.Drawing.Color.DimGray;

                var valuePairs = result.Split(';');

                for (int valPairInd = 0, loopTo2 = (valuePairs.Length - 1);
                        valPairInd <= loopTo2; valPairInd++)
                {
                    var parVal = valuePairs[valPairInd].Split('=');
                    // parVal(0) : Name of the parameter 
                    // parVal(1) : Value of the parameter
                    if (resInd == 1)
                    {
                        // Header info (Description, Conditions...)
                        DataRow headRow = outputTable.Rows.Add(parVal);
                        headRow.BeginEdit();
                        switch (Strings.LCase(parVal[0]) ?? "")
                        {
                            case "o_airflowzl1":
                                {
                                    txtoWT_Airflow.Text = Conversions.ToString(Conversions.ToDouble(Strings.Replace(parVal[1], ".", DecimalSign, 1, -1, CompareMethod.Binary)) * WisselaarFactor);
                                    txtoWT_Actualairflow.Text = Conversions.ToString(Math.Round((Conversions.ToInteger(txtoWT_Airflow.Text) / (AirDensity(Conversions.ToInteger(txtBarometricPressure.Text), Conversions.ToInteger(txtiWT_Temp.Text)) - winterDichtheid + 1)), 0));
                                    break;
                                }

                            case "o_airflowal1":
                                {
                                    txtoWA_Airflow.Text = Conversions.ToString(Conversions.ToDouble(Strings.Replace(parVal[1], ".", DecimalSign, 1, -1, CompareMethod.Binary)) * WisselaarFactor);
                                    txtoWA_Actualairflow.Text = Conversions.ToString(Math.Round((Conversions.ToInteger(txtoWA_Airflow.Text) * (winterDichtheid - AirDensity(Conversions.ToInteger(txtBarometricPressure.Text), Conversions.ToInteger(txtiWA_Temp.Text)) + 1)), 0));
                                    break;
                                }

                            case "o_airtlazl1":
                                {
                                    txto2WT_Temp.Text = Conversions.ToString(Math.Round(Conversions.ToDouble(Strings.Replace(parVal[1], ".", DecimalSign, 1, -1, CompareMethod.Binary)), 2));
                                    double airDens3 = AirDensity(Conversions.ToInteger(txtBarometricPressure.Text), Conversions.ToInteger(txto2WT_Temp.Text));
                                    txto2WT_Actualairflow.Text = Conversions.ToString(Math.Round(Conversions.ToInteger(txtiWT_AirMassflow.Text) / airDens3, 0));
                                    txto2WT_ActualairMassflow.Text = Conversions.ToString(Math.Round(Conversions.ToInteger(txto2WT_Actualairflow.Text) * airDens3, 0));
                                    break;
                                }

                            case "o_airtlaal1":
                                {
                                    txto2WA_Temp.Text = Conversions.ToString(Math.Round(Conversions.ToDouble(Strings.Replace(parVal[1], ".", DecimalSign, 1, -1, CompareMethod.Binary)), 2));
                                    double airDens4 = AirDensity(Conversions.ToInteger(txtBarometricPressure.Text), Conversions.ToInteger(txto2WA_Temp.Text));
                                    txto2WA_Actualairflow.Text = Conversions.ToString(Math.Round(Conversions.ToInteger(txtiWA_AirMassflow.Text) / airDens4, 0));
                                    txto2WA_ActualairMassflow.Text = Conversions.ToString(Math.Round(Conversions.ToInteger(txto2WA_Actualairflow.Text) * airDens4, 0));
                                    break;
                                }

                            case "o_waterm1":
                                {
                                    txto2WA_Condens.Text = Conversions.ToString(Math.Round(Conversions.ToDouble(Strings.Replace(parVal[1], ".", DecimalSign, 1, -1, CompareMethod.Binary)) * WisselaarFactor, 2));
                                    break;
                                }

                            case "o_airrfazl1":
                                {
                                    txto2WT_RH.Text = Conversions.ToString(Math.Round(Conversions.ToDouble(Strings.Replace(parVal[1], ".", DecimalSign, 1, -1, CompareMethod.Binary)), 2));
                                    break;
                                }

                            case "o_airrfaal1":
                                {
                                    txto2WA_RH.Text = Conversions.ToString(Math.Round(Conversions.ToDouble(Strings.Replace(parVal[1], ".", DecimalSign, 1, -1, CompareMethod.Binary)), 2));
                                    break;
                                }

                            case "o_velozl1":
                                {
                                    txto2WT_Airvelocity.Text = Conversions.ToString(Math.Round(Conversions.ToDouble(Strings.Replace(parVal[1], ".", DecimalSign, 1, -1, CompareMethod.Binary)), 2));
                                    break;
                                }

                            case "o_veloal1":
                                {
                                    txto2WA_Airvelocity.Text = Conversions.ToString(Math.Round(Conversions.ToDouble(Strings.Replace(parVal[1], ".", DecimalSign, 1, -1, CompareMethod.Binary)), 2));
                                    break;
                                }

                            case "o_dpatzl1":
                                {
                                    txto2WT_Pressdrop.Text = Conversions.ToString(Math.Round(Conversions.ToDouble(Strings.Replace(parVal[1], ".", DecimalSign, 1, -1, CompareMethod.Binary)), 2));
                                    break;
                                }

                            case "o_dpatal1":
                                {
                                    txto2WA_Pressdrop.Text = Conversions.ToString(Math.Round(Conversions.ToDouble(Strings.Replace(parVal[1], ".", DecimalSign, 1, -1, CompareMethod.Binary)), 2));
                                    break;
                                }

                            case "o_etatzl1":
                                {
                                    // Rendement berekening NEN306 standart
                                    txto2WT_Efficiencydry.Text = Conversions.ToString(Math.Round(Conversions.ToDouble(Strings.Replace(parVal[1], ".", DecimalSign, 1, -1, CompareMethod.Binary)), 2));
                                    break;
                                }

                            case "o_etatal1":
                                {
                                    break;
                                }

                            case "o_etafzl1":
                                {
                                    txto2WT_Efficiencywet.Text = Conversions.ToString(Math.Round(Conversions.ToDouble(Strings.Replace(parVal[1], ".", DecimalSign, 1, -1, CompareMethod.Binary)), 2));
                                    break;
                                }

                            case "o_etafal1":
                                {
                                    break;
                                }

                            case "o_psenzl1":
                                {
                                    // Heatrecovery berekening NEN8081 standart
                                    if (Conversions.ToInteger(txtiWT_Temp.Text) < Conversions.ToInteger(txtiWA_Temp.Text))
                                    {
                                        txto2WT_Heatrecodry.Text = Conversions.ToString(Math.Round(Conversions.ToDouble(Strings.Replace(parVal[1], ".", DecimalSign, 1, -1, CompareMethod.Binary)) * WisselaarFactor, 2));
                                    }
                                    else
                                    {
                                        txto2WT_Heatrecodry.Text = Conversions.ToString(Math.Round(Conversions.ToDouble(Strings.Replace(parVal[1], ".", DecimalSign, 1, -1, CompareMethod.Binary)) * (WisselaarFactor * -1), 2));
                                    }

                                    break;
                                }

                            case "o_psenal1":
                                {
                                    txto2WA_Heatrecodry.Text = Conversions.ToString(Math.Round(Conversions.ToDouble(Strings.Replace(parVal[1], ".", DecimalSign, 1, -1, CompareMethod.Binary)) * (WisselaarFactor * -1), 2));
                                    break;
                                }

                            case "o_ptotzl1":
                                {
                                    // Heatrecovery berekening NEN8081 vochtig
                                    if (Conversions.ToInteger(txtiWT_Temp.Text) < Conversions.ToInteger(txtiWA_Temp.Text))
                                    {
                                        txto2WT_Heatrecowet.Text = Conversions.ToString(Math.Round(Conversions.ToDouble(Strings.Replace(parVal[1], ".", DecimalSign, 1, -1, CompareMethod.Binary)) * WisselaarFactor, 2));
                                    }
                                    else
                                    {
                                        txto2WT_Heatrecowet.Text = Conversions.ToString(Math.Round(Conversions.ToDouble(Strings.Replace(parVal[1], ".", DecimalSign, 1, -1, CompareMethod.Binary)) * (WisselaarFactor * -1), 2));
                                    }

                                    break;
                                }

                            case "o_ptotal1":
                                {
                                    txto2WA_Heatrecowet.Text = Conversions.ToString(Math.Round(Conversions.ToDouble(Strings.Replace(parVal[1], ".", DecimalSign, 1, -1, CompareMethod.Binary)) * (WisselaarFactor * -1), 2));
                                    break;
                                }

                            case "o_airflowzl2":
                                {
                                    txtoZT_Airflow.Text = Conversions.ToString(Conversions.ToDouble(Strings.Replace(parVal[1], ".", DecimalSign, 1, -1, CompareMethod.Binary)) * WisselaarFactor);
                                    txtoZT_Actualairflow.Text = Conversions.ToString(Math.Round((Conversions.ToInteger(txtoZT_Airflow.Text) * (zomerDichtheid - AirDensity(Conversions.ToInteger(txtBarometricPressure.Text), Conversions.ToInteger(txtiZT_Temp.Text)) + 1)), 0));
                                    break;
                                }

                            case "o_airflowal2":
                                {
                                    txtoZA_Airflow.Text = Conversions.ToString(Conversions.ToDouble(Strings.Replace(parVal[1], ".", DecimalSign, 1, -1, CompareMethod.Binary)) * WisselaarFactor);
                                    txtoZA_Actualairflow.Text = Conversions.ToString(Math.Round((Conversions.ToInteger(txtoZA_Airflow.Text) * (zomerDichtheid - AirDensity(Conversions.ToInteger(txtBarometricPressure.Text), Conversions.ToInteger(txtiZA_Temp.Text)) + 1)), 0));
                                    break;
                                }

                            case "o_airtlazl2":
                                {
                                    txto2ZT_Temp.Text = Conversions.ToString(Math.Round(Conversions.ToDouble(Strings.Replace(parVal[1], ".", DecimalSign, 1, -1, CompareMethod.Binary)), 2));
                                    double airDens6 = AirDensity(Conversions.ToInteger(txtBarometricPressure.Text), Conversions.ToInteger(txto2ZT_Temp.Text));
                                    txto2ZT_Actualairflow.Text = Conversions.ToString(Math.Round(Conversions.ToInteger(txtiZT_AirMassflow.Text) / airDens6, 0));
                                    txto2ZT_ActualairMassflow.Text = Conversions.ToString(Math.Round(Conversions.ToInteger(txto2ZT_Actualairflow.Text) * airDens6, 0));
                                    break;
                                }

                            case "o_airtlaal2":
                                {
                                    txto2ZA_Temp.Text = Conversions.ToString(Math.Round(Conversions.ToDouble(Strings.Replace(parVal[1], ".", DecimalSign, 1, -1, CompareMethod.Binary)), 2));
                                    double airDens7 = AirDensity(Conversions.ToInteger(txtBarometricPressure.Text), Conversions.ToInteger(txto2ZA_Temp.Text));
                                    txto2ZA_Actualairflow.Text = Conversions.ToString(Math.Round(Conversions.ToInteger(txtiZA_AirMassflow.Text) / airDens7, 0));
                                    txto2ZA_ActualairMassflow.Text = Conversions.ToString(Math.Round(Conversions.ToInteger(txto2ZA_Actualairflow.Text) * airDens7, 0));
                                    break;
                                }

                            case "o_waterm2":
                                {
                                    txto2ZT_Condens.Text = Conversions.ToString(Math.Round(Conversions.ToDouble(Strings.Replace(parVal[1], ".", DecimalSign, 1, -1, CompareMethod.Binary)) * WisselaarFactor, 2));
                                    break;
                                }

                            case "o_airrfazl2":
                                {
                                    txto2ZT_RH.Text = Conversions.ToString(Math.Round(Conversions.ToDouble(Strings.Replace(parVal[1], ".", DecimalSign, 1, -1, CompareMethod.Binary)), 2));
                                    break;
                                }

                            case "o_airrfaal2":
                                {
                                    txto2ZA_RH.Text = Conversions.ToString(Math.Round(Conversions.ToDouble(Strings.Replace(parVal[1], ".", DecimalSign, 1, -1, CompareMethod.Binary)), 2));
                                    break;
                                }

                            case "o_velozl2":
                                {
                                    txto2ZT_Airvelocity.Text = Conversions.ToString(Math.Round(Conversions.ToDouble(Strings.Replace(parVal[1], ".", DecimalSign, 1, -1, CompareMethod.Binary)), 2));
                                    break;
                                }

                            case "o_veloal2":
                                {
                                    txto2ZA_Airvelocity.Text = Conversions.ToString(Math.Round(Conversions.ToDouble(Strings.Replace(parVal[1], ".", DecimalSign, 1, -1, CompareMethod.Binary)), 2));
                                    break;
                                }

                            case "o_dpatzl2":
                                {
                                    txto2ZT_Pressdrop.Text = Conversions.ToString(Math.Round(Conversions.ToDouble(Strings.Replace(parVal[1], ".", DecimalSign, 1, -1, CompareMethod.Binary)), 2));
                                    break;
                                }

                            case "o_dpatal2":
                                {
                                    txto2ZA_Pressdrop.Text = Conversions.ToString(Math.Round(Conversions.ToDouble(Strings.Replace(parVal[1], ".", DecimalSign, 1, -1, CompareMethod.Binary)), 2));
                                    break;
                                }

                            case "o_etatzl2":
                                {
                                    txto2ZT_Efficiencydry.Text = Conversions.ToString(Math.Round(Conversions.ToDouble(Strings.Replace(parVal[1], ".", DecimalSign, 1, -1, CompareMethod.Binary)), 2));
                                    break;
                                }

                            case "o_etatal2":
                                {
                                    break;
                                }

                            case "o_etafzl2":
                                {
                                    txto2ZT_Efficiencywet.Text = Conversions.ToString(Math.Round(Conversions.ToDouble(Strings.Replace(parVal[1], ".", DecimalSign, 1, -1, CompareMethod.Binary)), 2));
                                    break;
                                }

                            case "o_etafal2":
                                {
                                    break;
                                }

                            case "o_psenzl2":
                                {
                                    if (Conversions.ToInteger(txtiZT_Temp.Text) < Conversions.ToInteger(txtiZA_Temp.Text))
                                    {
                                        txto2ZT_Heatrecodry.Text = Conversions.ToString(Math.Round(Conversions.ToDouble(Strings.Replace(parVal[1], ".", DecimalSign, 1, -1, CompareMethod.Binary)) * WisselaarFactor, 2));
                                    }
                                    else
                                    {
                                        txto2ZT_Heatrecodry.Text = Conversions.ToString(Math.Round(Conversions.ToDouble(Strings.Replace(parVal[1], ".", DecimalSign, 1, -1, CompareMethod.Binary)) * (WisselaarFactor * -1), 2));
                                    }

                                    break;
                                }

                            case "o_psenal2":
                                {
                                    txto2ZA_Heatrecodry.Text = Conversions.ToString(Math.Round(Conversions.ToDouble(Strings.Replace(parVal[1], ".", DecimalSign, 1, -1, CompareMethod.Binary)) * (WisselaarFactor * -1), 2));
                                    break;
                                }

                            case "o_ptotzl2":
                                {
                                    if (Conversions.ToInteger(txtiZT_Temp.Text) < Conversions.ToInteger(txtiZA_Temp.Text))
                                    {
                                        txto2ZT_Heatrecowet.Text = Conversions.ToString(Math.Round(Conversions.ToDouble(Strings.Replace(parVal[1], ".", DecimalSign, 1, -1, CompareMethod.Binary)) * WisselaarFactor, 2));
                                    }
                                    else
                                    {
                                        txto2ZT_Heatrecowet.Text = Conversions.ToString(Math.Round(Conversions.ToDouble(Strings.Replace(parVal[1], ".", DecimalSign, 1, -1, CompareMethod.Binary)) * (WisselaarFactor * -1), 2));
                                    }

                                    break;
                                }

                            case "o_ptotal2":
                                {
                                    txto2ZA_Heatrecowet.Text = Conversions.ToString(Math.Round(Conversions.ToDouble(Strings.Replace(parVal[1], ".", DecimalSign, 1, -1, CompareMethod.Binary)) * (WisselaarFactor * -1), 2));
                                    break;
                                }

                            case "o_price":
                                {
                                    txtTotalPrice.Text = Conversions.ToString(Math.Round(Conversions.ToDouble(Strings.Replace(parVal[1], ".", DecimalSign, 1, -1, CompareMethod.Binary)) * WisselaarFactor, 2));
                                    break;
                                }

                            case "o_weight":
                                {
                                    switch (_ProgramSettings.CalculationType)
                                    {
                                        case Data_ProgramSettings.WisselaarModel.TSK:
                                            {
                                                // als het een wisselaar is met watercondensatie in wisselaar wordt gewicht van de wisselaar met stalen profiel ook als de wisselaar uit trespa bestaat toegevoegd
                                                txtTotalWeight.Text = Conversions.ToString(Math.Round(Conversions.ToDouble(Strings.Replace(parVal[1], ".", DecimalSign, 1, -1, CompareMethod.Binary)) * WisselaarFactor + Conversions.ToInteger(txtExchanger_Width.Text) * My.MySettings.Default.WisselaarCombi_ExtraGewicht, 0));
                                                break;
                                            }

                                        case Data_ProgramSettings.WisselaarModel.TS:
                                        case Data_ProgramSettings.WisselaarModel.TST:
                                        case Data_ProgramSettings.WisselaarModel.GS:
                                        case Data_ProgramSettings.WisselaarModel.GSK:
                                            {
                                                txtTotalWeight.Text = Conversions.ToString(Conversions.ToDouble(Strings.Replace(parVal[1], ".", DecimalSign, 1, -1, CompareMethod.Binary)) * WisselaarFactor);
                                                break;
                                            }

                                        default:
                                            {
                                                System.Windows.Forms.MessageBox.Show("error in the determination of the heatexchanger, weight could not be calculated!");
                                                break;
                                            }
                                    }

                                    break;
                                }

                            default:
                                {
                                    // do nothing
                                    break;
                                }
                        }

                        headRow.EndEdit();
                        if (string.Equals(parVal[0], "O_Code"))
                        {
                            switch (_ProgramSettings.CalculationType)
                            {
                                case Data_ProgramSettings.WisselaarModel.TSK:
                                    {
                                        txtType.Text = parVal[1].Substring(2, Strings.Len(parVal[1]) - 2);
                                        txtType.Text = "TSK" + txtType.Text;
                                        break;
                                    }

                                default:
                                    {
                                        txtType.Text = parVal[1];
                                        break;
                                    }
                            }
                        }
                    }
                    else
                    {
                        SetData(outputTable, parVal[0], parVal[1], resInd);
                    }
                }
            }

            // Op dit moment word de weerstand in de warm en koud module toegevoegd, indien deze aanwezig zijn
            if (_ProgramSettings.CalculationType == Data_ProgramSettings.WisselaarModel.TSK)
            {
                txto2WT_Pressdrop.Text = Conversions.ToString(Math.Round(Conversions.ToDouble(txto2WT_Pressdrop.Text) + Conversions.ToDouble(txto2WT_Airvelocity.Text) * My.MySettings.Default.WisselaarCombi_ExtraWeerstand, 0));
                txto2WA_Pressdrop.Text = Conversions.ToString(Math.Round(Conversions.ToDouble(txto2WA_Pressdrop.Text) + Conversions.ToDouble(txto2WA_Airvelocity.Text) * My.MySettings.Default.WisselaarCombi_ExtraWeerstand, 0));
                txto2ZT_Pressdrop.Text = Conversions.ToString(Math.Round(Conversions.ToDouble(txto2ZT_Pressdrop.Text) + Conversions.ToDouble(txto2ZT_Airvelocity.Text) * My.MySettings.Default.WisselaarCombi_ExtraWeerstand, 0));
                txto2ZA_Pressdrop.Text = Conversions.ToString(Math.Round(Conversions.ToDouble(txto2ZA_Pressdrop.Text) + Conversions.ToDouble(txto2ZA_Airvelocity.Text) * My.MySettings.Default.WisselaarCombi_ExtraWeerstand, 0));
            }

            txtoWT_Temp.Text = txtiWT_Temp.Text;
            txtoWA_Temp.Text = txtiWA_Temp.Text;
            txtoZT_Temp.Text = txtiZT_Temp.Text;
            txtoZA_Temp.Text = txtiZA_Temp.Text;
            txtoWT_RH.Text = txtiWT_RH.Text;
            txtoWA_RH.Text = txtiWA_RH.Text;
            txtoZT_RH.Text = txtiZT_RH.Text;
            txtoZA_RH.Text = txtiZA_RH.Text;
            // Watercontent berekenen (nodig voor enthalpie)
            txtoWT_Watercontent.Text = Conversions.ToString(Math.Round(MixingRatio(Conversions.ToInteger(txtoWT_Temp.Text), Conversions.ToInteger(txtoWT_RH.Text)), 2));
            txtoWA_Watercontent.Text = Conversions.ToString(Math.Round(MixingRatio(Conversions.ToInteger(txtoWA_Temp.Text), Conversions.ToInteger(txtoWA_RH.Text)), 2));
            txtoZT_Watercontent.Text = Conversions.ToString(Math.Round(MixingRatio(Conversions.ToInteger(txtoZT_Temp.Text), Conversions.ToInteger(txtoZT_RH.Text)), 2));
            txtoZA_Watercontent.Text = Conversions.ToString(Math.Round(MixingRatio(Conversions.ToInteger(txtoZA_Temp.Text), Conversions.ToInteger(txtoZA_RH.Text)), 2));
            // Enthalpie berekenen 
            txtoWT_Enthalpy.Text = Conversions.ToString(Math.Round(Enthalpy(Conversions.ToInteger(txtoWT_Temp.Text), Conversions.ToDouble(txtoWT_Watercontent.Text)), 2));
            txtoWA_Enthalpy.Text = Conversions.ToString(Math.Round(Enthalpy(Conversions.ToInteger(txtoWA_Temp.Text), Conversions.ToDouble(txtoWA_Watercontent.Text)), 2));
            txtoZT_Enthalpy.Text = Conversions.ToString(Math.Round(Enthalpy(Conversions.ToInteger(txtoZT_Temp.Text), Conversions.ToDouble(txtoZT_Watercontent.Text)), 2));
            txtoZA_Enthalpy.Text = Conversions.ToString(Math.Round(Enthalpy(Conversions.ToInteger(txtoZA_Temp.Text), Conversions.ToDouble(txtoZA_Watercontent.Text)), 2));

            txto2WT_Watercontent.Text = Conversions.ToString(Math.Round(MixingRatio(Conversions.ToInteger(txto2WT_Temp.Text), Conversions.ToInteger(txto2WT_RH.Text)), 2));
            txto2WA_Watercontent.Text = Conversions.ToString(Math.Round(MixingRatio(Conversions.ToInteger(txto2WA_Temp.Text), Conversions.ToInteger(txto2WA_RH.Text)), 2));
            txto2ZT_Watercontent.Text = Conversions.ToString(Math.Round(MixingRatio(Conversions.ToInteger(txto2ZT_Temp.Text), Conversions.ToInteger(txto2ZT_RH.Text)), 2));
            txto2ZA_Watercontent.Text = Conversions.ToString(Math.Round(MixingRatio(Conversions.ToInteger(txto2ZA_Temp.Text), Conversions.ToInteger(txto2ZA_RH.Text)), 2));

            txto2WT_Enthalpy.Text = Conversions.ToString(Math.Round(Enthalpy(Conversions.ToInteger(txto2WT_Temp.Text), Conversions.ToDouble(txto2WT_Watercontent.Text)), 2));
            txto2WA_Enthalpy.Text = Conversions.ToString(Math.Round(Enthalpy(Conversions.ToInteger(txto2WA_Temp.Text), Conversions.ToDouble(txto2WA_Watercontent.Text)), 2));
            txto2ZT_Enthalpy.Text = Conversions.ToString(Math.Round(Enthalpy(Conversions.ToInteger(txto2ZT_Temp.Text), Conversions.ToDouble(txto2ZT_Watercontent.Text)), 2));
            txto2ZA_Enthalpy.Text = Conversions.ToString(Math.Round(Enthalpy(Conversions.ToInteger(txto2ZA_Temp.Text), Conversions.ToDouble(txto2ZA_Watercontent.Text)), 2));

            grdOutput.DataSource = outputTable;
            ((DevExpress.XtraGrid.Views.Grid.GridView)grdOutput.FocusedView).BestFitColumns();
            GridView2.Columns[0].OptionsColumn.AllowEdit = false;
            GridView2.Columns[1].OptionsColumn.AllowEdit = false;
            GridView2.Columns[2].OptionsColumn.AllowEdit = false;
        }
        catch (Exception)
        {
            txtErr.BackColor = System.Drawing.Color.LightSalmon;
            txtErr.Text = "Error calculating exchanger, please try again!";
            panOutputData1.Hide();
        }
    }

    private Season _CalculateForSeason;
    private HolEngine oInterface;
    private bool blnIsLoading, updating, EnteringBypassAirSpeed, EnteringBypassWidth, IsDirty;
    private double WTWX_Lengte, WTWX_Hoogte, WTWX_OpeningsHoogte, WTWX_MaxBreedte;
    private List<string> WisselaarTypen;
    private int WisselaarFactor, WisselaarAantal;
    private Data_ProgramSettings _ProgramSettings;
    private string _SecurityKey, _DataPath;
    private LabelControl _LabelControl73;
    private CheckEdit _chkProposeType_TS, _chkProposeType_TSK, _chkProposeType_TST, _chkProposeType_GS, _chkProposeType_GSK;

    internal PanelControl panInputData1, panInputData2, panInputDataWinter, panInputDataSummer, panOutputData1, panOutputDataWinter, panOutputDataSummer, panOutputDataUnits, panOutputdataWinter308;
    internal ComboBoxEdit cmbExchanger_Type;
    internal CheckEdit chkBypass;
    internal LabelControl lblMinimumWidth, lblMaxBuildWidth, lblApplicationCulture;
    internal ListBoxControl lbxWisselaars;
    internal SimpleButton btnShow_FlyPopUp, btnClose_FlyPopUp, btnCopyAirflowToAll, btnCopyAirMassflowToAll, btnDefaultWaarden, btnBar_ProgramSettings, btnBar_WebSite, btnProgramUpdate, btnProgrammaInfo;
    internal FlyoutPanel FlyoutPanel1;
    internal FlyoutPanelControl FlyoutPanelControl1;
    internal TileControl tileControl1;
    internal TileGroup tileGroup1;
    internal TileItem TileWinter, TileSummer, TileSummerWinter, TileCalculate, TileShowOutput, tileShowEuroventPDF;
    internal GridControl grdInput, grdOutput;
    internal GridView GridView1, GridView2;
    internal TextEdit txtAvailableWidth, txtExchanger_Width, txtExchanger_Quantity, txtBypass_MaxAirVelocity, txtBypass_Height, txtBypass_Width, txtBarometricPressure, txtAirDensity, txtErr, txtType, txtTotalWeight, txtTotalPrice, txtNorm308_Capacity, txtNorm308_Efficiency;
    internal TextEdit txtiWT_Airflow, txtiWA_Airflow, txtiZT_Airflow, txtiZA_Airflow, txtiWT_AirMassflow, txtiWA_AirMassflow, txtiZT_AirMassflow, txtiZA_AirMassflow, txtiWT_Temp, txtiWA_Temp, txtiZT_Temp, txtiZA_Temp, txtiWT_RH, txtiWA_RH, txtiZT_RH, txtiZA_RH;
    internal TextEdit txtoWT_Airflow, txtoWA_Airflow, txtoZT_Airflow, txtoZA_Airflow, txtoWT_Actualairflow, txtoWA_Actualairflow, txtoZT_Actualairflow, txtoZA_Actualairflow, txtoWT_Temp, txtoWA_Temp, txtoZT_Temp, txtoZA_Temp, txtoWT_RH, txtoWA_RH, txtoZT_RH, txtoZA_RH, txtoWT_Watercontent, txtoWA_Watercontent, txtoZT_Watercontent, txtoZA_Watercontent, txtoWT_Enthalpy, txtoWA_Enthalpy, txtoZT_Enthalpy, txtoZA_Enthalpy;
    internal TextEdit txto2WT_Actualairflow, txto2WA_Actualairflow, txto2ZT_Actualairflow, txto2ZA_Actualairflow, txto2WT_ActualairMassflow, txto2WA_ActualairMassflow, txto2ZT_ActualairMassflow, txto2ZA_ActualairMassflow, txto2WT_Temp, txto2WA_Temp, txto2ZT_Temp, txto2ZA_Temp, txto2WT_RH, txto2WA_RH, txto2ZT_RH, txto2ZA_RH, txto2WT_Watercontent, txto2WA_Watercontent, txto2ZT_Watercontent, txto2ZA_Watercontent, txto2WT_Enthalpy, txto2WA_Enthalpy, txto2ZT_Enthalpy, txto2ZA_Enthalpy;
    internal TextEdit txto2WT_Airvelocity, txto2WA_Airvelocity, txto2ZT_Airvelocity, txto2ZA_Airvelocity, txto2WT_Pressdrop, txto2WA_Pressdrop, txto2ZT_Pressdrop, txto2ZA_Pressdrop, txto2WT_PressdropStandardCondition, txto2WA_PressdropStandardCondition, txto2ZT_PressdropStandardCondition, txto2ZA_PressdropStandardCondition;
    internal TextEdit txto2WT_Efficiencydry, txto2ZT_Efficiencydry, txto2WT_Efficiencywet, txto2ZT_Efficiencywet, txto2WT_Heatrecodry, txto2WA_Heatrecodry, txto2ZT_Heatrecodry, txto2ZA_Heatrecodry, txto2WT_Heatrecowet, txto2WA_Heatrecowet, txto2ZT_Heatrecowet, txto2ZA_Heatrecowet, txto2WA_Condens, txto2ZT_Condens;

    private static T Put<T>(Control parent, T c, string name, int x, int y, int w, int h, string text) where T : Control
    {
        c.Name = name;
        c.Location = new Point(x, y);
        c.Width = w;
        if (h > 0)
            c.Height = h;
        c.Text = text;
        parent.Controls.Add(c);
        return c;
    }

    private static TextEdit Txt(Control parent, string name, int x, int y, string text = "", int w = 70) => Put(parent, new TextEdit(), name, x, y, w, 0, text);

    private static void Lbl(Control parent, int x, int y, string text) => Put(parent, new LabelControl(), "", x, y + 3, 0, 0, text);

    private static SimpleButton Btn(Control parent, string name, int x, int y, int w, string text) => Put(parent, new SimpleButton(), name, x, y, w, 0, text);

    private static CheckEdit Chk(Control parent, string name, int x, int y, int w, string text) => Put(parent, new CheckEdit(), name, x, y, w, 0, text);

    private static PanelControl Pan(Control parent, string name, int x, int y, int w, int h) => Put(parent, new PanelControl(), name, x, y, w, h, "");

    // Output column col (0 supply, 1 exhaust) of row row in a season panel.
    private static TextEdit Out(Control parent, string name, int col, int row)
    {
        TextEdit t = Txt(parent, name, 2 + col * 64, 30 + row * 24, "", 60);
        t.ReadOnly = true;
        return t;
    }

    private void InitializeComponent()
    {
        SuspendLayout();
        Text = "CaldeTec";
        ClientSize = new Size(790, 740);
        StartPosition = FormStartPosition.CenterScreen;

        btnBar_ProgramSettings = Btn(this, nameof(btnBar_ProgramSettings), 301, 8, 80, "Settings");
        btnBar_WebSite = Btn(this, nameof(btnBar_WebSite), 386, 8, 80, "Website");
        btnProgramUpdate = Btn(this, nameof(btnProgramUpdate), 471, 8, 80, "Update");
        btnProgrammaInfo = Btn(this, nameof(btnProgrammaInfo), 556, 8, 80, "Info");
        lblApplicationCulture = Put(this, new LabelControl(), nameof(lblApplicationCulture), 660, 13, 0, 0, "");

        tileControl1 = Put(this, new TileControl(), nameof(tileControl1), 8, 44, 285, 215, "");
        tileGroup1 = Put(tileControl1, new TileGroup(), nameof(tileGroup1), 0, 0, 280, 210, "");
        tileGroup1.AutoSize = false;
        TileWinter = Put(tileGroup1, new TileItem(), nameof(TileWinter), 0, 0, 130, 62, "Winter");
        TileSummer = Put(tileGroup1, new TileItem(), nameof(TileSummer), 0, 0, 130, 62, "Summer");
        TileSummerWinter = Put(tileGroup1, new TileItem(), nameof(TileSummerWinter), 0, 0, 130, 62, "Winter + Summer");
        TileCalculate = Put(tileGroup1, new TileItem(), nameof(TileCalculate), 0, 0, 130, 62, "Calculate");
        TileShowOutput = Put(tileGroup1, new TileItem(), nameof(TileShowOutput), 0, 0, 130, 62, "Data sheet");
        tileShowEuroventPDF = Put(tileGroup1, new TileItem(), nameof(tileShowEuroventPDF), 0, 0, 130, 62, "Certificate");

        grdInput = Put(this, new GridControl(), nameof(grdInput), 8, 265, 285, 210, "");
        grdInput.MainView = GridView1 = new GridView();
        grdOutput = Put(this, new GridControl(), nameof(grdOutput), 8, 480, 285, 220, "");
        grdOutput.MainView = GridView2 = new GridView();
        txtErr = Txt(this, nameof(txtErr), 8, 710, "", 775);
        txtErr.ReadOnly = true;
        txtErr.BackColor = Color.DimGray;
        txtErr.ForeColor = Color.White;

        panInputData1 = Pan(this, nameof(panInputData1), 301, 44, 485, 288);
        LabelControl73 = Put(panInputData1, new LabelControl(), nameof(LabelControl73), 8, 11, 0, 0, "Exchanger type");
        cmbExchanger_Type = Put(panInputData1, new ComboBoxEdit(), nameof(cmbExchanger_Type), 120, 8, 120, 0, "");
        lblMaxBuildWidth = Put(panInputData1, new LabelControl(), nameof(lblMaxBuildWidth), 250, 11, 0, 0, "max build width = ");
        Lbl(panInputData1, 8, 36, "Propose type");
        chkProposeType_TS = Chk(panInputData1, nameof(chkProposeType_TS), 120, 36, 55, "TS");
        chkProposeType_TSK = Chk(panInputData1, nameof(chkProposeType_TSK), 180, 36, 55, "TSK");
        chkProposeType_TST = Chk(panInputData1, nameof(chkProposeType_TST), 240, 36, 55, "TST");
        chkProposeType_GS = Chk(panInputData1, nameof(chkProposeType_GS), 300, 36, 55, "GS");
        chkProposeType_GSK = Chk(panInputData1, nameof(chkProposeType_GSK), 360, 36, 55, "GSK");
        Lbl(panInputData1, 8, 64, "Available width (mm)");
        txtAvailableWidth = Txt(panInputData1, nameof(txtAvailableWidth), 170, 64);
        lblMinimumWidth = Put(panInputData1, new LabelControl(), nameof(lblMinimumWidth), 250, 67, 0, 0, "minimum width = ");
        Lbl(panInputData1, 8, 92, "Exchanger width (mm)");
        txtExchanger_Width = Txt(panInputData1, nameof(txtExchanger_Width), 170, 92);
        Lbl(panInputData1, 250, 92, "Quantity");
        txtExchanger_Quantity = Txt(panInputData1, nameof(txtExchanger_Quantity), 310, 92, "", 40);
        btnShow_FlyPopUp = Btn(panInputData1, nameof(btnShow_FlyPopUp), 360, 90, 110, "Exchanger units");
        chkBypass = Chk(panInputData1, nameof(chkBypass), 8, 120, 120, "Bypass");
        Lbl(panInputData1, 8, 148, "Bypass max. velocity (m/s)");
        txtBypass_MaxAirVelocity = Txt(panInputData1, nameof(txtBypass_MaxAirVelocity), 170, 148, "0");
        Lbl(panInputData1, 8, 176, "Bypass height (mm)");
        txtBypass_Height = Txt(panInputData1, nameof(txtBypass_Height), 170, 176, "0");
        Lbl(panInputData1, 8, 204, "Bypass width (mm)");
        txtBypass_Width = Txt(panInputData1, nameof(txtBypass_Width), 170, 204, "0");
        Lbl(panInputData1, 8, 232, "Barometric pressure (hPa)");
        txtBarometricPressure = Txt(panInputData1, nameof(txtBarometricPressure), 170, 232, "1013");
        Lbl(panInputData1, 8, 260, "Air density (kg/m³)");
        txtAirDensity = Txt(panInputData1, nameof(txtAirDensity), 170, 260, Conversions.ToString(1.2d));

        FlyoutPanel1 = Put(panInputData1, new FlyoutPanel(), nameof(FlyoutPanel1), 255, 118, 225, 150, "");
        FlyoutPanel1.OwnerControl = panInputData1;
        FlyoutPanel1.BorderStyle = BorderStyle.FixedSingle;
        FlyoutPanelControl1 = Put(FlyoutPanel1, new FlyoutPanelControl(), nameof(FlyoutPanelControl1), 0, 0, 0, 0, "");
        FlyoutPanelControl1.Dock = DockStyle.Fill;
        lbxWisselaars = Put(FlyoutPanelControl1, new ListBoxControl(), nameof(lbxWisselaars), 6, 6, 210, 100, "");
        btnClose_FlyPopUp = Btn(FlyoutPanelControl1, nameof(btnClose_FlyPopUp), 136, 114, 80, "Close");

        panInputData2 = Pan(this, nameof(panInputData2), 301, 336, 145, 232);
        Lbl(panInputData2, 6, 30, "Airflow (m³/h)");
        Lbl(panInputData2, 6, 56, "Mass flow (kg/h)");
        Lbl(panInputData2, 6, 82, "Temperature (°C)");
        Lbl(panInputData2, 6, 108, "RH (%)");
        btnCopyAirflowToAll = Btn(panInputData2, nameof(btnCopyAirflowToAll), 6, 140, 132, "Copy airflow to all");
        btnCopyAirMassflowToAll = Btn(panInputData2, nameof(btnCopyAirMassflowToAll), 6, 168, 132, "Copy mass flow to all");
        btnDefaultWaarden = Btn(panInputData2, nameof(btnDefaultWaarden), 6, 196, 132, "Default values");

        panInputDataWinter = Pan(this, nameof(panInputDataWinter), 447, 335, 168, 232);
        Lbl(panInputDataWinter, 8, -4, "Winter");
        Lbl(panInputDataWinter, 8, 8, "supply");
        Lbl(panInputDataWinter, 88, 8, "exhaust");
        txtiWT_Airflow = Txt(panInputDataWinter, nameof(txtiWT_Airflow), 8, 30);
        txtiWA_Airflow = Txt(panInputDataWinter, nameof(txtiWA_Airflow), 88, 30);
        txtiWT_AirMassflow = Txt(panInputDataWinter, nameof(txtiWT_AirMassflow), 8, 56);
        txtiWA_AirMassflow = Txt(panInputDataWinter, nameof(txtiWA_AirMassflow), 88, 56);
        txtiWT_Temp = Txt(panInputDataWinter, nameof(txtiWT_Temp), 8, 82);
        txtiWA_Temp = Txt(panInputDataWinter, nameof(txtiWA_Temp), 88, 82);
        txtiWT_RH = Txt(panInputDataWinter, nameof(txtiWT_RH), 8, 108);
        txtiWA_RH = Txt(panInputDataWinter, nameof(txtiWA_RH), 88, 108);

        panInputDataSummer = Pan(this, nameof(panInputDataSummer), 618, 335, 168, 232);
        Lbl(panInputDataSummer, 8, -4, "Summer");
        Lbl(panInputDataSummer, 8, 8, "supply");
        Lbl(panInputDataSummer, 88, 8, "exhaust");
        txtiZT_Airflow = Txt(panInputDataSummer, nameof(txtiZT_Airflow), 8, 30);
        txtiZA_Airflow = Txt(panInputDataSummer, nameof(txtiZA_Airflow), 88, 30);
        txtiZT_AirMassflow = Txt(panInputDataSummer, nameof(txtiZT_AirMassflow), 8, 56);
        txtiZA_AirMassflow = Txt(panInputDataSummer, nameof(txtiZA_AirMassflow), 88, 56);
        txtiZT_Temp = Txt(panInputDataSummer, nameof(txtiZT_Temp), 8, 82);
        txtiZA_Temp = Txt(panInputDataSummer, nameof(txtiZA_Temp), 88, 82);
        txtiZT_RH = Txt(panInputDataSummer, nameof(txtiZT_RH), 8, 108);
        txtiZA_RH = Txt(panInputDataSummer, nameof(txtiZA_RH), 88, 108);

        panOutputData1 = Pan(this, nameof(panOutputData1), 308, 44, 478, 610);
        panOutputData1.Visible = false;
        panOutputDataWinter = Pan(panOutputData1, nameof(panOutputDataWinter), 162, 10, 132, 510);
        panOutputDataSummer = Pan(panOutputData1, nameof(panOutputDataSummer), 296, 10, 132, 510);
        panOutputDataUnits = Pan(panOutputData1, nameof(panOutputDataUnits), 431, 10, 45, 510);
        string[] rows = { "Airflow", "Actual airflow", "Temperature in", "RH in", "Water content in", "Enthalpy in", "Actual airflow out", "Mass flow out", "Temperature out", "RH out", "Water content out", "Enthalpy out", "Air velocity", "Pressure drop", "Pressure drop std. air", "Efficiency dry", "Efficiency wet", "Heat recovery dry", "Heat recovery wet", "Condensate" };
        string[] units = { "m³/h", "m³/h", "°C", "%", "g/kg", "kJ/kg", "m³/h", "kg/h", "°C", "%", "g/kg", "kJ/kg", "m/s", "Pa", "Pa", "%", "%", "kW", "kW", "kg/h" };
        for (int i = 0; i < rows.Length; i++)
        {
            Lbl(panOutputData1, 8, 40 + i * 24, rows[i]);
            Lbl(panOutputDataUnits, 2, 30 + i * 24, units[i]);
        }
        Lbl(panOutputDataWinter, 2, -5, "Winter");
        Lbl(panOutputDataWinter, 2, 9, "supply");
        Lbl(panOutputDataWinter, 66, 9, "exhaust");
        Lbl(panOutputDataSummer, 2, -5, "Summer");
        Lbl(panOutputDataSummer, 2, 9, "supply");
        Lbl(panOutputDataSummer, 66, 9, "exhaust");

        txtoWT_Airflow = Out(panOutputDataWinter, nameof(txtoWT_Airflow), 0, 0);
        txtoWA_Airflow = Out(panOutputDataWinter, nameof(txtoWA_Airflow), 1, 0);
        txtoWT_Actualairflow = Out(panOutputDataWinter, nameof(txtoWT_Actualairflow), 0, 1);
        txtoWA_Actualairflow = Out(panOutputDataWinter, nameof(txtoWA_Actualairflow), 1, 1);
        txtoWT_Temp = Out(panOutputDataWinter, nameof(txtoWT_Temp), 0, 2);
        txtoWA_Temp = Out(panOutputDataWinter, nameof(txtoWA_Temp), 1, 2);
        txtoWT_RH = Out(panOutputDataWinter, nameof(txtoWT_RH), 0, 3);
        txtoWA_RH = Out(panOutputDataWinter, nameof(txtoWA_RH), 1, 3);
        txtoWT_Watercontent = Out(panOutputDataWinter, nameof(txtoWT_Watercontent), 0, 4);
        txtoWA_Watercontent = Out(panOutputDataWinter, nameof(txtoWA_Watercontent), 1, 4);
        txtoWT_Enthalpy = Out(panOutputDataWinter, nameof(txtoWT_Enthalpy), 0, 5);
        txtoWA_Enthalpy = Out(panOutputDataWinter, nameof(txtoWA_Enthalpy), 1, 5);
        txto2WT_Actualairflow = Out(panOutputDataWinter, nameof(txto2WT_Actualairflow), 0, 6);
        txto2WA_Actualairflow = Out(panOutputDataWinter, nameof(txto2WA_Actualairflow), 1, 6);
        txto2WT_ActualairMassflow = Out(panOutputDataWinter, nameof(txto2WT_ActualairMassflow), 0, 7);
        txto2WA_ActualairMassflow = Out(panOutputDataWinter, nameof(txto2WA_ActualairMassflow), 1, 7);
        txto2WT_Temp = Out(panOutputDataWinter, nameof(txto2WT_Temp), 0, 8);
        txto2WA_Temp = Out(panOutputDataWinter, nameof(txto2WA_Temp), 1, 8);
        txto2WT_RH = Out(panOutputDataWinter, nameof(txto2WT_RH), 0, 9);
        txto2WA_RH = Out(panOutputDataWinter, nameof(txto2WA_RH), 1, 9);
        txto2WT_Watercontent = Out(panOutputDataWinter, nameof(txto2WT_Watercontent), 0, 10);
        txto2WA_Watercontent = Out(panOutputDataWinter, nameof(txto2WA_Watercontent), 1, 10);
        txto2WT_Enthalpy = Out(panOutputDataWinter, nameof(txto2WT_Enthalpy), 0, 11);
        txto2WA_Enthalpy = Out(panOutputDataWinter, nameof(txto2WA_Enthalpy), 1, 11);
        txto2WT_Airvelocity = Out(panOutputDataWinter, nameof(txto2WT_Airvelocity), 0, 12);
        txto2WA_Airvelocity = Out(panOutputDataWinter, nameof(txto2WA_Airvelocity), 1, 12);
        txto2WT_Pressdrop = Out(panOutputDataWinter, nameof(txto2WT_Pressdrop), 0, 13);
        txto2WA_Pressdrop = Out(panOutputDataWinter, nameof(txto2WA_Pressdrop), 1, 13);
        txto2WT_PressdropStandardCondition = Out(panOutputDataWinter, nameof(txto2WT_PressdropStandardCondition), 0, 14);
        txto2WA_PressdropStandardCondition = Out(panOutputDataWinter, nameof(txto2WA_PressdropStandardCondition), 1, 14);
        txto2WT_Efficiencydry = Out(panOutputDataWinter, nameof(txto2WT_Efficiencydry), 0, 15);
        txto2WT_Efficiencywet = Out(panOutputDataWinter, nameof(txto2WT_Efficiencywet), 0, 16);
        txto2WT_Heatrecodry = Out(panOutputDataWinter, nameof(txto2WT_Heatrecodry), 0, 17);
        txto2WA_Heatrecodry = Out(panOutputDataWinter, nameof(txto2WA_Heatrecodry), 1, 17);
        txto2WT_Heatrecowet = Out(panOutputDataWinter, nameof(txto2WT_Heatrecowet), 0, 18);
        txto2WA_Heatrecowet = Out(panOutputDataWinter, nameof(txto2WA_Heatrecowet), 1, 18);
        txto2WA_Condens = Out(panOutputDataWinter, nameof(txto2WA_Condens), 1, 19);

        txtoZT_Airflow = Out(panOutputDataSummer, nameof(txtoZT_Airflow), 0, 0);
        txtoZA_Airflow = Out(panOutputDataSummer, nameof(txtoZA_Airflow), 1, 0);
        txtoZT_Actualairflow = Out(panOutputDataSummer, nameof(txtoZT_Actualairflow), 0, 1);
        txtoZA_Actualairflow = Out(panOutputDataSummer, nameof(txtoZA_Actualairflow), 1, 1);
        txtoZT_Temp = Out(panOutputDataSummer, nameof(txtoZT_Temp), 0, 2);
        txtoZA_Temp = Out(panOutputDataSummer, nameof(txtoZA_Temp), 1, 2);
        txtoZT_RH = Out(panOutputDataSummer, nameof(txtoZT_RH), 0, 3);
        txtoZA_RH = Out(panOutputDataSummer, nameof(txtoZA_RH), 1, 3);
        txtoZT_Watercontent = Out(panOutputDataSummer, nameof(txtoZT_Watercontent), 0, 4);
        txtoZA_Watercontent = Out(panOutputDataSummer, nameof(txtoZA_Watercontent), 1, 4);
        txtoZT_Enthalpy = Out(panOutputDataSummer, nameof(txtoZT_Enthalpy), 0, 5);
        txtoZA_Enthalpy = Out(panOutputDataSummer, nameof(txtoZA_Enthalpy), 1, 5);
        txto2ZT_Actualairflow = Out(panOutputDataSummer, nameof(txto2ZT_Actualairflow), 0, 6);
        txto2ZA_Actualairflow = Out(panOutputDataSummer, nameof(txto2ZA_Actualairflow), 1, 6);
        txto2ZT_ActualairMassflow = Out(panOutputDataSummer, nameof(txto2ZT_ActualairMassflow), 0, 7);
        txto2ZA_ActualairMassflow = Out(panOutputDataSummer, nameof(txto2ZA_ActualairMassflow), 1, 7);
        txto2ZT_Temp = Out(panOutputDataSummer, nameof(txto2ZT_Temp), 0, 8);
        txto2ZA_Temp = Out(panOutputDataSummer, nameof(txto2ZA_Temp), 1, 8);
        txto2ZT_RH = Out(panOutputDataSummer, nameof(txto2ZT_RH), 0, 9);
        txto2ZA_RH = Out(panOutputDataSummer, nameof(txto2ZA_RH), 1, 9);
        txto2ZT_Watercontent = Out(panOutputDataSummer, nameof(txto2ZT_Watercontent), 0, 10);
        txto2ZA_Watercontent = Out(panOutputDataSummer, nameof(txto2ZA_Watercontent), 1, 10);
        txto2ZT_Enthalpy = Out(panOutputDataSummer, nameof(txto2ZT_Enthalpy), 0, 11);
        txto2ZA_Enthalpy = Out(panOutputDataSummer, nameof(txto2ZA_Enthalpy), 1, 11);
        txto2ZT_Airvelocity = Out(panOutputDataSummer, nameof(txto2ZT_Airvelocity), 0, 12);
        txto2ZA_Airvelocity = Out(panOutputDataSummer, nameof(txto2ZA_Airvelocity), 1, 12);
        txto2ZT_Pressdrop = Out(panOutputDataSummer, nameof(txto2ZT_Pressdrop), 0, 13);
        txto2ZA_Pressdrop = Out(panOutputDataSummer, nameof(txto2ZA_Pressdrop), 1, 13);
        txto2ZT_PressdropStandardCondition = Out(panOutputDataSummer, nameof(txto2ZT_PressdropStandardCondition), 0, 14);
        txto2ZA_PressdropStandardCondition = Out(panOutputDataSummer, nameof(txto2ZA_PressdropStandardCondition), 1, 14);
        txto2ZT_Efficiencydry = Out(panOutputDataSummer, nameof(txto2ZT_Efficiencydry), 0, 15);
        txto2ZT_Efficiencywet = Out(panOutputDataSummer, nameof(txto2ZT_Efficiencywet), 0, 16);
        txto2ZT_Heatrecodry = Out(panOutputDataSummer, nameof(txto2ZT_Heatrecodry), 0, 17);
        txto2ZA_Heatrecodry = Out(panOutputDataSummer, nameof(txto2ZA_Heatrecodry), 1, 17);
        txto2ZT_Heatrecowet = Out(panOutputDataSummer, nameof(txto2ZT_Heatrecowet), 0, 18);
        txto2ZA_Heatrecowet = Out(panOutputDataSummer, nameof(txto2ZA_Heatrecowet), 1, 18);
        txto2ZT_Condens = Out(panOutputDataSummer, nameof(txto2ZT_Condens), 0, 19);

        Lbl(panOutputData1, 8, 523, "Type");
        txtType = Txt(panOutputData1, nameof(txtType), 162, 523, "", 130);
        txtType.ReadOnly = true;
        Lbl(panOutputData1, 300, 523, "Weight (kg)");
        txtTotalWeight = Txt(panOutputData1, nameof(txtTotalWeight), 386, 523, "", 90);
        txtTotalWeight.ReadOnly = true;
        Lbl(panOutputData1, 300, 549, "Price");
        txtTotalPrice = Txt(panOutputData1, nameof(txtTotalPrice), 386, 549, "", 90);
        txtTotalPrice.ReadOnly = true;
        panOutputdataWinter308 = Pan(panOutputData1, nameof(panOutputdataWinter308), 25, 578, 440, 26);
        Lbl(panOutputdataWinter308, 0, 2, "EN 308 capacity (kW)");
        txtNorm308_Capacity = Txt(panOutputdataWinter308, nameof(txtNorm308_Capacity), 137, 2, "NC", 70);
        Lbl(panOutputdataWinter308, 225, 2, "efficiency (%)");
        txtNorm308_Efficiency = Txt(panOutputdataWinter308, nameof(txtNorm308_Efficiency), 320, 2, "NC", 70);
        txtNorm308_Capacity.ReadOnly = true;
        txtNorm308_Efficiency.ReadOnly = true;

        foreach (TextEdit t in new[] { txtiWT_Airflow, txtiWA_Airflow, txtiZT_Airflow, txtiZA_Airflow, txtiWT_AirMassflow, txtiWA_AirMassflow, txtiZT_AirMassflow, txtiZA_AirMassflow, txtiWT_Temp, txtiWA_Temp, txtiZT_Temp, txtiZA_Temp, txtiWT_RH, txtiWA_RH, txtiZT_RH, txtiZA_RH, txtExchanger_Width, txtBarometricPressure, txtAirDensity })
            t.EditValueChanged += ALL_EditValueChanged;
        cmbExchanger_Type.EditValueChanged += ALL_EditValueChanged;
        cmbExchanger_Type.SelectedIndexChanged += cmbExchanger_Type_SelectedIndexChanged;
        txtiWT_Airflow.Leave += txtWinter_TV_LHH_Leave;
        txtAvailableWidth.EditValueChanged += txtBeschikbare_Breedte_EditValueChanged;
        txtAvailableWidth.KeyPress += txtAvailableWidth_KeyPress;
        chkBypass.CheckedChanged += chkByPass_CheckedChanged;
        txtBypass_MaxAirVelocity.EditValueChanged += txtBypass_MaxSnelheid_EditValueChanged;
        txtBypass_MaxAirVelocity.Validated += txtBypass_MaxAirVelocity_Validated;
        txtBypass_MaxAirVelocity.GotFocus += txtBypass_MaxAirVelocity_GotFocus;
        txtBypass_Width.EditValueChanged += txtBypass_Width_EditValueChanged;
        txtBypass_Width.GotFocus += txtBypass_Width_GotFocus;
        txtBypass_Height.EditValueChanged += txtBypass_Hoogte_EditValueChanged;
        txtBypass_Height.DoubleClick += txtBypass_Hoogte_DoubleClick;
        txtBypass_Height.Leave += txtBypass_Hoogte_Leave;
        btnShow_FlyPopUp.Click += btnShow_FlyPopUp_Click;
        btnClose_FlyPopUp.Click += btnClose_FlyPopUp_Click;
        FlyoutPanelControl1.Click += FlyoutPanelControl1_Click;
        btnCopyAirflowToAll.Click += btnCopyAirflowToAll_Click;
        btnCopyAirMassflowToAll.Click += btnCopyAirMassflowToAll_Click;
        btnDefaultWaarden.Click += btnDefaultWaarden_Click;
        btnBar_ProgramSettings.Click += btnBar_ProgramSettings_Click;
        btnBar_WebSite.Click += btnBar_WebSite_Click;
        btnProgramUpdate.Click += btnProgramUpdate_Click;
        btnProgrammaInfo.Click += btnProgrammaInfo_Click;
        TileWinter.ItemClick += TileWinter_ItemClick;
        TileSummer.ItemClick += TileSummer_ItemClick;
        TileSummerWinter.ItemClick += TileSummerWinter_ItemClick;
        TileCalculate.ItemClick += TileCalculate_Click;
        TileShowOutput.ItemClick += TileShowOutput_ItemClick;
        tileShowEuroventPDF.ItemClick += tileShowEuroventPDF_ItemClick;
        GridView2.RowStyle += GridView2_RowStyle;
        ResumeLayout(false);
    }
    }
}
