/*
 * Builds a data sheet titled "Data sheet TSK - summer, with bypass" as a DevExpress report, and
 * fills it from the exchanger values when the document is generated. The constructor runs
 * InitializeComponent. That method creates the margin, header, detail and footer bands and places
 * caption labels, value labels, three picture boxes and two four-column tables in them. Each
 * control is stored through a property so it can be reached again by name. The BeforePrint handler
 * then copies exchanger values into the value labels and table cells and stamps the footer. The
 * controls must exist before that handler runs, so InitializeComponent builds them all first and
 * subscribes the handler as its last step.
 */
using System.Drawing;
using System.Runtime.CompilerServices;
using DevExpress.XtraPrinting;
using DevExpress.XtraReports.UI;
using static CaldeTec.ReportLayout;


namespace CaldeTec
{
    public partial class rptDataSheet_TSK_Summer_BP : DevExpress.XtraReports.UI.XtraReport
    {
        /// <summary>
        /// Each control is exposed through a virtual property rather than a bare field, so a
        /// derived report can override the accessor to run code whenever a control reference is
        /// swapped. The getter returns the backing field as is and may return null before it is
        /// assigned.
        /// </summary>
        internal virtual DevExpress.XtraReports.UI.DetailBand Detail {
            get {
                // The getter takes no lock, so a read can overlap a write. Because a reference
                // assignment is atomic, the reader gets either the old control or the new one,
                // never a mix of the two.
                return _Detail;
            }

            // Synchronized on an instance setter takes a lock on this report object for the
            // duration of the assignment. Every setter in this class shares that one lock, and so
            // does any other code that locks on the report instance.
            [MethodImpl(MethodImplOptions.Synchronized)]
            set {
                // This only replaces the stored reference. It does not add the band to the report
                // or remove the previous one, so the report's band collection and this property
                // can disagree if only one of them is changed.
                _Detail = value;
            }
        }

        /// <summary>
        /// Follows the same pattern as Detail: an unlocked read and a setter that locks this
        /// instance.
        /// </summary>
        internal virtual DevExpress.XtraReports.UI.TopMarginBand TopMargin {
            // Bands.AddRange at the end of InitializeComponent reads this getter, so the band
            // registered with the report is whatever this property holds at that moment.
            get {
                return _TopMargin;
            }

            // InitializeComponent assigns the band through this property, not the field, so an
            // override of this setter runs during the base constructor, before a derived class's
            // own constructor body.
            [MethodImpl(MethodImplOptions.Synchronized)]
            set {
                // InitializeComponent sets this band's height to 50, the same value it gives
                // BottomMargin.
                _TopMargin = value;
            }
        }

        /// <summary>
        /// Follows the same pattern as Detail: an unlocked read and a setter that locks this
        /// instance.
        /// </summary>
        internal virtual DevExpress.XtraReports.UI.BottomMarginBand BottomMargin {
            // Like TopMargin, this band is assigned and then read back by Bands.AddRange inside
            // InitializeComponent, so with these accessors as written it is not null once
            // construction finishes.
            get {
                return _BottomMargin;
            }

            [MethodImpl(MethodImplOptions.Synchronized)]
            set {
                _BottomMargin = value;
            }
        }

        /// <summary>
        /// This is the header band that holds the labels and tables. Reassigning it here leaves the
        /// controls already placed in the old band where they were.
        /// </summary>
        internal virtual DevExpress.XtraReports.UI.ReportHeaderBand ReportHeader {
            // InitializeComponent gives this band a height of 70 and adds only the title label
            // XrLabel1 to it. The caption labels, pictures and both tables go into Detail instead.
            get {
                return _ReportHeader;
            }

            [MethodImpl(MethodImplOptions.Synchronized)]
            set {
                _ReportHeader = value;
            }
        }

        /// <summary>
        /// The header labels each follow the Detail pattern. Reassigning one swaps only the
        /// reference held here, while the label object placed in the layout stays where it is.
        /// </summary>
        internal virtual DevExpress.XtraReports.UI.XRLabel XrLabel1 {
            // Holds the title text set at construction. BeforePrint does not change it, so every
            // generated document shows the same title.
            get {
                return _XrLabel1;
            }

            [MethodImpl(MethodImplOptions.Synchronized)]
            set {
                _XrLabel1 = value;
            }
        }

        /// <summary>
        /// Caption "Length [mm]" in Detail. The value shown beside it is XrLblExchanger_Length,
        /// which BeforePrint fills from exchanger.Exchanger_Length.
        /// </summary>
        internal virtual DevExpress.XtraReports.UI.XRLabel XrLabel6 {
            get {
                return _XrLabel6;
            }

            [MethodImpl(MethodImplOptions.Synchronized)]
            set {
                _XrLabel6 = value;
            }
        }

        /// <summary>
        /// Caption "Exchanger width [mm]". Its value label XrLblExchanger_Width receives
        /// exchanger.Exchanger_Width.
        /// </summary>
        internal virtual DevExpress.XtraReports.UI.XRLabel XrLabel5 {
            get {
                return _XrLabel5;
            }

            [MethodImpl(MethodImplOptions.Synchronized)]
            set {
                _XrLabel5 = value;
            }
        }

        /// <summary>
        /// Caption "Quantity and sizes". Its value label receives
        /// exchanger.Exchanger_QuantityAndSizes directly, with no ToString call.
        /// </summary>
        internal virtual DevExpress.XtraReports.UI.XRLabel XrLabel4 {
            get {
                return _XrLabel4;
            }

            [MethodImpl(MethodImplOptions.Synchronized)]
            set {
                _XrLabel4 = value;
            }
        }

        /// <summary>
        /// Caption "Quantity", shown beside XrLblExchanger_Quantity, which BeforePrint fills from
        /// exchanger.Exchanger_Quantity.
        /// </summary>
        internal virtual DevExpress.XtraReports.UI.XRLabel XrLabel3 {
            get {
                return _XrLabel3;
            }

            [MethodImpl(MethodImplOptions.Synchronized)]
            set {
                _XrLabel3 = value;
            }
        }

        /// <summary>
        /// Caption "Type", the first caption created in Detail, paired with XrLblExchanger_Type.
        /// </summary>
        internal virtual DevExpress.XtraReports.UI.XRLabel XrLabel2 {
            get {
                return _XrLabel2;
            }

            [MethodImpl(MethodImplOptions.Synchronized)]
            set {
                _XrLabel2 = value;
            }
        }

