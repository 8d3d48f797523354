namespace CaldeTec {
public partial class rptDataSheet_TSK_Summer : DevExpress.XtraReports.UI.XtraReport {
	public Data_Exchanger exchanger { get; set; }

	internal virtual DevExpress.XtraReports.UI.XRTableCell XrTableCell77 { get; set; }

	internal virtual DevExpress.XtraReports.UI.XRTableCell XrTableCell78 { get; set; }

	internal virtual DevExpress.XtraReports.UI.XRTableRow XrTableRow14 { get; set; }

	internal virtual DevExpress.XtraReports.UI.XRTableCell XrTableCell79 { get; set; }

	internal virtual DevExpress.XtraReports.UI.XRTableCell XrTableCell82 { get; set; }

	internal virtual DevExpress.XtraReports.UI.XRTableCell XrTableCell83 { get; set; }

	internal virtual DevExpress.XtraReports.UI.XRTableCell XrTableCell84 { get; set; }

	internal virtual DevExpress.XtraReports.UI.XRTableRow XrTableRow15 { get; set; }

	internal virtual DevExpress.XtraReports.UI.XRTableCell XrTableCell85 { get; set; }

	internal virtual DevExpress.XtraReports.UI.XRTableCell XrTableCell88 { get; set; }

	internal virtual DevExpress.XtraReports.UI.XRTableCell XrTableCell89 { get; set; }

	internal virtual DevExpress.XtraReports.UI.XRTableCell XrTableCell90 { get; set; }

	internal virtual DevExpress.XtraReports.UI.XRTableRow XrTableRow16 { get; set; }

	internal virtual DevExpress.XtraReports.UI.XRTableCell XrTableCell91 { get; set; }

	internal virtual DevExpress.XtraReports.UI.XRTableCell XrTableCell94 { get; set; }

	internal virtual DevExpress.XtraReports.UI.XRTableCell XrTableCell95 { get; set; }

	internal virtual DevExpress.XtraReports.UI.XRTableCell XrTableCell96 { get; set; }

	internal virtual DevExpress.XtraReports.UI.XRTableRow XrTableRow17 { get; set; }

	internal virtual DevExpress.XtraReports.UI.XRTableCell XrTableCell97 { get; set; }

	internal virtual DevExpress.XtraReports.UI.XRTableCell XrTableCell100 { get; set; }

	internal virtual DevExpress.XtraReports.UI.XRTableCell XrTableCell101 { get; set; }

	internal virtual DevExpress.XtraReports.UI.XRTableCell XrTableCell102 { get; set; }

	internal virtual DevExpress.XtraReports.UI.XRTableRow XrTableRow18 { get; set; }

	internal virtual DevExpress.XtraReports.UI.XRTableCell XrTableCell103 { get; set; }

	internal virtual DevExpress.XtraReports.UI.XRTableCell XrTableCell106 { get; set; }

	internal virtual DevExpress.XtraReports.UI.XRTableCell XrTableCell107 { get; set; }

	internal virtual DevExpress.XtraReports.UI.XRTableCell XrTableCell108 { get; set; }

	internal virtual DevExpress.XtraReports.UI.XRTableRow XrTableRow19 { get; set; }

	internal virtual DevExpress.XtraReports.UI.XRTableCell XrTableCell109 { get; set; }

	internal virtual DevExpress.XtraReports.UI.XRTableCell XrTableCell112 { get; set; }

	internal virtual DevExpress.XtraReports.UI.XRTableCell XrTableCell113 { get; set; }

	internal virtual DevExpress.XtraReports.UI.XRTableCell XrTableCell114 { get; set; }

	internal virtual DevExpress.XtraReports.UI.XRTableRow XrTableRow20 { get; set; }

	internal virtual DevExpress.XtraReports.UI.XRTableCell XrTableCell115 { get; set; }

	internal virtual DevExpress.XtraReports.UI.XRTableCell XrTableCell118 { get; set; }

	internal virtual DevExpress.XtraReports.UI.XRTableCell XrTableCell119 { get; set; }

	internal virtual DevExpress.XtraReports.UI.XRTableCell XrTableCell120 { get; set; }

	internal virtual DevExpress.XtraReports.UI.XRLabel XrLblExchanger_Type { get; set; }

	internal virtual DevExpress.XtraReports.UI.XRLabel XrLabel7 { get; set; }

	internal virtual DevExpress.XtraReports.UI.PageFooterBand PageFooter { get; set; }

	internal virtual DevExpress.XtraReports.UI.XRPictureBox XrPictureBox3 { get; set; }

	internal virtual DevExpress.XtraReports.UI.XRLabel XrLabel14 { get; set; }

	internal virtual DevExpress.XtraReports.UI.XRLabel XrLblTotalPrice { get; set; }

	internal virtual DevExpress.XtraReports.UI.XRLabel XrLabel13 { get; set; }

	internal virtual DevExpress.XtraReports.UI.XRLabel XrLblTotalWeight { get; set; }

	internal virtual DevExpress.XtraReports.UI.XRLabel XrLabel11 { get; set; }

	internal virtual DevExpress.XtraReports.UI.XRLabel XrLabel8 { get; set; }

	internal virtual DevExpress.XtraReports.UI.XRLabel XrLblBarometricPressure { get; set; }

	internal virtual DevExpress.XtraReports.UI.XRLabel XrLabel12 { get; set; }

	internal virtual DevExpress.XtraReports.UI.XRLabel XrLblExchanger_QuantityAndSizes { get; set; }

	internal virtual DevExpress.XtraReports.UI.XRLabel XrLblExchanger_Quantity { get; set; }

	internal virtual DevExpress.XtraReports.UI.XRLabel XrLabel10 { get; set; }

	internal virtual DevExpress.XtraReports.UI.XRPictureBox XrPictureBox4 { get; set; }

	internal virtual DevExpress.XtraReports.UI.XRLabel XrLblExchanger_OpeningHeight { get; set; }

	internal virtual DevExpress.XtraReports.UI.XRLabel XrLabel23 { get; set; }

	internal virtual DevExpress.XtraReports.UI.XRLabel XrLblExchanger_Width { get; set; }

	internal virtual DevExpress.XtraReports.UI.XRLabel XrLabel21 { get; set; }

	internal virtual DevExpress.XtraReports.UI.XRLabel XrLabel16 { get; set; }

	internal virtual DevExpress.XtraReports.UI.XRLabel XrLabel17 { get; set; }

	internal virtual DevExpress.XtraReports.UI.XRLabel XrLblExchanger_Length { get; set; }

	internal virtual DevExpress.XtraReports.UI.XRLabel XrLabel19 { get; set; }

	internal virtual DevExpress.XtraReports.UI.XRLabel XrLblExchanger_Height { get; set; }

	internal virtual DevExpress.XtraReports.UI.XRLabel XrLabel22 { get; set; }

	internal virtual DevExpress.XtraReports.UI.XRLabel XrLabel20 { get; set; }

	internal virtual DevExpress.XtraReports.UI.XRLabel XrLabel18 { get; set; }

	internal virtual DevExpress.XtraReports.UI.XRLabel XrLabel9 { get; set; }

	internal virtual DevExpress.XtraReports.UI.XRLabel XrLblNorm308_Capacity { get; set; }

	internal virtual DevExpress.XtraReports.UI.XRLabel XrLabel24 { get; set; }

	internal virtual DevExpress.XtraReports.UI.XRLabel XrLblNorm308_Efficiency { get; set; }

	internal virtual DevExpress.XtraReports.UI.XRLabel XrLabel28 { get; set; }

	internal virtual DevExpress.XtraReports.UI.XRLabel XrLabel26 { get; set; }

	internal virtual DevExpress.XtraReports.UI.XRLabel XrLabel31 { get; set; }

	internal virtual DevExpress.XtraReports.UI.XRLabel XrLabel30 { get; set; }

	internal virtual DevExpress.XtraReports.UI.XRLabel XrLabel29 { get; set; }

	internal virtual DevExpress.XtraReports.UI.XRLabel XrLabel27 { get; set; }
}
}
