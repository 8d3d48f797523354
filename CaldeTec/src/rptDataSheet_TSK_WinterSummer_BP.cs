/*
 * Part of a partial report class that exposes two DevExpress report controls, a table cell and a
 * picture box, through virtual properties backed by private fields, plus an untyped exchanger
 * value that other code can set and read.
 */
using System.Diagnostics;
using System.Runtime.CompilerServices;
using DevExpress.XtraPrinting;
using DevExpress.XtraReports.UI;
using Microsoft.VisualBasic.CompilerServices;

namespace CaldeTec
{
    public partial class rptDataSheet_TSK_WinterSummer_BP
    {
        /// <summary>
        /// Hidden from the debugger's variable view; the attribute below ties the field to the
        /// property, so code should use the property.
        /// </summary>
        [System.Diagnostics.DebuggerBrowsable(System.Diagnostics.DebuggerBrowsableState.Never)]
        [System.Runtime.CompilerServices.AccessedThroughProperty("XrTableCell138")]
        private DevExpress.XtraReports.UI.XRTableCell _XrTableCell138;
        internal virtual DevExpress.XtraReports.UI.XRTableCell XrTableCell138
        {
            get
            {
                return _XrTableCell138;
            }

            // Synchronized makes the setter lock on the report instance, so concurrent assignments
            // to either control property run one at a time.
            [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
            set
            {
                _XrTableCell138 = value;
            }
        }
        [System.Diagnostics.DebuggerBrowsable(System.Diagnostics.DebuggerBrowsableState.Never)]
        [System.Runtime.CompilerServices.AccessedThroughProperty("XrPictureBox1")]
        private DevExpress.XtraReports.UI.XRPictureBox _XrPictureBox1;
        internal virtual DevExpress.XtraReports.UI.XRPictureBox XrPictureBox1
        {
            get
            {
                return _XrPictureBox1;
            }

            [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
            set
            {
                _XrPictureBox1 = value;
            }
        }
        /// <summary>
        /// Holds any object or null, with no type check and no locking.
        /// </summary>
        private object _exchanger;
        public object exchanger
        {
            get
            {
                return _exchanger;
            }

            set
            {
                _exchanger = value;
            }
        }
    }
}