        /// <summary>
        /// The first results table. Its rows and cells are exposed one by one below, so code that
        /// fills them can reach a cell directly instead of indexing into the table's rows.
        /// </summary>
        internal virtual DevExpress.XtraReports.UI.XRTable XrTable1 {
            // InitializeComponent places this table at bounds (0, 260, 650, 140) in Detail, so it
            // covers y 260 to 400. That is just below the picture boxes, the lowest of which ends
            // at y 170 + 80 = 250.
            get {
                return _XrTable1;
            }

            [MethodImpl(MethodImplOptions.Synchronized)]
            set {
                _XrTable1 = value;
            }
        }

        /// <summary>
        /// A row reference is kept on its own. Replacing it here does not change which rows the
        /// table actually contains.
        /// </summary>
        internal virtual DevExpress.XtraReports.UI.XRTableRow XrTableRow1 {
            // Header row of the inlet table. The column titles in XrTableCell5 and XrTableCell6
            // sit above the value cells that BeforePrint fills from the oZT_ and oZA_ members.
            get {
                return _XrTableRow1;
            }

            [MethodImpl(MethodImplOptions.Synchronized)]
            set {
                _XrTableRow1 = value;
            }
        }

        /// <summary>
        /// Cell numbers skip within each row (1, then 4, 5, 6). Code that fills cells has to use
        /// these exact names, because the numbers cannot be derived from the row index.
        /// </summary>
        internal virtual DevExpress.XtraReports.UI.XRTableCell XrTableCell1 {
            // Caption "Inlet" in the leftmost column. Each row below puts its quantity name in
            // this same column.
            get {
                return _XrTableCell1;
            }

            [MethodImpl(MethodImplOptions.Synchronized)]
            set {
                _XrTableCell1 = value;
            }
        }

        /// <summary>
        /// Created with no caption argument. It sits above the column that holds units such as m³/h
        /// and °C in the rows below.
        /// </summary>
        internal virtual DevExpress.XtraReports.UI.XRTableCell XrTableCell4 {
            get {
                return _XrTableCell4;
            }

            [MethodImpl(MethodImplOptions.Synchronized)]
            set {
                _XrTableCell4 = value;
            }
        }

        /// <summary>
        /// "Supply air" column title. In each inlet data row the third cell (11, 17, 23, 29, 35,
        /// 41) takes an oZT_ value.
        /// </summary>
        internal virtual DevExpress.XtraReports.UI.XRTableCell XrTableCell5 {
            get {
                return _XrTableCell5;
            }

            [MethodImpl(MethodImplOptions.Synchronized)]
            set {
                _XrTableCell5 = value;
            }
        }

        /// <summary>
        /// "Exhaust air" column title. The fourth cell of each inlet data row (12, 18, 24, 30, 36,
        /// 42) takes the matching oZA_ value.
        /// </summary>
        internal virtual DevExpress.XtraReports.UI.XRTableCell XrTableCell6 {
            get {
                return _XrTableCell6;
            }

            [MethodImpl(MethodImplOptions.Synchronized)]
            set {
                _XrTableCell6 = value;
            }
        }

        /// <summary>
        /// Each row follows the pattern of the first row. Its first cell continues the numbering by
        /// six (7, then 10, 11, 12).
        /// </summary>
        internal virtual DevExpress.XtraReports.UI.XRTableRow XrTableRow2 {
            // "Air flow" row with unit m³/h. BeforePrint writes oZT_Airflow into XrTableCell11 and
            // oZA_Airflow into XrTableCell12.
            get {
                return _XrTableRow2;
            }

            [MethodImpl(MethodImplOptions.Synchronized)]
            set {
                _XrTableRow2 = value;
            }
        }

        internal virtual DevExpress.XtraReports.UI.XRTableCell XrTableCell7 {
            get {
                return _XrTableCell7;
            }

            [MethodImpl(MethodImplOptions.Synchronized)]
            set {
                _XrTableCell7 = value;
            }
        }

        /// <summary>
        /// Unit cell holding "m³/h". Its text is set only at construction and is not touched at
        /// print time.
        /// </summary>
        internal virtual DevExpress.XtraReports.UI.XRTableCell XrTableCell10 {
            get {
                return _XrTableCell10;
            }

            [MethodImpl(MethodImplOptions.Synchronized)]
            set {
                _XrTableCell10 = value;
            }
        }

        /// <summary>
        /// Receives exchanger.oZT_Airflow as text in BeforePrint. For a value of 3000 it shows 3000
        /// under Supply air, next to the m³/h unit.
        /// </summary>
        internal virtual DevExpress.XtraReports.UI.XRTableCell XrTableCell11 {
            get {
                return _XrTableCell11;
            }

            [MethodImpl(MethodImplOptions.Synchronized)]
            set {
                _XrTableCell11 = value;
            }
        }

        /// <summary>
        /// Exhaust-side counterpart of XrTableCell11, filled from exchanger.oZA_Airflow.
        /// </summary>
        internal virtual DevExpress.XtraReports.UI.XRTableCell XrTableCell12 {
            get {
                return _XrTableCell12;
            }

            [MethodImpl(MethodImplOptions.Synchronized)]
            set {
                _XrTableCell12 = value;
            }
        }

        /// <summary>
        /// Same row layout as the rows above, with cells numbered 13, 16, 17 and 18.
        /// </summary>
        internal virtual DevExpress.XtraReports.UI.XRTableRow XrTableRow3 {
            // "Actual air flow" row in m³/h. Its values go into XrTableCell17 and XrTableCell18
            // from oZT_Actualairflow and oZA_Actualairflow.
            get {
                return _XrTableRow3;
            }

            [MethodImpl(MethodImplOptions.Synchronized)]
            set {
                _XrTableRow3 = value;
            }
        }

        internal virtual DevExpress.XtraReports.UI.XRTableCell XrTableCell13 {
            get {
                return _XrTableCell13;
            }

            [MethodImpl(MethodImplOptions.Synchronized)]
            set {
                _XrTableCell13 = value;
            }
        }

        internal virtual DevExpress.XtraReports.UI.XRTableCell XrTableCell16 {
            get {
                return _XrTableCell16;
            }

            [MethodImpl(MethodImplOptions.Synchronized)]
            set {
                _XrTableCell16 = value;
            }
        }

        internal virtual DevExpress.XtraReports.UI.XRTableCell XrTableCell17 {
            get {
                return _XrTableCell17;
            }

            [MethodImpl(MethodImplOptions.Synchronized)]
            set {
                _XrTableCell17 = value;
            }
        }

        internal virtual DevExpress.XtraReports.UI.XRTableCell XrTableCell18 {
            get {
                return _XrTableCell18;
            }

            [MethodImpl(MethodImplOptions.Synchronized)]
            set {
                _XrTableCell18 = value;
            }
        }

