namespace CaldeTec
{
    public partial class rptDataSheet_TS_WinterSummer : DevExpress.XtraReports.UI.XtraReport
    {
        virtual internal DevExpress.XtraReports.UI.XRTableRow XrTableRow10 { get; [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]set; }

        virtual internal DevExpress.XtraReports.UI.XRTableCell XrTableCell55 { get; [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]set; }

        virtual internal DevExpress.XtraReports.UI.XRTableCell XrTableCell56 { get; [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]set; }

        virtual internal DevExpress.XtraReports.UI.XRTableCell XrTableCell57 { get; [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]set; }

        virtual internal DevExpress.XtraReports.UI.XRTableCell XrTableCell58 { get; [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]set; }

        virtual internal DevExpress.XtraReports.UI.XRTableCell XrTableCell59 { get; [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]set; }

        virtual internal DevExpress.XtraReports.UI.XRTableCell XrTableCell60 { get; [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]set; }

        virtual internal DevExpress.XtraReports.UI.XRTableRow XrTableRow11 { get; [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]set; }

        virtual internal DevExpress.XtraReports.UI.XRTableCell XrTableCell61 { get; [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]set; }

        virtual internal DevExpress.XtraReports.UI.XRTableCell XrTableCell62 { get; [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]set; }

        virtual internal DevExpress.XtraReports.UI.XRTableCell XrTableCell63 { get; [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]set; }

        virtual internal DevExpress.XtraReports.UI.XRTableCell XrTableCell64 { get; [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]set; }

        virtual internal DevExpress.XtraReports.UI.XRTableCell XrTableCell65 { get; [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]set; }

        virtual internal DevExpress.XtraReports.UI.XRTableCell XrTableCell66 { get; [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]set; }

        virtual internal DevExpress.XtraReports.UI.XRTableRow XrTableRow12 { get; [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]set; }

        virtual internal DevExpress.XtraReports.UI.XRTableCell XrTableCell67 { get; [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]set; }

        virtual internal DevExpress.XtraReports.UI.XRTableCell XrTableCell68 { get; [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]set; }

        virtual internal DevExpress.XtraReports.UI.XRTableCell XrTableCell69 { get; [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]set; }

        virtual internal DevExpress.XtraReports.UI.XRTableCell XrTableCell70 { get; [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]set; }

        virtual internal DevExpress.XtraReports.UI.XRTableCell XrTableCell71 { get; [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]set; }

        virtual internal DevExpress.XtraReports.UI.XRTableCell XrTableCell72 { get; [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]set; }

        virtual internal DevExpress.XtraReports.UI.XRTableRow XrTableRow13 { get; [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]set; }

        virtual internal DevExpress.XtraReports.UI.XRTableCell XrTableCell73 { get; [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]set; }

        virtual internal DevExpress.XtraReports.UI.XRTableCell XrTableCell74 { get; [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]set; }

        virtual internal DevExpress.XtraReports.UI.XRTableCell XrTableCell75 { get; [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]set; }

        virtual internal DevExpress.XtraReports.UI.XRTableCell XrTableCell76 { get; [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]set; }

        virtual internal DevExpress.XtraReports.UI.XRTableCell XrTableCell77 { get; [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]set; }

        virtual internal DevExpress.XtraReports.UI.XRTableCell XrTableCell78 { get; [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]set; }

        virtual internal DevExpress.XtraReports.UI.XRTableRow XrTableRow14 { get; [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]set; }

        virtual internal DevExpress.XtraReports.UI.XRTableCell XrTableCell79 { get; [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]set; }

        virtual internal DevExpress.XtraReports.UI.XRTableCell XrTableCell80 { get; [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]set; }

        virtual internal DevExpress.XtraReports.UI.XRTableCell XrTableCell81 { get; [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]set; }

        virtual internal DevExpress.XtraReports.UI.XRTableCell XrTableCell82 { get; [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]set; }

        virtual internal DevExpress.XtraReports.UI.XRTableCell XrTableCell83 { get; [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]set; }

        virtual internal DevExpress.XtraReports.UI.XRTableCell XrTableCell84 { get; [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]set; }

        virtual internal DevExpress.XtraReports.UI.XRTableRow XrTableRow15 { get; [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]set; }

        virtual internal DevExpress.XtraReports.UI.XRTableCell XrTableCell85 { get; [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]set; }

