/*
 * Holds the report's controls and its input object. Each control lives in a private field and is
 * reached through an internal virtual property whose setter is marked MethodImpl Synchronized, so
 * for these instance setters the lock is the report instance itself. The constructor's
 * InitializeComponent creates labels, picture boxes, table rows, cells and the page footer and
 * stores them through these setters. The caller then stores a Data_Exchanger in exchanger, and the
 * BeforePrint handler reads it and writes its values into the stored controls through the getters.
 * The getters take no lock.
 */
using System.Runtime.CompilerServices;
using DevExpress.XtraReports.UI;
using Microsoft.VisualBasic;
using Microsoft.VisualBasic.CompilerServices;
namespace CaldeTec
{
    public partial class rptDataSheet_TS_WinterSummer : XtraReport
    {
        /// <summary>
        /// Fifth cell of the "Heat recovery wet" row in XrTable2, the Supply air column under the
        /// Summer heading; BeforePrint fills it from o2ZT_Heatrecowet.
        /// </summary>
        internal virtual XRTableCell XrTableCell119 { 
            get { return _XrTableCell119; }
            [MethodImpl(MethodImplOptions.Synchronized)]
            set { _XrTableCell119 = value; }
        }

        /// <summary>
        /// Sixth cell of the same "Heat recovery wet" row, the Summer Exhaust air column;
        /// BeforePrint fills it from o2ZA_Heatrecowet.
        /// </summary>
        internal virtual XRTableCell XrTableCell120 { 
            get { return _XrTableCell120; }
            [MethodImpl(MethodImplOptions.Synchronized)]
            set { _XrTableCell120 = value; }
        }

        /// <summary>
        /// Value label at x 200, y 0, beside caption XrLabel7. BeforePrint assigns Exchanger_Type
        /// directly, with no ToString call, unlike the numeric values below it.
        /// </summary>
        internal virtual XRLabel XrLblExchanger_Type { 
            get { return _XrLblExchanger_Type; }
            [MethodImpl(MethodImplOptions.Synchronized)]
            set { _XrLblExchanger_Type = value; }
        }

        /// <summary>
        /// Caption "Type" at x 0, y 0. Caption labels XrLabel7 to XrLabel18 sit at y = (n − 7) ×
        /// 20, so XrLabel7 is at 0 and XrLabel18 at 220. Each caption shares its row with a value
        /// label at x 200.
        /// </summary>
        internal virtual XRLabel XrLabel7 { 
            get { return _XrLabel7; }
            [MethodImpl(MethodImplOptions.Synchronized)]
            set { _XrLabel7 = value; }
        }

        /// <summary>
        /// Footer band 30 high, placed between Detail and BottomMargin in the Bands order. It holds
        /// the date stamp, program name and software version labels, all at y 5.
        /// </summary>
        internal virtual PageFooterBand PageFooter { 
            get { return _PageFooter; }
            [MethodImpl(MethodImplOptions.Synchronized)]
            set { _PageFooter = value; }
        }

        /// <summary>
        /// Middle of three 230 by 80 boxes at x 420 in the Detail band, spanning y 85 to 165. It
        /// leaves 5-unit gaps to XrPictureBox2 (0 to 80) and XrPictureBox4 (170 to 250).
        /// </summary>
        internal virtual XRPictureBox XrPictureBox3 { 
            get { return _XrPictureBox3; }
            [MethodImpl(MethodImplOptions.Synchronized)]
            set { _XrPictureBox3 = value; }
        }

        /// <summary>
        /// Caption "EN 308 capacity [kW]" at y 160, which is (15 − 7) × 20. It pairs with
        /// XrLblNorm308_Capacity.
        /// </summary>
        internal virtual XRLabel XrLabel15 { 
            get { return _XrLabel15; }
            [MethodImpl(MethodImplOptions.Synchronized)]
            set { _XrLabel15 = value; }
        }

