using DevExpress.XtraReports.UI;
using Microsoft.VisualBasic;
using Microsoft.VisualBasic.CompilerServices;
using System.Diagnostics;
using System.Runtime.CompilerServices;

namespace CaldeTec
{
  public partial class rptDataSheet_TS_Summer_BP : XtraReport
  {
    /// <summary>
    /// Every property in this class follows one pattern: the getter returns the backing field
    /// without taking a lock, and the setter is marked Synchronized. So only writes are serialized,
    /// and a reader on another thread can see either the old or the new element while a swap is
    /// under way.
    /// </summary>
    internal virtual DetailBand Detail
    {
      // The getter stays virtual and internal, so a subclass in the same assembly can override it.
      // An override must return the element the band actually contains, or code that reads this
      // property will act on a control that is never printed.
      get
      {
        return this._Detail;
      }
      // MethodImplOptions.Synchronized on an instance setter locks the report object itself for
      // the whole call. Any outside code that also locks this report will wait behind these
      // setters, and the reverse. Avoid holding such a lock while assigning elements, or the two
      // can deadlock.
      [DebuggerHidden, MethodImpl(MethodImplOptions.Synchronized)] set
      {
        // This is a plain reference swap. The new band is not added to the report's Bands
        // collection here, and the old one is not removed. Assigning a different band changes only
        // what this property returns, not what the report renders.
        this._Detail = value;
      }
    }

    /// <summary>
    /// TopMargin and BottomMargin hold the margin bands of the printed sheet. Replacing one through
    /// this property does not resize the page margins, which remain as the report defines them.
    /// </summary>
    internal virtual TopMarginBand TopMargin
    {
      get
      {
        return this._TopMargin;
      }
      // DebuggerHidden keeps the debugger from stepping into this setter. A breakpoint placed
      // inside it is not hit, so watch the field or the caller instead.
      [DebuggerHidden, MethodImpl(MethodImplOptions.Synchronized)] set
      {
        this._TopMargin = value;
      }
    }

    internal virtual BottomMarginBand BottomMargin
    {
      get
      {
        return this._BottomMargin;
      }
      [DebuggerHidden, MethodImpl(MethodImplOptions.Synchronized)] set
      {
        this._BottomMargin = value;
      }
    }

    /// <summary>
    /// The report header band carries the title labels and tables of the data sheet, so it prints
    /// once at the start of the document. It does not repeat on each page.
    /// </summary>
    internal virtual ReportHeaderBand ReportHeader
    {
      get
      {
        return this._ReportHeader;
      }
      [DebuggerHidden, MethodImpl(MethodImplOptions.Synchronized)] set
      {
        this._ReportHeader = value;
      }
    }

    /// <summary>
    /// XrLabel1 through XrLabel6 are the fixed labels of the sheet. Their setters only store the
    /// reference, so text, font and position must be set on the control itself, before or after it
    /// is assigned here.
    /// </summary>
    internal virtual XRLabel XrLabel1
    {
      get
      {
        return this._XrLabel1;
      }
      [DebuggerHidden, MethodImpl(MethodImplOptions.Synchronized)] set
      {
        this._XrLabel1 = value;
      }
    }

    internal virtual XRLabel XrLabel6
    {
      get
      {
        return this._XrLabel6;
      }
      [DebuggerHidden, MethodImpl(MethodImplOptions.Synchronized)] set
      {
        this._XrLabel6 = value;
      }
    }

    internal virtual XRLabel XrLabel5
    {
      get
      {
        return this._XrLabel5;
      }
      [DebuggerHidden, MethodImpl(MethodImplOptions.Synchronized)] set
      {
        this._XrLabel5 = value;
      }
    }

    internal virtual XRLabel XrLabel4
    {
      get
      {
        return this._XrLabel4;
      }
      [DebuggerHidden, MethodImpl(MethodImplOptions.Synchronized)] set
      {
        this._XrLabel4 = value;
      }
    }

