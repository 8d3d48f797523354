using DevExpress.XtraPrinting;
using DevExpress.XtraPrinting.BarCode;
using System.Runtime.CompilerServices;

namespace CaldeTec
{
    public partial class rptDataSheet_TSK_WinterSummer_BP
    {
        internal virtual DevExpress.XtraReports.UI.XRTableRow XrTableRow10
        {
            get { return _XrTableRow10; }

            [MethodImpl(MethodImplOptions.Synchronized)]
            set { _XrTableRow10 = value; }
        }

        internal virtual DevExpress.XtraReports.UI.XRTableCell XrTableCell55
        {
            get { return _XrTableCell55; }

            [MethodImpl(MethodImplOptions.Synchronized)]
            set { _XrTableCell55 = value; }
        }

        internal virtual DevExpress.XtraReports.UI.XRTableCell XrTableCell56
        {
            get { return _XrTableCell56; }

            [MethodImpl(MethodImplOptions.Synchronized)]
            set { _XrTableCell56 = value; }
        }

        internal virtual DevExpress.XtraReports.UI.XRTableCell XrTableCell57
        {
            get { return _XrTableCell57; }

            [MethodImpl(MethodImplOptions.Synchronized)]
            set { _XrTableCell57 = value; }
        }

        internal virtual DevExpress.XtraReports.UI.XRTableCell XrTableCell58
        {
            get { return _XrTableCell58; }

            [MethodImpl(MethodImplOptions.Synchronized)]
            set { _XrTableCell58 = value; }
        }

        internal virtual DevExpress.XtraReports.UI.XRTableCell XrTableCell59
        {
            get { return _XrTableCell59; }

            [MethodImpl(MethodImplOptions.Synchronized)]
            set { _XrTableCell59 = value; }
        }

        internal virtual DevExpress.XtraReports.UI.XRTableCell XrTableCell60
        {
            get { return _XrTableCell60; }

            [MethodImpl(MethodImplOptions.Synchronized)]
            set { _XrTableCell60 = value; }
        }

        internal virtual DevExpress.XtraReports.UI.XRTableRow XrTableRow11
        {
            get { return _XrTableRow11; }

            [MethodImpl(MethodImplOptions.Synchronized)]
            set { _XrTableRow11 = value; }
        }

        internal virtual DevExpress.XtraReports.UI.XRTableCell XrTableCell61
        {
            get { return _XrTableCell61; }

            [MethodImpl(MethodImplOptions.Synchronized)]
            set { _XrTableCell61 = value; }
        }

        internal virtual DevExpress.XtraReports.UI.XRTableCell XrTableCell62
        {
            get { return _XrTableCell62; }

            [MethodImpl(MethodImplOptions.Synchronized)]
            set { _XrTableCell62 = value; }
        }

        internal virtual DevExpress.XtraReports.UI.XRTableCell XrTableCell63
        {
            get { return _XrTableCell63; }

            [MethodImpl(MethodImplOptions.Synchronized)]
            set { _XrTableCell63 = value; }
        }

        internal virtual DevExpress.XtraReports.UI.XRTableCell XrTableCell64
        {
            get { return _XrTableCell64; }

            [MethodImpl(MethodImplOptions.Synchronized)]
            set { _XrTableCell64 = value; }
        }

        internal virtual DevExpress.XtraReports.UI.XRTableCell XrTableCell65
        {
            get { return _XrTableCell65; }

            [MethodImpl(MethodImplOptions.Synchronized)]
            set { _XrTableCell65 = value; }
        }

        internal virtual DevExpress.XtraReports.UI.XRTableCell XrTableCell66
        {
            get { return _XrTableCell66; }

            [MethodImpl(MethodImplOptions.Synchronized)]
            set { _XrTableCell66 = value; }
        }

        internal virtual DevExpress.XtraReports.UI.XRTableRow XrTableRow12
        {
            get { return _XrTableRow12; }

            [MethodImpl(MethodImplOptions.Synchronized)]
            set { _XrTableRow12 = value; }
        }

        internal virtual DevExpress.XtraReports.UI.XRTableCell XrTableCell67
        {
            get { return _XrTableCell67; }

            [MethodImpl(MethodImplOptions.Synchronized)]
            set { _XrTableCell67 = value; }
        }

        internal virtual DevExpress.XtraReports.UI.XRTableCell XrTableCell68
        {
            get { return _XrTableCell68; }

            [MethodImpl(MethodImplOptions.Synchronized)]
            set { _XrTableCell68 = value; }
        }

        internal virtual DevExpress.XtraReports.UI.XRTableCell XrTableCell69
        {
            get { return _XrTableCell69; }

            [MethodImpl(MethodImplOptions.Synchronized)]
            set { _XrTableCell69 = value; }
        }

