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
    }
}