    internal virtual XRLabel XrLabel3
    {
      get
      {
        return this._XrLabel3;
      }
      [DebuggerHidden, MethodImpl(MethodImplOptions.Synchronized)] set
      {
        this._XrLabel3 = value;
      }
    }

    internal virtual XRLabel XrLabel2
    {
      get
      {
        return this._XrLabel2;
      }
      [DebuggerHidden, MethodImpl(MethodImplOptions.Synchronized)] set
      {
        this._XrLabel2 = value;
      }
    }

    /// <summary>
    /// XrTable1 holds XrTableRow1 through XrTableRow7, and each row holds four cells. Swapping a
    /// table here does not move its rows. The row and cell properties below still point at the old
    /// children until they are reassigned as well.
    /// </summary>
    internal virtual XRTable XrTable1
    {
      get
      {
        return this._XrTable1;
      }
      [DebuggerHidden, MethodImpl(MethodImplOptions.Synchronized)] set
      {
        this._XrTable1 = value;
      }
    }

    /// <summary>
    /// Rows and cells are exposed on their own so that values can be written per cell. Keep each
    /// row's properties consistent with the row that actually contains them, or writes will land in
    /// a detached control.
    /// </summary>
    internal virtual XRTableRow XrTableRow1
    {
      get
      {
        return this._XrTableRow1;
      }
      [DebuggerHidden, MethodImpl(MethodImplOptions.Synchronized)] set
      {
        this._XrTableRow1 = value;
      }
    }

    /// <summary>
    /// The cell numbers within a row are not consecutive, for example 1, 4, 5 and 6. Map cells by
    /// the property name exactly as it stands, not by position.
    /// </summary>
    internal virtual XRTableCell XrTableCell1
    {
      get
      {
        return this._XrTableCell1;
      }
      [DebuggerHidden, MethodImpl(MethodImplOptions.Synchronized)] set
      {
        this._XrTableCell1 = value;
      }
    }

    internal virtual XRTableCell XrTableCell4
    {
      get
      {
        return this._XrTableCell4;
      }
      [DebuggerHidden, MethodImpl(MethodImplOptions.Synchronized)] set
      {
        this._XrTableCell4 = value;
      }
    }

    internal virtual XRTableCell XrTableCell5
    {
      get
      {
        return this._XrTableCell5;
      }
      [DebuggerHidden, MethodImpl(MethodImplOptions.Synchronized)] set
      {
        this._XrTableCell5 = value;
      }
    }

    internal virtual XRTableCell XrTableCell6
    {
      get
      {
        return this._XrTableCell6;
      }
      [DebuggerHidden, MethodImpl(MethodImplOptions.Synchronized)] set
      {
        this._XrTableCell6 = value;
      }
    }

    /// <summary>
    /// XrTableRow2 groups cells 7, 10, 11 and 12. This follows the same per-row step of six used by
    /// every later row.
    /// </summary>
    internal virtual XRTableRow XrTableRow2
    {
      get
      {
        return this._XrTableRow2;
      }
      [DebuggerHidden, MethodImpl(MethodImplOptions.Synchronized)] set
      {
        this._XrTableRow2 = value;
      }
    }

    internal virtual XRTableCell XrTableCell7
    {
      get
      {
        return this._XrTableCell7;
      }
      [DebuggerHidden, MethodImpl(MethodImplOptions.Synchronized)] set
      {
        this._XrTableCell7 = value;
      }
    }

    internal virtual XRTableCell XrTableCell10
    {
      get
      {
        return this._XrTableCell10;
      }
      [DebuggerHidden, MethodImpl(MethodImplOptions.Synchronized)] set
      {
        this._XrTableCell10 = value;
      }
    }

    internal virtual XRTableCell XrTableCell11
    {
      get
      {
        return this._XrTableCell11;
      }
      [DebuggerHidden, MethodImpl(MethodImplOptions.Synchronized)] set
      {
        this._XrTableCell11 = value;
      }
    }

