/*
 * Builds a DevExpress report that lays out fixed captions, two tables of inlet and outlet air
 * values and a page footer, then fills the empty value labels and cells from one Data_Exchanger
 * object just before printing. The constructor calls InitializeComponent, which creates the bands
 * and the controls it places, sets caption and unit texts, and subscribes the BeforePrint handler.
 * The handler then copies each exchanger member into its label or cell as text. The exchanger
 * property is the only data input and has to be set between construction and document generation.
 * Values pass through plain ToString, so no unit conversion or rounding happens in this class.
 */
using DevExpress.XtraReports.UI;
using System.Drawing;
using static CaldeTec.ReportLayout;
namespace CaldeTec
{
    public partial class rptDataSheet_TS_winter : DevExpress.XtraReports.UI.XtraReport
    {
        /// <summary>
        /// The only data source the report reads. BeforePrint dereferences it on its first
        /// statement, so it has to be assigned after construction and before the document is
        /// generated; if it is still null, that statement throws NullReferenceException and no
        /// values are filled. The handler reads it again on every run, so replacing the object and
        /// generating the document again prints the new values.
        /// </summary>
        public Data_Exchanger exchanger { get; set; }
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
        /// <summary>
        /// XrTableCell80 is the unit cell of the outlet Enthalpy row and is created with "kJ/kg".
        /// XrTableCell81 and XrTableCell84 receive o2WT_Enthalpy and o2WA_Enthalpy in BeforePrint,
        /// under the Supply air and Exhaust air headings.
        /// </summary>
        internal virtual DevExpress.XtraReports.UI.XRTableCell XrTableCell80 { get; [global::System.Runtime.CompilerServices.MethodImpl(global::System.Runtime.CompilerServices.MethodImplOptions.Synchronized)] set; }
        internal virtual DevExpress.XtraReports.UI.XRTableCell XrTableCell81 { get; [global::System.Runtime.CompilerServices.MethodImpl(global::System.Runtime.CompilerServices.MethodImplOptions.Synchronized)] set; }
        internal virtual DevExpress.XtraReports.UI.XRTableCell XrTableCell84 { get; [global::System.Runtime.CompilerServices.MethodImpl(global::System.Runtime.CompilerServices.MethodImplOptions.Synchronized)] set; }
        /// <summary>
        /// The gaps in the cell numbers are in the names only. Nothing in these declarations ties a
        /// cell to a row or fixes its column position.
        /// </summary>
        internal virtual DevExpress.XtraReports.UI.XRTableRow XrTableRow15 { get; [global::System.Runtime.CompilerServices.MethodImpl(global::System.Runtime.CompilerServices.MethodImplOptions.Synchronized)] set; }
        /// <summary>
        /// The Air velocity row of the outlet table: XrTableCell85 holds the caption, XrTableCell86
        /// the unit "m/s", and XrTableCell87 and XrTableCell90 get o2WT_Airvelocity and
        /// o2WA_Airvelocity.
        /// </summary>
        internal virtual DevExpress.XtraReports.UI.XRTableCell XrTableCell85 { get; [global::System.Runtime.CompilerServices.MethodImpl(global::System.Runtime.CompilerServices.MethodImplOptions.Synchronized)] set; }
        internal virtual DevExpress.XtraReports.UI.XRTableCell XrTableCell86 { get; [global::System.Runtime.CompilerServices.MethodImpl(global::System.Runtime.CompilerServices.MethodImplOptions.Synchronized)] set; }
        internal virtual DevExpress.XtraReports.UI.XRTableCell XrTableCell87 { get; [global::System.Runtime.CompilerServices.MethodImpl(global::System.Runtime.CompilerServices.MethodImplOptions.Synchronized)] set; }
        internal virtual DevExpress.XtraReports.UI.XRTableCell XrTableCell90 { get; [global::System.Runtime.CompilerServices.MethodImpl(global::System.Runtime.CompilerServices.MethodImplOptions.Synchronized)] set; }
        /// <summary>
        /// XrTableRow16 and XrTableRow17 are the dry and wet efficiency rows with the unit "%".
        /// XrTableRow18 and XrTableRow19 below them are the matching heat recovery rows in "kW",
        /// and both of their value cells are filled in BeforePrint.
        /// </summary>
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
        /// <summary>
        /// The Condensate row uses "kg/h", the same unit as the Actual air mass flow row of this
        /// table.
        /// </summary>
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
        /// <summary>
        /// XrLabel7 is the fixed caption "Type" next to XrLblExchanger_Type. Captions like this
        /// keep the text given in InitializeComponent and are never written by BeforePrint.
        /// </summary>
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
        /// <summary>
        /// XrLabel14 is the caption "Barometric pressure [hPa]". The caption numbers do not follow
        /// the order on the page, for example XrLabel11 is Length and XrLabel16 is EN 308 capacity,
        /// so locate a caption by its text in InitializeComponent rather than by its number.
        /// </summary>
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
        /// <summary>
        /// Filled from Exchanger_Quantity through ToString, while the combined quantity-and-sizes
        /// label takes Exchanger_QuantityAndSizes as it is, so the two labels show different text
        /// whenever those two members of the exchanger disagree.
        /// </summary>
        internal virtual DevExpress.XtraReports.UI.XRLabel XrLblExchanger_Quantity { get; [global::System.Runtime.CompilerServices.MethodImpl(global::System.Runtime.CompilerServices.MethodImplOptions.Synchronized)] set; }
        internal virtual DevExpress.XtraReports.UI.XRLabel XrLabel10 { get; [global::System.Runtime.CompilerServices.MethodImpl(global::System.Runtime.CompilerServices.MethodImplOptions.Synchronized)] set; }
        /// <summary>
        /// XrPictureBox4 sits on the right of the Detail band under XrPictureBox3. Both span x 420
        /// to 420 + 230 = 650, the first from y 0 to 90 and this one from 100 to 190, so their
        /// right edge lines up with the 650-wide tables. No code in this class assigns an image to
        /// either box.
        /// </summary>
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