        /// <summary>
        /// Caption "Barometric pressure [hPa]" at y 140, beside XrLblBarometricPressure.
        /// </summary>
        internal virtual XRLabel XrLabel14 { 
            get { return _XrLabel14; }
            [MethodImpl(MethodImplOptions.Synchronized)]
            set { _XrLabel14 = value; }
        }

        /// <summary>
        /// Value label at (200, 220), the last caption/value row of the Detail band. It receives
        /// TotalPrice.ToString(), and its caption gives the unit as €.
        /// </summary>
        internal virtual XRLabel XrLblTotalPrice { 
            get { return _XrLblTotalPrice; }
            [MethodImpl(MethodImplOptions.Synchronized)]
            set { _XrLblTotalPrice = value; }
        }

        /// <summary>
        /// Caption "Opening height [mm]" at y 120, beside XrLblExchanger_OpeningHeight.
        /// </summary>
        internal virtual XRLabel XrLabel13 { 
            get { return _XrLabel13; }
            [MethodImpl(MethodImplOptions.Synchronized)]
            set { _XrLabel13 = value; }
        }

        /// <summary>
        /// Value label at (200, 200), filled from TotalWeight.ToString() under the "Total weight
        /// [kg]" caption.
        /// </summary>
        internal virtual XRLabel XrLblTotalWeight { 
            get { return _XrLblTotalWeight; }
            [MethodImpl(MethodImplOptions.Synchronized)]
            set { _XrLblTotalWeight = value; }
        }

        /// <summary>
        /// Caption "Length [mm]" at y 80, beside XrLblExchanger_Length.
        /// </summary>
        internal virtual XRLabel XrLabel11 { 
            get { return _XrLabel11; }
            [MethodImpl(MethodImplOptions.Synchronized)]
            set { _XrLabel11 = value; }
        }

        /// <summary>
        /// Caption "Quantity" at y 20, beside XrLblExchanger_Quantity.
        /// </summary>
        internal virtual XRLabel XrLabel8 { 
            get { return _XrLabel8; }
            [MethodImpl(MethodImplOptions.Synchronized)]
            set { _XrLabel8 = value; }
        }

        /// <summary>
        /// Value label at (200, 140), filled from BarometricPressure.ToString().
        /// </summary>
        internal virtual XRLabel XrLblBarometricPressure { 
            get { return _XrLblBarometricPressure; }
            [MethodImpl(MethodImplOptions.Synchronized)]
            set { _XrLblBarometricPressure = value; }
        }

        /// <summary>
        /// Caption "Height [mm]" at y 100, beside XrLblExchanger_Height.
        /// </summary>
        internal virtual XRLabel XrLabel12 { 
            get { return _XrLabel12; }
            [MethodImpl(MethodImplOptions.Synchronized)]
            set { _XrLabel12 = value; }
        }

        /// <summary>
        /// Value label at (200, 40). BeforePrint assigns Exchanger_QuantityAndSizes directly,
        /// without ToString.
        /// </summary>
        internal virtual XRLabel XrLblExchanger_QuantityAndSizes { 
            get { return _XrLblExchanger_QuantityAndSizes; }
            [MethodImpl(MethodImplOptions.Synchronized)]
            set { _XrLblExchanger_QuantityAndSizes = value; }
        }

        /// <summary>
        /// Value label at (200, 20), filled from Exchanger_Quantity.ToString().
        /// </summary>
        internal virtual XRLabel XrLblExchanger_Quantity { 
            get { return _XrLblExchanger_Quantity; }
            [MethodImpl(MethodImplOptions.Synchronized)]
            set { _XrLblExchanger_Quantity = value; }
        }

        /// <summary>
        /// Caption "Exchanger width [mm]" at y 60, beside XrLblExchanger_Width.
        /// </summary>
        internal virtual XRLabel XrLabel10 { 
            get { return _XrLabel10; }
            [MethodImpl(MethodImplOptions.Synchronized)]
            set { _XrLabel10 = value; }
        }