        /// <summary>
        /// Same row layout as the rows above, with cells numbered 19, 22, 23 and 24.
        /// </summary>
        internal virtual DevExpress.XtraReports.UI.XRTableRow XrTableRow4 {
            // "Temperature" row in °C, filled in XrTableCell23 and XrTableCell24 from oZT_Temp and
            // oZA_Temp.
            get {
                return _XrTableRow4;
            }

            [MethodImpl(MethodImplOptions.Synchronized)]
            set {
                _XrTableRow4 = value;
            }
        }

        internal virtual DevExpress.XtraReports.UI.XRTableCell XrTableCell19 {
            get {
                return _XrTableCell19;
            }

            [MethodImpl(MethodImplOptions.Synchronized)]
            set {
                _XrTableCell19 = value;
            }
        }

        internal virtual DevExpress.XtraReports.UI.XRTableCell XrTableCell22 {
            get {
                return _XrTableCell22;
            }

            [MethodImpl(MethodImplOptions.Synchronized)]
            set {
                _XrTableCell22 = value;
            }
        }

        internal virtual DevExpress.XtraReports.UI.XRTableCell XrTableCell23 {
            get {
                return _XrTableCell23;
            }

            [MethodImpl(MethodImplOptions.Synchronized)]
            set {
                _XrTableCell23 = value;
            }
        }

        internal virtual DevExpress.XtraReports.UI.XRTableCell XrTableCell24 {
            get {
                return _XrTableCell24;
            }

            [MethodImpl(MethodImplOptions.Synchronized)]
            set {
                _XrTableCell24 = value;
            }
        }

        /// <summary>
        /// "Water content" row in g/kg, filled in XrTableCell29 and XrTableCell30.
        /// </summary>
        internal virtual DevExpress.XtraReports.UI.XRTableRow XrTableRow5 {
            get {
                return _XrTableRow5;
            }

            [MethodImpl(MethodImplOptions.Synchronized)]
            set {
                _XrTableRow5 = value;
            }
        }

        internal virtual DevExpress.XtraReports.UI.XRTableCell XrTableCell25 {
            get {
                return _XrTableCell25;
            }

            [MethodImpl(MethodImplOptions.Synchronized)]
            set {
                _XrTableCell25 = value;
            }
        }

        internal virtual DevExpress.XtraReports.UI.XRTableCell XrTableCell28 {
            get {
                return _XrTableCell28;
            }

            [MethodImpl(MethodImplOptions.Synchronized)]
            set {
                _XrTableCell28 = value;
            }
        }

        internal virtual DevExpress.XtraReports.UI.XRTableCell XrTableCell29 {
            get {
                return _XrTableCell29;
            }

            [MethodImpl(MethodImplOptions.Synchronized)]
            set {
                _XrTableCell29 = value;
            }
        }

        internal virtual DevExpress.XtraReports.UI.XRTableCell XrTableCell30 {
            get {
                return _XrTableCell30;
            }

            [MethodImpl(MethodImplOptions.Synchronized)]
            set {
                _XrTableCell30 = value;
            }
        }

        /// <summary>
        /// "Relative humidity" row in %, filled in XrTableCell35 and XrTableCell36 from oZT_RH and
        /// oZA_RH.
        /// </summary>
        internal virtual DevExpress.XtraReports.UI.XRTableRow XrTableRow6 {
            get {
                return _XrTableRow6;
            }

            [MethodImpl(MethodImplOptions.Synchronized)]
            set {
                _XrTableRow6 = value;
            }
        }

        internal virtual DevExpress.XtraReports.UI.XRTableCell XrTableCell31 {
            get {
                return _XrTableCell31;
            }

            [MethodImpl(MethodImplOptions.Synchronized)]
            set {
                _XrTableCell31 = value;
            }
        }

        internal virtual DevExpress.XtraReports.UI.XRTableCell XrTableCell34 {
            get {
                return _XrTableCell34;
            }

            [MethodImpl(MethodImplOptions.Synchronized)]
            set {
                _XrTableCell34 = value;
            }
        }

        internal virtual DevExpress.XtraReports.UI.XRTableCell XrTableCell35 {
            get {
                return _XrTableCell35;
            }

            [MethodImpl(MethodImplOptions.Synchronized)]
            set {
                _XrTableCell35 = value;
            }
        }

        internal virtual DevExpress.XtraReports.UI.XRTableCell XrTableCell36 {
            get {
                return _XrTableCell36;
            }

            [MethodImpl(MethodImplOptions.Synchronized)]
            set {
                _XrTableCell36 = value;
            }
        }

        /// <summary>
        /// "Enthalpy" row in kJ/kg, the last row of the inlet table, filled in XrTableCell41 and
        /// XrTableCell42.
        /// </summary>
        internal virtual DevExpress.XtraReports.UI.XRTableRow XrTableRow7 {
            get {
                return _XrTableRow7;
            }

            [MethodImpl(MethodImplOptions.Synchronized)]
            set {
                _XrTableRow7 = value;
            }
        }

        internal virtual DevExpress.XtraReports.UI.XRTableCell XrTableCell37 {
            get {
                return _XrTableCell37;
            }

            [MethodImpl(MethodImplOptions.Synchronized)]
            set {
                _XrTableCell37 = value;
            }
        }

        internal virtual DevExpress.XtraReports.UI.XRTableCell XrTableCell40 {
            get {
                return _XrTableCell40;
            }

            [MethodImpl(MethodImplOptions.Synchronized)]
            set {
                _XrTableCell40 = value;
            }
        }

        internal virtual DevExpress.XtraReports.UI.XRTableCell XrTableCell41 {
            get {
                return _XrTableCell41;
            }

            [MethodImpl(MethodImplOptions.Synchronized)]
            set {
                _XrTableCell41 = value;
            }
        }

        internal virtual DevExpress.XtraReports.UI.XRTableCell XrTableCell42 {
            get {
                return _XrTableCell42;
            }

            [MethodImpl(MethodImplOptions.Synchronized)]
            set {
                _XrTableCell42 = value;
            }
        }

        /// <summary>
        /// The second results table. Its cell numbering continues from the first table (43 onward),
        /// so no cell name is repeated across the two tables.
        /// </summary>
        internal virtual DevExpress.XtraReports.UI.XRTable XrTable2 {
            // Placed at bounds (0, 410, 650, 300), so it covers y 410 to 710 and ends 10 units
            // above the bottom of Detail, whose height is 720. InitializeComponent gives it the
            // Outlet header row plus fourteen data rows, Row9 through Row22.
            get {
                return _XrTable2;
            }

            [MethodImpl(MethodImplOptions.Synchronized)]
            set {
                _XrTable2 = value;
            }
        }