        /// <summary>
        /// Creating the report only builds the layout. It neither reads exchanger nor fills any
        /// values. The control properties stay null until InitializeComponent returns.
        /// </summary>
        public rptDataSheet_TS_winter()
        {
            InitializeComponent();
        }

        /// <summary>
        /// From here on the control properties have plain setters without
        /// MethodImplOptions.Synchronized, so setting them takes no lock on the report, unlike the
        /// block above. InitializeComponent assigns the controls it creates to these properties
        /// while it builds the layout.
        /// </summary>
        internal virtual XRLabel XrLabel1 { get; set; }
        internal virtual TopMarginBand TopMargin { get; set; }
        internal virtual ReportHeaderBand ReportHeader { get; set; }
        /// <summary>
        /// Detail is 720 high and holds the caption and value labels, the two picture boxes and
        /// both tables. XrTable2 ends at 410 + 300 = 710, leaving 10 units of the band below it.
        /// TopMargin and BottomMargin are 50 high each and ReportHeader is 70.
        /// </summary>
        internal virtual DetailBand Detail { get; set; }
        internal virtual BottomMarginBand BottomMargin { get; set; }
        /// <summary>
        /// The inlet table, placed at y 260 with height 140 and holding seven rows, XrTableRow1 to
        /// XrTableRow7. If that height is shared evenly, each row is 140 / 7 = 20 high.
        /// </summary>
        internal virtual XRTable XrTable1 { get; set; }
        /// <summary>
        /// The outlet table, placed at y 410 with height 300 and holding fifteen rows, XrTableRow8
        /// to XrTableRow22, of which rows 14 to 20 are declared in the synchronized block above. An
        /// even split gives 300 / 15 = 20 per row, the same as the inlet table.
        /// </summary>
        internal virtual XRTable XrTable2 { get; set; }
        /// <summary>
        /// The header row. The first cell carries the caption "Inlet", the second is left blank
        /// above the unit column, and the third and fourth name the Supply air and Exhaust air
        /// columns. Every data row repeats this four-cell order: caption, unit, supply value,
        /// exhaust value.
        /// </summary>
        internal virtual XRTableRow XrTableRow1 { get; set; }
        internal virtual XRTableCell XrTableCell1 { get; set; }
        internal virtual XRTableCell XrTableCell2 { get; set; }
        internal virtual XRTableCell XrTableCell3 { get; set; }
        internal virtual XRTableCell XrTableCell6 { get; set; }
        /// <summary>
        /// The first inlet data row, whose XrTableCell9 and XrTableCell12 take oWT_Airflow and
        /// oWA_Airflow. Only the inlet table has this Air flow row ahead of Actual air flow; the
        /// outlet table starts directly with Actual air flow.
        /// </summary>
        internal virtual XRTableRow XrTableRow2 { get; set; }
        internal virtual XRTableCell XrTableCell7 { get; set; }
        internal virtual XRTableCell XrTableCell8 { get; set; }
        internal virtual XRTableCell XrTableCell9 { get; set; }
        internal virtual XRTableCell XrTableCell12 { get; set; }
        internal virtual XRTableRow XrTableRow3 { get; set; }
        internal virtual XRTableCell XrTableCell13 { get; set; }
        internal virtual XRTableCell XrTableCell14 { get; set; }
        internal virtual XRTableCell XrTableCell15 { get; set; }
        internal virtual XRTableCell XrTableCell18 { get; set; }
        internal virtual XRTableRow XrTableRow4 { get; set; }
        internal virtual XRTableCell XrTableCell19 { get; set; }
        internal virtual XRTableCell XrTableCell20 { get; set; }
        internal virtual XRTableCell XrTableCell21 { get; set; }
        internal virtual XRTableCell XrTableCell24 { get; set; }
        internal virtual XRTableRow XrTableRow5 { get; set; }
        internal virtual XRTableCell XrTableCell25 { get; set; }
        internal virtual XRTableCell XrTableCell26 { get; set; }
        internal virtual XRTableCell XrTableCell27 { get; set; }
        internal virtual XRTableCell XrTableCell30 { get; set; }
        internal virtual XRTableRow XrTableRow6 { get; set; }
        internal virtual XRTableCell XrTableCell31 { get; set; }
        internal virtual XRTableCell XrTableCell32 { get; set; }
        internal virtual XRTableCell XrTableCell33 { get; set; }
        internal virtual XRTableCell XrTableCell36 { get; set; }
        internal virtual XRTableRow XrTableRow7 { get; set; }
        internal virtual XRTableCell XrTableCell37 { get; set; }
        internal virtual XRTableCell XrTableCell38 { get; set; }
        internal virtual XRTableCell XrTableCell39 { get; set; }
        internal virtual XRTableCell XrTableCell42 { get; set; }
        /// <summary>
        /// XrTableRow8 is the header of the second table. It is captioned "Outlet" and built like
        /// XrTableRow1, with XrTableCell44 as its blank unit-column heading.
        /// </summary>
        internal virtual XRTableRow XrTableRow8 { get; set; }
        internal virtual XRTableCell XrTableCell43 { get; set; }
        internal virtual XRTableCell XrTableCell44 { get; set; }
        internal virtual XRTableCell XrTableCell45 { get; set; }
        internal virtual XRTableCell XrTableCell48 { get; set; }
        internal virtual XRTableRow XrTableRow9 { get; set; }
        internal virtual XRTableCell XrTableCell49 { get; set; }
        internal virtual XRTableCell XrTableCell50 { get; set; }
        internal virtual XRTableCell XrTableCell51 { get; set; }
        internal virtual XRTableCell XrTableCell54 { get; set; }
        internal virtual XRTableRow XrTableRow10 { get; set; }
        internal virtual XRTableCell XrTableCell55 { get; set; }
        internal virtual XRTableCell XrTableCell56 { get; set; }
        internal virtual XRTableCell XrTableCell57 { get; set; }
        internal virtual XRTableCell XrTableCell60 { get; set; }
        internal virtual XRTableRow XrTableRow11 { get; set; }
        internal virtual XRTableCell XrTableCell61 { get; set; }
        internal virtual XRTableCell XrTableCell62 { get; set; }
        internal virtual XRTableCell XrTableCell63 { get; set; }
        internal virtual XRTableCell XrTableCell66 { get; set; }
        internal virtual XRTableRow XrTableRow12 { get; set; }
        internal virtual XRTableCell XrTableCell67 { get; set; }
        internal virtual XRTableCell XrTableCell68 { get; set; }
        internal virtual XRTableCell XrTableCell69 { get; set; }
        internal virtual XRTableCell XrTableCell72 { get; set; }
        internal virtual XRTableRow XrTableRow13 { get; set; }
        internal virtual XRTableCell XrTableCell73 { get; set; }
        internal virtual XRTableCell XrTableCell74 { get; set; }
        /// <summary>
        /// Row numbering jumps from 13 to 21 in this block because XrTableRow14 to XrTableRow20 and
        /// their cells are declared in the synchronized block at the top of the class. In the
        /// layout they sit between XrTableRow13 and XrTableRow21.
        /// </summary>
        internal virtual XRTableRow XrTableRow21 { get; set; }
        internal virtual XRTableCell XrTableCell121 { get; set; }
        internal virtual XRTableCell XrTableCell122 { get; set; }
        internal virtual XRTableCell XrTableCell123 { get; set; }
        internal virtual XRTableCell XrTableCell126 { get; set; }
        /// <summary>
        /// The last outlet row, "Pressure drop standard condition", is filled from the o2WT_ and
        /// o2WA_PressdropStandardCondition members. These are separate from the plain Pressure drop
        /// row above it.
        /// </summary>
        internal virtual XRTableRow XrTableRow22 { get; set; }
        internal virtual XRTableCell XrTableCell127 { get; set; }
        internal virtual XRTableCell XrTableCell128 { get; set; }
        internal virtual XRTableCell XrTableCell129 { get; set; }
        internal virtual XRTableCell XrTableCell132 { get; set; }
        /// <summary>
        /// The three footer labels are created with empty text and filled only in BeforePrint. They
        /// therefore show the moment of document generation, not the moment the report object was
        /// built.
        /// </summary>
        internal virtual XRLabel XrLblDateTimeStamp { get; set; }
        internal virtual XRLabel XrLblProgramName { get; set; }
        internal virtual XRLabel XrLblSoftwareVersion { get; set; }