        internal virtual DevExpress.XtraReports.UI.XRTableCell XrTableCell70
        {
            get { return _XrTableCell70; }

            [MethodImpl(MethodImplOptions.Synchronized)]
            set { _XrTableCell70 = value; }
        }

        internal virtual DevExpress.XtraReports.UI.XRTableCell XrTableCell71
        {
            get { return _XrTableCell71; }

            [MethodImpl(MethodImplOptions.Synchronized)]
            set { _XrTableCell71 = value; }
        }

        internal virtual DevExpress.XtraReports.UI.XRTableCell XrTableCell72
        {
            get { return _XrTableCell72; }

            [MethodImpl(MethodImplOptions.Synchronized)]
            set { _XrTableCell72 = value; }
        }

        internal virtual DevExpress.XtraReports.UI.XRTableRow XrTableRow13
        {
            get { return _XrTableRow13; }

            [MethodImpl(MethodImplOptions.Synchronized)]
            set { _XrTableRow13 = value; }
        }

        internal virtual DevExpress.XtraReports.UI.XRTableCell XrTableCell73
        {
            get { return _XrTableCell73; }

            [MethodImpl(MethodImplOptions.Synchronized)]
            set { _XrTableCell73 = value; }
        }

        internal virtual DevExpress.XtraReports.UI.XRTableCell XrTableCell74
        {
            get { return _XrTableCell74; }

            [MethodImpl(MethodImplOptions.Synchronized)]
            set { _XrTableCell74 = value; }
        }

        internal virtual DevExpress.XtraReports.UI.XRTableCell XrTableCell75
        {
            get { return _XrTableCell75; }

            [MethodImpl(MethodImplOptions.Synchronized)]
            set { _XrTableCell75 = value; }
        }

        internal virtual DevExpress.XtraReports.UI.XRTableCell XrTableCell76
        {
            get { return _XrTableCell76; }

            [MethodImpl(MethodImplOptions.Synchronized)]
            set { _XrTableCell76 = value; }
        }

        internal virtual DevExpress.XtraReports.UI.XRTableCell XrTableCell77
        {
            get { return _XrTableCell77; }

            [MethodImpl(MethodImplOptions.Synchronized)]
            set { _XrTableCell77 = value; }
        }

        internal virtual DevExpress.XtraReports.UI.XRTableCell XrTableCell78
        {
            get { return _XrTableCell78; }

            [MethodImpl(MethodImplOptions.Synchronized)]
            set { _XrTableCell78 = value; }
        }

        internal virtual DevExpress.XtraReports.UI.XRTableRow XrTableRow14
        {
            get { return _XrTableRow14; }

            [MethodImpl(MethodImplOptions.Synchronized)]
            set { _XrTableRow14 = value; }
        }

        internal virtual DevExpress.XtraReports.UI.XRTableCell XrTableCell79
        {
            get { return _XrTableCell79; }

            [MethodImpl(MethodImplOptions.Synchronized)]
            set { _XrTableCell79 = value; }
        }

        internal virtual DevExpress.XtraReports.UI.XRTableCell XrTableCell80
        {
            get { return _XrTableCell80; }

            [MethodImpl(MethodImplOptions.Synchronized)]
            set { _XrTableCell80 = value; }
        }

        internal virtual DevExpress.XtraReports.UI.XRTableCell XrTableCell81
        {
            get { return _XrTableCell81; }

            [MethodImpl(MethodImplOptions.Synchronized)]
            set { _XrTableCell81 = value; }
        }

        internal virtual DevExpress.XtraReports.UI.XRTableCell XrTableCell82
        {
            get { return _XrTableCell82; }

            [MethodImpl(MethodImplOptions.Synchronized)]
            set { _XrTableCell82 = value; }
        }

        internal virtual DevExpress.XtraReports.UI.XRTableCell XrTableCell83
        {
            get { return _XrTableCell83; }

            [MethodImpl(MethodImplOptions.Synchronized)]
            set { _XrTableCell83 = value; }
        }

        internal virtual DevExpress.XtraReports.UI.XRTableCell XrTableCell84
        {
            get { return _XrTableCell84; }

            [MethodImpl(MethodImplOptions.Synchronized)]
            set { _XrTableCell84 = value; }
        }

        internal virtual DevExpress.XtraReports.UI.XRTableRow XrTableRow15
        {
            get { return _XrTableRow15; }

            [MethodImpl(MethodImplOptions.Synchronized)]
            set { _XrTableRow15 = value; }
        }

        internal virtual DevExpress.XtraReports.UI.XRTableCell XrTableCell85
        {
            get { return _XrTableCell85; }

            [MethodImpl(MethodImplOptions.Synchronized)]
            set { _XrTableCell85 = value; }
        }