        /// <summary>
        /// Lowest of the three picture boxes, spanning y 170 to 250. It ends 10 units above
        /// XrTable1, which starts at y 260.
        /// </summary>
        internal virtual XRPictureBox XrPictureBox4 { 
            get { return _XrPictureBox4; }
            [MethodImpl(MethodImplOptions.Synchronized)]
            set { _XrPictureBox4 = value; }
        }

        /// <summary>
        /// Value label at (200, 120), filled from Exchanger_OpeningHeight.ToString().
        /// </summary>
        internal virtual XRLabel XrLblExchanger_OpeningHeight { 
            get { return _XrLblExchanger_OpeningHeight; }
            [MethodImpl(MethodImplOptions.Synchronized)]
            set { _XrLblExchanger_OpeningHeight = value; }
        }

        internal virtual XRLabel XrLabel23 { 
            get { return _XrLabel23; }
            [MethodImpl(MethodImplOptions.Synchronized)]
            set { _XrLabel23 = value; }
        }

        /// <summary>
        /// Value label at (200, 60), filled from Exchanger_Width.ToString().
        /// </summary>
        internal virtual XRLabel XrLblExchanger_Width { 
            get { return _XrLblExchanger_Width; }
            [MethodImpl(MethodImplOptions.Synchronized)]
            set { _XrLblExchanger_Width = value; }
        }

        internal virtual XRLabel XrLabel21 { 
            get { return _XrLabel21; }
            [MethodImpl(MethodImplOptions.Synchronized)]
            set { _XrLabel21 = value; }
        }

        /// <summary>
        /// Caption "EN 308 efficiency [%]" at y 180, beside XrLblNorm308_Efficiency.
        /// </summary>
        internal virtual XRLabel XrLabel16 { 
            get { return _XrLabel16; }
            [MethodImpl(MethodImplOptions.Synchronized)]
            set { _XrLabel16 = value; }
        }

        /// <summary>
        /// Caption "Total weight [kg]" at y 200, beside XrLblTotalWeight.
        /// </summary>
        internal virtual XRLabel XrLabel17 { 
            get { return _XrLabel17; }
            [MethodImpl(MethodImplOptions.Synchronized)]
            set { _XrLabel17 = value; }
        }

        /// <summary>
        /// Value label at (200, 80), filled from Exchanger_Length.ToString().
        /// </summary>
        internal virtual XRLabel XrLblExchanger_Length { 
            get { return _XrLblExchanger_Length; }
            [MethodImpl(MethodImplOptions.Synchronized)]
            set { _XrLblExchanger_Length = value; }
        }

        internal virtual XRLabel XrLabel19 { 
            get { return _XrLabel19; }
            [MethodImpl(MethodImplOptions.Synchronized)]
            set { _XrLabel19 = value; }
        }

        /// <summary>
        /// Value label at (200, 100), filled from Exchanger_Height.ToString().
        /// </summary>
        internal virtual XRLabel XrLblExchanger_Height { 
            get { return _XrLblExchanger_Height; }
            [MethodImpl(MethodImplOptions.Synchronized)]
            set { _XrLblExchanger_Height = value; }
        }

        internal virtual XRLabel XrLabel22 { 
            get { return _XrLabel22; }
            [MethodImpl(MethodImplOptions.Synchronized)]
            set { _XrLabel22 = value; }
        }

        internal virtual XRLabel XrLabel20 { 
            get { return _XrLabel20; }
            [MethodImpl(MethodImplOptions.Synchronized)]
            set { _XrLabel20 = value; }
        }

        /// <summary>
        /// Caption "Total price [€]" at y 220, beside XrLblTotalPrice.
        /// </summary>
        internal virtual XRLabel XrLabel18 { 
            get { return _XrLabel18; }
            [MethodImpl(MethodImplOptions.Synchronized)]
            set { _XrLabel18 = value; }
        }

        /// <summary>
        /// Caption "Quantity and sizes" at y 40, beside XrLblExchanger_QuantityAndSizes.
        /// </summary>
        internal virtual XRLabel XrLabel9 { 
            get { return _XrLabel9; }
            [MethodImpl(MethodImplOptions.Synchronized)]
            set { _XrLabel9 = value; }
        }

