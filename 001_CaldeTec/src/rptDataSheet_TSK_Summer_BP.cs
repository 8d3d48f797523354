using System.Runtime.CompilerServices;
using DevExpress.XtraPrinting;
using DevExpress.XtraReports.UI;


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
            get {
                return _TopMargin;
            }

            [MethodImpl(MethodImplOptions.Synchronized)]
            set {
                _TopMargin = value;
            }
        }

        /// <summary>
        /// Follows the same pattern as Detail: an unlocked read and a setter that locks this
        /// instance.
        /// </summary>
        internal virtual DevExpress.XtraReports.UI.BottomMarginBand BottomMargin {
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
            get {
                return _XrLabel1;
            }

            [MethodImpl(MethodImplOptions.Synchronized)]
            set {
                _XrLabel1 = value;
            }
        }

        internal virtual DevExpress.XtraReports.UI.XRLabel XrLabel6 {
            get {
                return _XrLabel6;
            }

            [MethodImpl(MethodImplOptions.Synchronized)]
            set {
                _XrLabel6 = value;
            }
        }

        internal virtual DevExpress.XtraReports.UI.XRLabel XrLabel5 {
            get {
                return _XrLabel5;
            }

            [MethodImpl(MethodImplOptions.Synchronized)]
            set {
                _XrLabel5 = value;
            }
        }

        internal virtual DevExpress.XtraReports.UI.XRLabel XrLabel4 {
            get {
                return _XrLabel4;
            }

            [MethodImpl(MethodImplOptions.Synchronized)]
            set {
                _XrLabel4 = value;
            }
        }

        internal virtual DevExpress.XtraReports.UI.XRLabel XrLabel3 {
            get {
                return _XrLabel3;
            }

            [MethodImpl(MethodImplOptions.Synchronized)]
            set {
                _XrLabel3 = value;
            }
        }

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
            get {
                return _XrTableCell1;
            }

            [MethodImpl(MethodImplOptions.Synchronized)]
            set {
                _XrTableCell1 = value;
            }
        }

        internal virtual DevExpress.XtraReports.UI.XRTableCell XrTableCell4 {
            get {
                return _XrTableCell4;
            }

            [MethodImpl(MethodImplOptions.Synchronized)]
            set {
                _XrTableCell4 = value;
            }
        }

        internal virtual DevExpress.XtraReports.UI.XRTableCell XrTableCell5 {
            get {
                return _XrTableCell5;
            }

            [MethodImpl(MethodImplOptions.Synchronized)]
            set {
                _XrTableCell5 = value;
            }
        }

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

        internal virtual DevExpress.XtraReports.UI.XRTableCell XrTableCell10 {
            get {
                return _XrTableCell10;
            }

            [MethodImpl(MethodImplOptions.Synchronized)]
            set {
                _XrTableCell10 = value;
            }
        }

        internal virtual DevExpress.XtraReports.UI.XRTableCell XrTableCell11 {
            get {
                return _XrTableCell11;
            }

            [MethodImpl(MethodImplOptions.Synchronized)]
            set {
                _XrTableCell11 = value;
            }
        }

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
            get {
                return _XrTableRow8;
            }

            [MethodImpl(MethodImplOptions.Synchronized)]
            set {
                _XrTableRow8 = value;
            }
        }

        internal virtual DevExpress.XtraReports.UI.XRTableCell XrTableCell43 {
            get {
                return _XrTableCell43;
            }

            [MethodImpl(MethodImplOptions.Synchronized)]
            set {
                _XrTableCell43 = value;
            }
        }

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
            get {
                return _XrTableRow13;
            }

            [MethodImpl(MethodImplOptions.Synchronized)]
            set {
                _XrTableRow13 = value;
            }
        }

        internal virtual DevExpress.XtraReports.UI.XRTableCell XrTableCell73 {
            get {
                return _XrTableCell73;
            }

            [MethodImpl(MethodImplOptions.Synchronized)]
            set {
                _XrTableCell73 = value;
            }
        }

        internal virtual DevExpress.XtraReports.UI.XRTableCell XrTableCell76 {
            get {
                return _XrTableCell76;
            }

            [MethodImpl(MethodImplOptions.Synchronized)]
            set {
                _XrTableCell76 = value;
            }
        }
    }
}
