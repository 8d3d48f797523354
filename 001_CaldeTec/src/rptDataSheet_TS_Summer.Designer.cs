namespace CaldeTec
{
    using Microsoft.VisualBasic.CompilerServices;

    [DesignerGenerated()]
    public partial class rptDataSheet_TS_Summer : DevExpress.XtraReports.UI.XtraReport
    {
        internal virtual DevExpress.XtraReports.UI.DetailBand Detail { get; [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.Synchronized)] set; }

        internal virtual DevExpress.XtraReports.UI.TopMarginBand TopMargin { get; [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.Synchronized)] set; }

        internal virtual DevExpress.XtraReports.UI.BottomMarginBand BottomMargin { get; [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.Synchronized)] set; }

        internal virtual DevExpress.XtraReports.UI.ReportHeaderBand ReportHeader { get; [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.Synchronized)] set; }

        internal virtual DevExpress.XtraReports.UI.XRPictureBox XrPictureBox1 { get; [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.Synchronized)] set; }

        internal virtual DevExpress.XtraReports.UI.XRLabel XrLabel1 { get; [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.Synchronized)] set; }

        internal virtual DevExpress.XtraReports.UI.XRLabel XrLabel6 { get; [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.Synchronized)] set; }

        internal virtual DevExpress.XtraReports.UI.XRLabel XrLabel5 { get; [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.Synchronized)] set; }

        internal virtual DevExpress.XtraReports.UI.XRLabel XrLabel4 { get; [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.Synchronized)] set; }

        internal virtual DevExpress.XtraReports.UI.XRLabel XrLabel3 { get; [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.Synchronized)] set; }

        internal virtual DevExpress.XtraReports.UI.XRLabel XrLabel2 { get; [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.Synchronized)] set; }

        internal virtual DevExpress.XtraReports.UI.XRTable XrTable1 { get; [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.Synchronized)] set; }

        internal virtual DevExpress.XtraReports.UI.XRTableRow XrTableRow1 { get; [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.Synchronized)] set; }

        internal virtual DevExpress.XtraReports.UI.XRTableCell XrTableCell1 { get; [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.Synchronized)] set; }

        internal virtual DevExpress.XtraReports.UI.XRTableCell XrTableCell4 { get; [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.Synchronized)] set; }

        internal virtual DevExpress.XtraReports.UI.XRTableCell XrTableCell5 { get; [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.Synchronized)] set; }

        internal virtual DevExpress.XtraReports.UI.XRTableCell XrTableCell6 { get; [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.Synchronized)] set; }

        internal virtual DevExpress.XtraReports.UI.XRTableRow XrTableRow2 { get; [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.Synchronized)] set; }

        internal virtual DevExpress.XtraReports.UI.XRTableCell XrTableCell7 { get; [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.Synchronized)] set; }

        internal virtual DevExpress.XtraReports.UI.XRTableCell XrTableCell10 { get; [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.Synchronized)] set; }

        internal virtual DevExpress.XtraReports.UI.XRTableCell XrTableCell11 { get; [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.Synchronized)] set; }

        internal virtual DevExpress.XtraReports.UI.XRTableCell XrTableCell12 { get; [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.Synchronized)] set; }

        internal virtual DevExpress.XtraReports.UI.XRTableRow XrTableRow3 { get; [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.Synchronized)] set; }

        internal virtual DevExpress.XtraReports.UI.XRTableCell XrTableCell13 { get; [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.Synchronized)] set; }

        internal virtual DevExpress.XtraReports.UI.XRTableCell XrTableCell16 { get; [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.Synchronized)] set; }

        internal virtual DevExpress.XtraReports.UI.XRTableCell XrTableCell17 { get; [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.Synchronized)] set; }

        internal virtual DevExpress.XtraReports.UI.XRTableCell XrTableCell18 { get; [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.Synchronized)] set; }

        internal virtual DevExpress.XtraReports.UI.XRTableRow XrTableRow4 { get; [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.Synchronized)] set; }

        internal virtual DevExpress.XtraReports.UI.XRTableCell XrTableCell19 { get; [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.Synchronized)] set; }

        internal virtual DevExpress.XtraReports.UI.XRTableCell XrTableCell22 { get; [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.Synchronized)] set; }

        internal virtual DevExpress.XtraReports.UI.XRTableCell XrTableCell23 { get; [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.Synchronized)] set; }

        internal virtual DevExpress.XtraReports.UI.XRTableCell XrTableCell24 { get; [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.Synchronized)] set; }

        internal virtual DevExpress.XtraReports.UI.XRTableRow XrTableRow5 { get; [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.Synchronized)] set; }

        internal virtual DevExpress.XtraReports.UI.XRTableCell XrTableCell25 { get; [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.Synchronized)] set; }

        internal virtual DevExpress.XtraReports.UI.XRTableCell XrTableCell28 { get; [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.Synchronized)] set; }

        internal virtual DevExpress.XtraReports.UI.XRTableCell XrTableCell29 { get; [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.Synchronized)] set; }

        internal virtual DevExpress.XtraReports.UI.XRTableCell XrTableCell30 { get; [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.Synchronized)] set; }

        internal virtual DevExpress.XtraReports.UI.XRTableRow XrTableRow6 { get; [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.Synchronized)] set; }

        internal virtual DevExpress.XtraReports.UI.XRTableCell XrTableCell31 { get; [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.Synchronized)] set; }

        internal virtual DevExpress.XtraReports.UI.XRTableCell XrTableCell34 { get; [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.Synchronized)] set; }

        internal virtual DevExpress.XtraReports.UI.XRTableCell XrTableCell35 { get; [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.Synchronized)] set; }

        internal virtual DevExpress.XtraReports.UI.XRTableCell XrTableCell36 { get; [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.Synchronized)] set; }

        internal virtual DevExpress.XtraReports.UI.XRTableRow XrTableRow7 { get; [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.Synchronized)] set; }

        internal virtual DevExpress.XtraReports.UI.XRTableCell XrTableCell37 { get; [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.Synchronized)] set; }

        internal virtual DevExpress.XtraReports.UI.XRTableCell XrTableCell40 { get; [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.Synchronized)] set; }

        internal virtual DevExpress.XtraReports.UI.XRTableCell XrTableCell41 { get; [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.Synchronized)] set; }

        internal virtual DevExpress.XtraReports.UI.XRTableCell XrTableCell42 { get; [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.Synchronized)] set; }

        internal virtual DevExpress.XtraReports.UI.XRTable XrTable2 { get; [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.Synchronized)] set; }

        internal virtual DevExpress.XtraReports.UI.XRTableRow XrTableRow8 { get; [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.Synchronized)] set; }

        internal virtual DevExpress.XtraReports.UI.XRTableCell XrTableCell43 { get; [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.Synchronized)] set; }

        internal virtual DevExpress.XtraReports.UI.XRTableCell XrTableCell46 { get; [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.Synchronized)] set; }

        internal virtual DevExpress.XtraReports.UI.XRTableCell XrTableCell47 { get; [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.Synchronized)] set; }

        internal virtual DevExpress.XtraReports.UI.XRTableCell XrTableCell48 { get; [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.Synchronized)] set; }

        internal virtual DevExpress.XtraReports.UI.XRTableRow XrTableRow9 { get; [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.Synchronized)] set; }

        internal virtual DevExpress.XtraReports.UI.XRTableCell XrTableCell49 { get; [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.Synchronized)] set; }

        internal virtual DevExpress.XtraReports.UI.XRTableCell XrTableCell52 { get; [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.Synchronized)] set; }

        internal virtual DevExpress.XtraReports.UI.XRTableCell XrTableCell53 { get; [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.Synchronized)] set; }

        internal virtual DevExpress.XtraReports.UI.XRTableCell XrTableCell54 { get; [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.Synchronized)] set; }

        internal virtual DevExpress.XtraReports.UI.XRTableRow XrTableRow10 { get; [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.Synchronized)] set; }

        internal virtual DevExpress.XtraReports.UI.XRTableCell XrTableCell55 { get; [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.Synchronized)] set; }

        internal virtual DevExpress.XtraReports.UI.XRTableCell XrTableCell58 { get; [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.Synchronized)] set; }

        internal virtual DevExpress.XtraReports.UI.XRTableCell XrTableCell59 { get; [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.Synchronized)] set; }

        internal virtual DevExpress.XtraReports.UI.XRTableCell XrTableCell60 { get; [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.Synchronized)] set; }

        internal virtual DevExpress.XtraReports.UI.XRTableRow XrTableRow11 { get; [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.Synchronized)] set; }

        internal virtual DevExpress.XtraReports.UI.XRTableCell XrTableCell61 { get; [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.Synchronized)] set; }

        internal virtual DevExpress.XtraReports.UI.XRTableCell XrTableCell64 { get; [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.Synchronized)] set; }

        internal virtual DevExpress.XtraReports.UI.XRTableCell XrTableCell65 { get; [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.Synchronized)] set; }

        internal virtual DevExpress.XtraReports.UI.XRTableCell XrTableCell66 { get; [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.Synchronized)] set; }

        internal virtual DevExpress.XtraReports.UI.XRTableRow XrTableRow12 { get; [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.Synchronized)] set; }

        internal virtual DevExpress.XtraReports.UI.XRTableCell XrTableCell67 { get; [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.Synchronized)] set; }

        internal virtual DevExpress.XtraReports.UI.XRTableCell XrTableCell70 { get; [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.Synchronized)] set; }

        internal virtual DevExpress.XtraReports.UI.XRTableCell XrTableCell71 { get; [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.Synchronized)] set; }

        internal virtual DevExpress.XtraReports.UI.XRTableCell XrTableCell72 { get; [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.Synchronized)] set; }

        internal virtual DevExpress.XtraReports.UI.XRTableRow XrTableRow13 { get; [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.Synchronized)] set; }

        internal virtual DevExpress.XtraReports.UI.XRTableCell XrTableCell73 { get; [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.Synchronized)] set; }
    }
}