        /// <summary>
        /// Same four-cell row layout as in the first table, with cells numbered 43, 46, 47 and 48.
        /// </summary>
        internal virtual DevExpress.XtraReports.UI.XRTableRow XrTableRow8 {
            // Outlet header row. It has "Supply air" in XrTableCell47 and "Exhaust air" in
            // XrTableCell48, above the cells filled from the o2ZT_ and o2ZA_ members.
            get {
                return _XrTableRow8;
            }

            [MethodImpl(MethodImplOptions.Synchronized)]
            set {
                _XrTableRow8 = value;
            }
        }

        /// <summary>
        /// Caption "Outlet" in the leftmost column of the second table.
        /// </summary>
        internal virtual DevExpress.XtraReports.UI.XRTableCell XrTableCell43 {
            get {
                return _XrTableCell43;
            }

            [MethodImpl(MethodImplOptions.Synchronized)]
            set {
                _XrTableCell43 = value;
            }
        }

        /// <summary>
        /// Created with no caption argument, above the unit column of the outlet rows (m³/h, kg/h,
        /// °C and so on).
        /// </summary>
        internal virtual DevExpress.XtraReports.UI.XRTableCell XrTableCell46 {
            get {
                return _XrTableCell46;
            }

            [MethodImpl(MethodImplOptions.Synchronized)]
            set {
                _XrTableCell46 = value;
            }
        }

        internal virtual DevExpress.XtraReports.UI.XRTableCell XrTableCell47 {
            get {
                return _XrTableCell47;
            }

            [MethodImpl(MethodImplOptions.Synchronized)]
            set {
                _XrTableCell47 = value;
            }
        }

        internal virtual DevExpress.XtraReports.UI.XRTableCell XrTableCell48 {
            get {
                return _XrTableCell48;
            }

            [MethodImpl(MethodImplOptions.Synchronized)]
            set {
                _XrTableCell48 = value;
            }
        }

        /// <summary>
        /// "Actual air flow" row in m³/h. XrTableCell53 and XrTableCell54 receive
        /// o2ZT_Actualairflow and o2ZA_Actualairflow.
        /// </summary>
        internal virtual DevExpress.XtraReports.UI.XRTableRow XrTableRow9 {
            get {
                return _XrTableRow9;
            }

            [MethodImpl(MethodImplOptions.Synchronized)]
            set {
                _XrTableRow9 = value;
            }
        }

        internal virtual DevExpress.XtraReports.UI.XRTableCell XrTableCell49 {
            get {
                return _XrTableCell49;
            }

            [MethodImpl(MethodImplOptions.Synchronized)]
            set {
                _XrTableCell49 = value;
            }
        }

        internal virtual DevExpress.XtraReports.UI.XRTableCell XrTableCell52 {
            get {
                return _XrTableCell52;
            }

            [MethodImpl(MethodImplOptions.Synchronized)]
            set {
                _XrTableCell52 = value;
            }
        }

        internal virtual DevExpress.XtraReports.UI.XRTableCell XrTableCell53 {
            get {
                return _XrTableCell53;
            }

            [MethodImpl(MethodImplOptions.Synchronized)]
            set {
                _XrTableCell53 = value;
            }
        }

        internal virtual DevExpress.XtraReports.UI.XRTableCell XrTableCell54 {
            get {
                return _XrTableCell54;
            }

            [MethodImpl(MethodImplOptions.Synchronized)]
            set {
                _XrTableCell54 = value;
            }
        }

        /// <summary>
        /// "Actual air mass flow" row in kg/h, filled in XrTableCell59 and XrTableCell60.
        /// </summary>
        internal virtual DevExpress.XtraReports.UI.XRTableRow XrTableRow10 {
            get {
                return _XrTableRow10;
            }

            [MethodImpl(MethodImplOptions.Synchronized)]
            set {
                _XrTableRow10 = value;
            }
        }

        internal virtual DevExpress.XtraReports.UI.XRTableCell XrTableCell55 {
            get {
                return _XrTableCell55;
            }

            [MethodImpl(MethodImplOptions.Synchronized)]
            set {
                _XrTableCell55 = value;
            }
        }

        internal virtual DevExpress.XtraReports.UI.XRTableCell XrTableCell58 {
            get {
                return _XrTableCell58;
            }

            [MethodImpl(MethodImplOptions.Synchronized)]
            set {
                _XrTableCell58 = value;
            }
        }

        internal virtual DevExpress.XtraReports.UI.XRTableCell XrTableCell59 {
            get {
                return _XrTableCell59;
            }

            [MethodImpl(MethodImplOptions.Synchronized)]
            set {
                _XrTableCell59 = value;
            }
        }

        internal virtual DevExpress.XtraReports.UI.XRTableCell XrTableCell60 {
            get {
                return _XrTableCell60;
            }

            [MethodImpl(MethodImplOptions.Synchronized)]
            set {
                _XrTableCell60 = value;
            }
        }

        /// <summary>
        /// Outlet "Temperature" row in °C, filled in XrTableCell65 and XrTableCell66.
        /// </summary>
        internal virtual DevExpress.XtraReports.UI.XRTableRow XrTableRow11 {
            get {
                return _XrTableRow11;
            }

            [MethodImpl(MethodImplOptions.Synchronized)]
            set {
                _XrTableRow11 = value;
            }
        }

        internal virtual DevExpress.XtraReports.UI.XRTableCell XrTableCell61 {
            get {
                return _XrTableCell61;
            }

            [MethodImpl(MethodImplOptions.Synchronized)]
            set {
                _XrTableCell61 = value;
            }
        }

        internal virtual DevExpress.XtraReports.UI.XRTableCell XrTableCell64 {
            get {
                return _XrTableCell64;
            }

            [MethodImpl(MethodImplOptions.Synchronized)]
            set {
                _XrTableCell64 = value;
            }
        }

        internal virtual DevExpress.XtraReports.UI.XRTableCell XrTableCell65 {
            get {
                return _XrTableCell65;
            }

            [MethodImpl(MethodImplOptions.Synchronized)]
            set {
                _XrTableCell65 = value;
            }
        }

        internal virtual DevExpress.XtraReports.UI.XRTableCell XrTableCell66 {
            get {
                return _XrTableCell66;
            }

            [MethodImpl(MethodImplOptions.Synchronized)]
            set {
                _XrTableCell66 = value;
            }
        }

