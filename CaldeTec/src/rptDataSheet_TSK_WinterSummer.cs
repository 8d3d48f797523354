/*
 * Declares one part of a DevExpress report class. It holds an untyped exchanger slot that stores
 * whatever object a caller sets. It also exposes label, picture box, table row, table cell and
 * page footer controls as internal virtual auto-properties. None of these controls gets a value
 * here: each starts as null and becomes usable only once other code assigns it, so any code that
 * reads them must run after that assignment. The exchanger property is plain storage with no
 * checks, so readers get back exactly the reference last set.
 */
using System;
using DevExpress.XtraPrinting;
using Microsoft.VisualBasic.CompilerServices;

namespace CaldeTec
{
    [DesignerGenerated()]
    public partial class rptDataSheet_TSK_WinterSummer : DevExpress.XtraReports.UI.XtraReport
    {
        /// <summary>
        /// Backing store for exchanger. It is typed as Object, so nothing at compile time limits
        /// what can be stored. It stays null until the setter runs.
        /// </summary>
        private Object _exchanger;
        /// <summary>
        /// Readers must cast the returned value to the type they expect. A cast to the wrong type
        /// throws InvalidCastException at run time. Unboxing a null value into a value type throws
        /// NullReferenceException.
        /// </summary>
        public Object exchanger
        {
            // Returns the stored reference as is, without copying. Changes made through it are
            // seen by every holder of the same object.
            get
            {
                return _exchanger;
            }
            // Accepts any value, null included, and replaces the previous one without raising any
            // event. Controls that already show data are not updated by this setter alone.
            set
            {
                _exchanger = value;
            }
        }
        /// <summary>
        /// Each control property is virtual, so a derived class may override it. As an
        /// auto-property, each holds null until assigned, and using a member of an unassigned one
        /// throws NullReferenceException.
        /// </summary>
        internal virtual DevExpress.XtraReports.UI.XRTableCell XrTableCell119 { get; set; }
        internal virtual DevExpress.XtraReports.UI.XRTableCell XrTableCell120 { get; set; }
        internal virtual DevExpress.XtraReports.UI.XRLabel XrLblExchanger_Type { get; set; }
        internal virtual DevExpress.XtraReports.UI.XRLabel XrLabel7 { get; set; }
        /// <summary>
        /// Holds a report band, not a control placed inside a band, so it has a different role from
        /// the label and cell properties around it.
        /// </summary>
        internal virtual DevExpress.XtraReports.UI.PageFooterBand PageFooter { get; set; }
        /// <summary>
        /// The picture box properties are declared out of numeric order. Order of declaration has
        /// no effect on layout or on drawing order.
        /// </summary>
        internal virtual DevExpress.XtraReports.UI.XRPictureBox XrPictureBox3 { get; set; }
        internal virtual DevExpress.XtraReports.UI.XRLabel XrLabel15 { get; set; }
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
        internal virtual DevExpress.XtraReports.UI.XRLabel XrLabel25 { get; set; }
        internal virtual DevExpress.XtraReports.UI.XRLabel XrLblDateTimeStamp { get; set; }
        internal virtual DevExpress.XtraReports.UI.XRLabel XrLblSoftwareVersion { get; set; }
        internal virtual DevExpress.XtraReports.UI.XRLabel XrLblLicensedTo { get; set; }
        internal virtual DevExpress.XtraReports.UI.XRPictureBox XrPictureBox2 { get; set; }
        internal virtual DevExpress.XtraReports.UI.XRLabel XrLblFileVersion { get; set; }
        internal virtual DevExpress.XtraReports.UI.XRLabel XrLblProgramName { get; set; }
        /// <summary>
        /// Rows and cells are declared as separate properties. Which cells belong to which row is
        /// decided where the table is built, not by the order of these declarations.
        /// </summary>
        internal virtual DevExpress.XtraReports.UI.XRTableRow XrTableRow21 { get; set; }
        internal virtual DevExpress.XtraReports.UI.XRTableCell XrTableCell121 { get; set; }
        internal virtual DevExpress.XtraReports.UI.XRTableCell XrTableCell122 { get; set; }
        internal virtual DevExpress.XtraReports.UI.XRTableCell XrTableCell123 { get; set; }
        internal virtual DevExpress.XtraReports.UI.XRTableCell XrTableCell124 { get; set; }
        internal virtual DevExpress.XtraReports.UI.XRTableCell XrTableCell125 { get; set; }
        internal virtual DevExpress.XtraReports.UI.XRTableCell XrTableCell126 { get; set; }
        internal virtual DevExpress.XtraReports.UI.XRTableRow XrTableRow22 { get; set; }
        internal virtual DevExpress.XtraReports.UI.XRTableCell XrTableCell127 { get; set; }
        internal virtual DevExpress.XtraReports.UI.XRTableCell XrTableCell128 { get; set; }
        internal virtual DevExpress.XtraReports.UI.XRTableCell XrTableCell129 { get; set; }
        internal virtual DevExpress.XtraReports.UI.XRTableCell XrTableCell130 { get; set; }
        internal virtual DevExpress.XtraReports.UI.XRTableCell XrTableCell131 { get; set; }
        internal virtual DevExpress.XtraReports.UI.XRTableCell XrTableCell132 { get; set; }
        internal virtual DevExpress.XtraReports.UI.XRTableRow XrTableRow23 { get; set; }
        /// <summary>
        /// This cell keeps the same internal virtual pattern as the numbered cells beside it.
        /// Renaming it means changing every reference to this property name.
        /// </summary>
        internal virtual DevExpress.XtraReports.UI.XRTableCell XrTableCell_PressDiffOnDP { get; set; }
        internal virtual DevExpress.XtraReports.UI.XRTableCell XrTableCell134 { get; set; }
        internal virtual DevExpress.XtraReports.UI.XRTableCell XrTableCell135 { get; set; }
        internal virtual DevExpress.XtraReports.UI.XRTableCell XrTableCell136 { get; set; }
        internal virtual DevExpress.XtraReports.UI.XRTableCell XrTableCell137 { get; set; }
        internal virtual DevExpress.XtraReports.UI.XRTableCell XrTableCell138 { get; set; }
        /// <summary>
        /// Like the other three picture box properties, this one is null until assigned, and
        /// nothing here gives it an image.
        /// </summary>
        internal virtual DevExpress.XtraReports.UI.XRPictureBox XrPictureBox1 { get; set; }
    }
}
