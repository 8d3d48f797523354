/*
 * Builds a printable summer data sheet for a heat exchanger with bypass, and fills it from the
 * Data_Exchanger held in exchanger each time the report raises BeforePrint. The constructor runs
 * InitializeComponent, which creates every band, label, table, row and cell, stores each one
 * through its property, then adds the bands to the report and subscribes the print handler. The
 * handler copies exchanger values into empty value labels and table cells, with no calculation of
 * its own. So exchanger must be assigned after construction and before printing, and any later
 * change to it shows only in the next print.
 */
using System.Drawing;
using DevExpress.XtraReports.UI;
using Microsoft.VisualBasic;
using Microsoft.VisualBasic.CompilerServices;
using System.Diagnostics;
using System.Runtime.CompilerServices;
using static CaldeTec.ReportLayout;

namespace CaldeTec
{
  public partial class rptDataSheet_TS_Summer_BP : XtraReport
  {
    /// <summary>
    /// The BeforePrint handler reads this property, and only that handler does. If it is still null
    /// when the report prints, the handler's first line throws a NullReferenceException, before any
    /// label is filled. Values are read at print time, so whatever the object holds then is what
    /// appears on the sheet.
    /// </summary>
    public Data_Exchanger exchanger { get; set; }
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
        // Before InitializeComponent has run this returns null. The constructor calls it at once,
        // so outside code always sees the band that was added to Bands.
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
        // InitializeComponent creates this band with HeightF 50. It puts no controls in it.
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
        // Created with HeightF 50, the same height as the top margin band, and left empty of
        // controls.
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
        // InitializeComponent creates this band with HeightF 70 and adds only XrLabel1 to it. Both
        // tables and the caption labels go into Detail instead.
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
        // Holds the sheet title text, which InitializeComponent sets. It is the only control
        // placed in ReportHeader.
        return this._XrLabel1;
      }
      [DebuggerHidden, MethodImpl(MethodImplOptions.Synchronized)] set
      {
        this._XrLabel1 = value;
      }
    }

    /// <summary>
    /// Captions map by number, not by order of declaration. XrLabel2 reads "Type", 3 "Quantity", 4
    /// "Quantity and sizes", 5 "Exchanger width [mm]" and 6 "Length [mm]". Each one sits beside its
    /// value label in the same AddRange call.
    /// </summary>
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
        // Created with BoundsF (0, 260, 650, 140) in Detail. It receives seven rows, so each row
        // has an average height of 140 / 7 = 20.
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
        // Header row of the inlet table. XrTableCell5 and XrTableCell6 hold the column titles
        // "Supply air" and "Exhaust air". Values in the rows below follow those same two columns.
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
        // Row caption "Inlet". It is the first cell of its row, and like every first cell it is
        // created with the extra 2.5f argument.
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
        // Created with no text. It is the header row's unit column, which the handler never
        // writes.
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
        // Air flow row. The handler writes oZT_Airflow into cell 11, under "Supply air", and
        // oZA_Airflow into cell 12, under "Exhaust air". Cell 10 keeps its unit text.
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
        // Actual air flow row. Its value cells 17 and 18 are filled from oZT_Actualairflow and
        // oZA_Actualairflow.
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
        // Water content row, with unit g/kg. The handler fills cells 29 and 30 from
        // oZT_Watercontent and oZA_Watercontent.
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
        // Enthalpy row, with unit kJ/kg. It is the seventh and last row added to XrTable1, and its
        // cells 41 and 42 are filled from the oZT and oZA enthalpy values.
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
        // Created with BoundsF (0, 410, 650, 300). Its bottom edge is 410 + 300 = 710, which stays
        // inside Detail's height of 720. It receives fifteen rows, XrTableRow8 to XrTableRow22, so
        // each row averages 300 / 15 = 20.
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
        // Header row of the outlet table. It repeats the "Supply air" and "Exhaust air" titles in
        // cells 47 and 48, and the handler writes nothing to it.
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
        // First data row of the outlet table. Cells 53 and 54 take o2ZT_Actualairflow and
        // o2ZA_Actualairflow. The row formula gives 6·9−1 = 53.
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
        // Actual air mass flow row, in kg/h. Its values come from the o2ZT_ActualairMassflow and
        // o2ZA_ActualairMassflow properties.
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
        // Outlet temperature row. Cells 65 and 66 take the o2ZT_Temp and o2ZA_Temp values.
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
        // InitializeComponent adds XrTableRow14 through XrTableRow22 to XrTable2 after this row.
        // Those rows are created in the same R(...) pattern and filled in by the same handler.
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
        // Holds the unit "%". The two value cells of this row, 77 and 78, are created in
        // InitializeComponent and filled from o2ZT_RH and o2ZA_RH.
        return this._XrTableCell76;
      }
      [DebuggerHidden, MethodImpl(MethodImplOptions.Synchronized)] set
      {
        this._XrTableCell76 = value;
      }
    }
    /// <summary>
    /// These backing fields are null until InitializeComponent assigns them through their
    /// properties, which makes each assignment pass through the Synchronized setter. Once
    /// construction finishes, every field in this list holds the control that was placed in the
    /// layout.
    /// </summary>
    private DetailBand _Detail;
    private TopMarginBand _TopMargin;
    private BottomMarginBand _BottomMargin;
    private ReportHeaderBand _ReportHeader;
    private XRLabel _XrLabel1;
    private XRLabel _XrLabel6;
    private XRLabel _XrLabel5;
    private XRLabel _XrLabel4;
    private XRLabel _XrLabel3;
    private XRLabel _XrLabel2;
    private XRTable _XrTable1;
    private XRTableRow _XrTableRow1;
    private XRTableCell _XrTableCell1;
    private XRTableCell _XrTableCell4;
    private XRTableCell _XrTableCell5;
    private XRTableCell _XrTableCell6;
    private XRTableRow _XrTableRow2;
    private XRTableCell _XrTableCell7;
    private XRTableCell _XrTableCell10;
    private XRTableCell _XrTableCell11;
    private XRTableCell _XrTableCell12;
    private XRTableRow _XrTableRow3;
    private XRTableCell _XrTableCell13;
    private XRTableCell _XrTableCell16;
    private XRTableCell _XrTableCell17;
    private XRTableCell _XrTableCell18;
    private XRTableRow _XrTableRow4;
    private XRTableCell _XrTableCell19;
    private XRTableCell _XrTableCell22;
    private XRTableCell _XrTableCell23;
    private XRTableCell _XrTableCell24;
    private XRTableRow _XrTableRow5;
    private XRTableCell _XrTableCell25;
    private XRTableCell _XrTableCell28;
    private XRTableCell _XrTableCell29;
    private XRTableCell _XrTableCell30;
    private XRTableRow _XrTableRow6;
    private XRTableCell _XrTableCell31;
    private XRTableCell _XrTableCell34;
    private XRTableCell _XrTableCell35;
    private XRTableCell _XrTableCell36;
    private XRTableRow _XrTableRow7;
    private XRTableCell _XrTableCell37;
    private XRTableCell _XrTableCell40;
    private XRTableCell _XrTableCell41;
    private XRTableCell _XrTableCell42;
    private XRTable _XrTable2;
    private XRTableRow _XrTableRow8;
    private XRTableCell _XrTableCell43;
    private XRTableCell _XrTableCell46;
    private XRTableCell _XrTableCell47;
    private XRTableCell _XrTableCell48;
    private XRTableRow _XrTableRow9;
    private XRTableCell _XrTableCell49;
    private XRTableCell _XrTableCell52;
    private XRTableCell _XrTableCell53;
    private XRTableCell _XrTableCell54;
    private XRTableRow _XrTableRow10;
    private XRTableCell _XrTableCell55;
    private XRTableCell _XrTableCell58;
    private XRTableCell _XrTableCell59;
    private XRTableCell _XrTableCell60;
    private XRTableRow _XrTableRow11;
    private XRTableCell _XrTableCell61;
    private XRTableCell _XrTableCell64;
    private XRTableCell _XrTableCell65;
    private XRTableCell _XrTableCell66;
    private XRTableRow _XrTableRow12;
    private XRTableCell _XrTableCell67;
    private XRTableCell _XrTableCell70;
    private XRTableCell _XrTableCell71;
    private XRTableCell _XrTableCell72;
    private XRTableRow _XrTableRow13;
    private XRTableCell _XrTableCell73;
    private XRTableCell _XrTableCell76;

    /// <summary>
    /// The constructor does all setup in one call. A report needs no other initialization step
    /// before exchanger is assigned.
    /// </summary>
    public rptDataSheet_TS_Summer_BP()
    {
      // This must run before any band or control property is read, since it is the only place in
      // this class that creates them. It also subscribes BeforePrint once per instance.
      InitializeComponent();
    }

    /// <summary>
    /// These are plain auto-properties, so their setters are not Synchronized like the properties
    /// above. InitializeComponent assigns them just as it does the others.
    /// </summary>
    internal virtual XRLabel XrLblExchanger_Length { get; set; }
    internal virtual XRLabel XrLblExchanger_Height { get; set; }
    internal virtual XRLabel XrLblExchanger_Bypass_With { get; set; }
    /// <summary>
    /// XrTableRow21 and XrTableRow22 are the last two rows of XrTable2, for pressure drop and for
    /// pressure drop at standard condition. Both use Pa.
    /// </summary>
    internal virtual XRTableRow XrTableRow21 { get; set; }
    internal virtual XRTableCell XrTableCell121 { get; set; }
    internal virtual XRTableCell XrTableCell124 { get; set; }
    internal virtual XRTableCell XrTableCell125 { get; set; }
    internal virtual XRTableCell XrTableCell126 { get; set; }
    internal virtual XRTableRow XrTableRow22 { get; set; }
    internal virtual XRTableCell XrTableCell127 { get; set; }
    internal virtual XRTableCell XrTableCell130 { get; set; }
    internal virtual XRTableCell XrTableCell131 { get; set; }
    internal virtual XRTableCell XrTableCell132 { get; set; }
    /// <summary>
    /// These three labels sit in PageFooter with their text left empty. The handler fills them at
    /// print time.
    /// </summary>
    internal virtual XRLabel XrLblDateTimeStamp { get; set; }
    internal virtual XRLabel XrLblProgramName { get; set; }
    internal virtual XRLabel XrLblSoftwareVersion { get; set; }

    /// <summary>
    /// Creates the controls and places them in one nested pass. Each assignment inside an
    /// initializer both sets a property and hands the control to AddRange, so the property and the
    /// band's child always refer to the same object. Caption labels are paired with empty value
    /// labels that share the same second argument. That argument grows by 20 from pair to pair. The
    /// three picture boxes span y 0 to 80, 85 to 165 and 170 to 250 on the right-hand side. The
    /// tables start below them at y 260.
    /// </summary>
    private void InitializeComponent()
    {
      TopMargin = new TopMarginBand { HeightF = 50 };
      ReportHeader = new ReportHeaderBand { HeightF = 70 };
      ReportHeader.Controls.AddRange(new XRControl[] { XrLabel1 = L("Data sheet - summer, with bypass", 130, 20, 520) });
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
      BeforePrint += rptDataSheet_TS_Summer_BP_BeforePrint;
    }

    /// <summary>
    /// Copies one exchanger value into each value control. Inlet values go to XrTable1 and outlet
    /// values to XrTable2. Row n's supply column is cell 6n−1 and its exhaust column is cell 6n.
    /// For example, row 4 maps to cells 6·4−1 = 23 and 24 for temperature. ToString() with no
    /// format uses the default text form of each value's type, which follows the current culture
    /// for numeric types.
    /// </summary>
    private void rptDataSheet_TS_Summer_BP_BeforePrint(object sender, System.Drawing.Printing.PrintEventArgs e)
    {
      // This is the only value assigned without ToString(), so it must already be text. If
      // exchanger is null, this line throws before any label has changed.
      XrLblExchanger_Type.Text = exchanger.Exchanger_Type;
      XrLblExchanger_Quantity.Text = exchanger.Exchanger_Quantity.ToString();
      XrLblExchanger_QuantityAndSizes.Text = exchanger.Exchanger_QuantityAndSizes;
      XrLblExchanger_Width.Text = exchanger.Exchanger_Width.ToString();
      XrLblExchanger_Length.Text = exchanger.Exchanger_Length.ToString();
      XrLblExchanger_Height.Text = exchanger.Exchanger_Height.ToString();
      XrLblExchanger_OpeningHeight.Text = exchanger.Exchanger_OpeningHeight.ToString();
      // Bypass_Width goes into the label captioned "Bypass width [mm]". AvailableWidth goes into
      // the label captioned "Total width [mm]".
      XrLblExchanger_Bypass_With.Text = exchanger.Bypass_Width.ToString();
      XrLblExchanger_Total_With.Text = exchanger.AvailableWidth.ToString();
      XrLblBarometricPressure.Text = exchanger.BarometricPressure.ToString();
      XrLblTotalWeight.Text = exchanger.TotalWeight.ToString();
      XrLblTotalPrice.Text = exchanger.TotalPrice.ToString();
      // Each line fills one row with its supply value, from the oZT property, and its exhaust
      // value, from the oZA property, in that order. Row 2 gives 6·2−1 = 11 and 12.
      XrTableCell11.Text = exchanger.oZT_Airflow.ToString(); XrTableCell12.Text = exchanger.oZA_Airflow.ToString();
      XrTableCell17.Text = exchanger.oZT_Actualairflow.ToString(); XrTableCell18.Text = exchanger.oZA_Actualairflow.ToString();
      XrTableCell23.Text = exchanger.oZT_Temp.ToString(); XrTableCell24.Text = exchanger.oZA_Temp.ToString();
      XrTableCell29.Text = exchanger.oZT_Watercontent.ToString(); XrTableCell30.Text = exchanger.oZA_Watercontent.ToString();
      XrTableCell35.Text = exchanger.oZT_RH.ToString(); XrTableCell36.Text = exchanger.oZA_RH.ToString();
      XrTableCell41.Text = exchanger.oZT_Enthalpy.ToString(); XrTableCell42.Text = exchanger.oZA_Enthalpy.ToString();
      // The outlet table uses the o2ZT and o2ZA properties with the same column rule. Row 8 is a
      // header, so filling starts at row 9, with cells 6·9−1 = 53 and 54.
      XrTableCell53.Text = exchanger.o2ZT_Actualairflow.ToString(); XrTableCell54.Text = exchanger.o2ZA_Actualairflow.ToString();
      XrTableCell59.Text = exchanger.o2ZT_ActualairMassflow.ToString(); XrTableCell60.Text = exchanger.o2ZA_ActualairMassflow.ToString();
      XrTableCell65.Text = exchanger.o2ZT_Temp.ToString(); XrTableCell66.Text = exchanger.o2ZA_Temp.ToString();
      XrTableCell71.Text = exchanger.o2ZT_Watercontent.ToString(); XrTableCell72.Text = exchanger.o2ZA_Watercontent.ToString();
      XrTableCell77.Text = exchanger.o2ZT_RH.ToString(); XrTableCell78.Text = exchanger.o2ZA_RH.ToString();
      XrTableCell83.Text = exchanger.o2ZT_Enthalpy.ToString(); XrTableCell84.Text = exchanger.o2ZA_Enthalpy.ToString();
      XrTableCell89.Text = exchanger.o2ZT_Airvelocity.ToString(); XrTableCell90.Text = exchanger.o2ZA_Airvelocity.ToString();
      // The efficiency rows 16 and 17, and the condensate row 20 below, fill only the supply
      // column. Cells 96, 102 and 120 are not written, so they keep the content they were created
      // with.
      XrTableCell95.Text = exchanger.o2ZT_Efficiencydry.ToString();
      XrTableCell101.Text = exchanger.o2ZT_Efficiencywet.ToString();
      XrTableCell107.Text = exchanger.o2ZT_Heatrecodry.ToString(); XrTableCell108.Text = exchanger.o2ZA_Heatrecodry.ToString();
      XrTableCell113.Text = exchanger.o2ZT_Heatrecowet.ToString(); XrTableCell114.Text = exchanger.o2ZA_Heatrecowet.ToString();
      XrTableCell119.Text = exchanger.o2ZT_Condens.ToString();
      XrTableCell125.Text = exchanger.o2ZT_Pressdrop.ToString(); XrTableCell126.Text = exchanger.o2ZA_Pressdrop.ToString();
      // Row 22 maps to cells 6·22−1 = 131 and 132.
      XrTableCell131.Text = exchanger.o2ZT_PressdropStandardCondition.ToString(); XrTableCell132.Text = exchanger.o2ZA_PressdropStandardCondition.ToString();
      // The timestamp is taken when BeforePrint fires, in local time and in current-culture
      // format. Printing the same report again therefore shows a new time. ProductName and
      // ProductVersion come from the running WinForms application.
      XrLblDateTimeStamp.Text = System.DateTime.Now.ToString(); XrLblProgramName.Text = System.Windows.Forms.Application.ProductName; XrLblSoftwareVersion.Text = System.Windows.Forms.Application.ProductVersion;
    }
  }
}