        virtual internal DevExpress.XtraReports.UI.XRTableCell XrTableCell86 { get; [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]set; }

        virtual internal DevExpress.XtraReports.UI.XRTableCell XrTableCell87 { get; [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]set; }

        virtual internal DevExpress.XtraReports.UI.XRTableCell XrTableCell88 { get; [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]set; }

        virtual internal DevExpress.XtraReports.UI.XRTableCell XrTableCell89 { get; [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]set; }

        virtual internal DevExpress.XtraReports.UI.XRTableCell XrTableCell90 { get; [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]set; }

        virtual internal DevExpress.XtraReports.UI.XRTableRow XrTableRow16 { get; [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]set; }

        virtual internal DevExpress.XtraReports.UI.XRTableCell XrTableCell91 { get; [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]set; }

        virtual internal DevExpress.XtraReports.UI.XRTableCell XrTableCell92 { get; [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]set; }

        virtual internal DevExpress.XtraReports.UI.XRTableCell XrTableCell93 { get; [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]set; }

        virtual internal DevExpress.XtraReports.UI.XRTableCell XrTableCell94 { get; [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]set; }

        virtual internal DevExpress.XtraReports.UI.XRTableCell XrTableCell95 { get; [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]set; }

        virtual internal DevExpress.XtraReports.UI.XRTableCell XrTableCell96 { get; [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]set; }

        virtual internal DevExpress.XtraReports.UI.XRTableRow XrTableRow17 { get; [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]set; }

        virtual internal DevExpress.XtraReports.UI.XRTableCell XrTableCell97 { get; [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]set; }

        virtual internal DevExpress.XtraReports.UI.XRTableCell XrTableCell98 { get; [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]set; }

        virtual internal DevExpress.XtraReports.UI.XRTableCell XrTableCell99 { get; [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]set; }

        virtual internal DevExpress.XtraReports.UI.XRTableCell XrTableCell100 { get; [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]set; }

        virtual internal DevExpress.XtraReports.UI.XRTableCell XrTableCell101 { get; [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]set; }

        virtual internal DevExpress.XtraReports.UI.XRTableCell XrTableCell102 { get; [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]set; }

        virtual internal DevExpress.XtraReports.UI.XRTableRow XrTableRow18 { get; [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]set; }

        virtual internal DevExpress.XtraReports.UI.XRTableCell XrTableCell103 { get; [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]set; }

        virtual internal DevExpress.XtraReports.UI.XRTableCell XrTableCell104 { get; [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]set; }

        virtual internal DevExpress.XtraReports.UI.XRTableCell XrTableCell105 { get; [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]set; }

        virtual internal DevExpress.XtraReports.UI.XRTableCell XrTableCell106 { get; [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]set; }

        virtual internal DevExpress.XtraReports.UI.XRTableCell XrTableCell107 { get; [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]set; }

        virtual internal DevExpress.XtraReports.UI.XRTableCell XrTableCell108 { get; [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]set; }

        virtual internal DevExpress.XtraReports.UI.XRTableRow XrTableRow19 { get; [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]set; }

        virtual internal DevExpress.XtraReports.UI.XRTableCell XrTableCell109 { get; [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]set; }

        virtual internal DevExpress.XtraReports.UI.XRTableCell XrTableCell110 { get; [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]set; }

        virtual internal DevExpress.XtraReports.UI.XRTableCell XrTableCell111 { get; [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]set; }

        virtual internal DevExpress.XtraReports.UI.XRTableCell XrTableCell112 { get; [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]set; }

        virtual internal DevExpress.XtraReports.UI.XRTableCell XrTableCell113 { get; [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]set; }

        virtual internal DevExpress.XtraReports.UI.XRTableCell XrTableCell114 { get; [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]set; }

        virtual internal DevExpress.XtraReports.UI.XRTableRow XrTableRow20 { get; [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]set; }

        virtual internal DevExpress.XtraReports.UI.XRTableCell XrTableCell115 { get; [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]set; }

        virtual internal DevExpress.XtraReports.UI.XRTableCell XrTableCell116 { get; [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]set; }

        virtual internal DevExpress.XtraReports.UI.XRTableCell XrTableCell117 { get; [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]set; }

        virtual internal DevExpress.XtraReports.UI.XRTableCell XrTableCell118 { get; [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]set; }
    }
}