    internal virtual XRTableCell XrTableCell12
    {
      get
      {
        return this._XrTableCell12;
      }
      [DebuggerHidden, MethodImpl(MethodImplOptions.Synchronized)] set
      {
        this._XrTableCell12 = value;
      }
    }

    internal virtual XRTableRow XrTableRow3
    {
      get
      {
        return this._XrTableRow3;
      }
      [DebuggerHidden, MethodImpl(MethodImplOptions.Synchronized)] set
      {
        this._XrTableRow3 = value;
      }
    }

    internal virtual XRTableCell XrTableCell13
    {
      get
      {
        return this._XrTableCell13;
      }
      [DebuggerHidden, MethodImpl(MethodImplOptions.Synchronized)] set
      {
        this._XrTableCell13 = value;
      }
    }

    internal virtual XRTableCell XrTableCell16
    {
      get
      {
        return this._XrTableCell16;
      }
      [DebuggerHidden, MethodImpl(MethodImplOptions.Synchronized)] set
      {
        this._XrTableCell16 = value;
      }
    }

    internal virtual XRTableCell XrTableCell17
    {
      get
      {
        return this._XrTableCell17;
      }
      [DebuggerHidden, MethodImpl(MethodImplOptions.Synchronized)] set
      {
        this._XrTableCell17 = value;
      }
    }

    internal virtual XRTableCell XrTableCell18
    {
      get
      {
        return this._XrTableCell18;
      }
      [DebuggerHidden, MethodImpl(MethodImplOptions.Synchronized)] set
      {
        this._XrTableCell18 = value;
      }
    }

    /// <summary>
    /// XrTableRow4 groups cells 19, 22, 23 and 24. A given row number n starts at cell 6n−5, for
    /// example 6·4−5 = 19.
    /// </summary>
    internal virtual XRTableRow XrTableRow4
    {
      get
      {
        return this._XrTableRow4;
      }
      [DebuggerHidden, MethodImpl(MethodImplOptions.Synchronized)] set
      {
        this._XrTableRow4 = value;
      }
    }

    internal virtual XRTableCell XrTableCell19
    {
      get
      {
        return this._XrTableCell19;
      }
      [DebuggerHidden, MethodImpl(MethodImplOptions.Synchronized)] set
      {
        this._XrTableCell19 = value;
      }
    }

    internal virtual XRTableCell XrTableCell22
    {
      get
      {
        return this._XrTableCell22;
      }
      [DebuggerHidden, MethodImpl(MethodImplOptions.Synchronized)] set
      {
        this._XrTableCell22 = value;
      }
    }

    internal virtual XRTableCell XrTableCell23
    {
      get
      {
        return this._XrTableCell23;
      }
      [DebuggerHidden, MethodImpl(MethodImplOptions.Synchronized)] set
      {
        this._XrTableCell23 = value;
      }
    }

    internal virtual XRTableCell XrTableCell24
    {
      get
      {
        return this._XrTableCell24;
      }
      [DebuggerHidden, MethodImpl(MethodImplOptions.Synchronized)] set
      {
        this._XrTableCell24 = value;
      }
    }

    internal virtual XRTableRow XrTableRow5
    {
      get
      {
        return this._XrTableRow5;
      }
      [DebuggerHidden, MethodImpl(MethodImplOptions.Synchronized)] set
      {
        this._XrTableRow5 = value;
      }
    }

    internal virtual XRTableCell XrTableCell25
    {
      get
      {
        return this._XrTableCell25;
      }
      [DebuggerHidden, MethodImpl(MethodImplOptions.Synchronized)] set
      {
        this._XrTableCell25 = value;
      }
    }

    internal virtual XRTableCell XrTableCell28
    {
      get
      {
        return this._XrTableCell28;
      }
      [DebuggerHidden, MethodImpl(MethodImplOptions.Synchronized)] set
      {
        this._XrTableCell28 = value;
      }
    }