        /// <summary>
        /// Value label at (200, 160), filled from Norm308_Capacity.ToString().
        /// </summary>
        internal virtual XRLabel XrLblNorm308_Capacity { 
            get { return _XrLblNorm308_Capacity; }
            [MethodImpl(MethodImplOptions.Synchronized)]
            set { _XrLblNorm308_Capacity = value; }
        }

        internal virtual XRLabel XrLabel24 { 
            get { return _XrLabel24; }
            [MethodImpl(MethodImplOptions.Synchronized)]
            set { _XrLabel24 = value; }
        }

        /// <summary>
        /// Value label at (200, 180), filled from Norm308_Efficiency.ToString().
        /// </summary>
        internal virtual XRLabel XrLblNorm308_Efficiency { 
            get { return _XrLblNorm308_Efficiency; }
            [MethodImpl(MethodImplOptions.Synchronized)]
            set { _XrLblNorm308_Efficiency = value; }
        }

        internal virtual XRLabel XrLabel28 { 
            get { return _XrLabel28; }
            [MethodImpl(MethodImplOptions.Synchronized)]
            set { _XrLabel28 = value; }
        }

        internal virtual XRLabel XrLabel26 { 
            get { return _XrLabel26; }
            [MethodImpl(MethodImplOptions.Synchronized)]
            set { _XrLabel26 = value; }
        }

        internal virtual XRLabel XrLabel31 { 
            get { return _XrLabel31; }
            [MethodImpl(MethodImplOptions.Synchronized)]
            set { _XrLabel31 = value; }
        }

        internal virtual XRLabel XrLabel30 { 
            get { return _XrLabel30; }
            [MethodImpl(MethodImplOptions.Synchronized)]
            set { _XrLabel30 = value; }
        }

        internal virtual XRLabel XrLabel29 { 
            get { return _XrLabel29; }
            [MethodImpl(MethodImplOptions.Synchronized)]
            set { _XrLabel29 = value; }
        }

        internal virtual XRLabel XrLabel27 { 
            get { return _XrLabel27; }
            [MethodImpl(MethodImplOptions.Synchronized)]
            set { _XrLabel27 = value; }
        }

        internal virtual XRLabel XrLabel25 { 
            get { return _XrLabel25; }
            [MethodImpl(MethodImplOptions.Synchronized)]
            set { _XrLabel25 = value; }
        }

        /// <summary>
        /// Footer label at x 0, 200 wide. BeforePrint sets it from DateTime.Now.ToString(), so it
        /// shows the local time when printing starts, in the current culture's default format.
        /// </summary>
        internal virtual XRLabel XrLblDateTimeStamp { 
            get { return _XrLblDateTimeStamp; }
            [MethodImpl(MethodImplOptions.Synchronized)]
            set { _XrLblDateTimeStamp = value; }
        }

        /// <summary>
        /// Footer label at x 450, 200 wide, filled from Application.ProductVersion of the running
        /// Windows Forms application.
        /// </summary>
        internal virtual XRLabel XrLblSoftwareVersion { 
            get { return _XrLblSoftwareVersion; }
            [MethodImpl(MethodImplOptions.Synchronized)]
            set { _XrLblSoftwareVersion = value; }
        }

        internal virtual XRLabel XrLblLicensedTo { 
            get { return _XrLblLicensedTo; }
            [MethodImpl(MethodImplOptions.Synchronized)]
            set { _XrLblLicensedTo = value; }
        }

        /// <summary>
        /// Top picture box at (420, 0) in the Detail band, to the right of the value labels, which
        /// end at x 400.
        /// </summary>
        internal virtual XRPictureBox XrPictureBox2 { 
            get { return _XrPictureBox2; }
            [MethodImpl(MethodImplOptions.Synchronized)]
            set { _XrPictureBox2 = value; }
        }

