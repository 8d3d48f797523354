namespace CaldeTec
{
    public partial class rptDataSheet_TS_winter : DevExpress.XtraReports.UI.XtraReport
    {
        /// <summary>
        /// Every control property below follows the same pattern. The getter has no lock, and the
        /// setter is marked Synchronized, so it locks on this report instance while it stores the
        /// new reference. Any other code that locks on the report object will wait on these
        /// setters, and these setters will wait on it.
        /// </summary>
        internal virtual DevExpress.XtraReports.UI.XRTableCell XrTableCell75 { get; [global::System.Runtime.CompilerServices.MethodImpl(global::System.Runtime.CompilerServices.MethodImplOptions.Synchronized)] set; }
        /// <summary>
        /// The setter only stores a reference in the backing field of the auto-property. It does
        /// not add the control to a band or table, or remove the old one. A control assigned here
        /// after the layout is built is not printed unless it is also placed in the layout.
        /// </summary>
        internal virtual DevExpress.XtraReports.UI.XRTableCell XrTableCell78 { get; [global::System.Runtime.CompilerServices.MethodImpl(global::System.Runtime.CompilerServices.MethodImplOptions.Synchronized)] set; }
        /// <summary>
        /// Rows are exposed beside their cells. Replacing a row reference leaves its cells where
        /// they are, and the cell properties keep pointing at the old cells.
        /// </summary>
        internal virtual DevExpress.XtraReports.UI.XRTableRow XrTableRow14 { get; [global::System.Runtime.CompilerServices.MethodImpl(global::System.Runtime.CompilerServices.MethodImplOptions.Synchronized)] set; }
        /// <summary>
        /// Because these members are internal, any code in the same assembly can read or replace
        /// them. Because they are virtual, a derived report can override them.
        /// </summary>
        internal virtual DevExpress.XtraReports.UI.XRTableCell XrTableCell79 { get; [global::System.Runtime.CompilerServices.MethodImpl(global::System.Runtime.CompilerServices.MethodImplOptions.Synchronized)] set; }
        internal virtual DevExpress.XtraReports.UI.XRTableCell XrTableCell80 { get; [global::System.Runtime.CompilerServices.MethodImpl(global::System.Runtime.CompilerServices.MethodImplOptions.Synchronized)] set; }
        internal virtual DevExpress.XtraReports.UI.XRTableCell XrTableCell81 { get; [global::System.Runtime.CompilerServices.MethodImpl(global::System.Runtime.CompilerServices.MethodImplOptions.Synchronized)] set; }
        internal virtual DevExpress.XtraReports.UI.XRTableCell XrTableCell84 { get; [global::System.Runtime.CompilerServices.MethodImpl(global::System.Runtime.CompilerServices.MethodImplOptions.Synchronized)] set; }
        /// <summary>
        /// The gaps in the cell numbers are in the names only. Nothing in these declarations ties a
        /// cell to a row or fixes its column position.
        /// </summary>
        internal virtual DevExpress.XtraReports.UI.XRTableRow XrTableRow15 { get; [global::System.Runtime.CompilerServices.MethodImpl(global::System.Runtime.CompilerServices.MethodImplOptions.Synchronized)] set; }
        internal virtual DevExpress.XtraReports.UI.XRTableCell XrTableCell85 { get; [global::System.Runtime.CompilerServices.MethodImpl(global::System.Runtime.CompilerServices.MethodImplOptions.Synchronized)] set; }
        internal virtual DevExpress.XtraReports.UI.XRTableCell XrTableCell86 { get; [global::System.Runtime.CompilerServices.MethodImpl(global::System.Runtime.CompilerServices.MethodImplOptions.Synchronized)] set; }
        internal virtual DevExpress.XtraReports.UI.XRTableCell XrTableCell87 { get; [global::System.Runtime.CompilerServices.MethodImpl(global::System.Runtime.CompilerServices.MethodImplOptions.Synchronized)] set; }
        internal virtual DevExpress.XtraReports.UI.XRTableCell XrTableCell90 { get; [global::System.Runtime.CompilerServices.MethodImpl(global::System.Runtime.CompilerServices.MethodImplOptions.Synchronized)] set; }
        internal virtual DevExpress.XtraReports.UI.XRTableRow XrTableRow16 { get; [global::System.Runtime.CompilerServices.MethodImpl(global::System.Runtime.CompilerServices.MethodImplOptions.Synchronized)] set; }
        internal virtual DevExpress.XtraReports.UI.XRTableCell XrTableCell91 { get; [global::System.Runtime.CompilerServices.MethodImpl(global::System.Runtime.CompilerServices.MethodImplOptions.Synchronized)] set; }
        internal virtual DevExpress.XtraReports.UI.XRTableCell XrTableCell92 { get; [global::System.Runtime.CompilerServices.MethodImpl(global::System.Runtime.CompilerServices.MethodImplOptions.Synchronized)] set; }
        internal virtual DevExpress.XtraReports.UI.XRTableCell XrTableCell93 { get; [global::System.Runtime.CompilerServices.MethodImpl(global::System.Runtime.CompilerServices.MethodImplOptions.Synchronized)] set; }
        internal virtual DevExpress.XtraReports.UI.XRTableCell XrTableCell96 { get; [global::System.Runtime.CompilerServices.MethodImpl(global::System.Runtime.CompilerServices.MethodImplOptions.Synchronized)] set; }
        internal virtual DevExpress.XtraReports.UI.XRTableRow XrTableRow17 { get; [global::System.Runtime.CompilerServices.MethodImpl(global::System.Runtime.CompilerServices.MethodImplOptions.Synchronized)] set; }
        internal virtual DevExpress.XtraReports.UI.XRTableCell XrTableCell97 { get; [global::System.Runtime.CompilerServices.MethodImpl(global::System.Runtime.CompilerServices.MethodImplOptions.Synchronized)] set; }
        internal virtual DevExpress.XtraReports.UI.XRTableCell XrTableCell98 { get; [global::System.Runtime.CompilerServices.MethodImpl(global::System.Runtime.CompilerServices.MethodImplOptions.Synchronized)] set; }
        internal virtual DevExpress.XtraReports.UI.XRTableCell XrTableCell99 { get; [global::System.Runtime.CompilerServices.MethodImpl(global::System.Runtime.CompilerServices.MethodImplOptions.Synchronized)] set; }
        internal virtual DevExpress.XtraReports.UI.XRTableCell XrTableCell102 { get; [global::System.Runtime.CompilerServices.MethodImpl(global::System.Runtime.CompilerServices.MethodImplOptions.Synchronized)] set; }
        internal virtual DevExpress.XtraReports.UI.XRTableRow XrTableRow18 { get; [global::System.Runtime.CompilerServices.MethodImpl(global::System.Runtime.CompilerServices.MethodImplOptions.Synchronized)] set; }
        internal virtual DevExpress.XtraReports.UI.XRTableCell XrTableCell103 { get; [global::System.Runtime.CompilerServices.MethodImpl(global::System.Runtime.CompilerServices.MethodImplOptions.Synchronized)] set; }
        internal virtual DevExpress.XtraReports.UI.XRTableCell XrTableCell104 { get; [global::System.Runtime.CompilerServices.MethodImpl(global::System.Runtime.CompilerServices.MethodImplOptions.Synchronized)] set; }
        internal virtual DevExpress.XtraReports.UI.XRTableCell XrTableCell105 { get; [global::System.Runtime.CompilerServices.MethodImpl(global::System.Runtime.CompilerServices.MethodImplOptions.Synchronized)] set; }
        internal virtual DevExpress.XtraReports.UI.XRTableCell XrTableCell108 { get; [global::System.Runtime.CompilerServices.MethodImpl(global::System.Runtime.CompilerServices.MethodImplOptions.Synchronized)] set; }
        internal virtual DevExpress.XtraReports.UI.XRTableRow XrTableRow19 { get; [global::System.Runtime.CompilerServices.MethodImpl(global::System.Runtime.CompilerServices.MethodImplOptions.Synchronized)] set; }
        internal virtual DevExpress.XtraReports.UI.XRTableCell XrTableCell109 { get; [global::System.Runtime.CompilerServices.MethodImpl(global::System.Runtime.CompilerServices.MethodImplOptions.Synchronized)] set; }
        internal virtual DevExpress.XtraReports.UI.XRTableCell XrTableCell110 { get; [global::System.Runtime.CompilerServices.MethodImpl(global::System.Runtime.CompilerServices.MethodImplOptions.Synchronized)] set; }
        internal virtual DevExpress.XtraReports.UI.XRTableCell XrTableCell111 { get; [global::System.Runtime.CompilerServices.MethodImpl(global::System.Runtime.CompilerServices.MethodImplOptions.Synchronized)] set; }
        internal virtual DevExpress.XtraReports.UI.XRTableCell XrTableCell114 { get; [global::System.Runtime.CompilerServices.MethodImpl(global::System.Runtime.CompilerServices.MethodImplOptions.Synchronized)] set; }
        internal virtual DevExpress.XtraReports.UI.XRTableRow XrTableRow20 { get; [global::System.Runtime.CompilerServices.MethodImpl(global::System.Runtime.CompilerServices.MethodImplOptions.Synchronized)] set; }
        internal virtual DevExpress.XtraReports.UI.XRTableCell XrTableCell115 { get; [global::System.Runtime.CompilerServices.MethodImpl(global::System.Runtime.CompilerServices.MethodImplOptions.Synchronized)] set; }
        internal virtual DevExpress.XtraReports.UI.XRTableCell XrTableCell116 { get; [global::System.Runtime.CompilerServices.MethodImpl(global::System.Runtime.CompilerServices.MethodImplOptions.Synchronized)] set; }
        internal virtual DevExpress.XtraReports.UI.XRTableCell XrTableCell117 { get; [global::System.Runtime.CompilerServices.MethodImpl(global::System.Runtime.CompilerServices.MethodImplOptions.Synchronized)] set; }
        internal virtual DevExpress.XtraReports.UI.XRTableCell XrTableCell120 { get; [global::System.Runtime.CompilerServices.MethodImpl(global::System.Runtime.CompilerServices.MethodImplOptions.Synchronized)] set; }
        /// <summary>
        /// This label is named for the exchanger type. It holds text only, so any wording or
        /// formatting has to be done before the Text is set.
        /// </summary>
        internal virtual DevExpress.XtraReports.UI.XRLabel XrLblExchanger_Type { get; [global::System.Runtime.CompilerServices.MethodImpl(global::System.Runtime.CompilerServices.MethodImplOptions.Synchronized)] set; }
        internal virtual DevExpress.XtraReports.UI.XRLabel XrLabel7 { get; [global::System.Runtime.CompilerServices.MethodImpl(global::System.Runtime.CompilerServices.MethodImplOptions.Synchronized)] set; }
        /// <summary>
        /// A page footer band is printed at the bottom of every page. Whatever it contains repeats
        /// on each page of the data sheet instead of appearing once.
        /// </summary>
        internal virtual DevExpress.XtraReports.UI.PageFooterBand PageFooter { get; [global::System.Runtime.CompilerServices.MethodImpl(global::System.Runtime.CompilerServices.MethodImplOptions.Synchronized)] set; }
        /// <summary>
        /// A picture box keeps whatever image it is given. A null image leaves the area blank
        /// rather than failing.
        /// </summary>
        internal virtual DevExpress.XtraReports.UI.XRPictureBox XrPictureBox3 { get; [global::System.Runtime.CompilerServices.MethodImpl(global::System.Runtime.CompilerServices.MethodImplOptions.Synchronized)] set; }
        internal virtual DevExpress.XtraReports.UI.XRLabel XrLabel14 { get; [global::System.Runtime.CompilerServices.MethodImpl(global::System.Runtime.CompilerServices.MethodImplOptions.Synchronized)] set; }
        /// <summary>
        /// XRLabel.Text is a string, so the total price appears exactly as it was formatted when it
        /// was set. Currency symbol, rounding and digit grouping must be applied beforehand.
        /// </summary>
        internal virtual DevExpress.XtraReports.UI.XRLabel XrLblTotalPrice { get; [global::System.Runtime.CompilerServices.MethodImpl(global::System.Runtime.CompilerServices.MethodImplOptions.Synchronized)] set; }
        internal virtual DevExpress.XtraReports.UI.XRLabel XrLabel13 { get; [global::System.Runtime.CompilerServices.MethodImpl(global::System.Runtime.CompilerServices.MethodImplOptions.Synchronized)] set; }
        /// <summary>
        /// The total weight is also plain text. When the weight is a sum over several exchangers,
        /// the sum has to be taken before it is formatted, because adding formatted strings would
        /// give a wrong result.
        /// </summary>
        internal virtual DevExpress.XtraReports.UI.XRLabel XrLblTotalWeight { get; [global::System.Runtime.CompilerServices.MethodImpl(global::System.Runtime.CompilerServices.MethodImplOptions.Synchronized)] set; }
        internal virtual DevExpress.XtraReports.UI.XRLabel XrLabel11 { get; [global::System.Runtime.CompilerServices.MethodImpl(global::System.Runtime.CompilerServices.MethodImplOptions.Synchronized)] set; }
        internal virtual DevExpress.XtraReports.UI.XRLabel XrLabel8 { get; [global::System.Runtime.CompilerServices.MethodImpl(global::System.Runtime.CompilerServices.MethodImplOptions.Synchronized)] set; }
        /// <summary>
        /// The barometric pressure label shows a string. The unit has to be part of the text or of
        /// a neighbouring label, because the label itself carries no unit.
        /// </summary>
        internal virtual DevExpress.XtraReports.UI.XRLabel XrLblBarometricPressure { get; [global::System.Runtime.CompilerServices.MethodImpl(global::System.Runtime.CompilerServices.MethodImplOptions.Synchronized)] set; }
        internal virtual DevExpress.XtraReports.UI.XRLabel XrLabel12 { get; [global::System.Runtime.CompilerServices.MethodImpl(global::System.Runtime.CompilerServices.MethodImplOptions.Synchronized)] set; }
        /// <summary>
        /// There is a combined quantity-and-sizes label as well as separate quantity, width, length
        /// and height labels. If the values change, each label has to be set on its own so that
        /// they agree.
        /// </summary>
        internal virtual DevExpress.XtraReports.UI.XRLabel XrLblExchanger_QuantityAndSizes { get; [global::System.Runtime.CompilerServices.MethodImpl(global::System.Runtime.CompilerServices.MethodImplOptions.Synchronized)] set; }
        internal virtual DevExpress.XtraReports.UI.XRLabel XrLblExchanger_Quantity { get; [global::System.Runtime.CompilerServices.MethodImpl(global::System.Runtime.CompilerServices.MethodImplOptions.Synchronized)] set; }
        internal virtual DevExpress.XtraReports.UI.XRLabel XrLabel10 { get; [global::System.Runtime.CompilerServices.MethodImpl(global::System.Runtime.CompilerServices.MethodImplOptions.Synchronized)] set; }
        internal virtual DevExpress.XtraReports.UI.XRPictureBox XrPictureBox4 { get; [global::System.Runtime.CompilerServices.MethodImpl(global::System.Runtime.CompilerServices.MethodImplOptions.Synchronized)] set; }
        /// <summary>
        /// The opening height has its own label apart from the overall height, so the two values
        /// are set independently.
        /// </summary>
        internal virtual DevExpress.XtraReports.UI.XRLabel XrLblExchanger_OpeningHeight { get; [global::System.Runtime.CompilerServices.MethodImpl(global::System.Runtime.CompilerServices.MethodImplOptions.Synchronized)] set; }
        internal virtual DevExpress.XtraReports.UI.XRLabel XrLabel23 { get; [global::System.Runtime.CompilerServices.MethodImpl(global::System.Runtime.CompilerServices.MethodImplOptions.Synchronized)] set; }
        internal virtual DevExpress.XtraReports.UI.XRLabel XrLblExchanger_Width { get; [global::System.Runtime.CompilerServices.MethodImpl(global::System.Runtime.CompilerServices.MethodImplOptions.Synchronized)] set; }
        internal virtual DevExpress.XtraReports.UI.XRLabel XrLabel21 { get; [global::System.Runtime.CompilerServices.MethodImpl(global::System.Runtime.CompilerServices.MethodImplOptions.Synchronized)] set; }
        internal virtual DevExpress.XtraReports.UI.XRLabel XrLabel16 { get; [global::System.Runtime.CompilerServices.MethodImpl(global::System.Runtime.CompilerServices.MethodImplOptions.Synchronized)] set; }
        internal virtual DevExpress.XtraReports.UI.XRLabel XrLabel17 { get; [global::System.Runtime.CompilerServices.MethodImpl(global::System.Runtime.CompilerServices.MethodImplOptions.Synchronized)] set; }
        internal virtual DevExpress.XtraReports.UI.XRLabel XrLblExchanger_Length { get; [global::System.Runtime.CompilerServices.MethodImpl(global::System.Runtime.CompilerServices.MethodImplOptions.Synchronized)] set; }
        internal virtual DevExpress.XtraReports.UI.XRLabel XrLabel19 { get; [global::System.Runtime.CompilerServices.MethodImpl(global::System.Runtime.CompilerServices.MethodImplOptions.Synchronized)] set; }
        internal virtual DevExpress.XtraReports.UI.XRLabel XrLblExchanger_Height { get; [global::System.Runtime.CompilerServices.MethodImpl(global::System.Runtime.CompilerServices.MethodImplOptions.Synchronized)] set; }
        internal virtual DevExpress.XtraReports.UI.XRLabel XrLabel22 { get; [global::System.Runtime.CompilerServices.MethodImpl(global::System.Runtime.CompilerServices.MethodImplOptions.Synchronized)] set; }
        internal virtual DevExpress.XtraReports.UI.XRLabel XrLabel20 { get; [global::System.Runtime.CompilerServices.MethodImpl(global::System.Runtime.CompilerServices.MethodImplOptions.Synchronized)] set; }
        internal virtual DevExpress.XtraReports.UI.XRLabel XrLabel18 { get; [global::System.Runtime.CompilerServices.MethodImpl(global::System.Runtime.CompilerServices.MethodImplOptions.Synchronized)] set; }
        internal virtual DevExpress.XtraReports.UI.XRLabel XrLabel9 { get; [global::System.Runtime.CompilerServices.MethodImpl(global::System.Runtime.CompilerServices.MethodImplOptions.Synchronized)] set; }
        /// <summary>
        /// The capacity and efficiency labels carry Norm308 in their names. They display whatever
        /// strings they are given, and nothing here checks the values or their units.
        /// </summary>
        internal virtual DevExpress.XtraReports.UI.XRLabel XrLblNorm308_Capacity { get; [global::System.Runtime.CompilerServices.MethodImpl(global::System.Runtime.CompilerServices.MethodImplOptions.Synchronized)] set; }
        internal virtual DevExpress.XtraReports.UI.XRLabel XrLabel24 { get; [global::System.Runtime.CompilerServices.MethodImpl(global::System.Runtime.CompilerServices.MethodImplOptions.Synchronized)] set; }
        /// <summary>
        /// The efficiency is shown as text. A ratio such as 0.72 has to be turned into the intended
        /// display form, for example "72 %", before it is assigned.
        /// </summary>
        internal virtual DevExpress.XtraReports.UI.XRLabel XrLblNorm308_Efficiency { get; [global::System.Runtime.CompilerServices.MethodImpl(global::System.Runtime.CompilerServices.MethodImplOptions.Synchronized)] set; }
        internal virtual DevExpress.XtraReports.UI.XRLabel XrLabel28 { get; [global::System.Runtime.CompilerServices.MethodImpl(global::System.Runtime.CompilerServices.MethodImplOptions.Synchronized)] set; }
        internal virtual DevExpress.XtraReports.UI.XRLabel XrLabel26 { get; [global::System.Runtime.CompilerServices.MethodImpl(global::System.Runtime.CompilerServices.MethodImplOptions.Synchronized)] set; }
        internal virtual DevExpress.XtraReports.UI.XRLabel XrLabel31 { get; [global::System.Runtime.CompilerServices.MethodImpl(global::System.Runtime.CompilerServices.MethodImplOptions.Synchronized)] set; }
        internal virtual DevExpress.XtraReports.UI.XRLabel XrLabel30 { get; [global::System.Runtime.CompilerServices.MethodImpl(global::System.Runtime.CompilerServices.MethodImplOptions.Synchronized)] set; }
        internal virtual DevExpress.XtraReports.UI.XRLabel XrLabel29 { get; [global::System.Runtime.CompilerServices.MethodImpl(global::System.Runtime.CompilerServices.MethodImplOptions.Synchronized)] set; }
        internal virtual DevExpress.XtraReports.UI.XRLabel XrLabel27 { get; [global::System.Runtime.CompilerServices.MethodImpl(global::System.Runtime.CompilerServices.MethodImplOptions.Synchronized)] set; }
    }
}
