/*
 * Reads the calculation engine's first result text through oInterface and copies named values from
 * it into the form's result boxes. Both methods first ask NumberOfResults, and when it is zero
 * they show "No results" with NC placeholders. Each value is cut out of the text in the same way:
 * find its lowercase key, take everything up to the next ';', split on '=', and swap '.' for the
 * culture's decimal sign before parsing or display. The capacity is scaled by WisselaarFactor. In
 * TSK mode each pressure drop also adds velocity times a configured extra loss before it is
 * rounded to a whole number.
 */
using Microsoft.VisualBasic;
using Microsoft.VisualBasic.CompilerServices;
using System;
using System.Drawing;
using System.Windows.Forms;


namespace CaldeTec
{
	public partial class frmMAIN : Form
	{
		/// <summary>
		/// The engine writes '.' as decimal sign; a result takes this culture's sign before it is
		/// parsed or shown.
		/// </summary>
		private static string DecimalSign
		{
			get
			{
				// The separator is read on every call, so results converted after a culture change
				// use the new sign.
				return My.MyProject.Application.Culture.NumberFormat.NumberDecimalSeparator;
			}
		}

		/// <summary>
		/// Fills the Norm 308 efficiency and capacity boxes from result 1. The efficiency is shown
		/// as text, while the capacity is parsed and scaled.
		/// </summary>
		private void ShowResult_Norm308()
		{
			//default
			int iNoOfResults = 0;

			// Zero takes the failure branch. Any other count takes the parsing path, which reads
			// only result 1.
			iNoOfResults = oInterface.NumberOfResults();

			//controleer fouten

			if (iNoOfResults == 0) {
				//teken dat geen geldig resutaat kon worden gevonden
				txtErr.BackColor = Color.LightSalmon;
				// The NC text overwrites the numbers from a previous run, so they are not left on
				// screen.
				txtErr.Text = "No results";
				txtNorm308_Capacity.Text = "NC";
				txtNorm308_Efficiency.Text = "NC";
			} else {
				//toon alle ontvangen resultaten
				//mogelijk bevat 'sResult' ook een tekstmelding van een mislukte berekening zolang printniveau >3 is

				txtErr.Text = "";
				// The failure branch turns this box salmon, and this line is what turns it back
				// after a later success.
				txtErr.BackColor = Color.DimGray;

				string sResult = "";

				// Only result number 1 is read, whatever count NumberOfResults reported.
				oInterface.GetResult(1, ref sResult);

				int indexStart = 0;
				int indexEnd = 0;

				//o_etafz_l1= 86.58;      hr_effectiviteit hogdruk zijde
				indexStart = Strings.InStr(Strings.LCase(sResult), "o_etafzl1", Microsoft.VisualBasic.CompareMethod.Binary);
				// InStr is 1-based, and the ';' search starts just after the key, in the original
				// text rather than the lowercased copy. If the key is missing, indexStart is 0,
				// and Mid then throws ArgumentException because it needs a start of at least 1.
				indexEnd = Strings.InStr(indexStart + 1, sResult, ";", Microsoft.VisualBasic.CompareMethod.Binary);
				// For "o_etafzl1= 86.58;" Mid takes "o_etafzl1= 86.58", so arrValues[1] is "
				// 86.58", leading space included. If that text has no '=', reading index 1 throws.
				var arrValues = Strings.Split(Strings.Mid(sResult, indexStart, indexEnd - indexStart), "=");
				// The efficiency is shown as received rather than parsed, so on a comma culture it
				// reads " 86,58".
				txtNorm308_Efficiency.Text = Strings.Replace(arrValues[1], ".", DecimalSign, 1, -1, Microsoft.VisualBasic.CompareMethod.Binary);

				//o_Ptot_zl1= 50.929;     vermogen
				indexStart = Strings.InStr(Strings.LCase(sResult), "o_ptotzl1", Microsoft.VisualBasic.CompareMethod.Binary);
				indexEnd = Strings.InStr(indexStart + 1, sResult, ";", CompareMethod.Binary);
				arrValues = Strings.Split(Strings.Mid(sResult, indexStart, indexEnd - indexStart), "=");
				txtNorm308_Capacity.Text = Conversions.ToString(Conversions.ToDouble(Strings.Replace(arrValues[1], ".", DecimalSign, 1, -1, Microsoft.VisualBasic.CompareMethod.Binary)) * this.WisselaarFactor);

			}
		}

