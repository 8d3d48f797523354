using DevExpress.XtraReports.UI;
using System.Drawing;
using static CaldeTec.ReportLayout;
namespace CaldeTec
{
    public partial class rptDataSheet_TS_WinterSummer : DevExpress.XtraReports.UI.XtraReport
    {
        virtual internal DevExpress.XtraReports.UI.XRTableRow XrTableRow10 { get; [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]set; }

        virtual internal DevExpress.XtraReports.UI.XRTableCell XrTableCell55 { get; [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]set; }

        virtual internal DevExpress.XtraReports.UI.XRTableCell XrTableCell56 { get; [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]set; }

        virtual internal DevExpress.XtraReports.UI.XRTableCell XrTableCell57 { get; [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]set; }

        virtual internal DevExpress.XtraReports.UI.XRTableCell XrTableCell58 { get; [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]set; }

        virtual internal DevExpress.XtraReports.UI.XRTableCell XrTableCell59 { get; [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]set; }

        virtual internal DevExpress.XtraReports.UI.XRTableCell XrTableCell60 { get; [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]set; }

        virtual internal DevExpress.XtraReports.UI.XRTableRow XrTableRow11 { get; [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]set; }

        virtual internal DevExpress.XtraReports.UI.XRTableCell XrTableCell61 { get; [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]set; }

        virtual internal DevExpress.XtraReports.UI.XRTableCell XrTableCell62 { get; [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]set; }

        virtual internal DevExpress.XtraReports.UI.XRTableCell XrTableCell63 { get; [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]set; }

        virtual internal DevExpress.XtraReports.UI.XRTableCell XrTableCell64 { get; [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]set; }

        virtual internal DevExpress.XtraReports.UI.XRTableCell XrTableCell65 { get; [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]set; }

        virtual internal DevExpress.XtraReports.UI.XRTableCell XrTableCell66 { get; [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]set; }

        virtual internal DevExpress.XtraReports.UI.XRTableRow XrTableRow12 { get; [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]set; }

        virtual internal DevExpress.XtraReports.UI.XRTableCell XrTableCell67 { get; [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]set; }

        virtual internal DevExpress.XtraReports.UI.XRTableCell XrTableCell68 { get; [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]set; }

        virtual internal DevExpress.XtraReports.UI.XRTableCell XrTableCell69 { get; [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]set; }

        virtual internal DevExpress.XtraReports.UI.XRTableCell XrTableCell70 { get; [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]set; }

        virtual internal DevExpress.XtraReports.UI.XRTableCell XrTableCell71 { get; [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]set; }

        virtual internal DevExpress.XtraReports.UI.XRTableCell XrTableCell72 { get; [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]set; }

        virtual internal DevExpress.XtraReports.UI.XRTableRow XrTableRow13 { get; [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]set; }

        virtual internal DevExpress.XtraReports.UI.XRTableCell XrTableCell73 { get; [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]set; }

        virtual internal DevExpress.XtraReports.UI.XRTableCell XrTableCell74 { get; [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]set; }

        virtual internal DevExpress.XtraReports.UI.XRTableCell XrTableCell75 { get; [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]set; }

        virtual internal DevExpress.XtraReports.UI.XRTableCell XrTableCell76 { get; [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]set; }

        virtual internal DevExpress.XtraReports.UI.XRTableCell XrTableCell77 { get; [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]set; }

        virtual internal DevExpress.XtraReports.UI.XRTableCell XrTableCell78 { get; [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]set; }

        virtual internal DevExpress.XtraReports.UI.XRTableRow XrTableRow14 { get; [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]set; }

        virtual internal DevExpress.XtraReports.UI.XRTableCell XrTableCell79 { get; [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]set; }

        virtual internal DevExpress.XtraReports.UI.XRTableCell XrTableCell80 { get; [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]set; }

        virtual internal DevExpress.XtraReports.UI.XRTableCell XrTableCell81 { get; [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]set; }

        virtual internal DevExpress.XtraReports.UI.XRTableCell XrTableCell82 { get; [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]set; }

        virtual internal DevExpress.XtraReports.UI.XRTableCell XrTableCell83 { get; [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]set; }

        virtual internal DevExpress.XtraReports.UI.XRTableCell XrTableCell84 { get; [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]set; }

        virtual internal DevExpress.XtraReports.UI.XRTableRow XrTableRow15 { get; [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]set; }

