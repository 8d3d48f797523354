using System;
using System.Data;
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
            double airEnthalpy = AirDensity(Conversions.ToInteger(txtBarometricPressure.Text), (int)Math.Round(_ProgramSettings.AirdensityWinterRefTemp));
            double airEnthalpy2 = AirDensity(Conversions.ToInteger(txtBarometricPressure.Text), (int)Math.Round(_ProgramSettings.AirdensityZomerRefTemp));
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
                    var parVal = ((string)valuePairs[valPairInd]).Split('=');
                    // parVal(0) : Name of the parameter 
                    // parVal(1) : Value of the parameter
                    if (resInd == 1)
                    {
                        // Header info (Description, Conditions...)
                        DataRow headRow = outputTable.Rows.Add((object)parVal[0]);
                        headRow.BeginEdit();
                        switch (Strings.LCase(parVal[0]) ?? "")
                        {
                            case "o_airflowzl1":
                                {
                                    txtoWT_Airflow.Text = Conversions.ToString(Conversions.ToDouble(Strings.Replace(parVal[1], ".", ",", 1, -1, CompareMethod.Binary)) * WisselaarFactor);
                                    txtoWT_Actualairflow.Text = Conversions.ToString(Math.Round((Conversions.ToInteger(txtoWT_Airflow.Text) / (AirDensity(Conversions.ToInteger(txtBarometricPressure.Text), Conversions.ToInteger(txtiWT_Temp.Text)) - (double)(airEnthalpy) + 1)), 0));
                                    break;
                                }

                            case "o_airflowal1":
                                {
                                    txtoWA_Airflow.Text = Conversions.ToString(Conversions.ToDouble(Strings.Replace(parVal[1], ".", ",", 1, -1, CompareMethod.Binary)) * WisselaarFactor);
                                    txtoWA_Actualairflow.Text = Conversions.ToString(Math.Round((Conversions.ToInteger(txtoWA_Airflow.Text) * (airEnthalpy - AirDensity(Conversions.ToInteger(txtBarometricPressure.Text), Conversions.ToInteger(txtiWA_Temp.Text)) + 1)), 0));
                                    break;
                                }

                            case "o_airtlazl1":
                                {
                                    txto2WT_Temp.Text = Conversions.ToString(Math.Round(Conversions.ToDouble(Strings.Replace(parVal[1], ".", ",", 1, -1, CompareMethod.Binary)), 2));
                                    double airDens3 = AirDensity(Conversions.ToInteger(txtBarometricPressure.Text), Conversions.ToInteger(txto2WT_Temp.Text));
                                    txto2WT_Actualairflow.Text = Conversions.ToString(Math.Round(Conversions.ToInteger(txtiWT_AirMassflow.Text) / airDens3, 0));
                                    txto2WT_ActualairMassflow.Text = Conversions.ToString(Math.Round(Conversions.ToInteger(txto2WT_Actualairflow.Text) * airDens3, 0));
                                    break;
                                }

                            case "o_airtlaal1":
                                {
                                    txto2WA_Temp.Text = Conversions.ToString(Math.Round(Conversions.ToDouble(Strings.Replace(parVal[1], ".", ",", 1, -1, CompareMethod.Binary)), 2));
                                    double airDens4 = AirDensity(Conversions.ToInteger(txtBarometricPressure.Text), Conversions.ToInteger(txto2WA_Temp.Text));
                                    txto2WA_Actualairflow.Text = Conversions.ToString(Math.Round(Conversions.ToInteger(txtiWA_AirMassflow.Text) / airDens4, 0));
                                    txto2WA_ActualairMassflow.Text = Conversions.ToString(Math.Round(Conversions.ToInteger(txto2WA_Actualairflow.Text) * airDens4, 0));
                                    break;
                                }

                            case "o_waterm1":
                                {
                                    txto2WA_Condens.Text = Conversions.ToString(Math.Round(Conversions.ToDouble(Strings.Replace(parVal[1], ".", ",", 1, -1, CompareMethod.Binary)) * WisselaarFactor, 2));
                                    break;
                                }

                            case "o_airrfazl1":
                                {
                                    txto2WT_RH.Text = Conversions.ToString(Math.Round(Conversions.ToDouble(Strings.Replace(parVal[1], ".", ",", 1, -1, CompareMethod.Binary)), 2));
                                    break;
                                }

                            case "o_airrfaal1":
                                {
                                    txto2WA_RH.Text = Conversions.ToString(Math.Round(Conversions.ToDouble(Strings.Replace(parVal[1], ".", ",", 1, -1, CompareMethod.Binary)), 2));
                                    break;
                                }

                            case "o_velozl1":
                                {
                                    txto2WT_Airvelocity.Text = Conversions.ToString(Math.Round(Conversions.ToDouble(Strings.Replace(parVal[1], ".", ",", 1, -1, CompareMethod.Binary)), 2));
                                    break;
                                }

                            case "o_veloal1":
                                {
                                    txto2WA_Airvelocity.Text = Conversions.ToString(Math.Round(Conversions.ToDouble(Strings.Replace(parVal[1], ".", ",", 1, -1, CompareMethod.Binary)), 2));
                                    break;
                                }

                            case "o_dpatzl1":
                                {
                                    txto2WT_Pressdrop.Text = Conversions.ToString(Math.Round(Conversions.ToDouble(Strings.Replace(parVal[1], ".", ",", 1, -1, CompareMethod.Binary)), 2));
                                    break;
                                }

                            case "o_dpatal1":
                                {
                                    txto2WA_Pressdrop.Text = Conversions.ToString(Math.Round(Conversions.ToDouble(Strings.Replace(parVal[1], ".", ",", 1, -1, CompareMethod.Binary)), 2));
                                    break;
                                }

                            case "o_etatzl1":
                                {
                                    // Rendement berekening NEN306 standart
                                    txto2WT_Efficiencydry.Text = Conversions.ToString(Math.Round(Conversions.ToDouble(Strings.Replace(parVal[1], ".", ",", 1, -1, CompareMethod.Binary)), 2));
                                    break;
                                }

                            case "o_etatal1":
                                {
                                    break;
                                }

                            case "o_etafzl1":
                                {
                                    txto2WT_Efficiencywet.Text = Conversions.ToString(Math.Round(Conversions.ToDouble(Strings.Replace(parVal[1], ".", ",", 1, -1, CompareMethod.Binary)), 2));
                                    break;
                                }

                            case "o_etafal1":
                                {
                                    break;
                                }

                            case "o_psenzl1":
                                {
                                    // Heatrecovery berekening NEN8081 standart
                                    if (Conversions.ToInteger(txtiWT_Temp.Text) < (double)Conversions.ToInteger(txtiWA_Temp.Text))
                                    {
                                        txto2WT_Heatrecodry.Text = Conversions.ToString(Math.Round(Conversions.ToDouble(Strings.Replace(parVal[1], ".", ",", 1, -1, CompareMethod.Binary)) * WisselaarFactor, 2));
                                    }
                                    else
                                    {
                                        txto2WT_Heatrecodry.Text = Conversions.ToString(Math.Round(Conversions.ToDouble(Strings.Replace(parVal[1], ".", ",", 1, -1, CompareMethod.Binary)) * (WisselaarFactor * -1), 2));
                                    }

                                    break;
                                }

                            case "o_psenal1":
                                {
                                    txto2WA_Heatrecodry.Text = Conversions.ToString(Math.Round(Conversions.ToDouble(Strings.Replace(parVal[1], ".", ",", 1, -1, CompareMethod.Binary)) * (WisselaarFactor * -1), 2));
                                    break;
                                }

                            case "o_ptotzl1":
                                {
                                    // Heatrecovery berekening NEN8081 vochtig
                                    if (Conversions.ToInteger(txtiWT_Temp.Text) < (double)Conversions.ToInteger(txtiWA_Temp.Text))
                                    {
                                        txto2WT_Heatrecowet.Text = Conversions.ToString(Math.Round(Conversions.ToDouble(Strings.Replace(parVal[1], ".", ",", 1, -1, CompareMethod.Binary)) * WisselaarFactor, 2));
                                    }
                                    else
                                    {
                                        txto2WT_Heatrecowet.Text = Conversions.ToString(Math.Round(Conversions.ToDouble(Strings.Replace(parVal[1], ".", ",", 1, -1, CompareMethod.Binary)) * (WisselaarFactor * -1), 2));
                                    }

                                    break;
                                }

                            case "o_ptotal1":
                                {
                                    txto2WA_Heatrecowet.Text = Conversions.ToString(Math.Round(Conversions.ToDouble(Strings.Replace(parVal[1], ".", ",", 1, -1, CompareMethod.Binary)) * (WisselaarFactor * -1), 2));
                                    break;
                                }

                            case "o_airflowzl2":
                                {
                                    txtoZT_Airflow.Text = Conversions.ToString(Conversions.ToDouble(Strings.Replace(parVal[1], ".", ",", 1, -1, CompareMethod.Binary)) * WisselaarFactor);
                                    txtoZT_Actualairflow.Text = Conversions.ToString(Math.Round((Conversions.ToInteger(txtoZT_Airflow.Text) * (airEnthalpy2 - AirDensity(Conversions.ToInteger(txtBarometricPressure.Text), Conversions.ToInteger(txtiZT_Temp.Text)) + 1)), 0));
                                    break;
                                }

                            case "o_airflowal2":
                                {
                                    txtoZA_Airflow.Text = Conversions.ToString(Conversions.ToDouble(Strings.Replace(parVal[1], ".", ",", 1, -1, CompareMethod.Binary)) * WisselaarFactor);
                                    txtoZA_Actualairflow.Text = Conversions.ToString(Math.Round((Conversions.ToInteger(txtoZA_Airflow.Text) * (airEnthalpy2 - AirDensity(Conversions.ToInteger(txtBarometricPressure.Text), Conversions.ToInteger(txtiZA_Temp.Text)) + 1)), 0));
                                    break;
                                }

                            case "o_airtlazl2":
                                {
                                    txto2ZT_Temp.Text = Conversions.ToString(Math.Round(Conversions.ToDouble(Strings.Replace(parVal[1], ".", ",", 1, -1, CompareMethod.Binary)), 2));
                                    double airDens6 = AirDensity(Conversions.ToInteger(txtBarometricPressure.Text), Conversions.ToInteger(txto2ZT_Temp.Text));
                                    txto2ZT_Actualairflow.Text = Conversions.ToString(Math.Round(Conversions.ToInteger(txtiZT_AirMassflow.Text) / airDens6, 0));
                                    txto2ZT_ActualairMassflow.Text = Conversions.ToString(Math.Round(Conversions.ToInteger(txto2ZT_Actualairflow.Text) * airDens6, 0));
                                    break;
                                }

                            case "o_airtlaal2":
                                {
                                    txto2ZA_Temp.Text = Conversions.ToString(Math.Round(Conversions.ToDouble(Strings.Replace(parVal[1], ".", ",", 1, -1, CompareMethod.Binary)), 2));
                                    double airDens7 = AirDensity(Conversions.ToInteger(txtBarometricPressure.Text), Conversions.ToInteger(txto2ZA_Temp.Text));
                                    txto2ZA_Actualairflow.Text = Conversions.ToString(Math.Round(Conversions.ToInteger(txtiZA_AirMassflow.Text) / airDens7, 0));
                                    txto2ZA_ActualairMassflow.Text = Conversions.ToString(Math.Round(Conversions.ToInteger(txto2ZA_Actualairflow.Text) * airDens7, 0));
                                    break;
                                }

                            case "o_waterm2":
                                {
                                    txto2ZT_Condens.Text = Conversions.ToString(Math.Round(Conversions.ToDouble(Strings.Replace(parVal[1], ".", ",", 1, -1, CompareMethod.Binary)) * WisselaarFactor, 2));
                                    break;
                                }

                            case "o_airrfazl2":
                                {
                                    txto2ZT_RH.Text = Conversions.ToString(Math.Round(Conversions.ToDouble(Strings.Replace(parVal[1], ".", ",", 1, -1, CompareMethod.Binary)), 2));
                                    break;
                                }

                            case "o_airrfaal2":
                                {
                                    txto2ZA_RH.Text = Conversions.ToString(Math.Round(Conversions.ToDouble(Strings.Replace(parVal[1], ".", ",", 1, -1, CompareMethod.Binary)), 2));
                                    break;
                                }

                            case "o_velozl2":
                                {
                                    txto2ZT_Airvelocity.Text = Conversions.ToString(Math.Round(Conversions.ToDouble(Strings.Replace(parVal[1], ".", ",", 1, -1, CompareMethod.Binary)), 2));
                                    break;
                                }

                            case "o_veloal2":
                                {
                                    txto2ZA_Airvelocity.Text = Conversions.ToString(Math.Round(Conversions.ToDouble(Strings.Replace(parVal[1], ".", ",", 1, -1, CompareMethod.Binary)), 2));
                                    break;
                                }

                            case "o_dpatzl2":
                                {
                                    txto2ZT_Pressdrop.Text = Conversions.ToString(Math.Round(Conversions.ToDouble(Strings.Replace(parVal[1], ".", ",", 1, -1, CompareMethod.Binary)), 2));
                                    break;
                                }

                            case "o_dpatal2":
                                {
                                    txto2ZA_Pressdrop.Text = Conversions.ToString(Math.Round(Conversions.ToDouble(Strings.Replace(parVal[1], ".", ",", 1, -1, CompareMethod.Binary)), 2));
                                    break;
                                }

                            case "o_etatzl2":
                                {
                                    txto2ZT_Efficiencydry.Text = Conversions.ToString(Math.Round(Conversions.ToDouble(Strings.Replace(parVal[1], ".", ",", 1, -1, CompareMethod.Binary)), 2));
                                    break;
                                }

                            case "o_etatal2":
                                {
                                    break;
                                }

                            case "o_etafzl2":
                                {
                                    txto2ZT_Efficiencywet.Text = Conversions.ToString(Math.Round(Conversions.ToDouble(Strings.Replace(parVal[1], ".", ",", 1, -1, CompareMethod.Binary)), 2));
                                    break;
                                }

                            case "o_etafal2":
                                {
                                    break;
                                }

                            case "o_psenzl2":
                                {
                                    if (Conversions.ToInteger(txtiZT_Temp.Text) < (double)Conversions.ToInteger(txtiZA_Temp.Text))
                                    {
                                        txto2ZT_Heatrecodry.Text = Conversions.ToString(Math.Round(Conversions.ToDouble(Strings.Replace(parVal[1], ".", ",", 1, -1, CompareMethod.Binary)) * WisselaarFactor, 2));
                                    }
                                    else
                                    {
                                        txto2ZT_Heatrecodry.Text = Conversions.ToString(Math.Round(Conversions.ToDouble(Strings.Replace(parVal[1], ".", ",", 1, -1, CompareMethod.Binary)) * (WisselaarFactor * -1), 2));
                                    }

                                    break;
                                }

                            case "o_psenal2":
                                {
                                    txto2ZA_Heatrecodry.Text = Conversions.ToString(Math.Round(Conversions.ToDouble(Strings.Replace(parVal[1], ".", ",", 1, -1, CompareMethod.Binary)) * (WisselaarFactor * -1), 2));
                                    break;
                                }

                            case "o_ptotzl2":
                                {
                                    if (Conversions.ToInteger(txtiZT_Temp.Text) < (double)Conversions.ToInteger(txtiZA_Temp.Text))
                                    {
                                        txto2ZT_Heatrecowet.Text = Conversions.ToString(Math.Round(Conversions.ToDouble(Strings.Replace(parVal[1], ".", ",", 1, -1, CompareMethod.Binary)) * WisselaarFactor, 2));
                                    }
                                    else
                                    {
                                        txto2ZT_Heatrecowet.Text = Conversions.ToString(Math.Round(Conversions.ToDouble(Strings.Replace(parVal[1], ".", ",", 1, -1, CompareMethod.Binary)) * (WisselaarFactor * -1), 2));
                                    }

                                    break;
                                }

                            case "o_ptotal2":
                                {
                                    txto2ZA_Heatrecowet.Text = Conversions.ToString(Math.Round(Conversions.ToDouble(Strings.Replace(parVal[1], ".", ",", 1, -1, CompareMethod.Binary)) * (WisselaarFactor * -1), 2));
                                    break;
                                }

                            case "o_price":
                                {
                                    txtTotalPrice.Text = Conversions.ToString(Math.Round(Conversions.ToDouble(Strings.Replace(parVal[1], ".", ",", 1, -1, CompareMethod.Binary)) * WisselaarFactor, 2));
                                    break;
                                }

                            case "o_weight":
                                {
                                    switch (_ProgramSettings.CalculationType)
                                    {
                                        case Data_ProgramSettings.WisselaarModel.TSK:
                                            {
                                                // als het een wisselaar is met watercondensatie in wisselaar wordt gewicht van de wisselaar met stalen profiel ook als de wisselaar uit trespa bestaat toegevoegd
                                                txtTotalWeight.Text = Conversions.ToString(Math.Round(Conversions.ToDouble(Strings.Replace(parVal[1], ".", ",", 1, -1, CompareMethod.Binary)) * WisselaarFactor + Conversions.ToInteger(txtExchanger_Width.Text) * My.MySettings.Default.WisselaarCombi_ExtraGewicht, 0));
                                                break;
                                            }

                                        case Data_ProgramSettings.WisselaarModel.TS:
                                        case Data_ProgramSettings.WisselaarModel.TST:
                                        case Data_ProgramSettings.WisselaarModel.GS:
                                        case Data_ProgramSettings.WisselaarModel.GSK:
                                            {
                                                txtTotalWeight.Text = Conversions.ToString(Conversions.ToDouble(Strings.Replace(parVal[1], ".", ",", 1, -1, CompareMethod.Binary)) * WisselaarFactor);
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
                        SetData(outputTable, ((string)parVal.GetValue(0)), ((string)parVal.GetValue(1)), resInd);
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
            txtoWT_Watercontent.Text = Conversions.ToString(Math.Round(MixingRation(Conversions.ToInteger(txtoWT_Temp.Text), Conversions.ToInteger(txtoWT_RH.Text)), 2));
            txtoWA_Watercontent.Text = Conversions.ToString(Math.Round(MixingRation(Conversions.ToInteger(txtoWA_Temp.Text), Conversions.ToInteger(txtoWA_RH.Text)), 2));
            txtoZT_Watercontent.Text = Conversions.ToString(Math.Round(MixingRation(Conversions.ToInteger(txtoZT_Temp.Text), Conversions.ToInteger(txtoZT_RH.Text)), 2));
            txtoZA_Watercontent.Text = Conversions.ToString(Math.Round(MixingRation(Conversions.ToInteger(txtoZA_Temp.Text), Conversions.ToInteger(txtoZA_RH.Text)), 2));
            // Enthalpie berekenen 
            txtoWT_Enthalpy.Text = Conversions.ToString(Math.Round(Enthalpy(Conversions.ToInteger(txtoWT_Temp.Text), Conversions.ToDouble(txtoWT_Watercontent.Text)), 2));
            txtoWA_Enthalpy.Text = Conversions.ToString(Math.Round(Enthalpy(Conversions.ToInteger(txtoWA_Temp.Text), Conversions.ToDouble(txtoWA_Watercontent.Text)), 2));
            txtoZT_Enthalpy.Text = Conversions.ToString(Math.Round(Enthalpy(Conversions.ToInteger(txtoZT_Temp.Text), Conversions.ToDouble(txtoZT_Watercontent.Text)), 2));
            txtoZA_Enthalpy.Text = Conversions.ToString(Math.Round(Enthalpy(Conversions.ToInteger(txtoZA_Temp.Text), Conversions.ToDouble(txtoZA_Watercontent.Text)), 2));

            txto2WT_Watercontent.Text = Conversions.ToString(Math.Round(MixingRation(Conversions.ToInteger(txto2WT_Temp.Text), Conversions.ToInteger(txto2WT_RH.Text)), 2));
            txto2WA_Watercontent.Text = Conversions.ToString(Math.Round(MixingRation(Conversions.ToInteger(txto2WA_Temp.Text), Conversions.ToInteger(txto2WA_RH.Text)), 2));
            txto2ZT_Watercontent.Text = Conversions.ToString(Math.Round(MixingRation(Conversions.ToInteger(txto2ZT_Temp.Text), Conversions.ToInteger(txto2ZT_RH.Text)), 2));
            txto2ZA_Watercontent.Text = Conversions.ToString(Math.Round(MixingRation(Conversions.ToInteger(txto2ZA_Temp.Text), Conversions.ToInteger(txto2ZA_RH.Text)), 2));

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
        catch (Exception ex)
        {
            txtErr.BackColor = System.Drawing.Color.LightSalmon;
            txtErr.Text = "Error calculating exchanger, please try again!";
            panOutputData1.Hide();
        }
    }
    }
}
