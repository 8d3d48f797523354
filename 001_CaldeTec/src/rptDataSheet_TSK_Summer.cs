namespace CaldeTec
{
    using Microsoft.VisualBasic.CompilerServices;
    using System.Runtime.CompilerServices;
    using DevExpress.XtraReports.UI;

    public partial class rptDataSheet_TSK_Summer : XtraReport
    {
        /// <summary>
        /// Each control is an internal virtual auto-property rather than a field. Code in the same
        /// assembly can read or replace it, and a subclass there can override it. Every member
        /// below repeats this get/synchronized-set shape.
        /// </summary>
        internal virtual DetailBand Detail
        {
            // The setter locks on this report instance for the whole assignment, so two threads
            // replacing the same control reference run one after the other. The getter takes no
            // lock, so a read that races a write may return either the old or the new reference.
            get; [MethodImpl(MethodImplOptions.Synchronized)]
            set;
        }

        /// <summary>
        /// These auto-properties start as null. Reading a band or cell before something assigns it
        /// yields null, and setting a Text on it then throws.
        /// </summary>
        internal virtual TopMarginBand TopMargin
        {
            // All setters in this class lock on the same object, the report itself. Assigning any
            // one of them therefore waits on every other setter and on any other code that locks
            // on this report.
            get; [MethodImpl(MethodImplOptions.Synchronized)]
            set;
        }

        internal virtual BottomMarginBand BottomMargin
        {
            get; [MethodImpl(MethodImplOptions.Synchronized)]
            set;
        }

        internal virtual ReportHeaderBand ReportHeader
        {
            get; [MethodImpl(MethodImplOptions.Synchronized)]
            set;
        }

        /// <summary>
        /// The order in which these labels are declared has no effect on where they print. Position
        /// and band membership come from the values assigned to the controls, not from this list.
        /// </summary>
        internal virtual XRLabel XrLabel1
        {
            get; [MethodImpl(MethodImplOptions.Synchronized)]
            set;
        }

        internal virtual XRLabel XrLabel6
        {
            get; [MethodImpl(MethodImplOptions.Synchronized)]
            set;
        }

        internal virtual XRLabel XrLabel5
        {
            get; [MethodImpl(MethodImplOptions.Synchronized)]
            set;
        }

        internal virtual XRLabel XrLabel4
        {
            get; [MethodImpl(MethodImplOptions.Synchronized)]
            set;
        }

        internal virtual XRLabel XrLabel3
        {
            get; [MethodImpl(MethodImplOptions.Synchronized)]
            set;
        }

        internal virtual XRLabel XrLabel2
        {
            get; [MethodImpl(MethodImplOptions.Synchronized)]
            set;
        }

        /// <summary>
        /// Declaring a row or cell property after this table does not add it to the table. Rows and
        /// cells join a table only when they are added to its collections at run time. Moving a
        /// declaration here changes nothing in the printed sheet.
        /// </summary>
        internal virtual XRTable XrTable1
        {
            get; [MethodImpl(MethodImplOptions.Synchronized)]
            set;
        }

        /// <summary>
        /// XrTableRow1 to XrTableRow7 follow XrTable1, and each has four cell properties. The cell
        /// numbers skip values, for example 1, 4, 5, 6 for this row. Code that fills cells should
        /// refer to them by these names, not by computing an index from the row number.
        /// </summary>
        internal virtual XRTableRow XrTableRow1
        {
            get; [MethodImpl(MethodImplOptions.Synchronized)]
            set;
        }

        internal virtual XRTableCell XrTableCell1
        {
            get; [MethodImpl(MethodImplOptions.Synchronized)]
            set;
        }

        internal virtual XRTableCell XrTableCell4
        {
            get; [MethodImpl(MethodImplOptions.Synchronized)]
            set;
        }

        internal virtual XRTableCell XrTableCell5
        {
            get; [MethodImpl(MethodImplOptions.Synchronized)]
            set;
        }

        internal virtual XRTableCell XrTableCell6
        {
            get; [MethodImpl(MethodImplOptions.Synchronized)]
            set;
        }

        internal virtual XRTableRow XrTableRow2
        {
            get; [MethodImpl(MethodImplOptions.Synchronized)]
            set;
        }

        internal virtual XRTableCell XrTableCell7
        {
            get; [MethodImpl(MethodImplOptions.Synchronized)]
            set;
        }

        internal virtual XRTableCell XrTableCell10
        {
            get; [MethodImpl(MethodImplOptions.Synchronized)]
            set;
        }

        internal virtual XRTableCell XrTableCell11
        {
            get; [MethodImpl(MethodImplOptions.Synchronized)]
            set;
        }

        internal virtual XRTableCell XrTableCell12
        {
            get; [MethodImpl(MethodImplOptions.Synchronized)]
            set;
        }

        internal virtual XRTableRow XrTableRow3
        {
            get; [MethodImpl(MethodImplOptions.Synchronized)]
            set;
        }

        internal virtual XRTableCell XrTableCell13
        {
            get; [MethodImpl(MethodImplOptions.Synchronized)]
            set;
        }

        internal virtual XRTableCell XrTableCell16
        {
            get; [MethodImpl(MethodImplOptions.Synchronized)]
            set;
        }

        internal virtual XRTableCell XrTableCell17
        {
            get; [MethodImpl(MethodImplOptions.Synchronized)]
            set;
        }

        internal virtual XRTableCell XrTableCell18
        {
            get; [MethodImpl(MethodImplOptions.Synchronized)]
            set;
        }

        internal virtual XRTableRow XrTableRow4
        {
            get; [MethodImpl(MethodImplOptions.Synchronized)]
            set;
        }

        internal virtual XRTableCell XrTableCell19
        {
            get; [MethodImpl(MethodImplOptions.Synchronized)]
            set;
        }

        internal virtual XRTableCell XrTableCell22
        {
            get; [MethodImpl(MethodImplOptions.Synchronized)]
            set;
        }

        internal virtual XRTableCell XrTableCell23
        {
            get; [MethodImpl(MethodImplOptions.Synchronized)]
            set;
        }

        internal virtual XRTableCell XrTableCell24
        {
            get; [MethodImpl(MethodImplOptions.Synchronized)]
            set;
        }

        internal virtual XRTableRow XrTableRow5
        {
            get; [MethodImpl(MethodImplOptions.Synchronized)]
            set;
        }

        internal virtual XRTableCell XrTableCell25
        {
            get; [MethodImpl(MethodImplOptions.Synchronized)]
            set;
        }

        internal virtual XRTableCell XrTableCell28
        {
            get; [MethodImpl(MethodImplOptions.Synchronized)]
            set;
        }

        internal virtual XRTableCell XrTableCell29
        {
            get; [MethodImpl(MethodImplOptions.Synchronized)]
            set;
        }

        internal virtual XRTableCell XrTableCell30
        {
            get; [MethodImpl(MethodImplOptions.Synchronized)]
            set;
        }

        internal virtual XRTableRow XrTableRow6
        {
            get; [MethodImpl(MethodImplOptions.Synchronized)]
            set;
        }

        internal virtual XRTableCell XrTableCell31
        {
            get; [MethodImpl(MethodImplOptions.Synchronized)]
            set;
        }

        internal virtual XRTableCell XrTableCell34
        {
            get; [MethodImpl(MethodImplOptions.Synchronized)]
            set;
        }

        internal virtual XRTableCell XrTableCell35
        {
            get; [MethodImpl(MethodImplOptions.Synchronized)]
            set;
        }

        internal virtual XRTableCell XrTableCell36
        {
            get; [MethodImpl(MethodImplOptions.Synchronized)]
            set;
        }

        internal virtual XRTableRow XrTableRow7
        {
            get; [MethodImpl(MethodImplOptions.Synchronized)]
            set;
        }

        internal virtual XRTableCell XrTableCell37
        {
            get; [MethodImpl(MethodImplOptions.Synchronized)]
            set;
        }

        internal virtual XRTableCell XrTableCell40
        {
            get; [MethodImpl(MethodImplOptions.Synchronized)]
            set;
        }

        internal virtual XRTableCell XrTableCell41
        {
            get; [MethodImpl(MethodImplOptions.Synchronized)]
            set;
        }

        internal virtual XRTableCell XrTableCell42
        {
            get; [MethodImpl(MethodImplOptions.Synchronized)]
            set;
        }

        /// <summary>
        /// XrTableRow8 to XrTableRow13 follow XrTable2 and use the same four-cell pattern, with
        /// cell numbers continuing from the first table.
        /// </summary>
        internal virtual XRTable XrTable2
        {
            get; [MethodImpl(MethodImplOptions.Synchronized)]
            set;
        }

        internal virtual XRTableRow XrTableRow8
        {
            get; [MethodImpl(MethodImplOptions.Synchronized)]
            set;
        }

        internal virtual XRTableCell XrTableCell43
        {
            get; [MethodImpl(MethodImplOptions.Synchronized)]
            set;
        }

        internal virtual XRTableCell XrTableCell46
        {
            get; [MethodImpl(MethodImplOptions.Synchronized)]
            set;
        }

        internal virtual XRTableCell XrTableCell47
        {
            get; [MethodImpl(MethodImplOptions.Synchronized)]
            set;
        }

        internal virtual XRTableCell XrTableCell48
        {
            get; [MethodImpl(MethodImplOptions.Synchronized)]
            set;
        }

        internal virtual XRTableRow XrTableRow9
        {
            get; [MethodImpl(MethodImplOptions.Synchronized)]
            set;
        }

        internal virtual XRTableCell XrTableCell49
        {
            get; [MethodImpl(MethodImplOptions.Synchronized)]
            set;
        }

        internal virtual XRTableCell XrTableCell52
        {
            get; [MethodImpl(MethodImplOptions.Synchronized)]
            set;
        }

        internal virtual XRTableCell XrTableCell53
        {
            get; [MethodImpl(MethodImplOptions.Synchronized)]
            set;
        }

        internal virtual XRTableCell XrTableCell54
        {
            get; [MethodImpl(MethodImplOptions.Synchronized)]
            set;
        }

        internal virtual XRTableRow XrTableRow10
        {
            get; [MethodImpl(MethodImplOptions.Synchronized)]
            set;
        }

        internal virtual XRTableCell XrTableCell55
        {
            get; [MethodImpl(MethodImplOptions.Synchronized)]
            set;
        }

        internal virtual XRTableCell XrTableCell58
        {
            get; [MethodImpl(MethodImplOptions.Synchronized)]
            set;
        }

        internal virtual XRTableCell XrTableCell59
        {
            get; [MethodImpl(MethodImplOptions.Synchronized)]
            set;
        }

        internal virtual XRTableCell XrTableCell60
        {
            get; [MethodImpl(MethodImplOptions.Synchronized)]
            set;
        }

        internal virtual XRTableRow XrTableRow11
        {
            get; [MethodImpl(MethodImplOptions.Synchronized)]
            set;
        }

        internal virtual XRTableCell XrTableCell61
        {
            get; [MethodImpl(MethodImplOptions.Synchronized)]
            set;
        }

        internal virtual XRTableCell XrTableCell64
        {
            get; [MethodImpl(MethodImplOptions.Synchronized)]
            set;
        }

        internal virtual XRTableCell XrTableCell65
        {
            get; [MethodImpl(MethodImplOptions.Synchronized)]
            set;
        }

        internal virtual XRTableCell XrTableCell66
        {
            get; [MethodImpl(MethodImplOptions.Synchronized)]
            set;
        }

        internal virtual XRTableRow XrTableRow12
        {
            get; [MethodImpl(MethodImplOptions.Synchronized)]
            set;
        }

        internal virtual XRTableCell XrTableCell67
        {
            get; [MethodImpl(MethodImplOptions.Synchronized)]
            set;
        }

        internal virtual XRTableCell XrTableCell70
        {
            get; [MethodImpl(MethodImplOptions.Synchronized)]
            set;
        }

        internal virtual XRTableCell XrTableCell71
        {
            get; [MethodImpl(MethodImplOptions.Synchronized)]
            set;
        }

        internal virtual XRTableCell XrTableCell72
        {
            get; [MethodImpl(MethodImplOptions.Synchronized)]
            set;
        }

        /// <summary>
        /// XrTableRow13 has only two cell properties, XrTableCell73 and XrTableCell76, unlike every
        /// other row. A loop that expects four cells per row will find no third or fourth reference
        /// here.
        /// </summary>
        internal virtual XRTableRow XrTableRow13
        {
            get; [MethodImpl(MethodImplOptions.Synchronized)]
            set;
        }

        /// <summary>
        /// This is one of the two cells declared for the last row of XrTable2. Any value meant for
        /// a third or fourth column of that row has no property to go into.
        /// </summary>
        internal virtual XRTableCell XrTableCell73
        {
            get; [MethodImpl(MethodImplOptions.Synchronized)]
            set;
        }

        internal virtual XRTableCell XrTableCell76
        {
            get; [MethodImpl(MethodImplOptions.Synchronized)]
            set;
        }
    }
}