        virtual internal DevExpress.XtraReports.UI.XRTableCell XrTableCell85 { get; [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]set; }

        virtual internal DevExpress.XtraReports.UI.XRTableCell XrTableCell86 { get; [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]set; }

        virtual internal DevExpress.XtraReports.UI.XRTableCell XrTableCell87 { get; [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]set; }

        virtual internal DevExpress.XtraReports.UI.XRTableCell XrTableCell88 { get; [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]set; }

        virtual internal DevExpress.XtraReports.UI.XRTableCell XrTableCell89 { get; [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]set; }

        virtual internal DevExpress.XtraReports.UI.XRTableCell XrTableCell90 { get; [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]set; }

        virtual internal DevExpress.XtraReports.UI.XRTableRow XrTableRow16 { get; [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]set; }

        virtual internal DevExpress.XtraReports.UI.XRTableCell XrTableCell91 { get; [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]set; }

        virtual internal DevExpress.XtraReports.UI.XRTableCell XrTableCell92 { get; [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]set; }

        virtual internal DevExpress.XtraReports.UI.XRTableCell XrTableCell93 { get; [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]set; }

        virtual internal DevExpress.XtraReports.UI.XRTableCell XrTableCell94 { get; [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]set; }

        virtual internal DevExpress.XtraReports.UI.XRTableCell XrTableCell95 { get; [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]set; }

        virtual internal DevExpress.XtraReports.UI.XRTableCell XrTableCell96 { get; [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]set; }

        virtual internal DevExpress.XtraReports.UI.XRTableRow XrTableRow17 { get; [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]set; }

        virtual internal DevExpress.XtraReports.UI.XRTableCell XrTableCell97 { get; [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]set; }

        virtual internal DevExpress.XtraReports.UI.XRTableCell XrTableCell98 { get; [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]set; }

        virtual internal DevExpress.XtraReports.UI.XRTableCell XrTableCell99 { get; [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]set; }

        virtual internal DevExpress.XtraReports.UI.XRTableCell XrTableCell100 { get; [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]set; }

        virtual internal DevExpress.XtraReports.UI.XRTableCell XrTableCell101 { get; [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]set; }

        virtual internal DevExpress.XtraReports.UI.XRTableCell XrTableCell102 { get; [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]set; }

        virtual internal DevExpress.XtraReports.UI.XRTableRow XrTableRow18 { get; [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]set; }

        virtual internal DevExpress.XtraReports.UI.XRTableCell XrTableCell103 { get; [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]set; }

        virtual internal DevExpress.XtraReports.UI.XRTableCell XrTableCell104 { get; [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]set; }

        virtual internal DevExpress.XtraReports.UI.XRTableCell XrTableCell105 { get; [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]set; }

        virtual internal DevExpress.XtraReports.UI.XRTableCell XrTableCell106 { get; [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]set; }

        virtual internal DevExpress.XtraReports.UI.XRTableCell XrTableCell107 { get; [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]set; }

        virtual internal DevExpress.XtraReports.UI.XRTableCell XrTableCell108 { get; [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]set; }

        virtual internal DevExpress.XtraReports.UI.XRTableRow XrTableRow19 { get; [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]set; }

        virtual internal DevExpress.XtraReports.UI.XRTableCell XrTableCell109 { get; [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]set; }

        virtual internal DevExpress.XtraReports.UI.XRTableCell XrTableCell110 { get; [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]set; }

        virtual internal DevExpress.XtraReports.UI.XRTableCell XrTableCell111 { get; [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]set; }

        virtual internal DevExpress.XtraReports.UI.XRTableCell XrTableCell112 { get; [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]set; }

        virtual internal DevExpress.XtraReports.UI.XRTableCell XrTableCell113 { get; [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]set; }

        virtual internal DevExpress.XtraReports.UI.XRTableCell XrTableCell114 { get; [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]set; }

        virtual internal DevExpress.XtraReports.UI.XRTableRow XrTableRow20 { get; [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]set; }

        virtual internal DevExpress.XtraReports.UI.XRTableCell XrTableCell115 { get; [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]set; }

        virtual internal DevExpress.XtraReports.UI.XRTableCell XrTableCell116 { get; [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]set; }

        virtual internal DevExpress.XtraReports.UI.XRTableCell XrTableCell117 { get; [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]set; }