        internal virtual XRLabel XrLblFileVersion { 
            get { return _XrLblFileVersion; }
            [MethodImpl(MethodImplOptions.Synchronized)]
            set { _XrLblFileVersion = value; }
        }

        /// <summary>
        /// Footer label at x 200, 250 wide, between the date stamp and the version label. It is
        /// filled from Application.ProductName.
        /// </summary>
        internal virtual XRLabel XrLblProgramName { 
            get { return _XrLblProgramName; }
            [MethodImpl(MethodImplOptions.Synchronized)]
            set { _XrLblProgramName = value; }
        }

        /// <summary>
        /// "Condensate" row of XrTable2, with kg/h in its unit cell. BeforePrint writes
        /// XrTableCell124 (winter exhaust) and XrTableCell125 (summer supply) in this row.
        /// </summary>
        internal virtual XRTableRow XrTableRow21 { 
            get { return _XrTableRow21; }
            [MethodImpl(MethodImplOptions.Synchronized)]
            set { _XrTableRow21 = value; }
        }

        /// <summary>
        /// Caption cell of the Condensate row, text "Condensate".
        /// </summary>
        internal virtual XRTableCell XrTableCell121 { 
            get { return _XrTableCell121; }
            [MethodImpl(MethodImplOptions.Synchronized)]
            set { _XrTableCell121 = value; }
        }

        /// <summary>
        /// Unit cell of the Condensate row, text "kg/h".
        /// </summary>
        internal virtual XRTableCell XrTableCell122 { 
            get { return _XrTableCell122; }
            [MethodImpl(MethodImplOptions.Synchronized)]
            set { _XrTableCell122 = value; }
        }

        internal virtual XRTableCell XrTableCell123 { 
            get { return _XrTableCell123; }
            [MethodImpl(MethodImplOptions.Synchronized)]
            set { _XrTableCell123 = value; }
        }

        /// <summary>
        /// Winter Exhaust air column of the Condensate row, filled from o2WA_Condens.
        /// </summary>
        internal virtual XRTableCell XrTableCell124 { 
            get { return _XrTableCell124; }
            [MethodImpl(MethodImplOptions.Synchronized)]
            set { _XrTableCell124 = value; }
        }

        /// <summary>
        /// Summer Supply air column of the Condensate row, filled from o2ZT_Condens.
        /// </summary>
        internal virtual XRTableCell XrTableCell125 { 
            get { return _XrTableCell125; }
            [MethodImpl(MethodImplOptions.Synchronized)]
            set { _XrTableCell125 = value; }
        }

        internal virtual XRTableCell XrTableCell126 { 
            get { return _XrTableCell126; }
            [MethodImpl(MethodImplOptions.Synchronized)]
            set { _XrTableCell126 = value; }
        }

        /// <summary>
        /// "Pressure drop" row in Pa. Its data cells 129 to 132 are filled in column order WT, WA,
        /// ZT, ZA: winter supply, winter exhaust, summer supply, summer exhaust.
        /// </summary>
        internal virtual XRTableRow XrTableRow22 { 
            get { return _XrTableRow22; }
            [MethodImpl(MethodImplOptions.Synchronized)]
            set { _XrTableRow22 = value; }
        }

        /// <summary>
        /// Caption cell, text "Pressure drop".
        /// </summary>
        internal virtual XRTableCell XrTableCell127 { 
            get { return _XrTableCell127; }
            [MethodImpl(MethodImplOptions.Synchronized)]
            set { _XrTableCell127 = value; }
        }

        /// <summary>
        /// Unit cell, text "Pa".
        /// </summary>
        internal virtual XRTableCell XrTableCell128 { 
            get { return _XrTableCell128; }
            [MethodImpl(MethodImplOptions.Synchronized)]
            set { _XrTableCell128 = value; }
        }

        /// <summary>
        /// Winter supply pressure drop, from o2WT_Pressdrop.
        /// </summary>
        internal virtual XRTableCell XrTableCell129 { 
            get { return _XrTableCell129; }
            [MethodImpl(MethodImplOptions.Synchronized)]
            set { _XrTableCell129 = value; }
        }

