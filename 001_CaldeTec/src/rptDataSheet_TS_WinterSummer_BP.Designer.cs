using Microsoft.VisualBasic.CompilerServices;
using Microsoft.VisualBasic;
using System.Runtime.CompilerServices;
namespace CaldeTec
{
    public partial class rptDataSheet_TS_WinterSummer_BP : DevExpress.XtraReports.UI.XtraReport
    {
        internal virtual DevExpress.XtraReports.UI.XRTableRow XrTableRow10 { get; [MethodImpl(MethodImplOptions.Synchronized)] set; }

        internal virtual DevExpress.XtraReports.UI.XRTableCell XrTableCell55 { get; [MethodImpl(MethodImplOptions.Synchronized)] set; }

        internal virtual DevExpress.XtraReports.UI.XRTableCell XrTableCell56 { get; [MethodImpl(MethodImplOptions.Synchronized)] set; }

        internal virtual DevExpress.XtraReports.UI.XRTableCell XrTableCell57 { get; [MethodImpl(MethodImplOptions.Synchronized)] set; }

        internal virtual DevExpress.XtraReports.UI.XRTableCell XrTableCell58 { get; [MethodImpl(MethodImplOptions.Synchronized)] set; }

        internal virtual DevExpress.XtraReports.UI.XRTableCell XrTableCell59 { get; [MethodImpl(MethodImplOptions.Synchronized)] set; }

        internal virtual DevExpress.XtraReports.UI.XRTableCell XrTableCell60 { get; [MethodImpl(MethodImplOptions.Synchronized)] set; }

        internal virtual DevExpress.XtraReports.UI.XRTableRow XrTableRow11 { get; [MethodImpl(MethodImplOptions.Synchronized)] set; }

        internal virtual DevExpress.XtraReports.UI.XRTableCell XrTableCell61 { get; [MethodImpl(MethodImplOptions.Synchronized)] set; }

        internal virtual DevExpress.XtraReports.UI.XRTableCell XrTableCell62 { get; [MethodImpl(MethodImplOptions.Synchronized)] set; }

        internal virtual DevExpress.XtraReports.UI.XRTableCell XrTableCell63 { get; [MethodImpl(MethodImplOptions.Synchronized)] set; }

        internal virtual DevExpress.XtraReports.UI.XRTableCell XrTableCell64 { get; [MethodImpl(MethodImplOptions.Synchronized)] set; }

        internal virtual DevExpress.XtraReports.UI.XRTableCell XrTableCell65 { get; [MethodImpl(MethodImplOptions.Synchronized)] set; }

        internal virtual DevExpress.XtraReports.UI.XRTableCell XrTableCell66 { get; [MethodImpl(MethodImplOptions.Synchronized)] set; }

        internal virtual DevExpress.XtraReports.UI.XRTableRow XrTableRow12 { get; [MethodImpl(MethodImplOptions.Synchronized)] set; }

        internal virtual DevExpress.XtraReports.UI.XRTableCell XrTableCell67 { get; [MethodImpl(MethodImplOptions.Synchronized)] set; }

        internal virtual DevExpress.XtraReports.UI.XRTableCell XrTableCell68 { get; [MethodImpl(MethodImplOptions.Synchronized)] set; }

        internal virtual DevExpress.XtraReports.UI.XRTableCell XrTableCell69 { get; [MethodImpl(MethodImplOptions.Synchronized)] set; }

        internal virtual DevExpress.XtraReports.UI.XRTableCell XrTableCell70 { get; [MethodImpl(MethodImplOptions.Synchronized)] set; }

        internal virtual DevExpress.XtraReports.UI.XRTableCell XrTableCell71 { get; [MethodImpl(MethodImplOptions.Synchronized)] set; }

        internal virtual DevExpress.XtraReports.UI.XRTableCell XrTableCell72 { get; [MethodImpl(MethodImplOptions.Synchronized)] set; }

        internal virtual DevExpress.XtraReports.UI.XRTableRow XrTableRow13 { get; [MethodImpl(MethodImplOptions.Synchronized)] set; }

        internal virtual DevExpress.XtraReports.UI.XRTableCell XrTableCell73 { get; [MethodImpl(MethodImplOptions.Synchronized)] set; }