    internal virtual XRTableCell XrTableCell29
    {
      get
      {
        return this._XrTableCell29;
      }
      [DebuggerHidden, MethodImpl(MethodImplOptions.Synchronized)] set
      {
        this._XrTableCell29 = value;
      }
    }

    internal virtual XRTableCell XrTableCell30
    {
      get
      {
        return this._XrTableCell30;
      }
      [DebuggerHidden, MethodImpl(MethodImplOptions.Synchronized)] set
      {
        this._XrTableCell30 = value;
      }
    }

    internal virtual XRTableRow XrTableRow6
    {
      get
      {
        return this._XrTableRow6;
      }
      [DebuggerHidden, MethodImpl(MethodImplOptions.Synchronized)] set
      {
        this._XrTableRow6 = value;
      }
    }

    internal virtual XRTableCell XrTableCell31
    {
      get
      {
        return this._XrTableCell31;
      }
      [DebuggerHidden, MethodImpl(MethodImplOptions.Synchronized)] set
      {
        this._XrTableCell31 = value;
      }
    }

    internal virtual XRTableCell XrTableCell34
    {
      get
      {
        return this._XrTableCell34;
      }
      [DebuggerHidden, MethodImpl(MethodImplOptions.Synchronized)] set
      {
        this._XrTableCell34 = value;
      }
    }

    internal virtual XRTableCell XrTableCell35
    {
      get
      {
        return this._XrTableCell35;
      }
      [DebuggerHidden, MethodImpl(MethodImplOptions.Synchronized)] set
      {
        this._XrTableCell35 = value;
      }
    }

    internal virtual XRTableCell XrTableCell36
    {
      get
      {
        return this._XrTableCell36;
      }
      [DebuggerHidden, MethodImpl(MethodImplOptions.Synchronized)] set
      {
        this._XrTableCell36 = value;
      }
    }

    internal virtual XRTableRow XrTableRow7
    {
      get
      {
        return this._XrTableRow7;
      }
      [DebuggerHidden, MethodImpl(MethodImplOptions.Synchronized)] set
      {
        this._XrTableRow7 = value;
      }
    }

    internal virtual XRTableCell XrTableCell37
    {
      get
      {
        return this._XrTableCell37;
      }
      [DebuggerHidden, MethodImpl(MethodImplOptions.Synchronized)] set
      {
        this._XrTableCell37 = value;
      }
    }

    internal virtual XRTableCell XrTableCell40
    {
      get
      {
        return this._XrTableCell40;
      }
      [DebuggerHidden, MethodImpl(MethodImplOptions.Synchronized)] set
      {
        this._XrTableCell40 = value;
      }
    }

    internal virtual XRTableCell XrTableCell41
    {
      get
      {
        return this._XrTableCell41;
      }
      [DebuggerHidden, MethodImpl(MethodImplOptions.Synchronized)] set
      {
        this._XrTableCell41 = value;
      }
    }

    internal virtual XRTableCell XrTableCell42
    {
      get
      {
        return this._XrTableCell42;
      }
      [DebuggerHidden, MethodImpl(MethodImplOptions.Synchronized)] set
      {
        this._XrTableCell42 = value;
      }
    }

    /// <summary>
    /// XrTable2 holds XrTableRow8 through XrTableRow13, with the same four-cell layout as XrTable1.
    /// It has its own reference, so code that fills rows must address the right table.
    /// </summary>
    internal virtual XRTable XrTable2
    {
      get
      {
        return this._XrTable2;
      }
      [DebuggerHidden, MethodImpl(MethodImplOptions.Synchronized)] set
      {
        this._XrTable2 = value;
      }
    }

    /// <summary>
    /// XrTableRow8 begins the second table's rows. Its cells are XrTableCell43, 46, 47 and 48.
    /// </summary>
    internal virtual XRTableRow XrTableRow8
    {
      get
      {
        return this._XrTableRow8;
      }
      [DebuggerHidden, MethodImpl(MethodImplOptions.Synchronized)] set
      {
        this._XrTableRow8 = value;
      }
    }

