/*
 * Turns the selection results held by oInterface into a DataTable with one row per output
 * parameter and one column per accepted proposal. Each result is a semicolon-separated list of
 * key=value pairs. Its o_code value is reduced to a letters-dash-digits key and checked against
 * WisselaarTypen, and only proposals that match get a column. Rows are labelled by GetNote(key) in
 * the primary-key column, and SetData finds a row by that label and writes the value into the
 * proposal's column. When there are no results or any result reports an error, the error box shows
 * the cause, both norm fields show "NC" and the method returns null.
 */
using System;
using System.Data;
using System.Drawing;
using System.Diagnostics;
using System.Linq;
using System.Windows.Forms;
using DevExpress.XtraEditors;
using Microsoft.VisualBasic;
using Microsoft.VisualBasic.CompilerServices;

namespace CaldeTec
{
    public partial class frmMAIN : Form
    {
        private DataTable ShowResult_ProposeSelection()
        {
            try
            {
                // A barometric pressure that Conversions.ToInteger cannot parse throws here, so
                // the catch block shows a message box and the method returns null.
                double winterDichtheid = AirDensity(Conversions.ToInteger(this.txtBarometricPressure.Text), (int)Math.Round(this._ProgramSettings.AirdensityWinterRefTemp));
                double zomerDichtheid = AirDensity(Conversions.ToInteger(this.txtBarometricPressure.Text), (int)Math.Round(this._ProgramSettings.AirdensityZomerRefTemp));
                // Proposals are numbered from 1 to this count, and that is how the loop below
                // passes them to GetResult.
                int iNumberOfResults = this.oInterface.NumberOfResults();
                if (iNumberOfResults == 0)
                {
                    this.txtErr.BackColor = Color.LightSalmon;
                    this.txtErr.Text = "No results";
                    this.txtNorm308_Capacity.Text = "NC";
                    this.txtNorm308_Efficiency.Text = "NC";
                    // default(DataTable) is null, the same value the catch path returns.
                    return default(DataTable);
                }
                else
                {
                    this.txtErr.Text = "";
                    this.txtErr.BackColor = Color.DimGray;
                    DataTable oNewTable = new DataTable("Input");
                    oNewTable.Columns.Add("Parameter", typeof(string));
                    // Making the label column the primary key lets SetData look rows up with
                    // Rows.Find. It also means every GetNote label must be distinct, because
                    // adding a second row with the same label throws a ConstraintException.
                    oNewTable.PrimaryKey = new DataColumn[] { oNewTable.Columns[0] };
                    // Only accepted proposals advance this counter, separately from iProposal, so
                    // rejected proposals leave no gap between columns.
                    int iColumnIndex = 1;
                    for (int iProposal = 1; iProposal <= iNumberOfResults; iProposal++)
                    {
                        string sSelectionResult = "";
                        
                        // GetResult fills sSelectionResult through the ref parameter and returns
                        // an error code, where zero means success.
                        int iError = this.oInterface.GetResult(iProposal, ref sSelectionResult);
                        if (iError != 0)
                        {
                            this.txtErr.BackColor = Color.LightSalmon;
                            // Any failing proposal discards the whole table, including columns
                            // already filled for earlier proposals.
                            this.txtErr.Text = $"{ iError }: {braretia.Eng.Hol.HolEngine.MessageText(iError)}";
                            Interaction.Beep();
                            this.txtNorm308_Capacity.Text = "NC";
                            this.txtNorm308_Efficiency.Text = "NC";

                            return default(DataTable);
                        }
                        else
                        {
                            this.txtErr.BackColor = Color.DimGray;
                            bool CheckModel = false;
                            
                            // InStr positions are 1-based and InStr returns 0 when the text is
                            // missing. Lowercasing a copy makes the "o_code" search
                            // case-insensitive while the positions still index the original
                            // string. For "a=1;o_code=AB12-3;" this gives i_code 5.
                            int i_code = Strings.InStr(Strings.LCase(sSelectionResult), "o_code");
                            // The search starts just past the key, at position 6 in the example,
                            // and finds the closing ';' at 18. Without that ';', or without
                            // o_code, Strings.Mid gets a negative length or a zero start and
                            // throws, which ends in the catch.
                            int iLocatieSCheidingsTeken = Strings.InStr(i_code + 1, sSelectionResult, ";");
                            // Mid(s, 5, 13) gives "o_code=AB12-3", and splitting it on '=' leaves
                            // "AB12-3" in values[1].
                            string[] values = Strings.Split(Strings.Mid(sSelectionResult, i_code, iLocatieSCheidingsTeken - i_code), "=");
                            // Only the part before the first dash is used for matching: "AB12" in
                            // the example.
                            string[] sValue = Strings.Split(values[1], "-");

                            Debug.Print(sValue[0]);

                            string strLetters = string.Empty;
                            // Collects the letters in their original order, giving "AB" for
                            // "AB12".
                            for (int i = 0, loopTo = sValue[0].Length - 1; i <= loopTo; i++)
                            {
                                if (char.IsLetter(sValue[0].ToCharArray()[i]))
                                    strLetters += sValue[0].ToCharArray()[i];
                            }
                            string strNumbers = string.Empty;
                            // Collects the digits the same way, giving "12". char.IsNumber also
                            // accepts other Unicode numeric characters.
                            for (int i = 0, loopTo1 = sValue[0].Length - 1; i <= loopTo1; i++)
                            {
                                if (char.IsNumber(sValue[0].ToCharArray()[i]))
                                    strNumbers += sValue[0].ToCharArray()[i];
                            }
                            // The match key is letters-dash-digits, with a "K" added after the
                            // letters under TSK. The example gives "AB-12", or "ABK-12" under TSK.
                            switch (_ProgramSettings.CalculationType)
                            {case Data_ProgramSettings.WisselaarModel.TSK:
                                strLetters = strLetters + "K" + "-" + strNumbers;

                                foreach (string item in WisselaarTypen)
                                {
                                    // Contains is an ordinal, case-sensitive substring test, so
                                    // "AB-12" also matches a type such as "AB-120". The first hit
                                    // ends the search.
                                    if(item.Contains(strLetters))
                                    {
                                        CheckModel = true;
                                        break;
                                    }
                                }
                                break;

                            default:
                                strLetters = strLetters + "-" + strNumbers;

                                foreach (string item in WisselaarTypen)
                                {
                                    if (item.Contains(strLetters))
                                    {
                                        CheckModel = true;
                                        break;
                                    }
                                }
                                break;
                            }

                            // A proposal whose key matches no entry in WisselaarTypen only beeps.
                            // It gets no column, and iColumnIndex stays where it was.
                            if(!CheckModel)
                                Interaction.Beep();
                            else
                            {
                                // The column starts as ProposalN and is renamed to the proposal's
                                // code once the o_code pair is read. Two accepted proposals with
                                // the same code therefore throw a DuplicateNameException on that
                                // rename.
                                oNewTable.Columns.Add("Proposal" + Conversions.ToString(iColumnIndex), typeof(object));
                                // The last piece is empty because the string ends with ';', and an
                                // empty piece matches no case. A recognised key without an '='
                                // would make kvp[1] throw IndexOutOfRangeException.
                                string[] lines = sSelectionResult.Split(';');
                                int loopTo2 = lines.Length - 1;
                                for (int iLine = 0; iLine <= loopTo2; iLine++)
                                {
                                    var kvp = lines[iLine].Split('=');
                                    // Only the key is lowercased; values are passed on exactly as
                                    // the result text gives them.
                                    switch (Strings.LCase(kvp[0]))
                                    {
                                        case "o_code":
                                            switch (_ProgramSettings.CalculationType)
                                            {
                                                case Data_ProgramSettings.WisselaarModel.TSK:
                                                    // Rows are created only while the first accepted
                                                    // proposal is filled in. Later proposals can only
                                                    // fill labels that proposal produced, because
                                                    // SetData needs the row to exist already.
                                                    if (iColumnIndex == 1)
                                                        oNewTable.Rows.Add(new object[] { GetNote(kvp[0]) });
                                                    string strKvp = kvp[1];
                                                    // Insert(2, "K") puts the K after the first two
                                                    // characters, turning "AB12-3" into "ABK12-3". A
                                                    // code shorter than two characters makes Insert
                                                    // throw.
                                                    strKvp = strKvp.Insert(2, "K");
                                                    SetData(oNewTable, GetNote(kvp[0]), strKvp, iColumnIndex);
                                                    // Naming the column after the adjusted code makes
                                                    // the proposal's heading show that code.
                                                    oNewTable.Columns[iColumnIndex].ColumnName = strKvp;
                                                    break;

                                                default:
                                                    if (iColumnIndex == 1)
                                                        oNewTable.Rows.Add(new object[] { GetNote(kvp[0]) });
                                                    SetData(oNewTable, GetNote(kvp[0]), kvp[1], iColumnIndex);
                                                    oNewTable.Columns[iColumnIndex].ColumnName = kvp[1];
                                                    break;
                                            }

                                            break;

                                        case "o_weight":
                                            switch (_ProgramSettings.CalculationType)
                                            {
                                                case Data_ProgramSettings.WisselaarModel.TSK:

                                                    if (iColumnIndex == 1)
                                                        oNewTable.Rows.Add(new object[] { GetNote(kvp[0]) });
                                                    // The value is parsed after its '.' is swapped for
                                                    // DecimalSign, multiplied by WisselaarFactor, and
                                                    // then the exchanger width times
                                                    // WisselaarCombi_ExtraGewicht is added. The total is
                                                    // rounded to 0 decimals with Math.Round's default
                                                    // to-even rule. For example, "120.5" with factor 2,
                                                    // width 3 and extra 10 gives 241 + 30 = 271.
                                                    SetData(oNewTable, GetNote(kvp[0]), Conversions.ToString(Math.Round(Conversions.ToDouble(Strings.Replace(kvp[1], ".", DecimalSign, 1, -1, Microsoft.VisualBasic.CompareMethod.Binary)) * WisselaarFactor + Conversions.ToInteger(this.txtExchanger_Width.Text) * My.MySettingsProperty.Settings.WisselaarCombi_ExtraGewicht, 0)), iColumnIndex);
                                                    break;

                                                default:
                                                    if (iColumnIndex == 1)
                                                        oNewTable.Rows.Add(new object[] { GetNote(kvp[0]) });
                                                    // Outside TSK the weight text is stored unchanged,
                                                    // without scaling or extra weight.
                                                    SetData(oNewTable, GetNote(kvp[0]), kvp[1], iColumnIndex);
                                                    break;
                                            }

                                            break;
                                        case "o_airflowzl1":
                                            switch (_ProgramSettings.CalculationType)
                                            {
                                                case Data_ProgramSettings.WisselaarModel.TSK:
                                                    if (iColumnIndex == 1)
                                                        oNewTable.Rows.Add(new object[] { GetNote(kvp[0]) });
                                                    // The combined model shows flows scaled by
                                                    // WisselaarFactor; the dot is swapped for the
                                                    // culture's decimal sign before parsing.
                                                    SetData(oNewTable, GetNote(kvp[0]), Conversions.ToString(Conversions.ToDouble(Strings.Replace(kvp[1], ".", DecimalSign, 1, -1, Microsoft.VisualBasic.CompareMethod.Binary)) * WisselaarFactor), iColumnIndex);
                                                    break;

                                                default:
                                                    if (iColumnIndex == 1)
                                                        oNewTable.Rows.Add(new object[] { GetNote(kvp[0]) });
                                                    SetData(oNewTable, GetNote(kvp[0]), kvp[1], iColumnIndex);
                                                    break;
                                            }

                                            break;
                                        case "o_airflowal1":
                                            switch (_ProgramSettings.CalculationType)
                                            {
                                                case Data_ProgramSettings.WisselaarModel.TSK:
                                                    if (iColumnIndex == 1)
                                                        oNewTable.Rows.Add(new object[] { GetNote(kvp[0]) });
                                                    // Same scaling as o_airflowzl1: "1.5" with a factor
                                                    // of 2 is stored as the text of 3.
                                                    SetData(oNewTable, GetNote(kvp[0]), Conversions.ToString(Conversions.ToDouble(Strings.Replace(kvp[1], ".", DecimalSign, 1, -1, Microsoft.VisualBasic.CompareMethod.Binary)) * WisselaarFactor), iColumnIndex);
                                                    break;

                                                default:
                                                    if (iColumnIndex == 1)
                                                        oNewTable.Rows.Add(new object[] { GetNote(kvp[0]) });
                                                    SetData(oNewTable, GetNote(kvp[0]), kvp[1], iColumnIndex);
                                                    break;
                                            }

                                            break;
                                        // Velocity, pressure-drop and efficiency values are stored
                                        // as returned under both calculation types, with no
                                        // scaling.
                                        case "o_velozl1":

                                            if (iColumnIndex == 1)
                                                oNewTable.Rows.Add(new object[] { GetNote(kvp[0]) });
                                            SetData(oNewTable, GetNote(kvp[0]), kvp[1], iColumnIndex);
                                            break;
                                        case "o_veloal1":

                                            if (iColumnIndex == 1)
                                                oNewTable.Rows.Add(new object[] { GetNote(kvp[0]) });
                                            SetData(oNewTable, GetNote(kvp[0]), kvp[1], iColumnIndex);
                                            break;
                                        case "o_dpatzl1":

                                            if (iColumnIndex == 1)
                                                oNewTable.Rows.Add(new object[] { GetNote(kvp[0]) });
                                            SetData(oNewTable, GetNote(kvp[0]), kvp[1], iColumnIndex);
                                            break;
                                        case "o_dpatal1":

                                            if (iColumnIndex == 1)
                                                oNewTable.Rows.Add(new object[] { GetNote(kvp[0]) });
                                            SetData(oNewTable, GetNote(kvp[0]), kvp[1], iColumnIndex);
                                            break;
                                        case "o_etatzl1":

                                            if (iColumnIndex == 1)
                                                oNewTable.Rows.Add(new object[] { GetNote(kvp[0]) });
                                            SetData(oNewTable, GetNote(kvp[0]), kvp[1], iColumnIndex);
                                            break;
                                        case "o_etatal1":

                                            if (iColumnIndex == 1)
                                                oNewTable.Rows.Add(new object[] { GetNote(kvp[0]) });
                                            SetData(oNewTable, GetNote(kvp[0]), kvp[1], iColumnIndex);
                                            break;
                                        case "o_etafzl1":

                                            if (iColumnIndex == 1)
                                                oNewTable.Rows.Add(new object[] { GetNote(kvp[0]) });
                                            SetData(oNewTable, GetNote(kvp[0]), kvp[1], iColumnIndex);
                                            break;
                                        case "o_etafal1":

                                            if (iColumnIndex == 1)
                                                oNewTable.Rows.Add(new object[] { GetNote(kvp[0]) });
                                            SetData(oNewTable, GetNote(kvp[0]), kvp[1], iColumnIndex);
                                            break;
                                        // The second group of keys, ending in 2, follows the same
                                        // rules as the first: flows are scaled under TSK and the
                                        // rest are copied.
                                        case "o_airflowzl2":
                                            switch (_ProgramSettings.CalculationType)
                                            {
                                                case Data_ProgramSettings.WisselaarModel.TSK:
                                                    if (iColumnIndex == 1)
                                                        oNewTable.Rows.Add(new object[] { GetNote(kvp[0]) });
                                                    SetData(oNewTable, GetNote(kvp[0]), Conversions.ToString(Conversions.ToDouble(Strings.Replace(kvp[1], ".", DecimalSign, 1, -1, Microsoft.VisualBasic.CompareMethod.Binary)) * WisselaarFactor), iColumnIndex);
                                                    break;

                                                default:
                                                    if (iColumnIndex == 1)
                                                        oNewTable.Rows.Add(new object[] { GetNote(kvp[0]) });
                                                    SetData(oNewTable, GetNote(kvp[0]), kvp[1], iColumnIndex);
                                                    break;
                                            }

                                            break;
                                        case "o_airflowal2":
                                            switch (_ProgramSettings.CalculationType)
                                            {
                                                case Data_ProgramSettings.WisselaarModel.TSK:
                                                    if (iColumnIndex == 1)
                                                        oNewTable.Rows.Add(new object[] { GetNote(kvp[0]) });
                                                    SetData(oNewTable, GetNote(kvp[0]), Conversions.ToString(Conversions.ToDouble(Strings.Replace(kvp[1], ".", DecimalSign, 1, -1, Microsoft.VisualBasic.CompareMethod.Binary)) * WisselaarFactor), iColumnIndex);
                                                    break;

                                                default:
                                                    if (iColumnIndex == 1)
                                                        oNewTable.Rows.Add(new object[] { GetNote(kvp[0]) });
                                                    SetData(oNewTable, GetNote(kvp[0]), kvp[1], iColumnIndex);
                                                    break;
                                            }

                                            break;
                                        case "o_velozl2":

                                            if (iColumnIndex == 1)
                                                oNewTable.Rows.Add(new object[] { GetNote(kvp[0]) });
                                            SetData(oNewTable, GetNote(kvp[0]), kvp[1], iColumnIndex);
                                            break;
                                        case "o_veloal2":

                                            if (iColumnIndex == 1)
                                                oNewTable.Rows.Add(new object[] { GetNote(kvp[0]) });
                                            SetData(oNewTable, GetNote(kvp[0]), kvp[1], iColumnIndex);
                                            break;
                                        case "o_dpatzl2":

                                            if (iColumnIndex == 1)
                                                oNewTable.Rows.Add(new object[] { GetNote(kvp[0]) });
                                            SetData(oNewTable, GetNote(kvp[0]), kvp[1], iColumnIndex);
                                            break;
                                        case "o_dpatal2":

                                            if (iColumnIndex == 1)
                                                oNewTable.Rows.Add(new object[] { GetNote(kvp[0]) });
                                            SetData(oNewTable, GetNote(kvp[0]), kvp[1], iColumnIndex);
                                            break;
                                        case "o_etatzl2":

                                            if (iColumnIndex == 1)
                                                oNewTable.Rows.Add(new object[] { GetNote(kvp[0]) });
                                            SetData(oNewTable, GetNote(kvp[0]), kvp[1], iColumnIndex);
                                            break;
                                        case "o_etatal2":

                                            if (iColumnIndex == 1)
                                                oNewTable.Rows.Add(new object[] { GetNote(kvp[0]) });
                                            SetData(oNewTable, GetNote(kvp[0]), kvp[1], iColumnIndex);
                                            break;
                                        case "o_etafzl2":

                                            if (iColumnIndex == 1)
                                                oNewTable.Rows.Add(new object[] { GetNote(kvp[0]) });
                                            SetData(oNewTable, GetNote(kvp[0]), kvp[1], iColumnIndex);
                                            break;
                                        case "o_etafal2":

                                            if (iColumnIndex == 1)
                                                oNewTable.Rows.Add(new object[] { GetNote(kvp[0]) });
                                            SetData(oNewTable, GetNote(kvp[0]), kvp[1], iColumnIndex);
                                            break;
                                    }
                                    // Renaming the label column to "Type" runs once per pair, but
                                    // only the last rename has any effect. The primary key is
                                    // bound to the column object, so Rows.Find in SetData still
                                    // works under the new name.
                                    oNewTable.Columns[0].ColumnName = "Type";
                                }
                                // The counter moves on only after a proposal has been accepted and
                                // filled, so the next accepted one writes to the next column.
                                iColumnIndex = iColumnIndex + 1;
                            }
                        }
                    }
                    // If no proposal matched, the table has only its label column and no rows, and
                    // the caller gets this table rather than null.
                    return oNewTable;
                }
            }
            catch (Exception ex)
            {
                // Every failure inside the try, whether parsing, indexing or table constraints, is
                // reported only as this message box, and the method then falls through to return
                // null.
                Interaction.MsgBox(ex.Message, MsgBoxStyle.OkOnly);
            }
            return null;
        }

        /// <summary>
        /// Writes one cell: the row is found through the table's primary key by label, and the
        /// value goes into column iIndex, 1 unless stated. Strings are stored unchanged, while
        /// other values pass through Conversion.Str, which uses invariant formatting and puts a
        /// leading space before non-negative numbers, so 5 becomes " 5".
        /// </summary>
        private void SetData(DataTable oTable, string sField, object oData, int iIndex = 1)
        {
            // Rows.Find returns null when no row has this label, and the BeginEdit call below then
            // throws. Inside ShowResult_ProposeSelection that exception is caught and ends in a
            // message box.
            DataRow oRow = oTable.Rows.Find(sField);
            // BeginEdit and EndEdit wrap the write so that the row's change is committed and its
            // events are raised on EndEdit.
            oRow.BeginEdit();
            if (Information.VarType(oData) == VariantType.String)
                oRow[iIndex] = oData;
            else
            {
                // The proposal columns are typed object, so the text that Str produces is accepted
                // without a column type conversion.
                oRow[iIndex] = Conversion.Str(oData);
            }
            oRow.EndEdit();
        }
    }
}