        /// <summary>
        /// Builds the layout in a fixed order. It creates each band, then creates that band's
        /// controls while assigning them to the properties above, then adds the table rows. Only
        /// after that does it register the bands with the report and subscribe the BeforePrint
        /// handler. Value labels and value cells start empty; only captions, units and column
        /// headings get text here. The Bands.AddRange order, with TopMargin, ReportHeader, Detail,
        /// PageFooter and BottomMargin, is the order the bands are listed in the report.
        /// </summary>
        private void InitializeComponent()
        {
            TopMargin = new TopMarginBand { HeightF = 50 };
            ReportHeader = new ReportHeaderBand { HeightF = 70 };
            ReportHeader.Controls.AddRange(new XRControl[] { XrLabel1 = L("Data sheet - winter", 130, 20, 520) });
            Detail = new DetailBand { HeightF = 720 };
            Detail.Controls.AddRange(new XRControl[] {
                XrLabel7 = L("Type", 0, 0, 200), XrLblExchanger_Type = L("", 200, 0, 200),
                XrLabel8 = L("Quantity", 0, 20, 200), XrLblExchanger_Quantity = L("", 200, 20, 200),
                XrLabel9 = L("Quantity and sizes", 0, 40, 200), XrLblExchanger_QuantityAndSizes = L("", 200, 40, 200),
                XrLabel10 = L("Exchanger width [mm]", 0, 60, 200), XrLblExchanger_Width = L("", 200, 60, 200),
                XrLabel11 = L("Length [mm]", 0, 80, 200), XrLblExchanger_Length = L("", 200, 80, 200),
                XrLabel12 = L("Height [mm]", 0, 100, 200), XrLblExchanger_Height = L("", 200, 100, 200),
                XrLabel13 = L("Opening height [mm]", 0, 120, 200), XrLblExchanger_OpeningHeight = L("", 200, 120, 200),
                XrLabel14 = L("Barometric pressure [hPa]", 0, 140, 200), XrLblBarometricPressure = L("", 200, 140, 200),
                XrLabel16 = L("EN 308 capacity [kW]", 0, 160, 200), XrLblNorm308_Capacity = L("", 200, 160, 200),
                XrLabel17 = L("EN 308 efficiency [%]", 0, 180, 200), XrLblNorm308_Efficiency = L("", 200, 180, 200),
                XrLabel18 = L("Total weight [kg]", 0, 200, 200), XrLblTotalWeight = L("", 200, 200, 200),
                XrLabel19 = L("Total price [€]", 0, 220, 200), XrLblTotalPrice = L("", 200, 220, 200),
                XrPictureBox3 = new XRPictureBox { BoundsF = new RectangleF(420, 0, 230, 90) },
                XrPictureBox4 = new XRPictureBox { BoundsF = new RectangleF(420, 100, 230, 90) },
                XrTable1 = new XRTable { BoundsF = new RectangleF(0, 260, 650, 140) },
                XrTable2 = new XRTable { BoundsF = new RectangleF(0, 410, 650, 300) } });
            XrTable1.Rows.AddRange(new[] {
                XrTableRow1 = R(XrTableCell1 = C("Inlet", 2.5f), XrTableCell2 = C(), XrTableCell3 = C("Supply air"), XrTableCell6 = C("Exhaust air")),
                XrTableRow2 = R(XrTableCell7 = C("Air flow", 2.5f), XrTableCell8 = C("m³/h"), XrTableCell9 = C(), XrTableCell12 = C()),
                XrTableRow3 = R(XrTableCell13 = C("Actual air flow", 2.5f), XrTableCell14 = C("m³/h"), XrTableCell15 = C(), XrTableCell18 = C()),
                XrTableRow4 = R(XrTableCell19 = C("Temperature", 2.5f), XrTableCell20 = C("°C"), XrTableCell21 = C(), XrTableCell24 = C()),
                XrTableRow5 = R(XrTableCell25 = C("Water content", 2.5f), XrTableCell26 = C("g/kg"), XrTableCell27 = C(), XrTableCell30 = C()),
                XrTableRow6 = R(XrTableCell31 = C("Relative humidity", 2.5f), XrTableCell32 = C("%"), XrTableCell33 = C(), XrTableCell36 = C()),
                XrTableRow7 = R(XrTableCell37 = C("Enthalpy", 2.5f), XrTableCell38 = C("kJ/kg"), XrTableCell39 = C(), XrTableCell42 = C()) });
            XrTable2.Rows.AddRange(new[] {
                XrTableRow8 = R(XrTableCell43 = C("Outlet", 2.5f), XrTableCell44 = C(), XrTableCell45 = C("Supply air"), XrTableCell48 = C("Exhaust air")),
                XrTableRow9 = R(XrTableCell49 = C("Actual air flow", 2.5f), XrTableCell50 = C("m³/h"), XrTableCell51 = C(), XrTableCell54 = C()),
                XrTableRow10 = R(XrTableCell55 = C("Actual air mass flow", 2.5f), XrTableCell56 = C("kg/h"), XrTableCell57 = C(), XrTableCell60 = C()),
                XrTableRow11 = R(XrTableCell61 = C("Temperature", 2.5f), XrTableCell62 = C("°C"), XrTableCell63 = C(), XrTableCell66 = C()),
                XrTableRow12 = R(XrTableCell67 = C("Water content", 2.5f), XrTableCell68 = C("g/kg"), XrTableCell69 = C(), XrTableCell72 = C()),
                XrTableRow13 = R(XrTableCell73 = C("Relative humidity", 2.5f), XrTableCell74 = C("%"), XrTableCell75 = C(), XrTableCell78 = C()),
                XrTableRow14 = R(XrTableCell79 = C("Enthalpy", 2.5f), XrTableCell80 = C("kJ/kg"), XrTableCell81 = C(), XrTableCell84 = C()),
                XrTableRow15 = R(XrTableCell85 = C("Air velocity", 2.5f), XrTableCell86 = C("m/s"), XrTableCell87 = C(), XrTableCell90 = C()),
                XrTableRow16 = R(XrTableCell91 = C("Efficiency dry", 2.5f), XrTableCell92 = C("%"), XrTableCell93 = C(), XrTableCell96 = C()),
                XrTableRow17 = R(XrTableCell97 = C("Efficiency wet", 2.5f), XrTableCell98 = C("%"), XrTableCell99 = C(), XrTableCell102 = C()),
                XrTableRow18 = R(XrTableCell103 = C("Heat recovery dry", 2.5f), XrTableCell104 = C("kW"), XrTableCell105 = C(), XrTableCell108 = C()),
                XrTableRow19 = R(XrTableCell109 = C("Heat recovery wet", 2.5f), XrTableCell110 = C("kW"), XrTableCell111 = C(), XrTableCell114 = C()),
                XrTableRow20 = R(XrTableCell115 = C("Condensate", 2.5f), XrTableCell116 = C("kg/h"), XrTableCell117 = C(), XrTableCell120 = C()),
                XrTableRow21 = R(XrTableCell121 = C("Pressure drop", 2.5f), XrTableCell122 = C("Pa"), XrTableCell123 = C(), XrTableCell126 = C()),
                XrTableRow22 = R(XrTableCell127 = C("Pressure drop standard condition", 2.5f), XrTableCell128 = C("Pa"), XrTableCell129 = C(), XrTableCell132 = C()) });
            PageFooter = new PageFooterBand { HeightF = 30 };
            PageFooter.Controls.AddRange(new XRControl[] { XrLblDateTimeStamp = L("", 0, 5, 200), XrLblProgramName = L("", 200, 5, 250), XrLblSoftwareVersion = L("", 450, 5, 200) });
            BottomMargin = new BottomMarginBand { HeightF = 50 };
            Bands.AddRange(new Band[] { TopMargin, ReportHeader, Detail, PageFooter, BottomMargin });
            BeforePrint += rptDataSheet_TS_winter_BeforePrint;
        }