    internal virtual XRTableCell XrTableCell43
    {
      get
      {
        return this._XrTableCell43;
      }
      [DebuggerHidden, MethodImpl(MethodImplOptions.Synchronized)] set
      {
        this._XrTableCell43 = value;
      }
    }

    internal virtual XRTableCell XrTableCell46
    {
      get
      {
        return this._XrTableCell46;
      }
      [DebuggerHidden, MethodImpl(MethodImplOptions.Synchronized)] set
      {
        this._XrTableCell46 = value;
      }
    }

    internal virtual XRTableCell XrTableCell47
    {
      get
      {
        return this._XrTableCell47;
      }
      [DebuggerHidden, MethodImpl(MethodImplOptions.Synchronized)] set
      {
        this._XrTableCell47 = value;
      }
    }

    internal virtual XRTableCell XrTableCell48
    {
      get
      {
        return this._XrTableCell48;
      }
      [DebuggerHidden, MethodImpl(MethodImplOptions.Synchronized)] set
      {
        this._XrTableCell48 = value;
      }
    }

    internal virtual XRTableRow XrTableRow9
    {
      get
      {
        return this._XrTableRow9;
      }
      [DebuggerHidden, MethodImpl(MethodImplOptions.Synchronized)] set
      {
        this._XrTableRow9 = value;
      }
    }

    internal virtual XRTableCell XrTableCell49
    {
      get
      {
        return this._XrTableCell49;
      }
      [DebuggerHidden, MethodImpl(MethodImplOptions.Synchronized)] set
      {
        this._XrTableCell49 = value;
      }
    }

    internal virtual XRTableCell XrTableCell52
    {
      get
      {
        return this._XrTableCell52;
      }
      [DebuggerHidden, MethodImpl(MethodImplOptions.Synchronized)] set
      {
        this._XrTableCell52 = value;
      }
    }

    internal virtual XRTableCell XrTableCell53
    {
      get
      {
        return this._XrTableCell53;
      }
      [DebuggerHidden, MethodImpl(MethodImplOptions.Synchronized)] set
      {
        this._XrTableCell53 = value;
      }
    }

    internal virtual XRTableCell XrTableCell54
    {
      get
      {
        return this._XrTableCell54;
      }
      [DebuggerHidden, MethodImpl(MethodImplOptions.Synchronized)] set
      {
        this._XrTableCell54 = value;
      }
    }

    /// <summary>
    /// XrTableRow10 starts at cell 6·10−5 = 55, matching XrTableCell55 below.
    /// </summary>
    internal virtual XRTableRow XrTableRow10
    {
      get
      {
        return this._XrTableRow10;
      }
      [DebuggerHidden, MethodImpl(MethodImplOptions.Synchronized)] set
      {
        this._XrTableRow10 = value;
      }
    }

    internal virtual XRTableCell XrTableCell55
    {
      get
      {
        return this._XrTableCell55;
      }
      [DebuggerHidden, MethodImpl(MethodImplOptions.Synchronized)] set
      {
        this._XrTableCell55 = value;
      }
    }

    internal virtual XRTableCell XrTableCell58
    {
      get
      {
        return this._XrTableCell58;
      }
      [DebuggerHidden, MethodImpl(MethodImplOptions.Synchronized)] set
      {
        this._XrTableCell58 = value;
      }
    }

    internal virtual XRTableCell XrTableCell59
    {
      get
      {
        return this._XrTableCell59;
      }
      [DebuggerHidden, MethodImpl(MethodImplOptions.Synchronized)] set
      {
        this._XrTableCell59 = value;
      }
    }

    internal virtual XRTableCell XrTableCell60
    {
      get
      {
        return this._XrTableCell60;
      }
      [DebuggerHidden, MethodImpl(MethodImplOptions.Synchronized)] set
      {
        this._XrTableCell60 = value;
      }
    }