        /// <summary>
        /// Outlet "Water content" row in g/kg, filled in XrTableCell71 and XrTableCell72.
        /// </summary>
        internal virtual DevExpress.XtraReports.UI.XRTableRow XrTableRow12 {
            get {
                return _XrTableRow12;
            }

            [MethodImpl(MethodImplOptions.Synchronized)]
            set {
                _XrTableRow12 = value;
            }
        }

        internal virtual DevExpress.XtraReports.UI.XRTableCell XrTableCell67 {
            get {
                return _XrTableCell67;
            }

            [MethodImpl(MethodImplOptions.Synchronized)]
            set {
                _XrTableCell67 = value;
            }
        }

        internal virtual DevExpress.XtraReports.UI.XRTableCell XrTableCell70 {
            get {
                return _XrTableCell70;
            }

            [MethodImpl(MethodImplOptions.Synchronized)]
            set {
                _XrTableCell70 = value;
            }
        }

        internal virtual DevExpress.XtraReports.UI.XRTableCell XrTableCell71 {
            get {
                return _XrTableCell71;
            }

            [MethodImpl(MethodImplOptions.Synchronized)]
            set {
                _XrTableCell71 = value;
            }
        }

        internal virtual DevExpress.XtraReports.UI.XRTableCell XrTableCell72 {
            get {
                return _XrTableCell72;
            }

            [MethodImpl(MethodImplOptions.Synchronized)]
            set {
                _XrTableCell72 = value;
            }
        }

        /// <summary>
        /// This last row exposes only two cells (73 and 76), unlike the four in each earlier row.
        /// Code that fills it must not expect a third or fourth cell here.
        /// </summary>
        internal virtual DevExpress.XtraReports.UI.XRTableRow XrTableRow13 {
            // InitializeComponent also adds XrTableCell77 and XrTableCell78 to this row, and
            // BeforePrint writes o2ZT_RH and o2ZA_RH into those two cells.
            get {
                return _XrTableRow13;
            }

            [MethodImpl(MethodImplOptions.Synchronized)]
            set {
                _XrTableRow13 = value;
            }
        }

        /// <summary>
        /// Caption cell "Relative humidity" of the outlet table.
        /// </summary>
        internal virtual DevExpress.XtraReports.UI.XRTableCell XrTableCell73 {
            get {
                return _XrTableCell73;
            }

            [MethodImpl(MethodImplOptions.Synchronized)]
            set {
                _XrTableCell73 = value;
            }
        }

        /// <summary>
        /// Unit cell "%" for the outlet relative humidity row.
        /// </summary>
        internal virtual DevExpress.XtraReports.UI.XRTableCell XrTableCell76 {
            get {
                return _XrTableCell76;
            }

            [MethodImpl(MethodImplOptions.Synchronized)]
            set {
                _XrTableCell76 = value;
            }
        }
        /// <summary>
        /// Backing fields for the properties above. Each holds null until InitializeComponent
        /// assigns it through its property, and the shown code reads and writes them only through
        /// those properties.
        /// </summary>
        private DevExpress.XtraReports.UI.DetailBand _Detail;
        private DevExpress.XtraReports.UI.TopMarginBand _TopMargin;
        private DevExpress.XtraReports.UI.BottomMarginBand _BottomMargin;
        private DevExpress.XtraReports.UI.ReportHeaderBand _ReportHeader;
        private DevExpress.XtraReports.UI.XRLabel _XrLabel1;
        private DevExpress.XtraReports.UI.XRLabel _XrLabel6;
        private DevExpress.XtraReports.UI.XRLabel _XrLabel5;
        private DevExpress.XtraReports.UI.XRLabel _XrLabel4;
        private DevExpress.XtraReports.UI.XRLabel _XrLabel3;
        private DevExpress.XtraReports.UI.XRLabel _XrLabel2;
        private DevExpress.XtraReports.UI.XRTable _XrTable1;
        private DevExpress.XtraReports.UI.XRTableRow _XrTableRow1;
        private DevExpress.XtraReports.UI.XRTableCell _XrTableCell1;
        private DevExpress.XtraReports.UI.XRTableCell _XrTableCell4;
        private DevExpress.XtraReports.UI.XRTableCell _XrTableCell5;
        private DevExpress.XtraReports.UI.XRTableCell _XrTableCell6;
        private DevExpress.XtraReports.UI.XRTableRow _XrTableRow2;
        private DevExpress.XtraReports.UI.XRTableCell _XrTableCell7;
        private DevExpress.XtraReports.UI.XRTableCell _XrTableCell10;
        private DevExpress.XtraReports.UI.XRTableCell _XrTableCell11;
        private DevExpress.XtraReports.UI.XRTableCell _XrTableCell12;
        private DevExpress.XtraReports.UI.XRTableRow _XrTableRow3;
        private DevExpress.XtraReports.UI.XRTableCell _XrTableCell13;
        private DevExpress.XtraReports.UI.XRTableCell _XrTableCell16;
        private DevExpress.XtraReports.UI.XRTableCell _XrTableCell17;
        private DevExpress.XtraReports.UI.XRTableCell _XrTableCell18;
        private DevExpress.XtraReports.UI.XRTableRow _XrTableRow4;
        private DevExpress.XtraReports.UI.XRTableCell _XrTableCell19;
        private DevExpress.XtraReports.UI.XRTableCell _XrTableCell22;
        private DevExpress.XtraReports.UI.XRTableCell _XrTableCell23;
        private DevExpress.XtraReports.UI.XRTableCell _XrTableCell24;
        private DevExpress.XtraReports.UI.XRTableRow _XrTableRow5;
        private DevExpress.XtraReports.UI.XRTableCell _XrTableCell25;
        private DevExpress.XtraReports.UI.XRTableCell _XrTableCell28;
        private DevExpress.XtraReports.UI.XRTableCell _XrTableCell29;
        private DevExpress.XtraReports.UI.XRTableCell _XrTableCell30;
        private DevExpress.XtraReports.UI.XRTableRow _XrTableRow6;
        private DevExpress.XtraReports.UI.XRTableCell _XrTableCell31;
        private DevExpress.XtraReports.UI.XRTableCell _XrTableCell34;
        private DevExpress.XtraReports.UI.XRTableCell _XrTableCell35;
        private DevExpress.XtraReports.UI.XRTableCell _XrTableCell36;
        private DevExpress.XtraReports.UI.XRTableRow _XrTableRow7;
        private DevExpress.XtraReports.UI.XRTableCell _XrTableCell37;
        private DevExpress.XtraReports.UI.XRTableCell _XrTableCell40;
        private DevExpress.XtraReports.UI.XRTableCell _XrTableCell41;
        private DevExpress.XtraReports.UI.XRTableCell _XrTableCell42;
        private DevExpress.XtraReports.UI.XRTable _XrTable2;
        private DevExpress.XtraReports.UI.XRTableRow _XrTableRow8;
        private DevExpress.XtraReports.UI.XRTableCell _XrTableCell43;
        private DevExpress.XtraReports.UI.XRTableCell _XrTableCell46;
        private DevExpress.XtraReports.UI.XRTableCell _XrTableCell47;
        private DevExpress.XtraReports.UI.XRTableCell _XrTableCell48;
        private DevExpress.XtraReports.UI.XRTableRow _XrTableRow9;
        private DevExpress.XtraReports.UI.XRTableCell _XrTableCell49;
        private DevExpress.XtraReports.UI.XRTableCell _XrTableCell52;
        private DevExpress.XtraReports.UI.XRTableCell _XrTableCell53;
        private DevExpress.XtraReports.UI.XRTableCell _XrTableCell54;
        private DevExpress.XtraReports.UI.XRTableRow _XrTableRow10;
        private DevExpress.XtraReports.UI.XRTableCell _XrTableCell55;
        private DevExpress.XtraReports.UI.XRTableCell _XrTableCell58;
        private DevExpress.XtraReports.UI.XRTableCell _XrTableCell59;
        private DevExpress.XtraReports.UI.XRTableCell _XrTableCell60;
        private DevExpress.XtraReports.UI.XRTableRow _XrTableRow11;
        private DevExpress.XtraReports.UI.XRTableCell _XrTableCell61;
        private DevExpress.XtraReports.UI.XRTableCell _XrTableCell64;
        private DevExpress.XtraReports.UI.XRTableCell _XrTableCell65;
        private DevExpress.XtraReports.UI.XRTableCell _XrTableCell66;
        private DevExpress.XtraReports.UI.XRTableRow _XrTableRow12;
        private DevExpress.XtraReports.UI.XRTableCell _XrTableCell67;
        private DevExpress.XtraReports.UI.XRTableCell _XrTableCell70;
        private DevExpress.XtraReports.UI.XRTableCell _XrTableCell71;
        private DevExpress.XtraReports.UI.XRTableCell _XrTableCell72;
        private DevExpress.XtraReports.UI.XRTableRow _XrTableRow13;
        private DevExpress.XtraReports.UI.XRTableCell _XrTableCell73;
        private DevExpress.XtraReports.UI.XRTableCell _XrTableCell76;