		/// <summary>
		/// Fills the four standard-condition pressure-drop boxes. The formula depends on whether
		/// the calculation type is TSK.
		/// </summary>
		private void ShowResult_StandardCondition()
		{
			//default
			int iNoOfResults = 0;

			iNoOfResults = oInterface.NumberOfResults();

			//controleer fouten

			if (iNoOfResults == 0) {
				//teken dat geen geldig resutaat kon worden gevonden
				txtErr.BackColor = Color.LightSalmon;
				// This branch writes to the Norm 308 boxes, not to the pressure-drop boxes, which
				// keep their previous text.
				txtErr.Text = "No results";
				txtNorm308_Capacity.Text = "NC";
				txtNorm308_Efficiency.Text = "NC";
			} else {
				//toon alle ontvangen resultaten
				//mogelijk bevat 'sResult' ook een tekstmelding van een mislukte berekening zolang printniveau >3 is

				txtErr.Text = "";
				txtErr.BackColor = Color.DimGray;

				string sResult = "";

				oInterface.GetResult(1, ref sResult);

				//sync flowtype met wisselaar type
				if (_ProgramSettings.CalculationType == Data_ProgramSettings.WisselaarModel.TSK) {
					int indexStart = 0;
					int indexEnd = 0;

					//o_dpat_zl1;    hr_pressure drop hp-side
					indexStart = Strings.InStr(Strings.LCase(sResult), "o_dpatzl1", Microsoft.VisualBasic.CompareMethod.Binary);
					indexEnd = Strings.InStr(indexStart + 1, sResult, ";", Microsoft.VisualBasic.CompareMethod.Binary);
					// arrValues holds the pressure drop and arrValues2 the velocity for the same
					// stream. Both arrays are reused for each of the four streams below.
					var arrValues = Strings.Split(Strings.Mid(sResult, indexStart, indexEnd - indexStart), "=");
					//o_velozl1;      hr_velocity
					indexStart = Strings.InStr(Strings.LCase(sResult), "o_velozl1", Microsoft.VisualBasic.CompareMethod.Binary);
					indexEnd = Strings.InStr(indexStart + 1, sResult, ";", Microsoft.VisualBasic.CompareMethod.Binary);
					// Multiplication binds first, so the box gets Round(drop + velocity ×
					// WisselaarCombi_ExtraWeerstand, 0). A drop of 120.4, a velocity of 2.5 and a
					// factor of 3 give 127.9, shown as 128. Math.Round sends halves to the even
					// neighbour, so 126.5 shows 126.
					var arrValues2 = Strings.Split(Strings.Mid(sResult, indexStart, indexEnd - indexStart), "=");

					//o2WT Pressdrop on standard condition = o_dpat_zl1 + o_velo_zl1 * extra loss splitter
					this.txto2WT_PressdropStandardCondition.Text = Conversions.ToString(System.Math.Round(Conversions.ToDouble(Strings.Replace(arrValues[1], ".", DecimalSign, 1, -1, Microsoft.VisualBasic.CompareMethod.Binary)) + Conversions.ToDouble(Strings.Replace(arrValues2[1], ".", DecimalSign, 1, -1, Microsoft.VisualBasic.CompareMethod.Binary)) * My.MySettingsProperty.Settings.WisselaarCombi_ExtraWeerstand, 0));

					//o_dpat_al1;     hr_pressure drop lp-side
					indexStart = Strings.InStr(Strings.LCase(sResult), "o_dpatal1", Microsoft.VisualBasic.CompareMethod.Binary);
					indexEnd = Strings.InStr(indexStart + 1, sResult, ";", Microsoft.VisualBasic.CompareMethod.Binary);
					arrValues = Strings.Split(Strings.Mid(sResult, indexStart, indexEnd - indexStart), "=");
					//o_velo_al1;     hr_velocity
					indexStart = Strings.InStr(Strings.LCase(sResult), "o_veloal1", Microsoft.VisualBasic.CompareMethod.Binary);
					indexEnd = Strings.InStr(indexStart + 1, sResult, ";", Microsoft.VisualBasic.CompareMethod.Binary);
					arrValues2 = Strings.Split(Strings.Mid(sResult, indexStart, indexEnd - indexStart), "=");

					//o2WA Pressdrop on standard condition = o_dpat_al1 + o_velo_al1 * extra loss splitter
					this.txto2WA_PressdropStandardCondition.Text = Conversions.ToString(System.Math.Round(Conversions.ToDouble(Strings.Replace(arrValues[1], ".", DecimalSign, 1, -1, Microsoft.VisualBasic.CompareMethod.Binary)) + Conversions.ToDouble(Strings.Replace(arrValues2[1], ".", DecimalSign, 1, -1, Microsoft.VisualBasic.CompareMethod.Binary)) * My.MySettingsProperty.Settings.WisselaarCombi_ExtraWeerstand, 0));

					//o_dpat_zl2;     cw_pressure drops 
					indexStart = Strings.InStr(Strings.LCase(sResult), "o_dpatzl2", Microsoft.VisualBasic.CompareMethod.Binary);
					// Every key is searched from the start of sResult, so if a key occurs twice,
					// only its first occurrence is used.
					indexEnd = Strings.InStr(indexStart + 1, sResult, ";", Microsoft.VisualBasic.CompareMethod.Binary);
					arrValues = Strings.Split(Strings.Mid(sResult, indexStart, indexEnd - indexStart), "=");
					//o_velozl2;      hr_velocity
					indexStart = Strings.InStr(Strings.LCase(sResult), "o_velozl2", Microsoft.VisualBasic.CompareMethod.Binary);
					indexEnd = Strings.InStr(indexStart + 1, sResult, ";", Microsoft.VisualBasic.CompareMethod.Binary);
					arrValues2 = Strings.Split(Strings.Mid(sResult, indexStart, indexEnd - indexStart), "=");

					//o2ZT Pressdrop on standard condition = o_dpat_zl2 + o_velo_zl2 * extra loss splitter
					this.txto2ZT_PressdropStandardCondition.Text = Conversions.ToString(System.Math.Round(Conversions.ToDouble(Strings.Replace(arrValues[1], ".", DecimalSign, 1, -1, Microsoft.VisualBasic.CompareMethod.Binary)) + Conversions.ToDouble(Strings.Replace(arrValues2[1], ".", DecimalSign, 1, -1, Microsoft.VisualBasic.CompareMethod.Binary)) * My.MySettingsProperty.Settings.WisselaarCombi_ExtraWeerstand, 0));

					//o_dpat_al2;     hr_cw_pressure drop lp-side
					indexStart = Strings.InStr(Strings.LCase(sResult), "o_dpatal2", Microsoft.VisualBasic.CompareMethod.Binary);
					indexEnd = Strings.InStr(indexStart + 1, sResult, ";", Microsoft.VisualBasic.CompareMethod.Binary);
					arrValues = Strings.Split(Strings.Mid(sResult, indexStart, indexEnd - indexStart), "=");
					//o_velo_al2;     hr_velocity
					indexStart = Strings.InStr(Strings.LCase(sResult), "o_veloal2", Microsoft.VisualBasic.CompareMethod.Binary);
					indexEnd = Strings.InStr(indexStart + 1, sResult, ";", Microsoft.VisualBasic.CompareMethod.Binary);
					// The extra-loss setting is read from the user settings at each use, so a
					// changed value applies the next time results are shown.
					arrValues2 = Strings.Split(Strings.Mid(sResult, indexStart, indexEnd - indexStart), "=");

					//o2ZA Pressdrop on standard condition = o_dpat_al2 + o_velo_al2 * extra loss splitter
					this.txto2ZA_PressdropStandardCondition.Text = Conversions.ToString(System.Math.Round(Conversions.ToDouble(Strings.Replace(arrValues[1], ".", DecimalSign, 1, -1, Microsoft.VisualBasic.CompareMethod.Binary)) + Conversions.ToDouble(Strings.Replace(arrValues2[1], ".", DecimalSign, 1, -1, Microsoft.VisualBasic.CompareMethod.Binary)) * My.MySettingsProperty.Settings.WisselaarCombi_ExtraWeerstand, 0));
				} else {
					// Outside TSK, the velocity is not read, and each box shows the plain pressure
					// drop rounded to a whole number.
					int indexStart = 0;
					int indexEnd = 0;

					//o_dpat_zl1;    hr_pressure drop hp-side
					indexStart = Strings.InStr(Strings.LCase(sResult), "o_dpatzl1", Microsoft.VisualBasic.CompareMethod.Binary);
					indexEnd = Strings.InStr(indexStart + 1, sResult, ";", Microsoft.VisualBasic.CompareMethod.Binary);
					// A value of " 87.6" is shown as 88 after rounding.
					var arrValues = Strings.Split(Strings.Mid(sResult, indexStart, indexEnd - indexStart), "=");
					//o2WT Pressdrop on standard condition = o_dpat_zl1
					this.txto2WT_PressdropStandardCondition.Text = Conversions.ToString(System.Math.Round(Conversions.ToDouble(Strings.Replace(arrValues[1], ".", DecimalSign, 1, -1, Microsoft.VisualBasic.CompareMethod.Binary)), 0));

					//o_dpat_al1;     hr_pressure drop lp-side
					oInterface.GetResult(1, ref sResult);
					// sResult was fetched again from result 1 just above, so this lookup searches
					// the newly returned text. The same happens before each of the last two keys.
					indexStart = Strings.InStr(Strings.LCase(sResult), "o_dpatal1", Microsoft.VisualBasic.CompareMethod.Binary);
					indexEnd = Strings.InStr(indexStart + 1, sResult, ";", Microsoft.VisualBasic.CompareMethod.Binary);
					arrValues = Strings.Split(Strings.Mid(sResult, indexStart, indexEnd - indexStart), "=");
					//o2WA Pressdrop on standard condition = o_dpat_al1
					this.txto2WA_PressdropStandardCondition.Text = Conversions.ToString(System.Math.Round(Conversions.ToDouble(Strings.Replace(arrValues[1], ".", DecimalSign, 1, -1, Microsoft.VisualBasic.CompareMethod.Binary)), 0));

					//o_dpat_zl2;     cw_pressure drops 
					oInterface.GetResult(1, ref sResult);
					indexStart = Strings.InStr(Strings.LCase(sResult), "o_dpatzl2", Microsoft.VisualBasic.CompareMethod.Binary);
					indexEnd = Strings.InStr(indexStart + 1, sResult, ";", Microsoft.VisualBasic.CompareMethod.Binary);
					arrValues = Strings.Split(Strings.Mid(sResult, indexStart, indexEnd - indexStart), "=");
					//o2ZT Pressdrop on standard condition = o_dpat_zl2
					this.txto2ZT_PressdropStandardCondition.Text = Conversions.ToString(System.Math.Round(Conversions.ToDouble(Strings.Replace(arrValues[1], ".", DecimalSign, 1, -1, Microsoft.VisualBasic.CompareMethod.Binary)), 0));

					//o_dpat_al2;     hr_cw_pressure drop lp-side
					oInterface.GetResult(1, ref sResult);
					indexStart = Strings.InStr(Strings.LCase(sResult), "o_dpatal2", Microsoft.VisualBasic.CompareMethod.Binary);
					indexEnd = Strings.InStr(indexStart + 1, sResult, ";", Microsoft.VisualBasic.CompareMethod.Binary);
					// As in the other lookups, a missing key or a missing '=' throws here. The
					// boxes filled earlier in this method keep the values already written.
					arrValues = Strings.Split(Strings.Mid(sResult, indexStart, indexEnd - indexStart), "=");
					//o2ZA Pressdrop on standard condition = o_dpat_al2
					this.txto2ZA_PressdropStandardCondition.Text = Conversions.ToString(System.Math.Round(Conversions.ToDouble(Strings.Replace(arrValues[1], ".", DecimalSign, 1, -1, Microsoft.VisualBasic.CompareMethod.Binary)), 0));
				}

			}
		}

	}
}
