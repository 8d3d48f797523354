using DevExpress.XtraReports.UI;
using Microsoft.VisualBasic.CompilerServices;
using System.Drawing.Printing;
using System.Runtime.CompilerServices;

namespace CaldeTec
{
	public partial class rptDataSheet_TSK_WinterSummer_BP : XtraReport
	{
		internal virtual XRTableCell XrTableCell119 { get; set; }
		internal virtual XRTableCell XrTableCell120 { get; set; }
		internal virtual XRLabel XrLblExchanger_Type { get; set; }
		internal virtual XRLabel XrLabel7 { get; set; }
		internal virtual PageFooterBand PageFooter { get; set; }
		internal virtual XRPictureBox XrPictureBox3 { get; set; }
		internal virtual XRLabel XrLabel15 { get; set; }
		internal virtual XRLabel XrLabel14 { get; set; }
		internal virtual XRLabel XrLblTotalPrice { get; set; }
		internal virtual XRLabel XrLabel13 { get; set; }
		internal virtual XRLabel XrLblTotalWeight { get; set; }
		internal virtual XRLabel XrLabel11 { get; set; }
		internal virtual XRLabel XrLabel8 { get; set; }
		internal virtual XRLabel XrLblBarometricPressure { get; set; }
		internal virtual XRLabel XrLabel12 { get; set; }
		internal virtual XRLabel XrLblExchanger_QuantityAndSizes { get; set; }
		internal virtual XRLabel XrLblExchanger_Quantity { get; set; }
		internal virtual XRLabel XrLabel10 { get; set; }
		internal virtual XRPictureBox XrPictureBox4 { get; set; }
		internal virtual XRLabel XrLblExchanger_Bypass_With { get; set; }
		internal virtual XRLabel XrLabel23 { get; set; }
		internal virtual XRLabel XrLblExchanger_Width { get; set; }
		internal virtual XRLabel XrLabel21 { get; set; }
		internal virtual XRLabel XrLabel16 { get; set; }
		internal virtual XRLabel XrLabel17 { get; set; }
		internal virtual XRLabel XrLblExchanger_Length { get; set; }
		internal virtual XRLabel XrLabel19 { get; set; }
		internal virtual XRLabel XrLblExchanger_Height { get; set; }
		internal virtual XRLabel XrLabel22 { get; set; }
		internal virtual XRLabel XrLabel20 { get; set; }
		internal virtual XRLabel XrLabel18 { get; set; }
		internal virtual XRLabel XrLabel9 { get; set; }
		internal virtual XRLabel XrLblNorm308_Capacity { get; set; }
		internal virtual XRLabel XrLabel24 { get; set; }
		internal virtual XRLabel XrLblNorm308_Efficiency { get; set; }
		internal virtual XRLabel XrLabel28 { get; set; }
		internal virtual XRLabel XrLabel26 { get; set; }
		internal virtual XRLabel XrLabel31 { get; set; }
		internal virtual XRLabel XrLabel30 { get; set; }
		internal virtual XRLabel XrLabel29 { get; set; }
		internal virtual XRLabel XrLabel27 { get; set; }
		internal virtual XRLabel XrLabel25 { get; set; }
		internal virtual XRPictureBox XrPictureBox2 { get; set; }
		internal virtual XRLabel XrLabel32 { get; set; }
		internal virtual XRLabel XrLblExchanger_OpeningHeight { get; set; }
		internal virtual XRLabel XrLabel34 { get; set; }
		internal virtual XRLabel XrLabel33 { get; set; }
		internal virtual XRLabel XrLblExchanger_Total_With { get; set; }
		internal virtual XRLabel XrLabel36 { get; set; }
		internal virtual XRTableRow XrTableRow21 { get; set; }
		internal virtual XRTableCell XrTableCell121 { get; set; }
		internal virtual XRTableCell XrTableCell122 { get; set; }
		internal virtual XRTableCell XrTableCell123 { get; set; }
		internal virtual XRTableCell XrTableCell124 { get; set; }
		internal virtual XRTableCell XrTableCell125 { get; set; }
		internal virtual XRTableCell XrTableCell126 { get; set; }
		internal virtual XRTableRow XrTableRow22 { get; set; }
		internal virtual XRTableCell XrTableCell127 { get; set; }
		internal virtual XRTableCell XrTableCell128 { get; set; }
		internal virtual XRTableCell XrTableCell129 { get; set; }
		internal virtual XRTableCell XrTableCell130 { get; set; }
		internal virtual XRTableCell XrTableCell131 { get; set; }
		internal virtual XRTableCell XrTableCell132 { get; set; }
		internal virtual XRLabel XrLblDateTimeStamp { get; set; }
		internal virtual XRLabel XrLblLicensedTo { get; set; }
		internal virtual XRLabel XrLblSoftwareVersion { get; set; }
		internal virtual XRLabel XrLblFileVersion { get; set; }
		internal virtual XRLabel XrLblProgramName { get; set; }
		internal virtual XRTableRow XrTableRow23 { get; set; }
		internal virtual XRTableCell XrTableCell_PressDiffOnDP { get; set; }
		internal virtual XRTableCell XrTableCell134 { get; set; }
		internal virtual XRTableCell XrTableCell135 { get; set; }
		internal virtual XRTableCell XrTableCell136 { get; set; }
		internal virtual XRTableCell XrTableCell137 { get; set; }
	}
}