        /// <summary>
        /// All layout work happens in this constructor. Each new instance therefore builds its own
        /// bands and controls and subscribes its own BeforePrint handler exactly once.
        /// </summary>
        public rptDataSheet_TSK_Summer_BP()
        {
          // Before this call every control property is null. BeforePrint dereferences those
          // properties, so this call must complete before the report generates a document.
          InitializeComponent();
        }

        /// <summary>
        /// These members are auto-properties. InitializeComponent assigns them like the others, but
        /// their setters take no lock on the report instance.
        /// </summary>
        internal virtual XRLabel XrLblExchanger_Length { get; set; }
        /// <summary>
        /// Value label beside "Height [mm]", filled from exchanger.Exchanger_Height.
        /// </summary>
        internal virtual XRLabel XrLblExchanger_Height { get; set; }
        /// <summary>
        /// Value label for the "Bypass width [mm]" caption. BeforePrint fills it from
        /// exchanger.Bypass_Width.
        /// </summary>
        internal virtual XRLabel XrLblExchanger_Bypass_With { get; set; }
        /// <summary>
        /// "Pressure drop" row of the outlet table, in Pa. o2ZT_Pressdrop and o2ZA_Pressdrop go
        /// into XrTableCell125 and XrTableCell126.
        /// </summary>
        internal virtual XRTableRow XrTableRow21 { get; set; }
        internal virtual XRTableCell XrTableCell121 { get; set; }
        /// <summary>
        /// Unit cell "Pa" for the pressure drop row.
        /// </summary>
        internal virtual XRTableCell XrTableCell124 { get; set; }
        internal virtual XRTableCell XrTableCell125 { get; set; }
        internal virtual XRTableCell XrTableCell126 { get; set; }
        /// <summary>
        /// Last row of the outlet table, "Pressure drop standard condition" in Pa, filled in
        /// XrTableCell131 and XrTableCell132.
        /// </summary>
        internal virtual XRTableRow XrTableRow22 { get; set; }
        internal virtual XRTableCell XrTableCell127 { get; set; }
        internal virtual XRTableCell XrTableCell130 { get; set; }
        internal virtual XRTableCell XrTableCell131 { get; set; }
        internal virtual XRTableCell XrTableCell132 { get; set; }
        /// <summary>
        /// One of the three page-footer labels. BeforePrint writes the time into it once per
        /// document, so every page of that document shows the same stamp.
        /// </summary>
        internal virtual XRLabel XrLblDateTimeStamp { get; set; }
        /// <summary>
        /// Footer label that receives Application.ProductName.
        /// </summary>
        internal virtual XRLabel XrLblProgramName { get; set; }
        /// <summary>
        /// Footer label that receives Application.ProductVersion.
        /// </summary>
        internal virtual XRLabel XrLblSoftwareVersion { get; set; }