    internal virtual XRTableRow XrTableRow11
    {
      get
      {
        return this._XrTableRow11;
      }
      [DebuggerHidden, MethodImpl(MethodImplOptions.Synchronized)] set
      {
        this._XrTableRow11 = value;
      }
    }

    internal virtual XRTableCell XrTableCell61
    {
      get
      {
        return this._XrTableCell61;
      }
      [DebuggerHidden, MethodImpl(MethodImplOptions.Synchronized)] set
      {
        this._XrTableCell61 = value;
      }
    }

    internal virtual XRTableCell XrTableCell64
    {
      get
      {
        return this._XrTableCell64;
      }
      [DebuggerHidden, MethodImpl(MethodImplOptions.Synchronized)] set
      {
        this._XrTableCell64 = value;
      }
    }

    internal virtual XRTableCell XrTableCell65
    {
      get
      {
        return this._XrTableCell65;
      }
      [DebuggerHidden, MethodImpl(MethodImplOptions.Synchronized)] set
      {
        this._XrTableCell65 = value;
      }
    }

    internal virtual XRTableCell XrTableCell66
    {
      get
      {
        return this._XrTableCell66;
      }
      [DebuggerHidden, MethodImpl(MethodImplOptions.Synchronized)] set
      {
        this._XrTableCell66 = value;
      }
    }

    /// <summary>
    /// XrTableRow12 starts at cell 6·12−5 = 67, as XrTableCell67 below shows.
    /// </summary>
    internal virtual XRTableRow XrTableRow12
    {
      get
      {
        return this._XrTableRow12;
      }
      [DebuggerHidden, MethodImpl(MethodImplOptions.Synchronized)] set
      {
        this._XrTableRow12 = value;
      }
    }

    internal virtual XRTableCell XrTableCell67
    {
      get
      {
        return this._XrTableCell67;
      }
      [DebuggerHidden, MethodImpl(MethodImplOptions.Synchronized)] set
      {
        this._XrTableCell67 = value;
      }
    }

    internal virtual XRTableCell XrTableCell70
    {
      get
      {
        return this._XrTableCell70;
      }
      [DebuggerHidden, MethodImpl(MethodImplOptions.Synchronized)] set
      {
        this._XrTableCell70 = value;
      }
    }

    internal virtual XRTableCell XrTableCell71
    {
      get
      {
        return this._XrTableCell71;
      }
      [DebuggerHidden, MethodImpl(MethodImplOptions.Synchronized)] set
      {
        this._XrTableCell71 = value;
      }
    }

    internal virtual XRTableCell XrTableCell72
    {
      get
      {
        return this._XrTableCell72;
      }
      [DebuggerHidden, MethodImpl(MethodImplOptions.Synchronized)] set
      {
        this._XrTableCell72 = value;
      }
    }

    /// <summary>
    /// XrTableRow13 is the last row shown here. Its cells are XrTableCell73 and XrTableCell76.
    /// </summary>
    internal virtual XRTableRow XrTableRow13
    {
      get
      {
        return this._XrTableRow13;
      }
      [DebuggerHidden, MethodImpl(MethodImplOptions.Synchronized)] set
      {
        this._XrTableRow13 = value;
      }
    }

    internal virtual XRTableCell XrTableCell73
    {
      get
      {
        return this._XrTableCell73;
      }
      [DebuggerHidden, MethodImpl(MethodImplOptions.Synchronized)] set
      {
        this._XrTableCell73 = value;
      }
    }

    /// <summary>
    /// XrTableCell76 is the second cell of XrTableRow13, since 6·13−5 = 73 and 73 + 3 = 76.
    /// </summary>
    internal virtual XRTableCell XrTableCell76
    {
      get
      {
        return this._XrTableCell76;
      }
      [DebuggerHidden, MethodImpl(MethodImplOptions.Synchronized)] set
      {
        this._XrTableCell76 = value;
      }
    }
  }
}