        /// <summary>
        /// Copies every exchanger value into its label or cell as text each time the document is
        /// generated, overwriting any text set on those controls earlier. The order of the
        /// assignments does not matter, because each one writes a different control. The only
        /// precondition is a non-null exchanger. Nothing is formatted: each converted member goes
        /// through its parameterless ToString, so decimals, digit count and separators follow that
        /// type's default and, for numbers, the current culture.
        /// </summary>
        private void rptDataSheet_TS_winter_BeforePrint(object sender, System.Drawing.Printing.PrintEventArgs e)
        {
            // Exchanger_Type here, and Exchanger_QuantityAndSizes two statements down, are
            // assigned without ToString. They go in as they are, while every other member is
            // converted first.
            XrLblExchanger_Type.Text = exchanger.Exchanger_Type;
            XrLblExchanger_Quantity.Text = exchanger.Exchanger_Quantity.ToString();
            XrLblExchanger_QuantityAndSizes.Text = exchanger.Exchanger_QuantityAndSizes;
            // Width, length, height and opening height are printed next to captions that say [mm].
            // No unit conversion happens here, so a member held in another unit would still appear
            // under the mm caption.
            XrLblExchanger_Width.Text = exchanger.Exchanger_Width.ToString();
            XrLblExchanger_Length.Text = exchanger.Exchanger_Length.ToString();
            XrLblExchanger_Height.Text = exchanger.Exchanger_Height.ToString();
            XrLblExchanger_OpeningHeight.Text = exchanger.Exchanger_OpeningHeight.ToString();
            // Pressure, EN 308 capacity, weight and price follow the same pattern. Their captions
            // carry [hPa], [kW], [kg] and [€], and the values go through ToString unchanged.
            XrLblBarometricPressure.Text = exchanger.BarometricPressure.ToString();
            XrLblNorm308_Capacity.Text = exchanger.Norm308_Capacity.ToString();
            XrLblNorm308_Efficiency.Text = exchanger.Norm308_Efficiency.ToString();
            XrLblTotalWeight.Text = exchanger.TotalWeight.ToString();
            XrLblTotalPrice.Text = exchanger.TotalPrice.ToString();
            // From here on there are two values per line. Each oWT_ member fills the third cell of
            // its inlet row, under the Supply air heading, and each oWA_ member fills the fourth,
            // under Exhaust air. For example, oWT_Temp goes to XrTableCell21 and oWA_Temp to
            // XrTableCell24 in the Temperature row, whose unit cell XrTableCell20 says °C.
            XrTableCell9.Text = exchanger.oWT_Airflow.ToString(); XrTableCell12.Text = exchanger.oWA_Airflow.ToString();
            XrTableCell15.Text = exchanger.oWT_Actualairflow.ToString(); XrTableCell18.Text = exchanger.oWA_Actualairflow.ToString();
            XrTableCell21.Text = exchanger.oWT_Temp.ToString(); XrTableCell24.Text = exchanger.oWA_Temp.ToString();
            XrTableCell27.Text = exchanger.oWT_Watercontent.ToString(); XrTableCell30.Text = exchanger.oWA_Watercontent.ToString();
            XrTableCell33.Text = exchanger.oWT_RH.ToString(); XrTableCell36.Text = exchanger.oWA_RH.ToString();
            XrTableCell39.Text = exchanger.oWT_Enthalpy.ToString(); XrTableCell42.Text = exchanger.oWA_Enthalpy.ToString();
            // The outlet table uses o2WT_ and o2WA_ members with the same column rule. Its first
            // data row is Actual air flow, with XrTableCell51 and XrTableCell54. The header row
            // XrTableRow8 gets no values.
            XrTableCell51.Text = exchanger.o2WT_Actualairflow.ToString(); XrTableCell54.Text = exchanger.o2WA_Actualairflow.ToString();
            XrTableCell57.Text = exchanger.o2WT_ActualairMassflow.ToString(); XrTableCell60.Text = exchanger.o2WA_ActualairMassflow.ToString();
            XrTableCell63.Text = exchanger.o2WT_Temp.ToString(); XrTableCell66.Text = exchanger.o2WA_Temp.ToString();
            XrTableCell69.Text = exchanger.o2WT_Watercontent.ToString(); XrTableCell72.Text = exchanger.o2WA_Watercontent.ToString();
            XrTableCell75.Text = exchanger.o2WT_RH.ToString(); XrTableCell78.Text = exchanger.o2WA_RH.ToString();
            XrTableCell81.Text = exchanger.o2WT_Enthalpy.ToString(); XrTableCell84.Text = exchanger.o2WA_Enthalpy.ToString();
            XrTableCell87.Text = exchanger.o2WT_Airvelocity.ToString(); XrTableCell90.Text = exchanger.o2WA_Airvelocity.ToString();
            // Both efficiency rows read only the o2WT_ value, which goes in the Supply air column.
            // XrTableCell96 and XrTableCell102 under Exhaust air are not written by this handler.
            XrTableCell93.Text = exchanger.o2WT_Efficiencydry.ToString();
            XrTableCell99.Text = exchanger.o2WT_Efficiencywet.ToString();
            XrTableCell105.Text = exchanger.o2WT_Heatrecodry.ToString(); XrTableCell108.Text = exchanger.o2WA_Heatrecodry.ToString();
            XrTableCell111.Text = exchanger.o2WT_Heatrecowet.ToString(); XrTableCell114.Text = exchanger.o2WA_Heatrecowet.ToString();
            // The Condensate row is the reverse of the efficiency rows. Only XrTableCell120 under
            // Exhaust air is set, from o2WA_Condens, and XrTableCell117 under Supply air is not
            // written here.
            XrTableCell120.Text = exchanger.o2WA_Condens.ToString();
            // The plain pressure drop row, with XrTableCell123 and XrTableCell126, and the
            // standard-condition row, with XrTableCell129 and XrTableCell132, are filled from
            // separate members. Nothing here derives one from the other.
            XrTableCell123.Text = exchanger.o2WT_Pressdrop.ToString(); XrTableCell126.Text = exchanger.o2WA_Pressdrop.ToString();
            XrTableCell129.Text = exchanger.o2WT_PressdropStandardCondition.ToString(); XrTableCell132.Text = exchanger.o2WA_PressdropStandardCondition.ToString();
            // The footer values come from the runtime, not from exchanger. DateTime.Now is
            // formatted with the current culture's default date and time pattern.
            // Application.ProductName and ProductVersion are read from the running Windows Forms
            // application's assembly information, so they describe the executable hosting the
            // report.
            XrLblDateTimeStamp.Text = System.DateTime.Now.ToString(); XrLblProgramName.Text = System.Windows.Forms.Application.ProductName; XrLblSoftwareVersion.Text = System.Windows.Forms.Application.ProductVersion;
        }
    }
}