        /// <summary>
        /// Builds the layout in one pass. Each control is created inside the array passed to
        /// Controls.AddRange or Rows.AddRange and assigned to its property in the same expression,
        /// so the band and the property hold the same object. Detail is 720 high. It holds the
        /// label pairs, three picture boxes stacked at y 0, 85 and 170 (each 80 high) between x 420
        /// and 650, and the two tables below them. Bands are added in the order top margin, header,
        /// detail, page footer, bottom margin. BeforePrint is subscribed last, after every control
        /// it touches exists.
        /// </summary>
        private void InitializeComponent()
        {
          TopMargin = new TopMarginBand { HeightF = 50 };
          ReportHeader = new ReportHeaderBand { HeightF = 70 };
          ReportHeader.Controls.AddRange(new XRControl[] { XrLabel1 = L("Data sheet TSK - summer, with bypass", 130, 20, 520) });
          Detail = new DetailBand { HeightF = 720 };
          Detail.Controls.AddRange(new XRControl[] {
            XrLabel2 = L("Type", 0, 0, 200), XrLblExchanger_Type = L("", 200, 0, 200),
            XrLabel3 = L("Quantity", 0, 20, 200), XrLblExchanger_Quantity = L("", 200, 20, 200),
            XrLabel4 = L("Quantity and sizes", 0, 40, 200), XrLblExchanger_QuantityAndSizes = L("", 200, 40, 200),
            XrLabel5 = L("Exchanger width [mm]", 0, 60, 200), XrLblExchanger_Width = L("", 200, 60, 200),
            XrLabel6 = L("Length [mm]", 0, 80, 200), XrLblExchanger_Length = L("", 200, 80, 200),
            XrLabel7 = L("Height [mm]", 0, 100, 200), XrLblExchanger_Height = L("", 200, 100, 200),
            XrLabel8 = L("Opening height [mm]", 0, 120, 200), XrLblExchanger_OpeningHeight = L("", 200, 120, 200),
            XrLabel9 = L("Bypass width [mm]", 0, 140, 200), XrLblExchanger_Bypass_With = L("", 200, 140, 200),
            XrLabel10 = L("Total width [mm]", 0, 160, 200), XrLblExchanger_Total_With = L("", 200, 160, 200),
            XrLabel11 = L("Barometric pressure [hPa]", 0, 180, 200), XrLblBarometricPressure = L("", 200, 180, 200),
            XrLabel12 = L("Total weight [kg]", 0, 200, 200), XrLblTotalWeight = L("", 200, 200, 200),
            XrLabel13 = L("Total price [€]", 0, 220, 200), XrLblTotalPrice = L("", 200, 220, 200),
            XrPictureBox2 = new XRPictureBox { BoundsF = new RectangleF(420, 0, 230, 80) },
            XrPictureBox3 = new XRPictureBox { BoundsF = new RectangleF(420, 85, 230, 80) },
            XrPictureBox4 = new XRPictureBox { BoundsF = new RectangleF(420, 170, 230, 80) },
            XrTable1 = new XRTable { BoundsF = new RectangleF(0, 260, 650, 140) },
            XrTable2 = new XRTable { BoundsF = new RectangleF(0, 410, 650, 300) } });
          XrTable1.Rows.AddRange(new[] {
            XrTableRow1 = R(XrTableCell1 = C("Inlet", 2.5f), XrTableCell4 = C(), XrTableCell5 = C("Supply air"), XrTableCell6 = C("Exhaust air")),
            XrTableRow2 = R(XrTableCell7 = C("Air flow", 2.5f), XrTableCell10 = C("m³/h"), XrTableCell11 = C(), XrTableCell12 = C()),
            XrTableRow3 = R(XrTableCell13 = C("Actual air flow", 2.5f), XrTableCell16 = C("m³/h"), XrTableCell17 = C(), XrTableCell18 = C()),
            XrTableRow4 = R(XrTableCell19 = C("Temperature", 2.5f), XrTableCell22 = C("°C"), XrTableCell23 = C(), XrTableCell24 = C()),
            XrTableRow5 = R(XrTableCell25 = C("Water content", 2.5f), XrTableCell28 = C("g/kg"), XrTableCell29 = C(), XrTableCell30 = C()),
            XrTableRow6 = R(XrTableCell31 = C("Relative humidity", 2.5f), XrTableCell34 = C("%"), XrTableCell35 = C(), XrTableCell36 = C()),
            XrTableRow7 = R(XrTableCell37 = C("Enthalpy", 2.5f), XrTableCell40 = C("kJ/kg"), XrTableCell41 = C(), XrTableCell42 = C()) });
          XrTable2.Rows.AddRange(new[] {
            XrTableRow8 = R(XrTableCell43 = C("Outlet", 2.5f), XrTableCell46 = C(), XrTableCell47 = C("Supply air"), XrTableCell48 = C("Exhaust air")),
            XrTableRow9 = R(XrTableCell49 = C("Actual air flow", 2.5f), XrTableCell52 = C("m³/h"), XrTableCell53 = C(), XrTableCell54 = C()),
            XrTableRow10 = R(XrTableCell55 = C("Actual air mass flow", 2.5f), XrTableCell58 = C("kg/h"), XrTableCell59 = C(), XrTableCell60 = C()),
            XrTableRow11 = R(XrTableCell61 = C("Temperature", 2.5f), XrTableCell64 = C("°C"), XrTableCell65 = C(), XrTableCell66 = C()),
            XrTableRow12 = R(XrTableCell67 = C("Water content", 2.5f), XrTableCell70 = C("g/kg"), XrTableCell71 = C(), XrTableCell72 = C()),
            XrTableRow13 = R(XrTableCell73 = C("Relative humidity", 2.5f), XrTableCell76 = C("%"), XrTableCell77 = C(), XrTableCell78 = C()),
            XrTableRow14 = R(XrTableCell79 = C("Enthalpy", 2.5f), XrTableCell82 = C("kJ/kg"), XrTableCell83 = C(), XrTableCell84 = C()),
            XrTableRow15 = R(XrTableCell85 = C("Air velocity", 2.5f), XrTableCell88 = C("m/s"), XrTableCell89 = C(), XrTableCell90 = C()),
            XrTableRow16 = R(XrTableCell91 = C("Efficiency dry", 2.5f), XrTableCell94 = C("%"), XrTableCell95 = C(), XrTableCell96 = C()),
            XrTableRow17 = R(XrTableCell97 = C("Efficiency wet", 2.5f), XrTableCell100 = C("%"), XrTableCell101 = C(), XrTableCell102 = C()),
            XrTableRow18 = R(XrTableCell103 = C("Heat recovery dry", 2.5f), XrTableCell106 = C("kW"), XrTableCell107 = C(), XrTableCell108 = C()),
            XrTableRow19 = R(XrTableCell109 = C("Heat recovery wet", 2.5f), XrTableCell112 = C("kW"), XrTableCell113 = C(), XrTableCell114 = C()),
            XrTableRow20 = R(XrTableCell115 = C("Condensate", 2.5f), XrTableCell118 = C("kg/h"), XrTableCell119 = C(), XrTableCell120 = C()),
            XrTableRow21 = R(XrTableCell121 = C("Pressure drop", 2.5f), XrTableCell124 = C("Pa"), XrTableCell125 = C(), XrTableCell126 = C()),
            XrTableRow22 = R(XrTableCell127 = C("Pressure drop standard condition", 2.5f), XrTableCell130 = C("Pa"), XrTableCell131 = C(), XrTableCell132 = C()) });
          PageFooter = new PageFooterBand { HeightF = 30 };
          PageFooter.Controls.AddRange(new XRControl[] { XrLblDateTimeStamp = L("", 0, 5, 200), XrLblProgramName = L("", 200, 5, 250), XrLblSoftwareVersion = L("", 450, 5, 200) });
          BottomMargin = new BottomMarginBand { HeightF = 50 };
          Bands.AddRange(new Band[] { TopMargin, ReportHeader, Detail, PageFooter, BottomMargin });
          BeforePrint += rptDataSheet_TSK_Summer_BP_BeforePrint;
        }