        /// <summary>
        /// Winter exhaust pressure drop, from o2WA_Pressdrop.
        /// </summary>
        internal virtual XRTableCell XrTableCell130 { 
            get { return _XrTableCell130; }
            [MethodImpl(MethodImplOptions.Synchronized)]
            set { _XrTableCell130 = value; }
        }

        /// <summary>
        /// Summer supply pressure drop, from o2ZT_Pressdrop.
        /// </summary>
        internal virtual XRTableCell XrTableCell131 { 
            get { return _XrTableCell131; }
            [MethodImpl(MethodImplOptions.Synchronized)]
            set { _XrTableCell131 = value; }
        }

        /// <summary>
        /// Summer exhaust pressure drop, from o2ZA_Pressdrop.
        /// </summary>
        internal virtual XRTableCell XrTableCell132 { 
            get { return _XrTableCell132; }
            [MethodImpl(MethodImplOptions.Synchronized)]
            set { _XrTableCell132 = value; }
        }

        /// <summary>
        /// Last of the fifteen rows of XrTable2, the pressure drop at standard condition, in Pa.
        /// </summary>
        internal virtual XRTableRow XrTableRow23 { 
            get { return _XrTableRow23; }
            [MethodImpl(MethodImplOptions.Synchronized)]
            set { _XrTableRow23 = value; }
        }

        /// <summary>
        /// Caption cell of the last row, holding the text "Pressure drop standard condition".
        /// BeforePrint writes nothing into it, so its text stays the caption.
        /// </summary>
        internal virtual XRTableCell XrTableCell_PressDiffOnDP { 
            get { return _XrTableCell_PressDiffOnDP; }
            [MethodImpl(MethodImplOptions.Synchronized)]
            set { _XrTableCell_PressDiffOnDP = value; }
        }

        /// <summary>
        /// Unit cell of the last row, text "Pa".
        /// </summary>
        internal virtual XRTableCell XrTableCell134 { 
            get { return _XrTableCell134; }
            [MethodImpl(MethodImplOptions.Synchronized)]
            set { _XrTableCell134 = value; }
        }

        /// <summary>
        /// Winter supply column, from o2WT_PressdropStandardCondition.
        /// </summary>
        internal virtual XRTableCell XrTableCell135 { 
            get { return _XrTableCell135; }
            [MethodImpl(MethodImplOptions.Synchronized)]
            set { _XrTableCell135 = value; }
        }

        /// <summary>
        /// Winter exhaust column, from o2WA_PressdropStandardCondition.
        /// </summary>
        internal virtual XRTableCell XrTableCell136 { 
            get { return _XrTableCell136; }
            [MethodImpl(MethodImplOptions.Synchronized)]
            set { _XrTableCell136 = value; }
        }

        /// <summary>
        /// Summer supply column, from o2ZT_PressdropStandardCondition.
        /// </summary>
        internal virtual XRTableCell XrTableCell137 { 
            get { return _XrTableCell137; }
            [MethodImpl(MethodImplOptions.Synchronized)]
            set { _XrTableCell137 = value; }
        }

        /// <summary>
        /// Summer exhaust column, from o2ZA_PressdropStandardCondition.
        /// </summary>
        internal virtual XRTableCell XrTableCell138 { 
            get { return _XrTableCell138; }
            [MethodImpl(MethodImplOptions.Synchronized)]
            set { _XrTableCell138 = value; }
        }

        /// <summary>
        /// 120 by 60 box at the top-left of the 70-high ReportHeader. It sits left of the title
        /// label, which starts at x 130.
        /// </summary>
        internal virtual XRPictureBox XrPictureBox1 { 
            get { return _XrPictureBox1; }
            [MethodImpl(MethodImplOptions.Synchronized)]
            set { _XrPictureBox1 = value; }
        }

