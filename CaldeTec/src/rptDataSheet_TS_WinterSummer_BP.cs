/*
 * Holds a table cell and a picture box for a DevExpress report, each behind an overridable
 * property with a synchronized setter, plus a public untyped exchanger value.
 */
using Microsoft.VisualBasic;
using Microsoft.VisualBasic.CompilerServices;
using DevExpress.XtraReports.UI;
using DevExpress.XtraPrinting;
using System.Runtime.CompilerServices;


namespace CaldeTec
{
    public partial class rptDataSheet_TS_WinterSummer_BP : DevExpress.XtraReports.UI.XtraReport
    {
        private DevExpress.XtraReports.UI.XRTableCell _XrTableCell138;

        /// <summary>
        /// Virtual and internal, so derived report classes may override access to the cell while
        /// code outside the assembly cannot reach it.
        /// </summary>
        internal virtual DevExpress.XtraReports.UI.XRTableCell XrTableCell138
        {
            get
            {
                return _XrTableCell138;
            }
            // Synchronized locks on this report instance for each set, so concurrent assignments
            // to the cell are serialized; the getter takes no lock.
            [MethodImpl(MethodImplOptions.Synchronized)]
            set
            {
                _XrTableCell138 = value;
            }
        }

        private DevExpress.XtraReports.UI.XRPictureBox _XrPictureBox1;

        internal virtual DevExpress.XtraReports.UI.XRPictureBox XrPictureBox1
        {
            get
            {
                return _XrPictureBox1;
            }
            [MethodImpl(MethodImplOptions.Synchronized)]
            set
            {
                _XrPictureBox1 = value;
            }
        }

        /// <summary>
        /// Typed as object, so any value, including null, is stored unchanged and readers must cast
        /// it back.
        /// </summary>
        private object _exchanger;

        public object exchanger
        {

            get
            {
                return _exchanger;
            }
            // Unlike the cell and picture box setters, this one takes no lock.
            set
            {
                _exchanger = value;
            }
        }
    }
}
