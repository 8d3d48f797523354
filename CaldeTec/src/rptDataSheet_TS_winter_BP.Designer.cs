using DevExpress.XtraReports.UI;
using System.Drawing;
using static CaldeTec.ReportLayout;
namespace CaldeTec
{

    [Microsoft.VisualBasic.CompilerServices.DesignerGenerated()]
    public partial class rptDataSheet_TS_winter_BP : DevExpress.XtraReports.UI.XtraReport
    {
        public Data_Exchanger exchanger { get; set; }

        internal virtual DevExpress.XtraReports.UI.XRTableCell XrTableCell75
        {
            get { return _XrTableCell75; }
            [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
            set { _XrTableCell75 = value; }
        }

        internal virtual DevExpress.XtraReports.UI.XRTableCell XrTableCell78
        {
            get { return _XrTableCell78; }
            [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
            set { _XrTableCell78 = value; }
        }

        internal virtual DevExpress.XtraReports.UI.XRTableRow XrTableRow14
        {
            get { return _XrTableRow14; }
            [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
            set { _XrTableRow14 = value; }
        }

        internal virtual DevExpress.XtraReports.UI.XRTableCell XrTableCell79
        {
            get { return _XrTableCell79; }
            [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
            set { _XrTableCell79 = value; }
        }

        internal virtual DevExpress.XtraReports.UI.XRTableCell XrTableCell80
        {
            get { return _XrTableCell80; }
            [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
            set { _XrTableCell80 = value; }
        }

        internal virtual DevExpress.XtraReports.UI.XRTableCell XrTableCell81
        {
            get { return _XrTableCell81; }
            [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
            set { _XrTableCell81 = value; }
        }

        internal virtual DevExpress.XtraReports.UI.XRTableCell XrTableCell84
        {
            get { return _XrTableCell84; }
            [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
            set { _XrTableCell84 = value; }
        }

        internal virtual DevExpress.XtraReports.UI.XRTableRow XrTableRow15
        {
            get { return _XrTableRow15; }
            [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
            set { _XrTableRow15 = value; }
        }

        internal virtual DevExpress.XtraReports.UI.XRTableCell XrTableCell85
        {
            get { return _XrTableCell85; }
            [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
            set { _XrTableCell85 = value; }
        }

        internal virtual DevExpress.XtraReports.UI.XRTableCell XrTableCell86
        {
            get { return _XrTableCell86; }
            [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
            set { _XrTableCell86 = value; }
        }

        internal virtual DevExpress.XtraReports.UI.XRTableCell XrTableCell87
        {
            get { return _XrTableCell87; }
            [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
            set { _XrTableCell87 = value; }
        }

        internal virtual DevExpress.XtraReports.UI.XRTableCell XrTableCell90
        {
            get { return _XrTableCell90; }
            [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
            set { _XrTableCell90 = value; }
        }

        internal virtual DevExpress.XtraReports.UI.XRTableRow XrTableRow16
        {
            get { return _XrTableRow16; }
            [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
            set { _XrTableRow16 = value; }
        }

        internal virtual DevExpress.XtraReports.UI.XRTableCell XrTableCell91
        {
            get { return _XrTableCell91; }
            [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
            set { _XrTableCell91 = value; }
        }

        internal virtual DevExpress.XtraReports.UI.XRTableCell XrTableCell92
        {
            get { return _XrTableCell92; }
            [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
            set { _XrTableCell92 = value; }
        }

        internal virtual DevExpress.XtraReports.UI.XRTableCell XrTableCell93
        {
            get { return _XrTableCell93; }
            [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
            set { _XrTableCell93 = value; }
        }

        internal virtual DevExpress.XtraReports.UI.XRTableCell XrTableCell96
        {
            get { return _XrTableCell96; }
            [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
            set { _XrTableCell96 = value; }
        }

        internal virtual DevExpress.XtraReports.UI.XRTableRow XrTableRow17
        {
            get { return _XrTableRow17; }
            [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
            set { _XrTableRow17 = value; }
        }

        internal virtual DevExpress.XtraReports.UI.XRTableCell XrTableCell97
        {
            get { return _XrTableCell97; }
            [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
            set { _XrTableCell97 = value; }
        }

        internal virtual DevExpress.XtraReports.UI.XRTableCell XrTableCell98
        {
            get { return _XrTableCell98; }
            [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
            set { _XrTableCell98 = value; }
        }

        internal virtual DevExpress.XtraReports.UI.XRTableCell XrTableCell99
        {
            get { return _XrTableCell99; }
            [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
            set { _XrTableCell99 = value; }
        }

        internal virtual DevExpress.XtraReports.UI.XRTableCell XrTableCell102
        {
            get { return _XrTableCell102; }
            [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
            set { _XrTableCell102 = value; }
        }

        internal virtual DevExpress.XtraReports.UI.XRTableRow XrTableRow18
        {
            get { return _XrTableRow18; }
            [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
            set { _XrTableRow18 = value; }
        }

        internal virtual DevExpress.XtraReports.UI.XRTableCell XrTableCell103
        {
            get { return _XrTableCell103; }
            [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
            set { _XrTableCell103 = value; }
        }

        internal virtual DevExpress.XtraReports.UI.XRTableCell XrTableCell104
        {
            get { return _XrTableCell104; }
            [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
            set { _XrTableCell104 = value; }
        }

        internal virtual DevExpress.XtraReports.UI.XRTableCell XrTableCell105
        {
            get { return _XrTableCell105; }
            [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
            set { _XrTableCell105 = value; }
        }

        internal virtual DevExpress.XtraReports.UI.XRTableCell XrTableCell108
        {
            get { return _XrTableCell108; }
            [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
            set { _XrTableCell108 = value; }
        }

        internal virtual DevExpress.XtraReports.UI.XRTableRow XrTableRow19
        {
            get { return _XrTableRow19; }
            [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
            set { _XrTableRow19 = value; }
        }

        internal virtual DevExpress.XtraReports.UI.XRTableCell XrTableCell109
        {
            get { return _XrTableCell109; }
            [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
            set { _XrTableCell109 = value; }
        }

        internal virtual DevExpress.XtraReports.UI.XRTableCell XrTableCell110
        {
            get { return _XrTableCell110; }
            [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
            set { _XrTableCell110 = value; }
        }

        internal virtual DevExpress.XtraReports.UI.XRTableCell XrTableCell111
        {
            get { return _XrTableCell111; }
            [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
            set { _XrTableCell111 = value; }
        }

        internal virtual DevExpress.XtraReports.UI.XRTableCell XrTableCell114
        {
            get { return _XrTableCell114; }
            [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
            set { _XrTableCell114 = value; }
        }

        internal virtual DevExpress.XtraReports.UI.XRTableRow XrTableRow20
        {
            get { return _XrTableRow20; }
            [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
            set { _XrTableRow20 = value; }
        }

        internal virtual DevExpress.XtraReports.UI.XRTableCell XrTableCell115
        {
            get { return _XrTableCell115; }
            [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
            set { _XrTableCell115 = value; }
        }

        internal virtual DevExpress.XtraReports.UI.XRTableCell XrTableCell116
        {
            get { return _XrTableCell116; }
            [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
            set { _XrTableCell116 = value; }
        }

        internal virtual DevExpress.XtraReports.UI.XRTableCell XrTableCell117
        {
            get { return _XrTableCell117; }
            [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
            set { _XrTableCell117 = value; }
        }

        internal virtual DevExpress.XtraReports.UI.XRTableCell XrTableCell120
        {
            get { return _XrTableCell120; }
            [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
            set { _XrTableCell120 = value; }
        }

        internal virtual DevExpress.XtraReports.UI.XRLabel XrLblExchanger_Type
        {
            get { return _XrLblExchanger_Type; }
            [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
            set { _XrLblExchanger_Type = value; }
        }

        internal virtual DevExpress.XtraReports.UI.XRLabel XrLabel7
        {
            get { return _XrLabel7; }
            [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
            set { _XrLabel7 = value; }
        }

        internal virtual DevExpress.XtraReports.UI.PageFooterBand PageFooter
        {
            get { return _PageFooter; }
            [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
            set { _PageFooter = value; }
        }

        internal virtual DevExpress.XtraReports.UI.XRPictureBox XrPictureBox3
        {
            get { return _XrPictureBox3; }
            [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
            set { _XrPictureBox3 = value; }
        }

        internal virtual DevExpress.XtraReports.UI.XRLabel XrLabel14
        {
            get { return _XrLabel14; }
            [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
            set { _XrLabel14 = value; }
        }

        internal virtual DevExpress.XtraReports.UI.XRLabel XrLblTotalPrice
        {
            get { return _XrLblTotalPrice; }
            [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
            set { _XrLblTotalPrice = value; }
        }

        internal virtual DevExpress.XtraReports.UI.XRLabel XrLabel13
        {
            get { return _XrLabel13; }
            [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
            set { _XrLabel13 = value; }
        }

        internal virtual DevExpress.XtraReports.UI.XRLabel XrLblTotalWeight
        {
            get { return _XrLblTotalWeight; }
            [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
            set { _XrLblTotalWeight = value; }
        }

        internal virtual DevExpress.XtraReports.UI.XRLabel XrLabel11
        {
            get { return _XrLabel11; }
            [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
            set { _XrLabel11 = value; }
        }

        internal virtual DevExpress.XtraReports.UI.XRLabel XrLabel8
        {
            get { return _XrLabel8; }
            [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
            set { _XrLabel8 = value; }
        }

        internal virtual DevExpress.XtraReports.UI.XRLabel XrLblBarometricPressure
        {
            get { return _XrLblBarometricPressure; }
            [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
            set { _XrLblBarometricPressure = value; }
        }

        internal virtual DevExpress.XtraReports.UI.XRLabel XrLabel12
        {
            get { return _XrLabel12; }
            [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
            set { _XrLabel12 = value; }
        }

        internal virtual DevExpress.XtraReports.UI.XRLabel XrLblExchanger_QuantityAndSizes
        {
            get { return _XrLblExchanger_QuantityAndSizes; }
            [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
            set { _XrLblExchanger_QuantityAndSizes = value; }
        }

        internal virtual DevExpress.XtraReports.UI.XRLabel XrLblExchanger_Quantity
        {
            get { return _XrLblExchanger_Quantity; }
            [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
            set { _XrLblExchanger_Quantity = value; }
        }

        internal virtual DevExpress.XtraReports.UI.XRLabel XrLabel10
        {
            get { return _XrLabel10; }
            [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
            set { _XrLabel10 = value; }
        }

        internal virtual DevExpress.XtraReports.UI.XRPictureBox XrPictureBox4
        {
            get { return _XrPictureBox4; }
            [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
            set { _XrPictureBox4 = value; }
        }

        internal virtual DevExpress.XtraReports.UI.XRLabel XrLblNorm308_Capacity
        {
            get { return _XrLblNorm308_Capacity; }
            [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
            set { _XrLblNorm308_Capacity = value; }
        }

        internal virtual DevExpress.XtraReports.UI.XRLabel XrLabel24
        {
            get { return _XrLabel24; }
            [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
            set { _XrLabel24 = value; }
        }

        internal virtual DevExpress.XtraReports.UI.XRLabel XrLblNorm308_Efficiency
        {
            get { return _XrLblNorm308_Efficiency; }
            [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
            set { _XrLblNorm308_Efficiency = value; }
        }

        internal virtual DevExpress.XtraReports.UI.XRLabel XrLabel28
        {
            get { return _XrLabel28; }
            [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
            set { _XrLabel28 = value; }
        }

        internal virtual DevExpress.XtraReports.UI.XRLabel XrLabel26
        {
            get { return _XrLabel26; }
            [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
            set { _XrLabel26 = value; }
        }

        internal virtual DevExpress.XtraReports.UI.XRLabel XrLabel31
        {
            get { return _XrLabel31; }
            [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
            set { _XrLabel31 = value; }
        }

        internal virtual DevExpress.XtraReports.UI.XRLabel XrLabel30
        {
            get { return _XrLabel30; }
            [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
            set { _XrLabel30 = value; }
        }

        internal virtual DevExpress.XtraReports.UI.XRLabel XrLabel29
        {
            get { return _XrLabel29; }
            [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
            set { _XrLabel29 = value; }
        }

        internal virtual DevExpress.XtraReports.UI.XRLabel XrLabel27
        {
            get { return _XrLabel27; }
            [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
            set { _XrLabel27 = value; }
        }

        internal virtual DevExpress.XtraReports.UI.XRLabel XrLabel25
        {
            get { return _XrLabel25; }
            [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
            set { _XrLabel25 = value; }
        }

        internal virtual DevExpress.XtraReports.UI.XRPictureBox XrPictureBox2
        {
            get { return _XrPictureBox2; }
            [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
            set { _XrPictureBox2 = value; }
        }

        internal virtual DevExpress.XtraReports.UI.XRLabel XrLblExchanger_Height
        {
            get { return _XrLblExchanger_Height; }
            [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
            set { _XrLblExchanger_Height = value; }
        }

        internal virtual DevExpress.XtraReports.UI.XRLabel XrLabel36
        {
            get { return _XrLabel36; }
            [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
            set { _XrLabel36 = value; }
        }

        internal virtual DevExpress.XtraReports.UI.XRLabel XrLabel32
        {
            get { return _XrLabel32; }
            [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
            set { _XrLabel32 = value; }
        }

        internal virtual DevExpress.XtraReports.UI.XRLabel XrLblExchanger_OpeningHeight
        {
            get { return _XrLblExchanger_OpeningHeight; }
            [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
            set { _XrLblExchanger_OpeningHeight = value; }
        }

        internal virtual DevExpress.XtraReports.UI.XRLabel XrLabel34
        {
            get { return _XrLabel34; }
            [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
            set { _XrLabel34 = value; }
        }

        internal virtual DevExpress.XtraReports.UI.XRLabel XrLabel22
        {
            get { return _XrLabel22; }
            [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
            set { _XrLabel22 = value; }
        }

        internal virtual DevExpress.XtraReports.UI.XRLabel XrLabel20
        {
            get { return _XrLabel20; }
            [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
            set { _XrLabel20 = value; }
        }

        internal virtual DevExpress.XtraReports.UI.XRLabel XrLabel18
        {
            get { return _XrLabel18; }
            [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
            set { _XrLabel18 = value; }
        }

        internal virtual DevExpress.XtraReports.UI.XRLabel XrLblExchanger_Total_With
        {
            get { return _XrLblExchanger_Total_With; }
            [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
            set { _XrLblExchanger_Total_With = value; }
        }

        internal virtual DevExpress.XtraReports.UI.XRLabel XrLabel9
        {
            get { return _XrLabel9; }
            [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
            set { _XrLabel9 = value; }
        }

        internal virtual DevExpress.XtraReports.UI.XRLabel XrLabel23
        {
            get { return _XrLabel23; }
            [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
            set { _XrLabel23 = value; }
        }
        private DevExpress.XtraReports.UI.XRTableCell _XrTableCell75;
        private DevExpress.XtraReports.UI.XRTableCell _XrTableCell78;
        private DevExpress.XtraReports.UI.XRTableRow _XrTableRow14;
        private DevExpress.XtraReports.UI.XRTableCell _XrTableCell79;
        private DevExpress.XtraReports.UI.XRTableCell _XrTableCell80;
        private DevExpress.XtraReports.UI.XRTableCell _XrTableCell81;
        private DevExpress.XtraReports.UI.XRTableCell _XrTableCell84;
        private DevExpress.XtraReports.UI.XRTableRow _XrTableRow15;
        private DevExpress.XtraReports.UI.XRTableCell _XrTableCell85;
        private DevExpress.XtraReports.UI.XRTableCell _XrTableCell86;
        private DevExpress.XtraReports.UI.XRTableCell _XrTableCell87;
        private DevExpress.XtraReports.UI.XRTableCell _XrTableCell90;
        private DevExpress.XtraReports.UI.XRTableRow _XrTableRow16;
        private DevExpress.XtraReports.UI.XRTableCell _XrTableCell91;
        private DevExpress.XtraReports.UI.XRTableCell _XrTableCell92;
        private DevExpress.XtraReports.UI.XRTableCell _XrTableCell93;
        private DevExpress.XtraReports.UI.XRTableCell _XrTableCell96;
        private DevExpress.XtraReports.UI.XRTableRow _XrTableRow17;
        private DevExpress.XtraReports.UI.XRTableCell _XrTableCell97;
        private DevExpress.XtraReports.UI.XRTableCell _XrTableCell98;
        private DevExpress.XtraReports.UI.XRTableCell _XrTableCell99;
        private DevExpress.XtraReports.UI.XRTableCell _XrTableCell102;
        private DevExpress.XtraReports.UI.XRTableRow _XrTableRow18;
        private DevExpress.XtraReports.UI.XRTableCell _XrTableCell103;
        private DevExpress.XtraReports.UI.XRTableCell _XrTableCell104;
        private DevExpress.XtraReports.UI.XRTableCell _XrTableCell105;
        private DevExpress.XtraReports.UI.XRTableCell _XrTableCell108;
        private DevExpress.XtraReports.UI.XRTableRow _XrTableRow19;
        private DevExpress.XtraReports.UI.XRTableCell _XrTableCell109;
        private DevExpress.XtraReports.UI.XRTableCell _XrTableCell110;
        private DevExpress.XtraReports.UI.XRTableCell _XrTableCell111;
        private DevExpress.XtraReports.UI.XRTableCell _XrTableCell114;
        private DevExpress.XtraReports.UI.XRTableRow _XrTableRow20;
        private DevExpress.XtraReports.UI.XRTableCell _XrTableCell115;
        private DevExpress.XtraReports.UI.XRTableCell _XrTableCell116;
        private DevExpress.XtraReports.UI.XRTableCell _XrTableCell117;
        private DevExpress.XtraReports.UI.XRTableCell _XrTableCell120;
        private DevExpress.XtraReports.UI.XRLabel _XrLblExchanger_Type;
        private DevExpress.XtraReports.UI.XRLabel _XrLabel7;
        private DevExpress.XtraReports.UI.PageFooterBand _PageFooter;
        private DevExpress.XtraReports.UI.XRPictureBox _XrPictureBox3;
        private DevExpress.XtraReports.UI.XRLabel _XrLabel14;
        private DevExpress.XtraReports.UI.XRLabel _XrLblTotalPrice;
        private DevExpress.XtraReports.UI.XRLabel _XrLabel13;
        private DevExpress.XtraReports.UI.XRLabel _XrLblTotalWeight;
        private DevExpress.XtraReports.UI.XRLabel _XrLabel11;
        private DevExpress.XtraReports.UI.XRLabel _XrLabel8;
        private DevExpress.XtraReports.UI.XRLabel _XrLblBarometricPressure;
        private DevExpress.XtraReports.UI.XRLabel _XrLabel12;
        private DevExpress.XtraReports.UI.XRLabel _XrLblExchanger_QuantityAndSizes;
        private DevExpress.XtraReports.UI.XRLabel _XrLblExchanger_Quantity;
        private DevExpress.XtraReports.UI.XRLabel _XrLabel10;
        private DevExpress.XtraReports.UI.XRPictureBox _XrPictureBox4;
        private DevExpress.XtraReports.UI.XRLabel _XrLblNorm308_Capacity;
        private DevExpress.XtraReports.UI.XRLabel _XrLabel24;
        private DevExpress.XtraReports.UI.XRLabel _XrLblNorm308_Efficiency;
        private DevExpress.XtraReports.UI.XRLabel _XrLabel28;
        private DevExpress.XtraReports.UI.XRLabel _XrLabel26;
        private DevExpress.XtraReports.UI.XRLabel _XrLabel31;
        private DevExpress.XtraReports.UI.XRLabel _XrLabel30;
        private DevExpress.XtraReports.UI.XRLabel _XrLabel29;
        private DevExpress.XtraReports.UI.XRLabel _XrLabel27;
        private DevExpress.XtraReports.UI.XRLabel _XrLabel25;
        private DevExpress.XtraReports.UI.XRPictureBox _XrPictureBox2;
        private DevExpress.XtraReports.UI.XRLabel _XrLblExchanger_Height;
        private DevExpress.XtraReports.UI.XRLabel _XrLabel36;
        private DevExpress.XtraReports.UI.XRLabel _XrLabel32;
        private DevExpress.XtraReports.UI.XRLabel _XrLblExchanger_OpeningHeight;
        private DevExpress.XtraReports.UI.XRLabel _XrLabel34;
        private DevExpress.XtraReports.UI.XRLabel _XrLabel22;
        private DevExpress.XtraReports.UI.XRLabel _XrLabel20;
        private DevExpress.XtraReports.UI.XRLabel _XrLabel18;
        private DevExpress.XtraReports.UI.XRLabel _XrLblExchanger_Total_With;
        private DevExpress.XtraReports.UI.XRLabel _XrLabel9;
        private DevExpress.XtraReports.UI.XRLabel _XrLabel23;

        public rptDataSheet_TS_winter_BP()
        {
            InitializeComponent();
        }

        internal virtual XRLabel XrLabel1 { get; set; }
        internal virtual TopMarginBand TopMargin { get; set; }
        internal virtual ReportHeaderBand ReportHeader { get; set; }
        internal virtual DetailBand Detail { get; set; }
        internal virtual BottomMarginBand BottomMargin { get; set; }
        internal virtual XRLabel XrLblExchanger_Width { get; set; }
        internal virtual XRLabel XrLblExchanger_Length { get; set; }
        internal virtual XRLabel XrLblExchanger_Bypass_With { get; set; }
        internal virtual XRTable XrTable1 { get; set; }
        internal virtual XRTable XrTable2 { get; set; }
        internal virtual XRTableRow XrTableRow1 { get; set; }
        internal virtual XRTableCell XrTableCell1 { get; set; }
        internal virtual XRTableCell XrTableCell2 { get; set; }
        internal virtual XRTableCell XrTableCell3 { get; set; }
        internal virtual XRTableCell XrTableCell6 { get; set; }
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
        internal virtual XRTableRow XrTableRow21 { get; set; }
        internal virtual XRTableCell XrTableCell121 { get; set; }
        internal virtual XRTableCell XrTableCell122 { get; set; }
        internal virtual XRTableCell XrTableCell123 { get; set; }
        internal virtual XRTableCell XrTableCell126 { get; set; }
        internal virtual XRTableRow XrTableRow22 { get; set; }
        internal virtual XRTableCell XrTableCell127 { get; set; }
        internal virtual XRTableCell XrTableCell128 { get; set; }
        internal virtual XRTableCell XrTableCell129 { get; set; }
        internal virtual XRTableCell XrTableCell132 { get; set; }
        internal virtual XRLabel XrLblDateTimeStamp { get; set; }
        internal virtual XRLabel XrLblProgramName { get; set; }
        internal virtual XRLabel XrLblSoftwareVersion { get; set; }

        private void InitializeComponent()
        {
            TopMargin = new TopMarginBand { HeightF = 50 };
            ReportHeader = new ReportHeaderBand { HeightF = 70 };
            ReportHeader.Controls.AddRange(new XRControl[] { XrLabel1 = L("Data sheet - winter, with bypass", 130, 20, 520) });
            Detail = new DetailBand { HeightF = 760 };
            Detail.Controls.AddRange(new XRControl[] {
                XrLabel7 = L("Type", 0, 0, 200), XrLblExchanger_Type = L("", 200, 0, 200),
                XrLabel8 = L("Quantity", 0, 20, 200), XrLblExchanger_Quantity = L("", 200, 20, 200),
                XrLabel9 = L("Quantity and sizes", 0, 40, 200), XrLblExchanger_QuantityAndSizes = L("", 200, 40, 200),
                XrLabel10 = L("Exchanger width [mm]", 0, 60, 200), XrLblExchanger_Width = L("", 200, 60, 200),
                XrLabel11 = L("Length [mm]", 0, 80, 200), XrLblExchanger_Length = L("", 200, 80, 200),
                XrLabel12 = L("Height [mm]", 0, 100, 200), XrLblExchanger_Height = L("", 200, 100, 200),
                XrLabel13 = L("Opening height [mm]", 0, 120, 200), XrLblExchanger_OpeningHeight = L("", 200, 120, 200),
                XrLabel14 = L("Bypass width [mm]", 0, 140, 200), XrLblExchanger_Bypass_With = L("", 200, 140, 200),
                XrLabel18 = L("Total width [mm]", 0, 160, 200), XrLblExchanger_Total_With = L("", 200, 160, 200),
                XrLabel20 = L("Barometric pressure [hPa]", 0, 180, 200), XrLblBarometricPressure = L("", 200, 180, 200),
                XrLabel22 = L("EN 308 capacity [kW]", 0, 200, 200), XrLblNorm308_Capacity = L("", 200, 200, 200),
                XrLabel23 = L("EN 308 efficiency [%]", 0, 220, 200), XrLblNorm308_Efficiency = L("", 200, 220, 200),
                XrLabel24 = L("Total weight [kg]", 0, 240, 200), XrLblTotalWeight = L("", 200, 240, 200),
                XrLabel25 = L("Total price [€]", 0, 260, 200), XrLblTotalPrice = L("", 200, 260, 200),
                XrPictureBox2 = new XRPictureBox { BoundsF = new RectangleF(420, 0, 230, 80) },
                XrPictureBox3 = new XRPictureBox { BoundsF = new RectangleF(420, 85, 230, 80) },
                XrPictureBox4 = new XRPictureBox { BoundsF = new RectangleF(420, 170, 230, 80) },
                XrTable1 = new XRTable { BoundsF = new RectangleF(0, 300, 650, 140) },
                XrTable2 = new XRTable { BoundsF = new RectangleF(0, 450, 650, 300) } });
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
            BeforePrint += rptDataSheet_TS_winter_BP_BeforePrint;
        }

        private void rptDataSheet_TS_winter_BP_BeforePrint(object sender, System.Drawing.Printing.PrintEventArgs e)
        {
            XrLblExchanger_Type.Text = exchanger.Exchanger_Type;
            XrLblExchanger_Quantity.Text = exchanger.Exchanger_Quantity.ToString();
            XrLblExchanger_QuantityAndSizes.Text = exchanger.Exchanger_QuantityAndSizes;
            XrLblExchanger_Width.Text = exchanger.Exchanger_Width.ToString();
            XrLblExchanger_Length.Text = exchanger.Exchanger_Length.ToString();
            XrLblExchanger_Height.Text = exchanger.Exchanger_Height.ToString();
            XrLblExchanger_OpeningHeight.Text = exchanger.Exchanger_OpeningHeight.ToString();
            XrLblExchanger_Bypass_With.Text = exchanger.Bypass_Width.ToString();
            XrLblExchanger_Total_With.Text = exchanger.AvailableWidth.ToString();
            XrLblBarometricPressure.Text = exchanger.BarometricPressure.ToString();
            XrLblNorm308_Capacity.Text = exchanger.Norm308_Capacity.ToString();
            XrLblNorm308_Efficiency.Text = exchanger.Norm308_Efficiency.ToString();
            XrLblTotalWeight.Text = exchanger.TotalWeight.ToString();
            XrLblTotalPrice.Text = exchanger.TotalPrice.ToString();
            XrTableCell9.Text = exchanger.oWT_Airflow.ToString(); XrTableCell12.Text = exchanger.oWA_Airflow.ToString();
            XrTableCell15.Text = exchanger.oWT_Actualairflow.ToString(); XrTableCell18.Text = exchanger.oWA_Actualairflow.ToString();
            XrTableCell21.Text = exchanger.oWT_Temp.ToString(); XrTableCell24.Text = exchanger.oWA_Temp.ToString();
            XrTableCell27.Text = exchanger.oWT_Watercontent.ToString(); XrTableCell30.Text = exchanger.oWA_Watercontent.ToString();
            XrTableCell33.Text = exchanger.oWT_RH.ToString(); XrTableCell36.Text = exchanger.oWA_RH.ToString();
            XrTableCell39.Text = exchanger.oWT_Enthalpy.ToString(); XrTableCell42.Text = exchanger.oWA_Enthalpy.ToString();
            XrTableCell51.Text = exchanger.o2WT_Actualairflow.ToString(); XrTableCell54.Text = exchanger.o2WA_Actualairflow.ToString();
            XrTableCell57.Text = exchanger.o2WT_ActualairMassflow.ToString(); XrTableCell60.Text = exchanger.o2WA_ActualairMassflow.ToString();
            XrTableCell63.Text = exchanger.o2WT_Temp.ToString(); XrTableCell66.Text = exchanger.o2WA_Temp.ToString();
            XrTableCell69.Text = exchanger.o2WT_Watercontent.ToString(); XrTableCell72.Text = exchanger.o2WA_Watercontent.ToString();
            XrTableCell75.Text = exchanger.o2WT_RH.ToString(); XrTableCell78.Text = exchanger.o2WA_RH.ToString();
            XrTableCell81.Text = exchanger.o2WT_Enthalpy.ToString(); XrTableCell84.Text = exchanger.o2WA_Enthalpy.ToString();
            XrTableCell87.Text = exchanger.o2WT_Airvelocity.ToString(); XrTableCell90.Text = exchanger.o2WA_Airvelocity.ToString();
            XrTableCell93.Text = exchanger.o2WT_Efficiencydry.ToString();
            XrTableCell99.Text = exchanger.o2WT_Efficiencywet.ToString();
            XrTableCell105.Text = exchanger.o2WT_Heatrecodry.ToString(); XrTableCell108.Text = exchanger.o2WA_Heatrecodry.ToString();
            XrTableCell111.Text = exchanger.o2WT_Heatrecowet.ToString(); XrTableCell114.Text = exchanger.o2WA_Heatrecowet.ToString();
            XrTableCell120.Text = exchanger.o2WA_Condens.ToString();
            XrTableCell123.Text = exchanger.o2WT_Pressdrop.ToString(); XrTableCell126.Text = exchanger.o2WA_Pressdrop.ToString();
            XrTableCell129.Text = exchanger.o2WT_PressdropStandardCondition.ToString(); XrTableCell132.Text = exchanger.o2WA_PressdropStandardCondition.ToString();
            XrLblDateTimeStamp.Text = System.DateTime.Now.ToString(); XrLblProgramName.Text = System.Windows.Forms.Application.ProductName; XrLblSoftwareVersion.Text = System.Windows.Forms.Application.ProductVersion;
        }
    }
}