        internal virtual DevExpress.XtraReports.UI.XRTableCell XrTableCell74 { get; [MethodImpl(MethodImplOptions.Synchronized)] set; }

        internal virtual DevExpress.XtraReports.UI.XRTableCell XrTableCell75 { get; [MethodImpl(MethodImplOptions.Synchronized)] set; }

        internal virtual DevExpress.XtraReports.UI.XRTableCell XrTableCell76 { get; [MethodImpl(MethodImplOptions.Synchronized)] set; }

        internal virtual DevExpress.XtraReports.UI.XRTableCell XrTableCell77 { get; [MethodImpl(MethodImplOptions.Synchronized)] set; }

        internal virtual DevExpress.XtraReports.UI.XRTableCell XrTableCell78 { get; [MethodImpl(MethodImplOptions.Synchronized)] set; }

        internal virtual DevExpress.XtraReports.UI.XRTableRow XrTableRow14 { get; [MethodImpl(MethodImplOptions.Synchronized)] set; }

        internal virtual DevExpress.XtraReports.UI.XRTableCell XrTableCell79 { get; [MethodImpl(MethodImplOptions.Synchronized)] set; }

        internal virtual DevExpress.XtraReports.UI.XRTableCell XrTableCell80 { get; [MethodImpl(MethodImplOptions.Synchronized)] set; }

        internal virtual DevExpress.XtraReports.UI.XRTableCell XrTableCell81 { get; [MethodImpl(MethodImplOptions.Synchronized)] set; }

        internal virtual DevExpress.XtraReports.UI.XRTableCell XrTableCell82 { get; [MethodImpl(MethodImplOptions.Synchronized)] set; }

        internal virtual DevExpress.XtraReports.UI.XRTableCell XrTableCell83 { get; [MethodImpl(MethodImplOptions.Synchronized)] set; }

        internal virtual DevExpress.XtraReports.UI.XRTableCell XrTableCell84 { get; [MethodImpl(MethodImplOptions.Synchronized)] set; }

        internal virtual DevExpress.XtraReports.UI.XRTableRow XrTableRow15 { get; [MethodImpl(MethodImplOptions.Synchronized)] set; }

        internal virtual DevExpress.XtraReports.UI.XRTableCell XrTableCell85 { get; [MethodImpl(MethodImplOptions.Synchronized)] set; }

        internal virtual DevExpress.XtraReports.UI.XRTableCell XrTableCell86 { get; [MethodImpl(MethodImplOptions.Synchronized)] set; }

        internal virtual DevExpress.XtraReports.UI.XRTableCell XrTableCell87 { get; [MethodImpl(MethodImplOptions.Synchronized)] set; }

        internal virtual DevExpress.XtraReports.UI.XRTableCell XrTableCell88 { get; [MethodImpl(MethodImplOptions.Synchronized)] set; }

        internal virtual DevExpress.XtraReports.UI.XRTableCell XrTableCell89 { get; [MethodImpl(MethodImplOptions.Synchronized)] set; }

        internal virtual DevExpress.XtraReports.UI.XRTableCell XrTableCell90 { get; [MethodImpl(MethodImplOptions.Synchronized)] set; }

        internal virtual DevExpress.XtraReports.UI.XRTableRow XrTableRow16 { get; [MethodImpl(MethodImplOptions.Synchronized)] set; }

        internal virtual DevExpress.XtraReports.UI.XRTableCell XrTableCell91 { get; [MethodImpl(MethodImplOptions.Synchronized)] set; }

        internal virtual DevExpress.XtraReports.UI.XRTableCell XrTableCell92 { get; [MethodImpl(MethodImplOptions.Synchronized)] set; }

        internal virtual DevExpress.XtraReports.UI.XRTableCell XrTableCell93 { get; [MethodImpl(MethodImplOptions.Synchronized)] set; }

        internal virtual DevExpress.XtraReports.UI.XRTableCell XrTableCell94 { get; [MethodImpl(MethodImplOptions.Synchronized)] set; }

        internal virtual DevExpress.XtraReports.UI.XRTableCell XrTableCell95 { get; [MethodImpl(MethodImplOptions.Synchronized)] set; }

        internal virtual DevExpress.XtraReports.UI.XRTableCell XrTableCell96 { get; [MethodImpl(MethodImplOptions.Synchronized)] set; }

