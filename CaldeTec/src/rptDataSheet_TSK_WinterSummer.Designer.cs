using DevExpress.XtraReports.UI;
using System.Drawing;
using static CaldeTec.ReportLayout;
namespace CaldeTec
{
    public partial class rptDataSheet_TSK_WinterSummer
    {
        internal virtual DevExpress.XtraReports.UI.XRTableRow XrTableRow10
        {
            [global::System.Diagnostics.DebuggerNonUserCode()]
            get
            {
                return _XrTableRow10;
            }

            [global::System.Diagnostics.DebuggerNonUserCode(), global::System.Runtime.CompilerServices.MethodImpl(global::System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
            set
            {
                _XrTableRow10 = value;
            }
        }
        internal virtual DevExpress.XtraReports.UI.XRTableCell XrTableCell55
        {
            [global::System.Diagnostics.DebuggerNonUserCode()]
            get
            {
                return _XrTableCell55;
            }

            [global::System.Diagnostics.DebuggerNonUserCode(), global::System.Runtime.CompilerServices.MethodImpl(global::System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
            set
            {
                _XrTableCell55 = value;
            }
        }
        internal virtual DevExpress.XtraReports.UI.XRTableCell XrTableCell56
        {
            [global::System.Diagnostics.DebuggerNonUserCode()]
            get
            {
                return _XrTableCell56;
            }

            [global::System.Diagnostics.DebuggerNonUserCode(), global::System.Runtime.CompilerServices.MethodImpl(global::System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
            set
            {
                _XrTableCell56 = value;
            }
        }
        internal virtual DevExpress.XtraReports.UI.XRTableCell XrTableCell57
        {
            [global::System.Diagnostics.DebuggerNonUserCode()]
            get
            {
                return _XrTableCell57;
            }

            [global::System.Diagnostics.DebuggerNonUserCode(), global::System.Runtime.CompilerServices.MethodImpl(global::System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
            set
            {
                _XrTableCell57 = value;
            }
        }
        internal virtual DevExpress.XtraReports.UI.XRTableCell XrTableCell58
        {
            [global::System.Diagnostics.DebuggerNonUserCode()]
            get
            {
                return _XrTableCell58;
            }

            [global::System.Diagnostics.DebuggerNonUserCode(), global::System.Runtime.CompilerServices.MethodImpl(global::System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
            set
            {
                _XrTableCell58 = value;
            }
        }
        internal virtual DevExpress.XtraReports.UI.XRTableCell XrTableCell59
        {
            [global::System.Diagnostics.DebuggerNonUserCode()]
            get
            {
                return _XrTableCell59;
            }

            [global::System.Diagnostics.DebuggerNonUserCode(), global::System.Runtime.CompilerServices.MethodImpl(global::System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
            set
            {
                _XrTableCell59 = value;
            }
        }
        internal virtual DevExpress.XtraReports.UI.XRTableCell XrTableCell60
        {
            [global::System.Diagnostics.DebuggerNonUserCode()]
            get
            {
                return _XrTableCell60;
            }

            [global::System.Diagnostics.DebuggerNonUserCode(), global::System.Runtime.CompilerServices.MethodImpl(global::System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
            set
            {
                _XrTableCell60 = value;
            }
        }
        internal virtual DevExpress.XtraReports.UI.XRTableRow XrTableRow11
        {
            [global::System.Diagnostics.DebuggerNonUserCode()]
            get
            {
                return _XrTableRow11;
            }

            [global::System.Diagnostics.DebuggerNonUserCode(), global::System.Runtime.CompilerServices.MethodImpl(global::System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
            set
            {
                _XrTableRow11 = value;
            }
        }
        internal virtual DevExpress.XtraReports.UI.XRTableCell XrTableCell61
        {
            [global::System.Diagnostics.DebuggerNonUserCode()]
            get
            {
                return _XrTableCell61;
            }

            [global::System.Diagnostics.DebuggerNonUserCode(), global::System.Runtime.CompilerServices.MethodImpl(global::System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
            set
            {
                _XrTableCell61 = value;
            }
        }
        internal virtual DevExpress.XtraReports.UI.XRTableCell XrTableCell62
        {
            [global::System.Diagnostics.DebuggerNonUserCode()]
            get
            {
                return _XrTableCell62;
            }

            [global::System.Diagnostics.DebuggerNonUserCode(), global::System.Runtime.CompilerServices.MethodImpl(global::System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
            set
            {
                _XrTableCell62 = value;
            }
        }
        internal virtual DevExpress.XtraReports.UI.XRTableCell XrTableCell63
        {
            [global::System.Diagnostics.DebuggerNonUserCode()]
            get
            {
                return _XrTableCell63;
            }

            [global::System.Diagnostics.DebuggerNonUserCode(), global::System.Runtime.CompilerServices.MethodImpl(global::System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
            set
            {
                _XrTableCell63 = value;
            }
        }
        internal virtual DevExpress.XtraReports.UI.XRTableCell XrTableCell64
        {
            [global::System.Diagnostics.DebuggerNonUserCode()]
            get
            {
                return _XrTableCell64;
            }

            [global::System.Diagnostics.DebuggerNonUserCode(), global::System.Runtime.CompilerServices.MethodImpl(global::System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
            set
            {
                _XrTableCell64 = value;
            }
        }
        internal virtual DevExpress.XtraReports.UI.XRTableCell XrTableCell65
        {
            [global::System.Diagnostics.DebuggerNonUserCode()]
            get
            {
                return _XrTableCell65;
            }

            [global::System.Diagnostics.DebuggerNonUserCode(), global::System.Runtime.CompilerServices.MethodImpl(global::System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
            set
            {
                _XrTableCell65 = value;
            }
        }
        internal virtual DevExpress.XtraReports.UI.XRTableCell XrTableCell66
        {
            [global::System.Diagnostics.DebuggerNonUserCode()]
            get
            {
                return _XrTableCell66;
            }

            [global::System.Diagnostics.DebuggerNonUserCode(), global::System.Runtime.CompilerServices.MethodImpl(global::System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
            set
            {
                _XrTableCell66 = value;
            }
        }
        internal virtual DevExpress.XtraReports.UI.XRTableRow XrTableRow12
        {
            [global::System.Diagnostics.DebuggerNonUserCode()]
            get
            {
                return _XrTableRow12;
            }

            [global::System.Diagnostics.DebuggerNonUserCode(), global::System.Runtime.CompilerServices.MethodImpl(global::System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
            set
            {
                _XrTableRow12 = value;
            }
        }
        internal virtual DevExpress.XtraReports.UI.XRTableCell XrTableCell67
        {
            [global::System.Diagnostics.DebuggerNonUserCode()]
            get
            {
                return _XrTableCell67;
            }

            [global::System.Diagnostics.DebuggerNonUserCode(), global::System.Runtime.CompilerServices.MethodImpl(global::System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
            set
            {
                _XrTableCell67 = value;
            }
        }
        internal virtual DevExpress.XtraReports.UI.XRTableCell XrTableCell68
        {
            [global::System.Diagnostics.DebuggerNonUserCode()]
            get
            {
                return _XrTableCell68;
            }

            [global::System.Diagnostics.DebuggerNonUserCode(), global::System.Runtime.CompilerServices.MethodImpl(global::System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
            set
            {
                _XrTableCell68 = value;
            }
        }
        internal virtual DevExpress.XtraReports.UI.XRTableCell XrTableCell69
        {
            [global::System.Diagnostics.DebuggerNonUserCode()]
            get
            {
                return _XrTableCell69;
            }

            [global::System.Diagnostics.DebuggerNonUserCode(), global::System.Runtime.CompilerServices.MethodImpl(global::System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
            set
            {
                _XrTableCell69 = value;
            }
        }
        internal virtual DevExpress.XtraReports.UI.XRTableCell XrTableCell70
        {
            [global::System.Diagnostics.DebuggerNonUserCode()]
            get
            {
                return _XrTableCell70;
            }

            [global::System.Diagnostics.DebuggerNonUserCode(), global::System.Runtime.CompilerServices.MethodImpl(global::System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
            set
            {
                _XrTableCell70 = value;
            }
        }
        internal virtual DevExpress.XtraReports.UI.XRTableCell XrTableCell71
        {
            [global::System.Diagnostics.DebuggerNonUserCode()]
            get
            {
                return _XrTableCell71;
            }

            [global::System.Diagnostics.DebuggerNonUserCode(), global::System.Runtime.CompilerServices.MethodImpl(global::System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
            set
            {
                _XrTableCell71 = value;
            }
        }
        internal virtual DevExpress.XtraReports.UI.XRTableCell XrTableCell72
        {
            [global::System.Diagnostics.DebuggerNonUserCode()]
            get
            {
                return _XrTableCell72;
            }

            [global::System.Diagnostics.DebuggerNonUserCode(), global::System.Runtime.CompilerServices.MethodImpl(global::System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
            set
            {
                _XrTableCell72 = value;
            }
        }
        internal virtual DevExpress.XtraReports.UI.XRTableRow XrTableRow13
        {
            [global::System.Diagnostics.DebuggerNonUserCode()]
            get
            {
                return _XrTableRow13;
            }

            [global::System.Diagnostics.DebuggerNonUserCode(), global::System.Runtime.CompilerServices.MethodImpl(global::System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
            set
            {
                _XrTableRow13 = value;
            }
        }
        internal virtual DevExpress.XtraReports.UI.XRTableCell XrTableCell73
        {
            [global::System.Diagnostics.DebuggerNonUserCode()]
            get
            {
                return _XrTableCell73;
            }

            [global::System.Diagnostics.DebuggerNonUserCode(), global::System.Runtime.CompilerServices.MethodImpl(global::System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
            set
            {
                _XrTableCell73 = value;
            }
        }
        internal virtual DevExpress.XtraReports.UI.XRTableCell XrTableCell74
        {
            [global::System.Diagnostics.DebuggerNonUserCode()]
            get
            {
                return _XrTableCell74;
            }

            [global::System.Diagnostics.DebuggerNonUserCode(), global::System.Runtime.CompilerServices.MethodImpl(global::System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
            set
            {
                _XrTableCell74 = value;
            }
        }
        internal virtual DevExpress.XtraReports.UI.XRTableCell XrTableCell75
        {
            [global::System.Diagnostics.DebuggerNonUserCode()]
            get
            {
                return _XrTableCell75;
            }

            [global::System.Diagnostics.DebuggerNonUserCode(), global::System.Runtime.CompilerServices.MethodImpl(global::System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
            set
            {
                _XrTableCell75 = value;
            }
        }
        internal virtual DevExpress.XtraReports.UI.XRTableCell XrTableCell76
        {
            [global::System.Diagnostics.DebuggerNonUserCode()]
            get
            {
                return _XrTableCell76;
            }

            [global::System.Diagnostics.DebuggerNonUserCode(), global::System.Runtime.CompilerServices.MethodImpl(global::System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
            set
            {
                _XrTableCell76 = value;
            }
        }
        internal virtual DevExpress.XtraReports.UI.XRTableCell XrTableCell77
        {
            [global::System.Diagnostics.DebuggerNonUserCode()]
            get
            {
                return _XrTableCell77;
            }

            [global::System.Diagnostics.DebuggerNonUserCode(), global::System.Runtime.CompilerServices.MethodImpl(global::System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
            set
            {
                _XrTableCell77 = value;
            }
        }
        internal virtual DevExpress.XtraReports.UI.XRTableCell XrTableCell78
        {
            [global::System.Diagnostics.DebuggerNonUserCode()]
            get
            {
                return _XrTableCell78;
            }

            [global::System.Diagnostics.DebuggerNonUserCode(), global::System.Runtime.CompilerServices.MethodImpl(global::System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
            set
            {
                _XrTableCell78 = value;
            }
        }
        internal virtual DevExpress.XtraReports.UI.XRTableRow XrTableRow14
        {
            [global::System.Diagnostics.DebuggerNonUserCode()]
            get
            {
                return _XrTableRow14;
            }

            [global::System.Diagnostics.DebuggerNonUserCode(), global::System.Runtime.CompilerServices.MethodImpl(global::System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
            set
            {
                _XrTableRow14 = value;
            }
        }
        internal virtual DevExpress.XtraReports.UI.XRTableCell XrTableCell79
        {
            [global::System.Diagnostics.DebuggerNonUserCode()]
            get
            {
                return _XrTableCell79;
            }

            [global::System.Diagnostics.DebuggerNonUserCode(), global::System.Runtime.CompilerServices.MethodImpl(global::System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
            set
            {
                _XrTableCell79 = value;
            }
        }
        internal virtual DevExpress.XtraReports.UI.XRTableCell XrTableCell80
        {
            [global::System.Diagnostics.DebuggerNonUserCode()]
            get
            {
                return _XrTableCell80;
            }

            [global::System.Diagnostics.DebuggerNonUserCode(), global::System.Runtime.CompilerServices.MethodImpl(global::System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
            set
            {
                _XrTableCell80 = value;
            }
        }
        internal virtual DevExpress.XtraReports.UI.XRTableCell XrTableCell81
        {
            [global::System.Diagnostics.DebuggerNonUserCode()]
            get
            {
                return _XrTableCell81;
            }

            [global::System.Diagnostics.DebuggerNonUserCode(), global::System.Runtime.CompilerServices.MethodImpl(global::System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
            set
            {
                _XrTableCell81 = value;
            }
        }
        internal virtual DevExpress.XtraReports.UI.XRTableCell XrTableCell82
        {
            [global::System.Diagnostics.DebuggerNonUserCode()]
            get
            {
                return _XrTableCell82;
            }

            [global::System.Diagnostics.DebuggerNonUserCode(), global::System.Runtime.CompilerServices.MethodImpl(global::System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
            set
            {
                _XrTableCell82 = value;
            }
        }
        internal virtual DevExpress.XtraReports.UI.XRTableCell XrTableCell83
        {
            [global::System.Diagnostics.DebuggerNonUserCode()]
            get
            {
                return _XrTableCell83;
            }

            [global::System.Diagnostics.DebuggerNonUserCode(), global::System.Runtime.CompilerServices.MethodImpl(global::System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
            set
            {
                _XrTableCell83 = value;
            }
        }
        internal virtual DevExpress.XtraReports.UI.XRTableCell XrTableCell84
        {
            [global::System.Diagnostics.DebuggerNonUserCode()]
            get
            {
                return _XrTableCell84;
            }

            [global::System.Diagnostics.DebuggerNonUserCode(), global::System.Runtime.CompilerServices.MethodImpl(global::System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
            set
            {
                _XrTableCell84 = value;
            }
        }
        internal virtual DevExpress.XtraReports.UI.XRTableRow XrTableRow15
        {
            [global::System.Diagnostics.DebuggerNonUserCode()]
            get
            {
                return _XrTableRow15;
            }

            [global::System.Diagnostics.DebuggerNonUserCode(), global::System.Runtime.CompilerServices.MethodImpl(global::System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
            set
            {
                _XrTableRow15 = value;
            }
        }
        internal virtual DevExpress.XtraReports.UI.XRTableCell XrTableCell85
        {
            [global::System.Diagnostics.DebuggerNonUserCode()]
            get
            {
                return _XrTableCell85;
            }

            [global::System.Diagnostics.DebuggerNonUserCode(), global::System.Runtime.CompilerServices.MethodImpl(global::System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
            set
            {
                _XrTableCell85 = value;
            }
        }
        internal virtual DevExpress.XtraReports.UI.XRTableCell XrTableCell86
        {
            [global::System.Diagnostics.DebuggerNonUserCode()]
            get
            {
                return _XrTableCell86;
            }

            [global::System.Diagnostics.DebuggerNonUserCode(), global::System.Runtime.CompilerServices.MethodImpl(global::System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
            set
            {
                _XrTableCell86 = value;
            }
        }
        internal virtual DevExpress.XtraReports.UI.XRTableCell XrTableCell87
        {
            [global::System.Diagnostics.DebuggerNonUserCode()]
            get
            {
                return _XrTableCell87;
            }

            [global::System.Diagnostics.DebuggerNonUserCode(), global::System.Runtime.CompilerServices.MethodImpl(global::System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
            set
            {
                _XrTableCell87 = value;
            }
        }
        internal virtual DevExpress.XtraReports.UI.XRTableCell XrTableCell88
        {
            [global::System.Diagnostics.DebuggerNonUserCode()]
            get
            {
                return _XrTableCell88;
            }

            [global::System.Diagnostics.DebuggerNonUserCode(), global::System.Runtime.CompilerServices.MethodImpl(global::System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
            set
            {
                _XrTableCell88 = value;
            }
        }
        internal virtual DevExpress.XtraReports.UI.XRTableCell XrTableCell89
        {
            [global::System.Diagnostics.DebuggerNonUserCode()]
            get
            {
                return _XrTableCell89;
            }

            [global::System.Diagnostics.DebuggerNonUserCode(), global::System.Runtime.CompilerServices.MethodImpl(global::System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
            set
            {
                _XrTableCell89 = value;
            }
        }
        internal virtual DevExpress.XtraReports.UI.XRTableCell XrTableCell90
        {
            [global::System.Diagnostics.DebuggerNonUserCode()]
            get
            {
                return _XrTableCell90;
            }

            [global::System.Diagnostics.DebuggerNonUserCode(), global::System.Runtime.CompilerServices.MethodImpl(global::System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
            set
            {
                _XrTableCell90 = value;
            }
        }
        internal virtual DevExpress.XtraReports.UI.XRTableRow XrTableRow16
        {
            [global::System.Diagnostics.DebuggerNonUserCode()]
            get
            {
                return _XrTableRow16;
            }

            [global::System.Diagnostics.DebuggerNonUserCode(), global::System.Runtime.CompilerServices.MethodImpl(global::System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
            set
            {
                _XrTableRow16 = value;
            }
        }
        internal virtual DevExpress.XtraReports.UI.XRTableCell XrTableCell91
        {
            [global::System.Diagnostics.DebuggerNonUserCode()]
            get
            {
                return _XrTableCell91;
            }

            [global::System.Diagnostics.DebuggerNonUserCode(), global::System.Runtime.CompilerServices.MethodImpl(global::System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
            set
            {
                _XrTableCell91 = value;
            }
        }
        internal virtual DevExpress.XtraReports.UI.XRTableCell XrTableCell92
        {
            [global::System.Diagnostics.DebuggerNonUserCode()]
            get
            {
                return _XrTableCell92;
            }

            [global::System.Diagnostics.DebuggerNonUserCode(), global::System.Runtime.CompilerServices.MethodImpl(global::System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
            set
            {
                _XrTableCell92 = value;
            }
        }
        internal virtual DevExpress.XtraReports.UI.XRTableCell XrTableCell93
        {
            [global::System.Diagnostics.DebuggerNonUserCode()]
            get
            {
                return _XrTableCell93;
            }

            [global::System.Diagnostics.DebuggerNonUserCode(), global::System.Runtime.CompilerServices.MethodImpl(global::System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
            set
            {
                _XrTableCell93 = value;
            }
        }
        internal virtual DevExpress.XtraReports.UI.XRTableCell XrTableCell94
        {
            [global::System.Diagnostics.DebuggerNonUserCode()]
            get
            {
                return _XrTableCell94;
            }

            [global::System.Diagnostics.DebuggerNonUserCode(), global::System.Runtime.CompilerServices.MethodImpl(global::System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
            set
            {
                _XrTableCell94 = value;
            }
        }
        internal virtual DevExpress.XtraReports.UI.XRTableCell XrTableCell95
        {
            [global::System.Diagnostics.DebuggerNonUserCode()]
            get
            {
                return _XrTableCell95;
            }

            [global::System.Diagnostics.DebuggerNonUserCode(), global::System.Runtime.CompilerServices.MethodImpl(global::System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
            set
            {
                _XrTableCell95 = value;
            }
        }
        internal virtual DevExpress.XtraReports.UI.XRTableCell XrTableCell96
        {
            [global::System.Diagnostics.DebuggerNonUserCode()]
            get
            {
                return _XrTableCell96;
            }

            [global::System.Diagnostics.DebuggerNonUserCode(), global::System.Runtime.CompilerServices.MethodImpl(global::System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
            set
            {
                _XrTableCell96 = value;
            }
        }
        internal virtual DevExpress.XtraReports.UI.XRTableRow XrTableRow17
        {
            [global::System.Diagnostics.DebuggerNonUserCode()]
            get
            {
                return _XrTableRow17;
            }

            [global::System.Diagnostics.DebuggerNonUserCode(), global::System.Runtime.CompilerServices.MethodImpl(global::System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
            set
            {
                _XrTableRow17 = value;
            }
        }
        internal virtual DevExpress.XtraReports.UI.XRTableCell XrTableCell97
        {
            [global::System.Diagnostics.DebuggerNonUserCode()]
            get
            {
                return _XrTableCell97;
            }

            [global::System.Diagnostics.DebuggerNonUserCode(), global::System.Runtime.CompilerServices.MethodImpl(global::System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
            set
            {
                _XrTableCell97 = value;
            }
        }
        internal virtual DevExpress.XtraReports.UI.XRTableCell XrTableCell98
        {
            [global::System.Diagnostics.DebuggerNonUserCode()]
            get
            {
                return _XrTableCell98;
            }

            [global::System.Diagnostics.DebuggerNonUserCode(), global::System.Runtime.CompilerServices.MethodImpl(global::System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
            set
            {
                _XrTableCell98 = value;
            }
        }
        internal virtual DevExpress.XtraReports.UI.XRTableCell XrTableCell99
        {
            [global::System.Diagnostics.DebuggerNonUserCode()]
            get
            {
                return _XrTableCell99;
            }

            [global::System.Diagnostics.DebuggerNonUserCode(), global::System.Runtime.CompilerServices.MethodImpl(global::System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
            set
            {
                _XrTableCell99 = value;
            }
        }
        internal virtual DevExpress.XtraReports.UI.XRTableCell XrTableCell100
        {
            [global::System.Diagnostics.DebuggerNonUserCode()]
            get
            {
                return _XrTableCell100;
            }

            [global::System.Diagnostics.DebuggerNonUserCode(), global::System.Runtime.CompilerServices.MethodImpl(global::System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
            set
            {
                _XrTableCell100 = value;
            }
        }
        internal virtual DevExpress.XtraReports.UI.XRTableCell XrTableCell101
        {
            [global::System.Diagnostics.DebuggerNonUserCode()]
            get
            {
                return _XrTableCell101;
            }

            [global::System.Diagnostics.DebuggerNonUserCode(), global::System.Runtime.CompilerServices.MethodImpl(global::System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
            set
            {
                _XrTableCell101 = value;
            }
        }
        internal virtual DevExpress.XtraReports.UI.XRTableCell XrTableCell102
        {
            [global::System.Diagnostics.DebuggerNonUserCode()]
            get
            {
                return _XrTableCell102;
            }

            [global::System.Diagnostics.DebuggerNonUserCode(), global::System.Runtime.CompilerServices.MethodImpl(global::System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
            set
            {
                _XrTableCell102 = value;
            }
        }
        internal virtual DevExpress.XtraReports.UI.XRTableRow XrTableRow18
        {
            [global::System.Diagnostics.DebuggerNonUserCode()]
            get
            {
                return _XrTableRow18;
            }

            [global::System.Diagnostics.DebuggerNonUserCode(), global::System.Runtime.CompilerServices.MethodImpl(global::System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
            set
            {
                _XrTableRow18 = value;
            }
        }
        internal virtual DevExpress.XtraReports.UI.XRTableCell XrTableCell103
        {
            [global::System.Diagnostics.DebuggerNonUserCode()]
            get
            {
                return _XrTableCell103;
            }

            [global::System.Diagnostics.DebuggerNonUserCode(), global::System.Runtime.CompilerServices.MethodImpl(global::System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
            set
            {
                _XrTableCell103 = value;
            }
        }
        internal virtual DevExpress.XtraReports.UI.XRTableCell XrTableCell104
        {
            [global::System.Diagnostics.DebuggerNonUserCode()]
            get
            {
                return _XrTableCell104;
            }

            [global::System.Diagnostics.DebuggerNonUserCode(), global::System.Runtime.CompilerServices.MethodImpl(global::System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
            set
            {
                _XrTableCell104 = value;
            }
        }
        internal virtual DevExpress.XtraReports.UI.XRTableCell XrTableCell105
        {
            [global::System.Diagnostics.DebuggerNonUserCode()]
            get
            {
                return _XrTableCell105;
            }

            [global::System.Diagnostics.DebuggerNonUserCode(), global::System.Runtime.CompilerServices.MethodImpl(global::System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
            set
            {
                _XrTableCell105 = value;
            }
        }
        internal virtual DevExpress.XtraReports.UI.XRTableCell XrTableCell106
        {
            [global::System.Diagnostics.DebuggerNonUserCode()]
            get
            {
                return _XrTableCell106;
            }

            [global::System.Diagnostics.DebuggerNonUserCode(), global::System.Runtime.CompilerServices.MethodImpl(global::System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
            set
            {
                _XrTableCell106 = value;
            }
        }
        internal virtual DevExpress.XtraReports.UI.XRTableCell XrTableCell107
        {
            [global::System.Diagnostics.DebuggerNonUserCode()]
            get
            {
                return _XrTableCell107;
            }

            [global::System.Diagnostics.DebuggerNonUserCode(), global::System.Runtime.CompilerServices.MethodImpl(global::System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
            set
            {
                _XrTableCell107 = value;
            }
        }
        internal virtual DevExpress.XtraReports.UI.XRTableCell XrTableCell108
        {
            [global::System.Diagnostics.DebuggerNonUserCode()]
            get
            {
                return _XrTableCell108;
            }

            [global::System.Diagnostics.DebuggerNonUserCode(), global::System.Runtime.CompilerServices.MethodImpl(global::System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
            set
            {
                _XrTableCell108 = value;
            }
        }
        internal virtual DevExpress.XtraReports.UI.XRTableRow XrTableRow19
        {
            [global::System.Diagnostics.DebuggerNonUserCode()]
            get
            {
                return _XrTableRow19;
            }

            [global::System.Diagnostics.DebuggerNonUserCode(), global::System.Runtime.CompilerServices.MethodImpl(global::System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
            set
            {
                _XrTableRow19 = value;
            }
        }
        internal virtual DevExpress.XtraReports.UI.XRTableCell XrTableCell109
        {
            [global::System.Diagnostics.DebuggerNonUserCode()]
            get
            {
                return _XrTableCell109;
            }

            [global::System.Diagnostics.DebuggerNonUserCode(), global::System.Runtime.CompilerServices.MethodImpl(global::System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
            set
            {
                _XrTableCell109 = value;
            }
        }
        internal virtual DevExpress.XtraReports.UI.XRTableCell XrTableCell110
        {
            [global::System.Diagnostics.DebuggerNonUserCode()]
            get
            {
                return _XrTableCell110;
            }

            [global::System.Diagnostics.DebuggerNonUserCode(), global::System.Runtime.CompilerServices.MethodImpl(global::System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
            set
            {
                _XrTableCell110 = value;
            }
        }
        internal virtual DevExpress.XtraReports.UI.XRTableCell XrTableCell111
        {
            [global::System.Diagnostics.DebuggerNonUserCode()]
            get
            {
                return _XrTableCell111;
            }

            [global::System.Diagnostics.DebuggerNonUserCode(), global::System.Runtime.CompilerServices.MethodImpl(global::System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
            set
            {
                _XrTableCell111 = value;
            }
        }
        internal virtual DevExpress.XtraReports.UI.XRTableCell XrTableCell112
        {
            [global::System.Diagnostics.DebuggerNonUserCode()]
            get
            {
                return _XrTableCell112;
            }

            [global::System.Diagnostics.DebuggerNonUserCode(), global::System.Runtime.CompilerServices.MethodImpl(global::System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
            set
            {
                _XrTableCell112 = value;
            }
        }
        internal virtual DevExpress.XtraReports.UI.XRTableCell XrTableCell113
        {
            [global::System.Diagnostics.DebuggerNonUserCode()]
            get
            {
                return _XrTableCell113;
            }

            [global::System.Diagnostics.DebuggerNonUserCode(), global::System.Runtime.CompilerServices.MethodImpl(global::System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
            set
            {
                _XrTableCell113 = value;
            }
        }
        internal virtual DevExpress.XtraReports.UI.XRTableCell XrTableCell114
        {
            [global::System.Diagnostics.DebuggerNonUserCode()]
            get
            {
                return _XrTableCell114;
            }

            [global::System.Diagnostics.DebuggerNonUserCode(), global::System.Runtime.CompilerServices.MethodImpl(global::System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
            set
            {
                _XrTableCell114 = value;
            }
        }
        internal virtual DevExpress.XtraReports.UI.XRTableRow XrTableRow20
        {
            [global::System.Diagnostics.DebuggerNonUserCode()]
            get
            {
                return _XrTableRow20;
            }

            [global::System.Diagnostics.DebuggerNonUserCode(), global::System.Runtime.CompilerServices.MethodImpl(global::System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
            set
            {
                _XrTableRow20 = value;
            }
        }
        internal virtual DevExpress.XtraReports.UI.XRTableCell XrTableCell115
        {
            [global::System.Diagnostics.DebuggerNonUserCode()]
            get
            {
                return _XrTableCell115;
            }

            [global::System.Diagnostics.DebuggerNonUserCode(), global::System.Runtime.CompilerServices.MethodImpl(global::System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
            set
            {
                _XrTableCell115 = value;
            }
        }
        internal virtual DevExpress.XtraReports.UI.XRTableCell XrTableCell116
        {
            [global::System.Diagnostics.DebuggerNonUserCode()]
            get
            {
                return _XrTableCell116;
            }

            [global::System.Diagnostics.DebuggerNonUserCode(), global::System.Runtime.CompilerServices.MethodImpl(global::System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
            set
            {
                _XrTableCell116 = value;
            }
        }
        internal virtual DevExpress.XtraReports.UI.XRTableCell XrTableCell117
        {
            [global::System.Diagnostics.DebuggerNonUserCode()]
            get
            {
                return _XrTableCell117;
            }

            [global::System.Diagnostics.DebuggerNonUserCode(), global::System.Runtime.CompilerServices.MethodImpl(global::System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
            set
            {
                _XrTableCell117 = value;
            }
        }
        internal virtual DevExpress.XtraReports.UI.XRTableCell XrTableCell118
        {
            [global::System.Diagnostics.DebuggerNonUserCode()]
            get
            {
                return _XrTableCell118;
            }

            [global::System.Diagnostics.DebuggerNonUserCode(), global::System.Runtime.CompilerServices.MethodImpl(global::System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
            set
            {
                _XrTableCell118 = value;
            }
        }
        private DevExpress.XtraReports.UI.XRTableRow _XrTableRow10;
        private DevExpress.XtraReports.UI.XRTableCell _XrTableCell55;
        private DevExpress.XtraReports.UI.XRTableCell _XrTableCell56;
        private DevExpress.XtraReports.UI.XRTableCell _XrTableCell57;
        private DevExpress.XtraReports.UI.XRTableCell _XrTableCell58;
        private DevExpress.XtraReports.UI.XRTableCell _XrTableCell59;
        private DevExpress.XtraReports.UI.XRTableCell _XrTableCell60;
        private DevExpress.XtraReports.UI.XRTableRow _XrTableRow11;
        private DevExpress.XtraReports.UI.XRTableCell _XrTableCell61;
        private DevExpress.XtraReports.UI.XRTableCell _XrTableCell62;
        private DevExpress.XtraReports.UI.XRTableCell _XrTableCell63;
        private DevExpress.XtraReports.UI.XRTableCell _XrTableCell64;
        private DevExpress.XtraReports.UI.XRTableCell _XrTableCell65;
        private DevExpress.XtraReports.UI.XRTableCell _XrTableCell66;
        private DevExpress.XtraReports.UI.XRTableRow _XrTableRow12;
        private DevExpress.XtraReports.UI.XRTableCell _XrTableCell67;
        private DevExpress.XtraReports.UI.XRTableCell _XrTableCell68;
        private DevExpress.XtraReports.UI.XRTableCell _XrTableCell69;
        private DevExpress.XtraReports.UI.XRTableCell _XrTableCell70;
        private DevExpress.XtraReports.UI.XRTableCell _XrTableCell71;
        private DevExpress.XtraReports.UI.XRTableCell _XrTableCell72;
        private DevExpress.XtraReports.UI.XRTableRow _XrTableRow13;
        private DevExpress.XtraReports.UI.XRTableCell _XrTableCell73;
        private DevExpress.XtraReports.UI.XRTableCell _XrTableCell74;
        private DevExpress.XtraReports.UI.XRTableCell _XrTableCell75;
        private DevExpress.XtraReports.UI.XRTableCell _XrTableCell76;
        private DevExpress.XtraReports.UI.XRTableCell _XrTableCell77;
        private DevExpress.XtraReports.UI.XRTableCell _XrTableCell78;
        private DevExpress.XtraReports.UI.XRTableRow _XrTableRow14;
        private DevExpress.XtraReports.UI.XRTableCell _XrTableCell79;
        private DevExpress.XtraReports.UI.XRTableCell _XrTableCell80;
        private DevExpress.XtraReports.UI.XRTableCell _XrTableCell81;
        private DevExpress.XtraReports.UI.XRTableCell _XrTableCell82;
        private DevExpress.XtraReports.UI.XRTableCell _XrTableCell83;
        private DevExpress.XtraReports.UI.XRTableCell _XrTableCell84;
        private DevExpress.XtraReports.UI.XRTableRow _XrTableRow15;
        private DevExpress.XtraReports.UI.XRTableCell _XrTableCell85;
        private DevExpress.XtraReports.UI.XRTableCell _XrTableCell86;
        private DevExpress.XtraReports.UI.XRTableCell _XrTableCell87;
        private DevExpress.XtraReports.UI.XRTableCell _XrTableCell88;
        private DevExpress.XtraReports.UI.XRTableCell _XrTableCell89;
        private DevExpress.XtraReports.UI.XRTableCell _XrTableCell90;
        private DevExpress.XtraReports.UI.XRTableRow _XrTableRow16;
        private DevExpress.XtraReports.UI.XRTableCell _XrTableCell91;
        private DevExpress.XtraReports.UI.XRTableCell _XrTableCell92;
        private DevExpress.XtraReports.UI.XRTableCell _XrTableCell93;
        private DevExpress.XtraReports.UI.XRTableCell _XrTableCell94;
        private DevExpress.XtraReports.UI.XRTableCell _XrTableCell95;
        private DevExpress.XtraReports.UI.XRTableCell _XrTableCell96;
        private DevExpress.XtraReports.UI.XRTableRow _XrTableRow17;
        private DevExpress.XtraReports.UI.XRTableCell _XrTableCell97;
        private DevExpress.XtraReports.UI.XRTableCell _XrTableCell98;
        private DevExpress.XtraReports.UI.XRTableCell _XrTableCell99;
        private DevExpress.XtraReports.UI.XRTableCell _XrTableCell100;
        private DevExpress.XtraReports.UI.XRTableCell _XrTableCell101;
        private DevExpress.XtraReports.UI.XRTableCell _XrTableCell102;
        private DevExpress.XtraReports.UI.XRTableRow _XrTableRow18;
        private DevExpress.XtraReports.UI.XRTableCell _XrTableCell103;
        private DevExpress.XtraReports.UI.XRTableCell _XrTableCell104;
        private DevExpress.XtraReports.UI.XRTableCell _XrTableCell105;
        private DevExpress.XtraReports.UI.XRTableCell _XrTableCell106;
        private DevExpress.XtraReports.UI.XRTableCell _XrTableCell107;
        private DevExpress.XtraReports.UI.XRTableCell _XrTableCell108;
        private DevExpress.XtraReports.UI.XRTableRow _XrTableRow19;
        private DevExpress.XtraReports.UI.XRTableCell _XrTableCell109;
        private DevExpress.XtraReports.UI.XRTableCell _XrTableCell110;
        private DevExpress.XtraReports.UI.XRTableCell _XrTableCell111;
        private DevExpress.XtraReports.UI.XRTableCell _XrTableCell112;
        private DevExpress.XtraReports.UI.XRTableCell _XrTableCell113;
        private DevExpress.XtraReports.UI.XRTableCell _XrTableCell114;
        private DevExpress.XtraReports.UI.XRTableRow _XrTableRow20;
        private DevExpress.XtraReports.UI.XRTableCell _XrTableCell115;
        private DevExpress.XtraReports.UI.XRTableCell _XrTableCell116;
        private DevExpress.XtraReports.UI.XRTableCell _XrTableCell117;
        private DevExpress.XtraReports.UI.XRTableCell _XrTableCell118;

        public rptDataSheet_TSK_WinterSummer()
        {
            InitializeComponent();
        }

        internal virtual XRLabel XrLabel1 { get; set; }
        internal virtual TopMarginBand TopMargin { get; set; }
        internal virtual ReportHeaderBand ReportHeader { get; set; }
        internal virtual DetailBand Detail { get; set; }
        internal virtual BottomMarginBand BottomMargin { get; set; }
        internal virtual XRTable XrTable1 { get; set; }
        internal virtual XRTable XrTable2 { get; set; }
        internal virtual XRTableRow XrTableRow1 { get; set; }
        internal virtual XRTableCell XrTableCell1 { get; set; }
        internal virtual XRTableCell XrTableCell2 { get; set; }
        internal virtual XRTableCell XrTableCell3 { get; set; }
        internal virtual XRTableCell XrTableCell4 { get; set; }
        internal virtual XRTableCell XrTableCell5 { get; set; }
        internal virtual XRTableCell XrTableCell6 { get; set; }
        internal virtual XRTableRow XrTableRow2 { get; set; }
        internal virtual XRTableCell XrTableCell7 { get; set; }
        internal virtual XRTableCell XrTableCell8 { get; set; }
        internal virtual XRTableCell XrTableCell9 { get; set; }
        internal virtual XRTableCell XrTableCell10 { get; set; }
        internal virtual XRTableCell XrTableCell11 { get; set; }
        internal virtual XRTableCell XrTableCell12 { get; set; }
        internal virtual XRTableRow XrTableRow3 { get; set; }
        internal virtual XRTableCell XrTableCell13 { get; set; }
        internal virtual XRTableCell XrTableCell14 { get; set; }
        internal virtual XRTableCell XrTableCell15 { get; set; }
        internal virtual XRTableCell XrTableCell16 { get; set; }
        internal virtual XRTableCell XrTableCell17 { get; set; }
        internal virtual XRTableCell XrTableCell18 { get; set; }
        internal virtual XRTableRow XrTableRow4 { get; set; }
        internal virtual XRTableCell XrTableCell19 { get; set; }
        internal virtual XRTableCell XrTableCell20 { get; set; }
        internal virtual XRTableCell XrTableCell21 { get; set; }
        internal virtual XRTableCell XrTableCell22 { get; set; }
        internal virtual XRTableCell XrTableCell23 { get; set; }
        internal virtual XRTableCell XrTableCell24 { get; set; }
        internal virtual XRTableRow XrTableRow5 { get; set; }
        internal virtual XRTableCell XrTableCell25 { get; set; }
        internal virtual XRTableCell XrTableCell26 { get; set; }
        internal virtual XRTableCell XrTableCell27 { get; set; }
        internal virtual XRTableCell XrTableCell28 { get; set; }
        internal virtual XRTableCell XrTableCell29 { get; set; }
        internal virtual XRTableCell XrTableCell30 { get; set; }
        internal virtual XRTableRow XrTableRow6 { get; set; }
        internal virtual XRTableCell XrTableCell31 { get; set; }
        internal virtual XRTableCell XrTableCell32 { get; set; }
        internal virtual XRTableCell XrTableCell33 { get; set; }
        internal virtual XRTableCell XrTableCell34 { get; set; }
        internal virtual XRTableCell XrTableCell35 { get; set; }
        internal virtual XRTableCell XrTableCell36 { get; set; }
        internal virtual XRTableRow XrTableRow7 { get; set; }
        internal virtual XRTableCell XrTableCell37 { get; set; }
        internal virtual XRTableCell XrTableCell38 { get; set; }
        internal virtual XRTableCell XrTableCell39 { get; set; }
        internal virtual XRTableCell XrTableCell40 { get; set; }
        internal virtual XRTableCell XrTableCell41 { get; set; }
        internal virtual XRTableCell XrTableCell42 { get; set; }
        internal virtual XRTableRow XrTableRow8 { get; set; }
        internal virtual XRTableCell XrTableCell43 { get; set; }
        internal virtual XRTableCell XrTableCell44 { get; set; }
        internal virtual XRTableCell XrTableCell45 { get; set; }
        internal virtual XRTableCell XrTableCell46 { get; set; }
        internal virtual XRTableCell XrTableCell47 { get; set; }
        internal virtual XRTableCell XrTableCell48 { get; set; }
        internal virtual XRTableRow XrTableRow9 { get; set; }
        internal virtual XRTableCell XrTableCell49 { get; set; }
        internal virtual XRTableCell XrTableCell50 { get; set; }
        internal virtual XRTableCell XrTableCell51 { get; set; }
        internal virtual XRTableCell XrTableCell52 { get; set; }
        internal virtual XRTableCell XrTableCell53 { get; set; }
        internal virtual XRTableCell XrTableCell54 { get; set; }

        private void InitializeComponent()
        {
            TopMargin = new TopMarginBand { HeightF = 50 };
            ReportHeader = new ReportHeaderBand { HeightF = 70 };
            ReportHeader.Controls.AddRange(new XRControl[] { XrPictureBox1 = new XRPictureBox { BoundsF = new RectangleF(0, 0, 120, 60) }, XrLabel1 = L("Data sheet TSK - winter and summer", 130, 20, 520) });
            Detail = new DetailBand { HeightF = 740 };
            Detail.Controls.AddRange(new XRControl[] {
                XrLabel7 = L("Type", 0, 0, 200), XrLblExchanger_Type = L("", 200, 0, 200),
                XrLabel8 = L("Quantity", 0, 20, 200), XrLblExchanger_Quantity = L("", 200, 20, 200),
                XrLabel9 = L("Quantity and sizes", 0, 40, 200), XrLblExchanger_QuantityAndSizes = L("", 200, 40, 200),
                XrLabel10 = L("Exchanger width [mm]", 0, 60, 200), XrLblExchanger_Width = L("", 200, 60, 200),
                XrLabel11 = L("Length [mm]", 0, 80, 200), XrLblExchanger_Length = L("", 200, 80, 200),
                XrLabel12 = L("Height [mm]", 0, 100, 200), XrLblExchanger_Height = L("", 200, 100, 200),
                XrLabel13 = L("Opening height [mm]", 0, 120, 200), XrLblExchanger_OpeningHeight = L("", 200, 120, 200),
                XrLabel14 = L("Barometric pressure [hPa]", 0, 140, 200), XrLblBarometricPressure = L("", 200, 140, 200),
                XrLabel15 = L("EN 308 capacity [kW]", 0, 160, 200), XrLblNorm308_Capacity = L("", 200, 160, 200),
                XrLabel16 = L("EN 308 efficiency [%]", 0, 180, 200), XrLblNorm308_Efficiency = L("", 200, 180, 200),
                XrLabel17 = L("Total weight [kg]", 0, 200, 200), XrLblTotalWeight = L("", 200, 200, 200),
                XrLabel18 = L("Total price [€]", 0, 220, 200), XrLblTotalPrice = L("", 200, 220, 200),
                XrPictureBox2 = new XRPictureBox { BoundsF = new RectangleF(420, 0, 230, 80) },
                XrPictureBox3 = new XRPictureBox { BoundsF = new RectangleF(420, 85, 230, 80) },
                XrPictureBox4 = new XRPictureBox { BoundsF = new RectangleF(420, 170, 230, 80) },
                XrTable1 = new XRTable { BoundsF = new RectangleF(0, 260, 650, 160) },
                XrTable2 = new XRTable { BoundsF = new RectangleF(0, 430, 650, 300) } });
            XrTable1.Rows.AddRange(new[] {
                XrTableRow1 = R(XrTableCell1 = C("", 2.5f), XrTableCell2 = C(), XrTableCell3 = C("Winter"), XrTableCell4 = C(), XrTableCell5 = C("Summer"), XrTableCell6 = C()),
                XrTableRow2 = R(XrTableCell7 = C("Inlet", 2.5f), XrTableCell8 = C(), XrTableCell9 = C("Supply air"), XrTableCell10 = C("Exhaust air"), XrTableCell11 = C("Supply air"), XrTableCell12 = C("Exhaust air")),
                XrTableRow3 = R(XrTableCell13 = C("Air flow", 2.5f), XrTableCell14 = C("m³/h"), XrTableCell15 = C(), XrTableCell16 = C(), XrTableCell17 = C(), XrTableCell18 = C()),
                XrTableRow4 = R(XrTableCell19 = C("Actual air flow", 2.5f), XrTableCell20 = C("m³/h"), XrTableCell21 = C(), XrTableCell22 = C(), XrTableCell23 = C(), XrTableCell24 = C()),
                XrTableRow5 = R(XrTableCell25 = C("Temperature", 2.5f), XrTableCell26 = C("°C"), XrTableCell27 = C(), XrTableCell28 = C(), XrTableCell29 = C(), XrTableCell30 = C()),
                XrTableRow6 = R(XrTableCell31 = C("Water content", 2.5f), XrTableCell32 = C("g/kg"), XrTableCell33 = C(), XrTableCell34 = C(), XrTableCell35 = C(), XrTableCell36 = C()),
                XrTableRow7 = R(XrTableCell37 = C("Relative humidity", 2.5f), XrTableCell38 = C("%"), XrTableCell39 = C(), XrTableCell40 = C(), XrTableCell41 = C(), XrTableCell42 = C()),
                XrTableRow8 = R(XrTableCell43 = C("Enthalpy", 2.5f), XrTableCell44 = C("kJ/kg"), XrTableCell45 = C(), XrTableCell46 = C(), XrTableCell47 = C(), XrTableCell48 = C()) });
            XrTable2.Rows.AddRange(new[] {
                XrTableRow9 = R(XrTableCell49 = C("Outlet", 2.5f), XrTableCell50 = C(), XrTableCell51 = C("Supply air"), XrTableCell52 = C("Exhaust air"), XrTableCell53 = C("Supply air"), XrTableCell54 = C("Exhaust air")),
                XrTableRow10 = R(XrTableCell55 = C("Actual air flow", 2.5f), XrTableCell56 = C("m³/h"), XrTableCell57 = C(), XrTableCell58 = C(), XrTableCell59 = C(), XrTableCell60 = C()),
                XrTableRow11 = R(XrTableCell61 = C("Actual air mass flow", 2.5f), XrTableCell62 = C("kg/h"), XrTableCell63 = C(), XrTableCell64 = C(), XrTableCell65 = C(), XrTableCell66 = C()),
                XrTableRow12 = R(XrTableCell67 = C("Temperature", 2.5f), XrTableCell68 = C("°C"), XrTableCell69 = C(), XrTableCell70 = C(), XrTableCell71 = C(), XrTableCell72 = C()),
                XrTableRow13 = R(XrTableCell73 = C("Water content", 2.5f), XrTableCell74 = C("g/kg"), XrTableCell75 = C(), XrTableCell76 = C(), XrTableCell77 = C(), XrTableCell78 = C()),
                XrTableRow14 = R(XrTableCell79 = C("Relative humidity", 2.5f), XrTableCell80 = C("%"), XrTableCell81 = C(), XrTableCell82 = C(), XrTableCell83 = C(), XrTableCell84 = C()),
                XrTableRow15 = R(XrTableCell85 = C("Enthalpy", 2.5f), XrTableCell86 = C("kJ/kg"), XrTableCell87 = C(), XrTableCell88 = C(), XrTableCell89 = C(), XrTableCell90 = C()),
                XrTableRow16 = R(XrTableCell91 = C("Air velocity", 2.5f), XrTableCell92 = C("m/s"), XrTableCell93 = C(), XrTableCell94 = C(), XrTableCell95 = C(), XrTableCell96 = C()),
                XrTableRow17 = R(XrTableCell97 = C("Efficiency dry", 2.5f), XrTableCell98 = C("%"), XrTableCell99 = C(), XrTableCell100 = C(), XrTableCell101 = C(), XrTableCell102 = C()),
                XrTableRow18 = R(XrTableCell103 = C("Efficiency wet", 2.5f), XrTableCell104 = C("%"), XrTableCell105 = C(), XrTableCell106 = C(), XrTableCell107 = C(), XrTableCell108 = C()),
                XrTableRow19 = R(XrTableCell109 = C("Heat recovery dry", 2.5f), XrTableCell110 = C("kW"), XrTableCell111 = C(), XrTableCell112 = C(), XrTableCell113 = C(), XrTableCell114 = C()),
                XrTableRow20 = R(XrTableCell115 = C("Heat recovery wet", 2.5f), XrTableCell116 = C("kW"), XrTableCell117 = C(), XrTableCell118 = C(), XrTableCell119 = C(), XrTableCell120 = C()),
                XrTableRow21 = R(XrTableCell121 = C("Condensate", 2.5f), XrTableCell122 = C("kg/h"), XrTableCell123 = C(), XrTableCell124 = C(), XrTableCell125 = C(), XrTableCell126 = C()),
                XrTableRow22 = R(XrTableCell127 = C("Pressure drop", 2.5f), XrTableCell128 = C("Pa"), XrTableCell129 = C(), XrTableCell130 = C(), XrTableCell131 = C(), XrTableCell132 = C()),
                XrTableRow23 = R(XrTableCell_PressDiffOnDP = C("Pressure drop standard condition", 2.5f), XrTableCell134 = C("Pa"), XrTableCell135 = C(), XrTableCell136 = C(), XrTableCell137 = C(), XrTableCell138 = C()) });
            PageFooter = new PageFooterBand { HeightF = 30 };
            PageFooter.Controls.AddRange(new XRControl[] { XrLblDateTimeStamp = L("", 0, 5, 200), XrLblProgramName = L("", 200, 5, 250), XrLblSoftwareVersion = L("", 450, 5, 200) });
            BottomMargin = new BottomMarginBand { HeightF = 50 };
            Bands.AddRange(new Band[] { TopMargin, ReportHeader, Detail, PageFooter, BottomMargin });
            BeforePrint += rptDataSheet_TSK_WinterSummer_BeforePrint;
        }

        private void rptDataSheet_TSK_WinterSummer_BeforePrint(object sender, System.Drawing.Printing.PrintEventArgs e)
        {
            Data_Exchanger ex = (Data_Exchanger)exchanger;
            XrLblExchanger_Type.Text = ex.Exchanger_Type;
            XrLblExchanger_Quantity.Text = ex.Exchanger_Quantity.ToString();
            XrLblExchanger_QuantityAndSizes.Text = ex.Exchanger_QuantityAndSizes;
            XrLblExchanger_Width.Text = ex.Exchanger_Width.ToString();
            XrLblExchanger_Length.Text = ex.Exchanger_Length.ToString();
            XrLblExchanger_Height.Text = ex.Exchanger_Height.ToString();
            XrLblExchanger_OpeningHeight.Text = ex.Exchanger_OpeningHeight.ToString();
            XrLblBarometricPressure.Text = ex.BarometricPressure.ToString();
            XrLblNorm308_Capacity.Text = ex.Norm308_Capacity.ToString();
            XrLblNorm308_Efficiency.Text = ex.Norm308_Efficiency.ToString();
            XrLblTotalWeight.Text = ex.TotalWeight.ToString();
            XrLblTotalPrice.Text = ex.TotalPrice.ToString();
            XrTableCell15.Text = ex.oWT_Airflow.ToString(); XrTableCell16.Text = ex.oWA_Airflow.ToString(); XrTableCell17.Text = ex.oZT_Airflow.ToString(); XrTableCell18.Text = ex.oZA_Airflow.ToString();
            XrTableCell21.Text = ex.oWT_Actualairflow.ToString(); XrTableCell22.Text = ex.oWA_Actualairflow.ToString(); XrTableCell23.Text = ex.oZT_Actualairflow.ToString(); XrTableCell24.Text = ex.oZA_Actualairflow.ToString();
            XrTableCell27.Text = ex.oWT_Temp.ToString(); XrTableCell28.Text = ex.oWA_Temp.ToString(); XrTableCell29.Text = ex.oZT_Temp.ToString(); XrTableCell30.Text = ex.oZA_Temp.ToString();
            XrTableCell33.Text = ex.oWT_Watercontent.ToString(); XrTableCell34.Text = ex.oWA_Watercontent.ToString(); XrTableCell35.Text = ex.oZT_Watercontent.ToString(); XrTableCell36.Text = ex.oZA_Watercontent.ToString();
            XrTableCell39.Text = ex.oWT_RH.ToString(); XrTableCell40.Text = ex.oWA_RH.ToString(); XrTableCell41.Text = ex.oZT_RH.ToString(); XrTableCell42.Text = ex.oZA_RH.ToString();
            XrTableCell45.Text = ex.oWT_Enthalpy.ToString(); XrTableCell46.Text = ex.oWA_Enthalpy.ToString(); XrTableCell47.Text = ex.oZT_Enthalpy.ToString(); XrTableCell48.Text = ex.oZA_Enthalpy.ToString();
            XrTableCell57.Text = ex.o2WT_Actualairflow.ToString(); XrTableCell58.Text = ex.o2WA_Actualairflow.ToString(); XrTableCell59.Text = ex.o2ZT_Actualairflow.ToString(); XrTableCell60.Text = ex.o2ZA_Actualairflow.ToString();
            XrTableCell63.Text = ex.o2WT_ActualairMassflow.ToString(); XrTableCell64.Text = ex.o2WA_ActualairMassflow.ToString(); XrTableCell65.Text = ex.o2ZT_ActualairMassflow.ToString(); XrTableCell66.Text = ex.o2ZA_ActualairMassflow.ToString();
            XrTableCell69.Text = ex.o2WT_Temp.ToString(); XrTableCell70.Text = ex.o2WA_Temp.ToString(); XrTableCell71.Text = ex.o2ZT_Temp.ToString(); XrTableCell72.Text = ex.o2ZA_Temp.ToString();
            XrTableCell75.Text = ex.o2WT_Watercontent.ToString(); XrTableCell76.Text = ex.o2WA_Watercontent.ToString(); XrTableCell77.Text = ex.o2ZT_Watercontent.ToString(); XrTableCell78.Text = ex.o2ZA_Watercontent.ToString();
            XrTableCell81.Text = ex.o2WT_RH.ToString(); XrTableCell82.Text = ex.o2WA_RH.ToString(); XrTableCell83.Text = ex.o2ZT_RH.ToString(); XrTableCell84.Text = ex.o2ZA_RH.ToString();
            XrTableCell87.Text = ex.o2WT_Enthalpy.ToString(); XrTableCell88.Text = ex.o2WA_Enthalpy.ToString(); XrTableCell89.Text = ex.o2ZT_Enthalpy.ToString(); XrTableCell90.Text = ex.o2ZA_Enthalpy.ToString();
            XrTableCell93.Text = ex.o2WT_Airvelocity.ToString(); XrTableCell94.Text = ex.o2WA_Airvelocity.ToString(); XrTableCell95.Text = ex.o2ZT_Airvelocity.ToString(); XrTableCell96.Text = ex.o2ZA_Airvelocity.ToString();
            XrTableCell99.Text = ex.o2WT_Efficiencydry.ToString(); XrTableCell101.Text = ex.o2ZT_Efficiencydry.ToString();
            XrTableCell105.Text = ex.o2WT_Efficiencywet.ToString(); XrTableCell107.Text = ex.o2ZT_Efficiencywet.ToString();
            XrTableCell111.Text = ex.o2WT_Heatrecodry.ToString(); XrTableCell112.Text = ex.o2WA_Heatrecodry.ToString(); XrTableCell113.Text = ex.o2ZT_Heatrecodry.ToString(); XrTableCell114.Text = ex.o2ZA_Heatrecodry.ToString();
            XrTableCell117.Text = ex.o2WT_Heatrecowet.ToString(); XrTableCell118.Text = ex.o2WA_Heatrecowet.ToString(); XrTableCell119.Text = ex.o2ZT_Heatrecowet.ToString(); XrTableCell120.Text = ex.o2ZA_Heatrecowet.ToString();
            XrTableCell124.Text = ex.o2WA_Condens.ToString(); XrTableCell125.Text = ex.o2ZT_Condens.ToString();
            XrTableCell129.Text = ex.o2WT_Pressdrop.ToString(); XrTableCell130.Text = ex.o2WA_Pressdrop.ToString(); XrTableCell131.Text = ex.o2ZT_Pressdrop.ToString(); XrTableCell132.Text = ex.o2ZA_Pressdrop.ToString();
            XrTableCell135.Text = ex.o2WT_PressdropStandardCondition.ToString(); XrTableCell136.Text = ex.o2WA_PressdropStandardCondition.ToString(); XrTableCell137.Text = ex.o2ZT_PressdropStandardCondition.ToString(); XrTableCell138.Text = ex.o2ZA_PressdropStandardCondition.ToString();
            XrLblDateTimeStamp.Text = System.DateTime.Now.ToString(); XrLblProgramName.Text = System.Windows.Forms.Application.ProductName; XrLblSoftwareVersion.Text = System.Windows.Forms.Application.ProductVersion;
        }
    }
}