        virtual internal DevExpress.XtraReports.UI.XRTableCell XrTableCell118 { get; [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]set; }

        public rptDataSheet_TS_WinterSummer()
        {
            InitializeComponent();
        }

        virtual internal XRLabel XrLabel1 { get; set; }
        virtual internal TopMarginBand TopMargin { get; set; }
        virtual internal ReportHeaderBand ReportHeader { get; set; }
        virtual internal DetailBand Detail { get; set; }
        virtual internal BottomMarginBand BottomMargin { get; set; }
        virtual internal XRTable XrTable1 { get; set; }
        virtual internal XRTable XrTable2 { get; set; }
        virtual internal XRTableRow XrTableRow1 { get; set; }
        virtual internal XRTableCell XrTableCell1 { get; set; }
        virtual internal XRTableCell XrTableCell2 { get; set; }
        virtual internal XRTableCell XrTableCell3 { get; set; }
        virtual internal XRTableCell XrTableCell4 { get; set; }
        virtual internal XRTableCell XrTableCell5 { get; set; }
        virtual internal XRTableCell XrTableCell6 { get; set; }
        virtual internal XRTableRow XrTableRow2 { get; set; }
        virtual internal XRTableCell XrTableCell7 { get; set; }
        virtual internal XRTableCell XrTableCell8 { get; set; }
        virtual internal XRTableCell XrTableCell9 { get; set; }
        virtual internal XRTableCell XrTableCell10 { get; set; }
        virtual internal XRTableCell XrTableCell11 { get; set; }
        virtual internal XRTableCell XrTableCell12 { get; set; }
        virtual internal XRTableRow XrTableRow3 { get; set; }
        virtual internal XRTableCell XrTableCell13 { get; set; }
        virtual internal XRTableCell XrTableCell14 { get; set; }
        virtual internal XRTableCell XrTableCell15 { get; set; }
        virtual internal XRTableCell XrTableCell16 { get; set; }
        virtual internal XRTableCell XrTableCell17 { get; set; }
        virtual internal XRTableCell XrTableCell18 { get; set; }
        virtual internal XRTableRow XrTableRow4 { get; set; }
        virtual internal XRTableCell XrTableCell19 { get; set; }
        virtual internal XRTableCell XrTableCell20 { get; set; }
        virtual internal XRTableCell XrTableCell21 { get; set; }
        virtual internal XRTableCell XrTableCell22 { get; set; }
        virtual internal XRTableCell XrTableCell23 { get; set; }
        virtual internal XRTableCell XrTableCell24 { get; set; }
        virtual internal XRTableRow XrTableRow5 { get; set; }
        virtual internal XRTableCell XrTableCell25 { get; set; }
        virtual internal XRTableCell XrTableCell26 { get; set; }
        virtual internal XRTableCell XrTableCell27 { get; set; }
        virtual internal XRTableCell XrTableCell28 { get; set; }
        virtual internal XRTableCell XrTableCell29 { get; set; }
        virtual internal XRTableCell XrTableCell30 { get; set; }
        virtual internal XRTableRow XrTableRow6 { get; set; }
        virtual internal XRTableCell XrTableCell31 { get; set; }
        virtual internal XRTableCell XrTableCell32 { get; set; }
        virtual internal XRTableCell XrTableCell33 { get; set; }
        virtual internal XRTableCell XrTableCell34 { get; set; }
        virtual internal XRTableCell XrTableCell35 { get; set; }
        virtual internal XRTableCell XrTableCell36 { get; set; }
        virtual internal XRTableRow XrTableRow7 { get; set; }
        virtual internal XRTableCell XrTableCell37 { get; set; }
        virtual internal XRTableCell XrTableCell38 { get; set; }
        virtual internal XRTableCell XrTableCell39 { get; set; }
        virtual internal XRTableCell XrTableCell40 { get; set; }
        virtual internal XRTableCell XrTableCell41 { get; set; }
        virtual internal XRTableCell XrTableCell42 { get; set; }
        virtual internal XRTableRow XrTableRow8 { get; set; }
        virtual internal XRTableCell XrTableCell43 { get; set; }
        virtual internal XRTableCell XrTableCell44 { get; set; }
        virtual internal XRTableCell XrTableCell45 { get; set; }
        virtual internal XRTableCell XrTableCell46 { get; set; }
        virtual internal XRTableCell XrTableCell47 { get; set; }
        virtual internal XRTableCell XrTableCell48 { get; set; }
        virtual internal XRTableRow XrTableRow9 { get; set; }
        virtual internal XRTableCell XrTableCell49 { get; set; }
        virtual internal XRTableCell XrTableCell50 { get; set; }
        virtual internal XRTableCell XrTableCell51 { get; set; }
        virtual internal XRTableCell XrTableCell52 { get; set; }
        virtual internal XRTableCell XrTableCell53 { get; set; }
        virtual internal XRTableCell XrTableCell54 { get; set; }