        internal virtual DevExpress.XtraReports.UI.XRTableRow XrTableRow17 { get; [MethodImpl(MethodImplOptions.Synchronized)] set; }

        internal virtual DevExpress.XtraReports.UI.XRTableCell XrTableCell97 { get; [MethodImpl(MethodImplOptions.Synchronized)] set; }

        internal virtual DevExpress.XtraReports.UI.XRTableCell XrTableCell98 { get; [MethodImpl(MethodImplOptions.Synchronized)] set; }

        internal virtual DevExpress.XtraReports.UI.XRTableCell XrTableCell99 { get; [MethodImpl(MethodImplOptions.Synchronized)] set; }

        internal virtual DevExpress.XtraReports.UI.XRTableCell XrTableCell100 { get; [MethodImpl(MethodImplOptions.Synchronized)] set; }

        internal virtual DevExpress.XtraReports.UI.XRTableCell XrTableCell101 { get; [MethodImpl(MethodImplOptions.Synchronized)] set; }

        internal virtual DevExpress.XtraReports.UI.XRTableCell XrTableCell102 { get; [MethodImpl(MethodImplOptions.Synchronized)] set; }

        internal virtual DevExpress.XtraReports.UI.XRTableRow XrTableRow18 { get; [MethodImpl(MethodImplOptions.Synchronized)] set; }

        internal virtual DevExpress.XtraReports.UI.XRTableCell XrTableCell103 { get; [MethodImpl(MethodImplOptions.Synchronized)] set; }

        internal virtual DevExpress.XtraReports.UI.XRTableCell XrTableCell104 { get; [MethodImpl(MethodImplOptions.Synchronized)] set; }

        internal virtual DevExpress.XtraReports.UI.XRTableCell XrTableCell105 { get; [MethodImpl(MethodImplOptions.Synchronized)] set; }

        internal virtual DevExpress.XtraReports.UI.XRTableCell XrTableCell106 { get; [MethodImpl(MethodImplOptions.Synchronized)] set; }

        internal virtual DevExpress.XtraReports.UI.XRTableCell XrTableCell107 { get; [MethodImpl(MethodImplOptions.Synchronized)] set; }

        internal virtual DevExpress.XtraReports.UI.XRTableCell XrTableCell108 { get; [MethodImpl(MethodImplOptions.Synchronized)] set; }

        internal virtual DevExpress.XtraReports.UI.XRTableRow XrTableRow19 { get; [MethodImpl(MethodImplOptions.Synchronized)] set; }

        internal virtual DevExpress.XtraReports.UI.XRTableCell XrTableCell109 { get; [MethodImpl(MethodImplOptions.Synchronized)] set; }

        internal virtual DevExpress.XtraReports.UI.XRTableCell XrTableCell110 { get; [MethodImpl(MethodImplOptions.Synchronized)] set; }

        internal virtual DevExpress.XtraReports.UI.XRTableCell XrTableCell111 { get; [MethodImpl(MethodImplOptions.Synchronized)] set; }

        internal virtual DevExpress.XtraReports.UI.XRTableCell XrTableCell112 { get; [MethodImpl(MethodImplOptions.Synchronized)] set; }

        internal virtual DevExpress.XtraReports.UI.XRTableCell XrTableCell113 { get; [MethodImpl(MethodImplOptions.Synchronized)] set; }

        internal virtual DevExpress.XtraReports.UI.XRTableCell XrTableCell114 { get; [MethodImpl(MethodImplOptions.Synchronized)] set; }

        internal virtual DevExpress.XtraReports.UI.XRTableRow XrTableRow20 { get; [MethodImpl(MethodImplOptions.Synchronized)] set; }

        internal virtual DevExpress.XtraReports.UI.XRTableCell XrTableCell115 { get; [MethodImpl(MethodImplOptions.Synchronized)] set; }

        internal virtual DevExpress.XtraReports.UI.XRTableCell XrTableCell116 { get; [MethodImpl(MethodImplOptions.Synchronized)] set; }

        internal virtual DevExpress.XtraReports.UI.XRTableCell XrTableCell117 { get; [MethodImpl(MethodImplOptions.Synchronized)] set; }

        internal virtual DevExpress.XtraReports.UI.XRTableCell XrTableCell118 { get; [MethodImpl(MethodImplOptions.Synchronized)] set; }
    }
}