        /// <summary>
        /// Runs when the report builds its document for preview, print or export, and reads
        /// exchanger at that moment. A change to exchanger made afterwards shows up only once the
        /// document is built again. Only value labels, value cells and footer labels are written
        /// here; captions and unit cells keep their text from InitializeComponent.
        /// </summary>
        private void rptDataSheet_TSK_Summer_BP_BeforePrint(object sender, System.Drawing.Printing.PrintEventArgs e)
        {
          // Assigned without conversion, so the label shows Exchanger_Type as it stands.
          XrLblExchanger_Type.Text = exchanger.Exchanger_Type;
          // ToString is called with no format or culture, so the text is the value's default form
          // and nothing is rounded here.
          XrLblExchanger_Quantity.Text = exchanger.Exchanger_Quantity.ToString();
          XrLblExchanger_QuantityAndSizes.Text = exchanger.Exchanger_QuantityAndSizes;
          XrLblExchanger_Width.Text = exchanger.Exchanger_Width.ToString();
          // Length, height and opening height use the same default conversion, each going into the
          // label beside its caption.
          XrLblExchanger_Length.Text = exchanger.Exchanger_Length.ToString();
          XrLblExchanger_Height.Text = exchanger.Exchanger_Height.ToString();
          XrLblExchanger_OpeningHeight.Text = exchanger.Exchanger_OpeningHeight.ToString();
          // The label named XrLblExchanger_Bypass_With takes Bypass_Width.
          XrLblExchanger_Bypass_With.Text = exchanger.Bypass_Width.ToString();
          // The label beside "Total width [mm]" shows exchanger.AvailableWidth, not a sum worked
          // out here.
          XrLblExchanger_Total_With.Text = exchanger.AvailableWidth.ToString();
          // Shown beside the "[hPa]" caption; no unit conversion is applied here.
          XrLblBarometricPressure.Text = exchanger.BarometricPressure.ToString();
          // Weight goes beside the "[kg]" caption and, on the next line, price beside the "[€]"
          // caption, both as default text.
          XrLblTotalWeight.Text = exchanger.TotalWeight.ToString();
          XrLblTotalPrice.Text = exchanger.TotalPrice.ToString();
          // Each line fills one inlet row, with the oZT_ value under Supply air and the oZA_ value
          // under Exhaust air.
          XrTableCell11.Text = exchanger.oZT_Airflow.ToString(); XrTableCell12.Text = exchanger.oZA_Airflow.ToString();
          XrTableCell17.Text = exchanger.oZT_Actualairflow.ToString(); XrTableCell18.Text = exchanger.oZA_Actualairflow.ToString();
          // Temperatures land in the °C row, cells 23 and 24.
          XrTableCell23.Text = exchanger.oZT_Temp.ToString(); XrTableCell24.Text = exchanger.oZA_Temp.ToString();
          XrTableCell29.Text = exchanger.oZT_Watercontent.ToString(); XrTableCell30.Text = exchanger.oZA_Watercontent.ToString();
          XrTableCell35.Text = exchanger.oZT_RH.ToString(); XrTableCell36.Text = exchanger.oZA_RH.ToString();
          XrTableCell41.Text = exchanger.oZT_Enthalpy.ToString(); XrTableCell42.Text = exchanger.oZA_Enthalpy.ToString();
          // The outlet table starts here. Its header row takes no values, so filling begins with
          // the actual air flow cells 53 and 54.
          XrTableCell53.Text = exchanger.o2ZT_Actualairflow.ToString(); XrTableCell54.Text = exchanger.o2ZA_Actualairflow.ToString();
          // Mass flow values for the kg/h row.
          XrTableCell59.Text = exchanger.o2ZT_ActualairMassflow.ToString(); XrTableCell60.Text = exchanger.o2ZA_ActualairMassflow.ToString();
          XrTableCell65.Text = exchanger.o2ZT_Temp.ToString(); XrTableCell66.Text = exchanger.o2ZA_Temp.ToString();
          XrTableCell71.Text = exchanger.o2ZT_Watercontent.ToString(); XrTableCell72.Text = exchanger.o2ZA_Watercontent.ToString();
          // These are the relative humidity value cells of XrTableRow13.
          XrTableCell77.Text = exchanger.o2ZT_RH.ToString(); XrTableCell78.Text = exchanger.o2ZA_RH.ToString();
          XrTableCell83.Text = exchanger.o2ZT_Enthalpy.ToString(); XrTableCell84.Text = exchanger.o2ZA_Enthalpy.ToString();
          // Air velocity values for the m/s row.
          XrTableCell89.Text = exchanger.o2ZT_Airvelocity.ToString(); XrTableCell90.Text = exchanger.o2ZA_Airvelocity.ToString();
          // Only the supply-side dry efficiency is written. The exhaust-side cell of this row,
          // XrTableCell96, is not set here.
          XrTableCell95.Text = exchanger.o2ZT_Efficiencydry.ToString();
          // Likewise only the supply-side wet efficiency is written; XrTableCell102 is not set
          // here.
          XrTableCell101.Text = exchanger.o2ZT_Efficiencywet.ToString();
          // Dry heat recovery in kW is written for both sides; the next line does the same for wet
          // heat recovery.
          XrTableCell107.Text = exchanger.o2ZT_Heatrecodry.ToString(); XrTableCell108.Text = exchanger.o2ZA_Heatrecodry.ToString();
          XrTableCell113.Text = exchanger.o2ZT_Heatrecowet.ToString(); XrTableCell114.Text = exchanger.o2ZA_Heatrecowet.ToString();
          // Condensate in kg/h is written only to the supply-side cell XrTableCell119.
          XrTableCell119.Text = exchanger.o2ZT_Condens.ToString();
          // Pressure drop in Pa for both sides of the outlet table.
          XrTableCell125.Text = exchanger.o2ZT_Pressdrop.ToString(); XrTableCell126.Text = exchanger.o2ZA_Pressdrop.ToString();
          // Standard-condition pressure drop, the last outlet row.
          XrTableCell131.Text = exchanger.o2ZT_PressdropStandardCondition.ToString(); XrTableCell132.Text = exchanger.o2ZA_PressdropStandardCondition.ToString();
          // DateTime.Now gives local time, and its ToString uses the current culture's date
          // format. ProductName and ProductVersion come from the running application's assembly
          // information, so the footer names the program, not this report class.
          XrLblDateTimeStamp.Text = System.DateTime.Now.ToString(); XrLblProgramName.Text = System.Windows.Forms.Application.ProductName; XrLblSoftwareVersion.Text = System.Windows.Forms.Application.ProductVersion;
        }
    }
}