        internal virtual DevExpress.XtraReports.UI.XRTableCell XrTableCell86
        {
            get { return _XrTableCell86; }

            [MethodImpl(MethodImplOptions.Synchronized)]
            set { _XrTableCell86 = value; }
        }

        internal virtual DevExpress.XtraReports.UI.XRTableCell XrTableCell87
        {
            get { return _XrTableCell87; }

            [MethodImpl(MethodImplOptions.Synchronized)]
            set { _XrTableCell87 = value; }
        }

        internal virtual DevExpress.XtraReports.UI.XRTableCell XrTableCell88
        {
            get { return _XrTableCell88; }

            [MethodImpl(MethodImplOptions.Synchronized)]
            set { _XrTableCell88 = value; }
        }

        internal virtual DevExpress.XtraReports.UI.XRTableCell XrTableCell89
        {
            get { return _XrTableCell89; }

            [MethodImpl(MethodImplOptions.Synchronized)]
            set { _XrTableCell89 = value; }
        }

        internal virtual DevExpress.XtraReports.UI.XRTableCell XrTableCell90
        {
            get { return _XrTableCell90; }

            [MethodImpl(MethodImplOptions.Synchronized)]
            set { _XrTableCell90 = value; }
        }

        internal virtual DevExpress.XtraReports.UI.XRTableRow XrTableRow16
        {
            get { return _XrTableRow16; }

            [MethodImpl(MethodImplOptions.Synchronized)]
            set { _XrTableRow16 = value; }
        }

        internal virtual DevExpress.XtraReports.UI.XRTableCell XrTableCell91
        {
            get { return _XrTableCell91; }

            [MethodImpl(MethodImplOptions.Synchronized)]
            set { _XrTableCell91 = value; }
        }

        internal virtual DevExpress.XtraReports.UI.XRTableCell XrTableCell92
        {
            get { return _XrTableCell92; }

            [MethodImpl(MethodImplOptions.Synchronized)]
            set { _XrTableCell92 = value; }
        }

        internal virtual DevExpress.XtraReports.UI.XRTableCell XrTableCell93
        {
            get { return _XrTableCell93; }

            [MethodImpl(MethodImplOptions.Synchronized)]
            set { _XrTableCell93 = value; }
        }

        internal virtual DevExpress.XtraReports.UI.XRTableCell XrTableCell94
        {
            get { return _XrTableCell94; }

            [MethodImpl(MethodImplOptions.Synchronized)]
            set { _XrTableCell94 = value; }
        }

        internal virtual DevExpress.XtraReports.UI.XRTableCell XrTableCell95
        {
            get { return _XrTableCell95; }

            [MethodImpl(MethodImplOptions.Synchronized)]
            set { _XrTableCell95 = value; }
        }

        internal virtual DevExpress.XtraReports.UI.XRTableCell XrTableCell96
        {
            get { return _XrTableCell96; }

            [MethodImpl(MethodImplOptions.Synchronized)]
            set { _XrTableCell96 = value; }
        }

        internal virtual DevExpress.XtraReports.UI.XRTableRow XrTableRow17
        {
            get { return _XrTableRow17; }

            [MethodImpl(MethodImplOptions.Synchronized)]
            set { _XrTableRow17 = value; }
        }

        internal virtual DevExpress.XtraReports.UI.XRTableCell XrTableCell97
        {
            get { return _XrTableCell97; }

            [MethodImpl(MethodImplOptions.Synchronized)]
            set { _XrTableCell97 = value; }
        }

        internal virtual DevExpress.XtraReports.UI.XRTableCell XrTableCell98
        {
            get { return _XrTableCell98; }

            [MethodImpl(MethodImplOptions.Synchronized)]
            set { _XrTableCell98 = value; }
        }

        internal virtual DevExpress.XtraReports.UI.XRTableCell XrTableCell99
        {
            get { return _XrTableCell99; }

            [MethodImpl(MethodImplOptions.Synchronized)]
            set { _XrTableCell99 = value; }
        }

        internal virtual DevExpress.XtraReports.UI.XRTableCell XrTableCell100
        {
            get { return _XrTableCell100; }

            [MethodImpl(MethodImplOptions.Synchronized)]
            set { _XrTableCell100 = value; }
        }

        internal virtual DevExpress.XtraReports.UI.XRTableCell XrTableCell101
        {
            get { return _XrTableCell101; }

            [MethodImpl(MethodImplOptions.Synchronized)]
            set { _XrTableCell101 = value; }
        }

        internal virtual DevExpress.XtraReports.UI.XRTableCell XrTableCell102
        {
            get { return _XrTableCell102; }

            [MethodImpl(MethodImplOptions.Synchronized)]
            set { _XrTableCell102 = value; }
        }