        /// <summary>
        /// Input for BeforePrint, which casts it with (Data_Exchanger) before reading any member.
        /// It must hold a Data_Exchanger when the report prints. Null makes the first member read
        /// throw NullReferenceException, and any other type throws InvalidCastException at the
        /// cast.
        /// </summary>
        public object exchanger
        {
            get
            {
                return _exchanger;
            }

            // Unlike the control setters, this setter takes no lock and stores the reference as
            // given; the type is checked only by the cast in BeforePrint.
            set
            {
                _exchanger = value;
            }
        }
        /// <summary>
        /// Backing store for exchanger. Its value is read once per BeforePrint call.
        /// </summary>
        private object _exchanger;
        /// <summary>
        /// Backing fields for the control properties above. InitializeComponent assigns controls
        /// through those properties, so the controls it creates land here during construction,
        /// before any BeforePrint call reads them.
        /// </summary>
        private XRTableCell _XrTableCell119;
        private XRTableCell _XrTableCell120;
        private XRLabel _XrLblExchanger_Type;
        private XRLabel _XrLabel7;
        private PageFooterBand _PageFooter;
        private XRPictureBox _XrPictureBox3;
        private XRLabel _XrLabel15;
        private XRLabel _XrLabel14;
        private XRLabel _XrLblTotalPrice;
        private XRLabel _XrLabel13;
        private XRLabel _XrLblTotalWeight;
        private XRLabel _XrLabel11;
        private XRLabel _XrLabel8;
        private XRLabel _XrLblBarometricPressure;
        private XRLabel _XrLabel12;
        private XRLabel _XrLblExchanger_QuantityAndSizes;
        private XRLabel _XrLblExchanger_Quantity;
        private XRLabel _XrLabel10;
        private XRPictureBox _XrPictureBox4;
        private XRLabel _XrLblExchanger_OpeningHeight;
        private XRLabel _XrLabel23;
        private XRLabel _XrLblExchanger_Width;
        private XRLabel _XrLabel21;
        private XRLabel _XrLabel16;
        private XRLabel _XrLabel17;
        private XRLabel _XrLblExchanger_Length;
        private XRLabel _XrLabel19;
        private XRLabel _XrLblExchanger_Height;
        private XRLabel _XrLabel22;
        private XRLabel _XrLabel20;
        private XRLabel _XrLabel18;
        private XRLabel _XrLabel9;
        private XRLabel _XrLblNorm308_Capacity;
        private XRLabel _XrLabel24;
        private XRLabel _XrLblNorm308_Efficiency;
        private XRLabel _XrLabel28;
        private XRLabel _XrLabel26;
        private XRLabel _XrLabel31;
        private XRLabel _XrLabel30;
        private XRLabel _XrLabel29;
        private XRLabel _XrLabel27;
        private XRLabel _XrLabel25;
        private XRLabel _XrLblDateTimeStamp;
        private XRLabel _XrLblSoftwareVersion;
        private XRLabel _XrLblLicensedTo;
        private XRPictureBox _XrPictureBox2;
        private XRLabel _XrLblFileVersion;
        private XRLabel _XrLblProgramName;
        private XRTableRow _XrTableRow21;
        private XRTableCell _XrTableCell121;
        private XRTableCell _XrTableCell122;
        private XRTableCell _XrTableCell123;
        private XRTableCell _XrTableCell124;
        private XRTableCell _XrTableCell125;
        private XRTableCell _XrTableCell126;
        private XRTableRow _XrTableRow22;
        private XRTableCell _XrTableCell127;
        private XRTableCell _XrTableCell128;
        private XRTableCell _XrTableCell129;
        private XRTableCell _XrTableCell130;
        private XRTableCell _XrTableCell131;
        private XRTableCell _XrTableCell132;
        private XRTableRow _XrTableRow23;
        private XRTableCell _XrTableCell_PressDiffOnDP;
        private XRTableCell _XrTableCell134;
        private XRTableCell _XrTableCell135;
        private XRTableCell _XrTableCell136;
        private XRTableCell _XrTableCell137;
        private XRTableCell _XrTableCell138;
        private XRPictureBox _XrPictureBox1;
    }
}