        private void InitializeComponent()
        {
            TopMargin = new TopMarginBand { HeightF = 50 };
            ReportHeader = new ReportHeaderBand { HeightF = 70 };
            ReportHeader.Controls.AddRange(new XRControl[] { XrPictureBox1 = new XRPictureBox { BoundsF = new RectangleF(0, 0, 120, 60) }, XrLabel1 = L("Data sheet - winter and summer", 130, 20, 520) });
            Detail = new DetailBand { HeightF = 740 };
            Detail.Controls.AddRange(new XRControl[] {
                XrLabel7 = L("Type", 0, 0, 200), XrLblExchanger_Type = L("", 200, 0, 200),
                XrLabel8 = L("Quantity", 0, 20, 200), XrLblExchanger_Quantity = L("", 200, 20, 200),
                XrLabel9 = L("Quantity and sizes", 0, 40, 200), XrLblExchanger_QuantityAndSizes = L("", 200, 40, 200),
                XrLabel10 = L("Exchanger width [mm]", 0, 60, 200), XrLblExchanger_Width = L("", 200, 60, 200),
                XrLabel11 = L("Length [mm]", 0, 80, 200), XrLblExchanger_Length = L("", 200, 80, 200),
                XrLabel12 = L("Height [mm]", 0, 100, 200), XrLblExchanger_Height = L("", 200, 100, 200),
                XrLabel13 = L("Opening height [mm]", 0, 120, 200), XrLblExchanger_OpeningHeight = L("", 200, 120, 200),
                XrLabel14 = L("Barometric pressure [hPa]", 0, 140, 200), XrLblBarometricPressure = L("", 200, 140, 200),
                XrLabel15 = L("EN 308 capacity [kW]", 0, 160, 200), XrLblNorm308_Capacity = L("", 200, 160, 200),
                XrLabel16 = L("EN 308 efficiency [%]", 0, 180, 200), XrLblNorm308_Efficiency = L("", 200, 180, 200),
                XrLabel17 = L("Total weight [kg]", 0, 200, 200), XrLblTotalWeight = L("", 200, 200, 200),
                XrLabel18 = L("Total price [€]", 0, 220, 200), XrLblTotalPrice = L("", 200, 220, 200),
                XrPictureBox2 = new XRPictureBox { BoundsF = new RectangleF(420, 0, 230, 80) },
                XrPictureBox3 = new XRPictureBox { BoundsF = new RectangleF(420, 85, 230, 80) },
                XrPictureBox4 = new XRPictureBox { BoundsF = new RectangleF(420, 170, 230, 80) },
                XrTable1 = new XRTable { BoundsF = new RectangleF(0, 260, 650, 160) },
                XrTable2 = new XRTable { BoundsF = new RectangleF(0, 430, 650, 300) } });
            XrTable1.Rows.AddRange(new[] {
                XrTableRow1 = R(XrTableCell1 = C("", 2.5f), XrTableCell2 = C(), XrTableCell3 = C("Winter"), XrTableCell4 = C(), XrTableCell5 = C("Summer"), XrTableCell6 = C()),
                XrTableRow2 = R(XrTableCell7 = C("Inlet", 2.5f), XrTableCell8 = C(), XrTableCell9 = C("Supply air"), XrTableCell10 = C("Exhaust air"), XrTableCell11 = C("Supply air"), XrTableCell12 = C("Exhaust air")),
                XrTableRow3 = R(XrTableCell13 = C("Air flow", 2.5f), XrTableCell14 = C("m³/h"), XrTableCell15 = C(), XrTableCell16 = C(), XrTableCell17 = C(), XrTableCell18 = C()),
                XrTableRow4 = R(XrTableCell19 = C("Actual air flow", 2.5f), XrTableCell20 = C("m³/h"), XrTableCell21 = C(), XrTableCell22 = C(), XrTableCell23 = C(), XrTableCell24 = C()),
                XrTableRow5 = R(XrTableCell25 = C("Temperature", 2.5f), XrTableCell26 = C("°C"), XrTableCell27 = C(), XrTableCell28 = C(), XrTableCell29 = C(), XrTableCell30 = C()),
                XrTableRow6 = R(XrTableCell31 = C("Water content", 2.5f), XrTableCell32 = C("g/kg"), XrTableCell33 = C(), XrTableCell34 = C(), XrTableCell35 = C(), XrTableCell36 = C()),
                XrTableRow7 = R(XrTableCell37 = C("Relative humidity", 2.5f), XrTableCell38 = C("%"), XrTableCell39 = C(), XrTableCell40 = C(), XrTableCell41 = C(), XrTableCell42 = C()),
                XrTableRow8 = R(XrTableCell43 = C("Enthalpy", 2.5f), XrTableCell44 = C("kJ/kg"), XrTableCell45 = C(), XrTableCell46 = C(), XrTableCell47 = C(), XrTableCell48 = C()) });
            XrTable2.Rows.AddRange(new[] {
                XrTableRow9 = R(XrTableCell49 = C("Outlet", 2.5f), XrTableCell50 = C(), XrTableCell51 = C("Supply air"), XrTableCell52 = C("Exhaust air"), XrTableCell53 = C("Supply air"), XrTableCell54 = C("Exhaust air")),
                XrTableRow10 = R(XrTableCell55 = C("Actual air flow", 2.5f), XrTableCell56 = C("m³/h"), XrTableCell57 = C(), XrTableCell58 = C(), XrTableCell59 = C(), XrTableCell60 = C()),
                XrTableRow11 = R(XrTableCell61 = C("Actual air mass flow", 2.5f), XrTableCell62 = C("kg/h"), XrTableCell63 = C(), XrTableCell64 = C(), XrTableCell65 = C(), XrTableCell66 = C()),
                XrTableRow12 = R(XrTableCell67 = C("Temperature", 2.5f), XrTableCell68 = C("°C"), XrTableCell69 = C(), XrTableCell70 = C(), XrTableCell71 = C(), XrTableCell72 = C()),
                XrTableRow13 = R(XrTableCell73 = C("Water content", 2.5f), XrTableCell74 = C("g/kg"), XrTableCell75 = C(), XrTableCell76 = C(), XrTableCell77 = C(), XrTableCell78 = C()),
                XrTableRow14 = R(XrTableCell79 = C("Relative humidity", 2.5f), XrTableCell80 = C("%"), XrTableCell81 = C(), XrTableCell82 = C(), XrTableCell83 = C(), XrTableCell84 = C()),
                XrTableRow15 = R(XrTableCell85 = C("Enthalpy", 2.5f), XrTableCell86 = C("kJ/kg"), XrTableCell87 = C(), XrTableCell88 = C(), XrTableCell89 = C(), XrTableCell90 = C()),
                XrTableRow16 = R(XrTableCell91 = C("Air velocity", 2.5f), XrTableCell92 = C("m/s"), XrTableCell93 = C(), XrTableCell94 = C(), XrTableCell95 = C(), XrTableCell96 = C()),
                XrTableRow17 = R(XrTableCell97 = C("Efficiency dry", 2.5f), XrTableCell98 = C("%"), XrTableCell99 = C(), XrTableCell100 = C(), XrTableCell101 = C(), XrTableCell102 = C()),
                XrTableRow18 = R(XrTableCell103 = C("Efficiency wet", 2.5f), XrTableCell104 = C("%"), XrTableCell105 = C(), XrTableCell106 = C(), XrTableCell107 = C(), XrTableCell108 = C()),
                XrTableRow19 = R(XrTableCell109 = C("Heat recovery dry", 2.5f), XrTableCell110 = C("kW"), XrTableCell111 = C(), XrTableCell112 = C(), XrTableCell113 = C(), XrTableCell114 = C()),
                XrTableRow20 = R(XrTableCell115 = C("Heat recovery wet", 2.5f), XrTableCell116 = C("kW"), XrTableCell117 = C(), XrTableCell118 = C(), XrTableCell119 = C(), XrTableCell120 = C()),
                XrTableRow21 = R(XrTableCell121 = C("Condensate", 2.5f), XrTableCell122 = C("kg/h"), XrTableCell123 = C(), XrTableCell124 = C(), XrTableCell125 = C(), XrTableCell126 = C()),
                XrTableRow22 = R(XrTableCell127 = C("Pressure drop", 2.5f), XrTableCell128 = C("Pa"), XrTableCell129 = C(), XrTableCell130 = C(), XrTableCell131 = C(), XrTableCell132 = C()),
                XrTableRow23 = R(XrTableCell_PressDiffOnDP = C("Pressure drop standard condition", 2.5f), XrTableCell134 = C("Pa"), XrTableCell135 = C(), XrTableCell136 = C(), XrTableCell137 = C(), XrTableCell138 = C()) });
            PageFooter = new PageFooterBand { HeightF = 30 };
            PageFooter.Controls.AddRange(new XRControl[] { XrLblDateTimeStamp = L("", 0, 5, 200), XrLblProgramName = L("", 200, 5, 250), XrLblSoftwareVersion = L("", 450, 5, 200) });
            BottomMargin = new BottomMarginBand { HeightF = 50 };
            Bands.AddRange(new Band[] { TopMargin, ReportHeader, Detail, PageFooter, BottomMargin });
            BeforePrint += rptDataSheet_TS_WinterSummer_BeforePrint;
        }