        internal virtual DevExpress.XtraReports.UI.XRTableRow XrTableRow18
        {
            get { return _XrTableRow18; }

            [MethodImpl(MethodImplOptions.Synchronized)]
            set { _XrTableRow18 = value; }
        }

        internal virtual DevExpress.XtraReports.UI.XRTableCell XrTableCell103
        {
            get { return _XrTableCell103; }

            [MethodImpl(MethodImplOptions.Synchronized)]
            set { _XrTableCell103 = value; }
        }

        internal virtual DevExpress.XtraReports.UI.XRTableCell XrTableCell104
        {
            get { return _XrTableCell104; }

            [MethodImpl(MethodImplOptions.Synchronized)]
            set { _XrTableCell104 = value; }
        }

        internal virtual DevExpress.XtraReports.UI.XRTableCell XrTableCell105
        {
            get { return _XrTableCell105; }

            [MethodImpl(MethodImplOptions.Synchronized)]
            set { _XrTableCell105 = value; }
        }

        internal virtual DevExpress.XtraReports.UI.XRTableCell XrTableCell106
        {
            get { return _XrTableCell106; }

            [MethodImpl(MethodImplOptions.Synchronized)]
            set { _XrTableCell106 = value; }
        }

        internal virtual DevExpress.XtraReports.UI.XRTableCell XrTableCell107
        {
            get { return _XrTableCell107; }

            [MethodImpl(MethodImplOptions.Synchronized)]
            set { _XrTableCell107 = value; }
        }

        internal virtual DevExpress.XtraReports.UI.XRTableCell XrTableCell108
        {
            get { return _XrTableCell108; }

            [MethodImpl(MethodImplOptions.Synchronized)]
            set { _XrTableCell108 = value; }
        }

        internal virtual DevExpress.XtraReports.UI.XRTableRow XrTableRow19
        {
            get { return _XrTableRow19; }

            [MethodImpl(MethodImplOptions.Synchronized)]
            set { _XrTableRow19 = value; }
        }

        internal virtual DevExpress.XtraReports.UI.XRTableCell XrTableCell109
        {
            get { return _XrTableCell109; }

            [MethodImpl(MethodImplOptions.Synchronized)]
            set { _XrTableCell109 = value; }
        }

        internal virtual DevExpress.XtraReports.UI.XRTableCell XrTableCell110
        {
            get { return _XrTableCell110; }

            [MethodImpl(MethodImplOptions.Synchronized)]
            set { _XrTableCell110 = value; }
        }

        internal virtual DevExpress.XtraReports.UI.XRTableCell XrTableCell111
        {
            get { return _XrTableCell111; }

            [MethodImpl(MethodImplOptions.Synchronized)]
            set { _XrTableCell111 = value; }
        }

        internal virtual DevExpress.XtraReports.UI.XRTableCell XrTableCell112
        {
            get { return _XrTableCell112; }

            [MethodImpl(MethodImplOptions.Synchronized)]
            set { _XrTableCell112 = value; }
        }

        internal virtual DevExpress.XtraReports.UI.XRTableCell XrTableCell113
        {
            get { return _XrTableCell113; }

            [MethodImpl(MethodImplOptions.Synchronized)]
            set { _XrTableCell113 = value; }
        }

        internal virtual DevExpress.XtraReports.UI.XRTableCell XrTableCell114
        {
            get { return _XrTableCell114; }

            [MethodImpl(MethodImplOptions.Synchronized)]
            set { _XrTableCell114 = value; }
        }

        internal virtual DevExpress.XtraReports.UI.XRTableRow XrTableRow20
        {
            get { return _XrTableRow20; }

            [MethodImpl(MethodImplOptions.Synchronized)]
            set { _XrTableRow20 = value; }
        }

        internal virtual DevExpress.XtraReports.UI.XRTableCell XrTableCell115
        {
            get { return _XrTableCell115; }

            [MethodImpl(MethodImplOptions.Synchronized)]
            set { _XrTableCell115 = value; }
        }

        internal virtual DevExpress.XtraReports.UI.XRTableCell XrTableCell116
        {
            get { return _XrTableCell116; }

            [MethodImpl(MethodImplOptions.Synchronized)]
            set { _XrTableCell116 = value; }
        }

        internal virtual DevExpress.XtraReports.UI.XRTableCell XrTableCell117
        {
            get { return _XrTableCell117; }

            [MethodImpl(MethodImplOptions.Synchronized)]
            set { _XrTableCell117 = value; }
        }

        internal virtual DevExpress.XtraReports.UI.XRTableCell XrTableCell118
        {
            get { return _XrTableCell118; }

            [MethodImpl(MethodImplOptions.Synchronized)]
            set { _XrTableCell118 = value; }
        }
    }
}
