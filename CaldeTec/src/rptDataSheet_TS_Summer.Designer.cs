using DevExpress.XtraReports.UI;
using System.Drawing;
namespace CaldeTec
{
    using Microsoft.VisualBasic.CompilerServices;
    using static CaldeTec.ReportLayout;

    [DesignerGenerated()]
    public partial class rptDataSheet_TS_Summer : DevExpress.XtraReports.UI.XtraReport
    {
        public Data_Exchanger exchanger { get; set; }
        internal virtual DevExpress.XtraReports.UI.DetailBand Detail { get; [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.Synchronized)] set; }

        internal virtual DevExpress.XtraReports.UI.TopMarginBand TopMargin { get; [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.Synchronized)] set; }

        internal virtual DevExpress.XtraReports.UI.BottomMarginBand BottomMargin { get; [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.Synchronized)] set; }

        internal virtual DevExpress.XtraReports.UI.ReportHeaderBand ReportHeader { get; [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.Synchronized)] set; }

        internal virtual DevExpress.XtraReports.UI.XRPictureBox XrPictureBox1 { get; [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.Synchronized)] set; }

        internal virtual DevExpress.XtraReports.UI.XRLabel XrLabel1 { get; [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.Synchronized)] set; }

        internal virtual DevExpress.XtraReports.UI.XRLabel XrLabel6 { get; [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.Synchronized)] set; }

        internal virtual DevExpress.XtraReports.UI.XRLabel XrLabel5 { get; [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.Synchronized)] set; }

        internal virtual DevExpress.XtraReports.UI.XRLabel XrLabel4 { get; [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.Synchronized)] set; }

        internal virtual DevExpress.XtraReports.UI.XRLabel XrLabel3 { get; [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.Synchronized)] set; }

        internal virtual DevExpress.XtraReports.UI.XRLabel XrLabel2 { get; [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.Synchronized)] set; }

        internal virtual DevExpress.XtraReports.UI.XRTable XrTable1 { get; [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.Synchronized)] set; }

        internal virtual DevExpress.XtraReports.UI.XRTableRow XrTableRow1 { get; [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.Synchronized)] set; }

        internal virtual DevExpress.XtraReports.UI.XRTableCell XrTableCell1 { get; [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.Synchronized)] set; }

        internal virtual DevExpress.XtraReports.UI.XRTableCell XrTableCell4 { get; [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.Synchronized)] set; }

        internal virtual DevExpress.XtraReports.UI.XRTableCell XrTableCell5 { get; [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.Synchronized)] set; }

        internal virtual DevExpress.XtraReports.UI.XRTableCell XrTableCell6 { get; [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.Synchronized)] set; }

        internal virtual DevExpress.XtraReports.UI.XRTableRow XrTableRow2 { get; [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.Synchronized)] set; }

        internal virtual DevExpress.XtraReports.UI.XRTableCell XrTableCell7 { get; [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.Synchronized)] set; }

        internal virtual DevExpress.XtraReports.UI.XRTableCell XrTableCell10 { get; [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.Synchronized)] set; }

        internal virtual DevExpress.XtraReports.UI.XRTableCell XrTableCell11 { get; [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.Synchronized)] set; }

        internal virtual DevExpress.XtraReports.UI.XRTableCell XrTableCell12 { get; [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.Synchronized)] set; }

        internal virtual DevExpress.XtraReports.UI.XRTableRow XrTableRow3 { get; [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.Synchronized)] set; }

        internal virtual DevExpress.XtraReports.UI.XRTableCell XrTableCell13 { get; [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.Synchronized)] set; }

        internal virtual DevExpress.XtraReports.UI.XRTableCell XrTableCell16 { get; [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.Synchronized)] set; }

        internal virtual DevExpress.XtraReports.UI.XRTableCell XrTableCell17 { get; [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.Synchronized)] set; }

        internal virtual DevExpress.XtraReports.UI.XRTableCell XrTableCell18 { get; [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.Synchronized)] set; }

        internal virtual DevExpress.XtraReports.UI.XRTableRow XrTableRow4 { get; [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.Synchronized)] set; }

        internal virtual DevExpress.XtraReports.UI.XRTableCell XrTableCell19 { get; [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.Synchronized)] set; }

        internal virtual DevExpress.XtraReports.UI.XRTableCell XrTableCell22 { get; [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.Synchronized)] set; }

        internal virtual DevExpress.XtraReports.UI.XRTableCell XrTableCell23 { get; [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.Synchronized)] set; }

        internal virtual DevExpress.XtraReports.UI.XRTableCell XrTableCell24 { get; [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.Synchronized)] set; }

        internal virtual DevExpress.XtraReports.UI.XRTableRow XrTableRow5 { get; [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.Synchronized)] set; }

        internal virtual DevExpress.XtraReports.UI.XRTableCell XrTableCell25 { get; [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.Synchronized)] set; }

        internal virtual DevExpress.XtraReports.UI.XRTableCell XrTableCell28 { get; [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.Synchronized)] set; }

        internal virtual DevExpress.XtraReports.UI.XRTableCell XrTableCell29 { get; [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.Synchronized)] set; }

        internal virtual DevExpress.XtraReports.UI.XRTableCell XrTableCell30 { get; [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.Synchronized)] set; }

        internal virtual DevExpress.XtraReports.UI.XRTableRow XrTableRow6 { get; [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.Synchronized)] set; }

        internal virtual DevExpress.XtraReports.UI.XRTableCell XrTableCell31 { get; [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.Synchronized)] set; }

        internal virtual DevExpress.XtraReports.UI.XRTableCell XrTableCell34 { get; [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.Synchronized)] set; }

        internal virtual DevExpress.XtraReports.UI.XRTableCell XrTableCell35 { get; [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.Synchronized)] set; }

        internal virtual DevExpress.XtraReports.UI.XRTableCell XrTableCell36 { get; [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.Synchronized)] set; }

        internal virtual DevExpress.XtraReports.UI.XRTableRow XrTableRow7 { get; [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.Synchronized)] set; }

        internal virtual DevExpress.XtraReports.UI.XRTableCell XrTableCell37 { get; [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.Synchronized)] set; }

        internal virtual DevExpress.XtraReports.UI.XRTableCell XrTableCell40 { get; [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.Synchronized)] set; }

        internal virtual DevExpress.XtraReports.UI.XRTableCell XrTableCell41 { get; [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.Synchronized)] set; }

        internal virtual DevExpress.XtraReports.UI.XRTableCell XrTableCell42 { get; [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.Synchronized)] set; }

        internal virtual DevExpress.XtraReports.UI.XRTable XrTable2 { get; [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.Synchronized)] set; }

        internal virtual DevExpress.XtraReports.UI.XRTableRow XrTableRow8 { get; [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.Synchronized)] set; }

        internal virtual DevExpress.XtraReports.UI.XRTableCell XrTableCell43 { get; [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.Synchronized)] set; }

        internal virtual DevExpress.XtraReports.UI.XRTableCell XrTableCell46 { get; [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.Synchronized)] set; }

        internal virtual DevExpress.XtraReports.UI.XRTableCell XrTableCell47 { get; [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.Synchronized)] set; }

        internal virtual DevExpress.XtraReports.UI.XRTableCell XrTableCell48 { get; [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.Synchronized)] set; }

        internal virtual DevExpress.XtraReports.UI.XRTableRow XrTableRow9 { get; [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.Synchronized)] set; }

        internal virtual DevExpress.XtraReports.UI.XRTableCell XrTableCell49 { get; [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.Synchronized)] set; }

        internal virtual DevExpress.XtraReports.UI.XRTableCell XrTableCell52 { get; [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.Synchronized)] set; }

        internal virtual DevExpress.XtraReports.UI.XRTableCell XrTableCell53 { get; [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.Synchronized)] set; }

        internal virtual DevExpress.XtraReports.UI.XRTableCell XrTableCell54 { get; [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.Synchronized)] set; }

        internal virtual DevExpress.XtraReports.UI.XRTableRow XrTableRow10 { get; [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.Synchronized)] set; }

        internal virtual DevExpress.XtraReports.UI.XRTableCell XrTableCell55 { get; [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.Synchronized)] set; }

        internal virtual DevExpress.XtraReports.UI.XRTableCell XrTableCell58 { get; [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.Synchronized)] set; }

        internal virtual DevExpress.XtraReports.UI.XRTableCell XrTableCell59 { get; [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.Synchronized)] set; }

        internal virtual DevExpress.XtraReports.UI.XRTableCell XrTableCell60 { get; [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.Synchronized)] set; }

        internal virtual DevExpress.XtraReports.UI.XRTableRow XrTableRow11 { get; [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.Synchronized)] set; }

        internal virtual DevExpress.XtraReports.UI.XRTableCell XrTableCell61 { get; [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.Synchronized)] set; }

        internal virtual DevExpress.XtraReports.UI.XRTableCell XrTableCell64 { get; [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.Synchronized)] set; }

        internal virtual DevExpress.XtraReports.UI.XRTableCell XrTableCell65 { get; [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.Synchronized)] set; }

        internal virtual DevExpress.XtraReports.UI.XRTableCell XrTableCell66 { get; [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.Synchronized)] set; }

        internal virtual DevExpress.XtraReports.UI.XRTableRow XrTableRow12 { get; [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.Synchronized)] set; }

        internal virtual DevExpress.XtraReports.UI.XRTableCell XrTableCell67 { get; [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.Synchronized)] set; }

        internal virtual DevExpress.XtraReports.UI.XRTableCell XrTableCell70 { get; [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.Synchronized)] set; }

        internal virtual DevExpress.XtraReports.UI.XRTableCell XrTableCell71 { get; [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.Synchronized)] set; }

        internal virtual DevExpress.XtraReports.UI.XRTableCell XrTableCell72 { get; [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.Synchronized)] set; }

        internal virtual DevExpress.XtraReports.UI.XRTableRow XrTableRow13 { get; [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.Synchronized)] set; }

        internal virtual DevExpress.XtraReports.UI.XRTableCell XrTableCell73 { get; [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.Synchronized)] set; }

        public rptDataSheet_TS_Summer()
        {
            InitializeComponent();
        }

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
        internal virtual XRLabel XrLblDateTimeStamp { get; set; }
        internal virtual XRLabel XrLblProgramName { get; set; }
        internal virtual XRLabel XrLblSoftwareVersion { get; set; }

        private void InitializeComponent()
        {
            TopMargin = new TopMarginBand { HeightF = 50 };
            ReportHeader = new ReportHeaderBand { HeightF = 70 };
            ReportHeader.Controls.AddRange(new XRControl[] { XrPictureBox1 = new XRPictureBox { BoundsF = new RectangleF(0, 0, 120, 60) }, XrLabel1 = L("Data sheet - summer", 130, 20, 520) });
            Detail = new DetailBand { HeightF = 680 };
            Detail.Controls.AddRange(new XRControl[] {
                XrLabel2 = L("Type", 0, 0, 200), XrLblExchanger_Type = L("", 200, 0, 200),
                XrLabel3 = L("Quantity", 0, 20, 200), XrLblExchanger_Quantity = L("", 200, 20, 200),
                XrLabel4 = L("Quantity and sizes", 0, 40, 200), XrLblExchanger_QuantityAndSizes = L("", 200, 40, 200),
                XrLabel5 = L("Exchanger width [mm]", 0, 60, 200), XrLblExchanger_Width = L("", 200, 60, 200),
                XrLabel6 = L("Length [mm]", 0, 80, 200), XrLblExchanger_Length = L("", 200, 80, 200),
                XrLabel7 = L("Height [mm]", 0, 100, 200), XrLblExchanger_Height = L("", 200, 100, 200),
                XrLabel8 = L("Opening height [mm]", 0, 120, 200), XrLblExchanger_OpeningHeight = L("", 200, 120, 200),
                XrLabel9 = L("Barometric pressure [hPa]", 0, 140, 200), XrLblBarometricPressure = L("", 200, 140, 200),
                XrLabel10 = L("Total weight [kg]", 0, 160, 200), XrLblTotalWeight = L("", 200, 160, 200),
                XrLabel11 = L("Total price [€]", 0, 180, 200), XrLblTotalPrice = L("", 200, 180, 200),
                XrPictureBox3 = new XRPictureBox { BoundsF = new RectangleF(420, 0, 230, 90) },
                XrPictureBox4 = new XRPictureBox { BoundsF = new RectangleF(420, 100, 230, 90) },
                XrTable1 = new XRTable { BoundsF = new RectangleF(0, 220, 650, 140) },
                XrTable2 = new XRTable { BoundsF = new RectangleF(0, 370, 650, 300) } });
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
            BeforePrint += rptDataSheet_TS_Summer_BeforePrint;
        }

        private void rptDataSheet_TS_Summer_BeforePrint(object sender, System.Drawing.Printing.PrintEventArgs e)
        {
            XrLblExchanger_Type.Text = exchanger.Exchanger_Type;
            XrLblExchanger_Quantity.Text = exchanger.Exchanger_Quantity.ToString();
            XrLblExchanger_QuantityAndSizes.Text = exchanger.Exchanger_QuantityAndSizes;
            XrLblExchanger_Width.Text = exchanger.Exchanger_Width.ToString();
            XrLblExchanger_Length.Text = exchanger.Exchanger_Length.ToString();
            XrLblExchanger_Height.Text = exchanger.Exchanger_Height.ToString();
            XrLblExchanger_OpeningHeight.Text = exchanger.Exchanger_OpeningHeight.ToString();
            XrLblBarometricPressure.Text = exchanger.BarometricPressure.ToString();
            XrLblTotalWeight.Text = exchanger.TotalWeight.ToString();
            XrLblTotalPrice.Text = exchanger.TotalPrice.ToString();
            XrTableCell11.Text = exchanger.oZT_Airflow.ToString(); XrTableCell12.Text = exchanger.oZA_Airflow.ToString();
            XrTableCell17.Text = exchanger.oZT_Actualairflow.ToString(); XrTableCell18.Text = exchanger.oZA_Actualairflow.ToString();
            XrTableCell23.Text = exchanger.oZT_Temp.ToString(); XrTableCell24.Text = exchanger.oZA_Temp.ToString();
            XrTableCell29.Text = exchanger.oZT_Watercontent.ToString(); XrTableCell30.Text = exchanger.oZA_Watercontent.ToString();
            XrTableCell35.Text = exchanger.oZT_RH.ToString(); XrTableCell36.Text = exchanger.oZA_RH.ToString();
            XrTableCell41.Text = exchanger.oZT_Enthalpy.ToString(); XrTableCell42.Text = exchanger.oZA_Enthalpy.ToString();
            XrTableCell53.Text = exchanger.o2ZT_Actualairflow.ToString(); XrTableCell54.Text = exchanger.o2ZA_Actualairflow.ToString();
            XrTableCell59.Text = exchanger.o2ZT_ActualairMassflow.ToString(); XrTableCell60.Text = exchanger.o2ZA_ActualairMassflow.ToString();
            XrTableCell65.Text = exchanger.o2ZT_Temp.ToString(); XrTableCell66.Text = exchanger.o2ZA_Temp.ToString();
            XrTableCell71.Text = exchanger.o2ZT_Watercontent.ToString(); XrTableCell72.Text = exchanger.o2ZA_Watercontent.ToString();
            XrTableCell77.Text = exchanger.o2ZT_RH.ToString(); XrTableCell78.Text = exchanger.o2ZA_RH.ToString();
            XrTableCell83.Text = exchanger.o2ZT_Enthalpy.ToString(); XrTableCell84.Text = exchanger.o2ZA_Enthalpy.ToString();
            XrTableCell89.Text = exchanger.o2ZT_Airvelocity.ToString(); XrTableCell90.Text = exchanger.o2ZA_Airvelocity.ToString();
            XrTableCell95.Text = exchanger.o2ZT_Efficiencydry.ToString();
            XrTableCell101.Text = exchanger.o2ZT_Efficiencywet.ToString();
            XrTableCell107.Text = exchanger.o2ZT_Heatrecodry.ToString(); XrTableCell108.Text = exchanger.o2ZA_Heatrecodry.ToString();
            XrTableCell113.Text = exchanger.o2ZT_Heatrecowet.ToString(); XrTableCell114.Text = exchanger.o2ZA_Heatrecowet.ToString();
            XrTableCell119.Text = exchanger.o2ZT_Condens.ToString();
            XrTableCell125.Text = exchanger.o2ZT_Pressdrop.ToString(); XrTableCell126.Text = exchanger.o2ZA_Pressdrop.ToString();
            XrTableCell131.Text = exchanger.o2ZT_PressdropStandardCondition.ToString(); XrTableCell132.Text = exchanger.o2ZA_PressdropStandardCondition.ToString();
            XrLblDateTimeStamp.Text = System.DateTime.Now.ToString(); XrLblProgramName.Text = System.Windows.Forms.Application.ProductName; XrLblSoftwareVersion.Text = System.Windows.Forms.Application.ProductVersion;
        }
    }
}