        private void rptDataSheet_TS_WinterSummer_BeforePrint(object sender, System.Drawing.Printing.PrintEventArgs e)
        {
            Data_Exchanger ex = (Data_Exchanger)exchanger;
            XrLblExchanger_Type.Text = ex.Exchanger_Type;
            XrLblExchanger_Quantity.Text = ex.Exchanger_Quantity.ToString();
            XrLblExchanger_QuantityAndSizes.Text = ex.Exchanger_QuantityAndSizes;
            XrLblExchanger_Width.Text = ex.Exchanger_Width.ToString();
            XrLblExchanger_Length.Text = ex.Exchanger_Length.ToString();
            XrLblExchanger_Height.Text = ex.Exchanger_Height.ToString();
            XrLblExchanger_OpeningHeight.Text = ex.Exchanger_OpeningHeight.ToString();
            XrLblBarometricPressure.Text = ex.BarometricPressure.ToString();
            XrLblNorm308_Capacity.Text = ex.Norm308_Capacity.ToString();
            XrLblNorm308_Efficiency.Text = ex.Norm308_Efficiency.ToString();
            XrLblTotalWeight.Text = ex.TotalWeight.ToString();
            XrLblTotalPrice.Text = ex.TotalPrice.ToString();
            XrTableCell15.Text = ex.oWT_Airflow.ToString(); XrTableCell16.Text = ex.oWA_Airflow.ToString(); XrTableCell17.Text = ex.oZT_Airflow.ToString(); XrTableCell18.Text = ex.oZA_Airflow.ToString();
            XrTableCell21.Text = ex.oWT_Actualairflow.ToString(); XrTableCell22.Text = ex.oWA_Actualairflow.ToString(); XrTableCell23.Text = ex.oZT_Actualairflow.ToString(); XrTableCell24.Text = ex.oZA_Actualairflow.ToString();
            XrTableCell27.Text = ex.oWT_Temp.ToString(); XrTableCell28.Text = ex.oWA_Temp.ToString(); XrTableCell29.Text = ex.oZT_Temp.ToString(); XrTableCell30.Text = ex.oZA_Temp.ToString();
            XrTableCell33.Text = ex.oWT_Watercontent.ToString(); XrTableCell34.Text = ex.oWA_Watercontent.ToString(); XrTableCell35.Text = ex.oZT_Watercontent.ToString(); XrTableCell36.Text = ex.oZA_Watercontent.ToString();
            XrTableCell39.Text = ex.oWT_RH.ToString(); XrTableCell40.Text = ex.oWA_RH.ToString(); XrTableCell41.Text = ex.oZT_RH.ToString(); XrTableCell42.Text = ex.oZA_RH.ToString();
            XrTableCell45.Text = ex.oWT_Enthalpy.ToString(); XrTableCell46.Text = ex.oWA_Enthalpy.ToString(); XrTableCell47.Text = ex.oZT_Enthalpy.ToString(); XrTableCell48.Text = ex.oZA_Enthalpy.ToString();
            XrTableCell57.Text = ex.o2WT_Actualairflow.ToString(); XrTableCell58.Text = ex.o2WA_Actualairflow.ToString(); XrTableCell59.Text = ex.o2ZT_Actualairflow.ToString(); XrTableCell60.Text = ex.o2ZA_Actualairflow.ToString();
            XrTableCell63.Text = ex.o2WT_ActualairMassflow.ToString(); XrTableCell64.Text = ex.o2WA_ActualairMassflow.ToString(); XrTableCell65.Text = ex.o2ZT_ActualairMassflow.ToString(); XrTableCell66.Text = ex.o2ZA_ActualairMassflow.ToString();
            XrTableCell69.Text = ex.o2WT_Temp.ToString(); XrTableCell70.Text = ex.o2WA_Temp.ToString(); XrTableCell71.Text = ex.o2ZT_Temp.ToString(); XrTableCell72.Text = ex.o2ZA_Temp.ToString();
            XrTableCell75.Text = ex.o2WT_Watercontent.ToString(); XrTableCell76.Text = ex.o2WA_Watercontent.ToString(); XrTableCell77.Text = ex.o2ZT_Watercontent.ToString(); XrTableCell78.Text = ex.o2ZA_Watercontent.ToString();
            XrTableCell81.Text = ex.o2WT_RH.ToString(); XrTableCell82.Text = ex.o2WA_RH.ToString(); XrTableCell83.Text = ex.o2ZT_RH.ToString(); XrTableCell84.Text = ex.o2ZA_RH.ToString();
            XrTableCell87.Text = ex.o2WT_Enthalpy.ToString(); XrTableCell88.Text = ex.o2WA_Enthalpy.ToString(); XrTableCell89.Text = ex.o2ZT_Enthalpy.ToString(); XrTableCell90.Text = ex.o2ZA_Enthalpy.ToString();
            XrTableCell93.Text = ex.o2WT_Airvelocity.ToString(); XrTableCell94.Text = ex.o2WA_Airvelocity.ToString(); XrTableCell95.Text = ex.o2ZT_Airvelocity.ToString(); XrTableCell96.Text = ex.o2ZA_Airvelocity.ToString();
            XrTableCell99.Text = ex.o2WT_Efficiencydry.ToString(); XrTableCell101.Text = ex.o2ZT_Efficiencydry.ToString();
            XrTableCell105.Text = ex.o2WT_Efficiencywet.ToString(); XrTableCell107.Text = ex.o2ZT_Efficiencywet.ToString();
            XrTableCell111.Text = ex.o2WT_Heatrecodry.ToString(); XrTableCell112.Text = ex.o2WA_Heatrecodry.ToString(); XrTableCell113.Text = ex.o2ZT_Heatrecodry.ToString(); XrTableCell114.Text = ex.o2ZA_Heatrecodry.ToString();
            XrTableCell117.Text = ex.o2WT_Heatrecowet.ToString(); XrTableCell118.Text = ex.o2WA_Heatrecowet.ToString(); XrTableCell119.Text = ex.o2ZT_Heatrecowet.ToString(); XrTableCell120.Text = ex.o2ZA_Heatrecowet.ToString();
            XrTableCell124.Text = ex.o2WA_Condens.ToString(); XrTableCell125.Text = ex.o2ZT_Condens.ToString();
            XrTableCell129.Text = ex.o2WT_Pressdrop.ToString(); XrTableCell130.Text = ex.o2WA_Pressdrop.ToString(); XrTableCell131.Text = ex.o2ZT_Pressdrop.ToString(); XrTableCell132.Text = ex.o2ZA_Pressdrop.ToString();
            XrTableCell135.Text = ex.o2WT_PressdropStandardCondition.ToString(); XrTableCell136.Text = ex.o2WA_PressdropStandardCondition.ToString(); XrTableCell137.Text = ex.o2ZT_PressdropStandardCondition.ToString(); XrTableCell138.Text = ex.o2ZA_PressdropStandardCondition.ToString();
            XrLblDateTimeStamp.Text = System.DateTime.Now.ToString(); XrLblProgramName.Text = System.Windows.Forms.Application.ProductName; XrLblSoftwareVersion.Text = System.Windows.Forms.Application.ProductVersion;
        }
    }
}
