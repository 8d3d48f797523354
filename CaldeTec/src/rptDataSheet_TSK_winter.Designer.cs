using DevExpress.XtraReports.UI;
using System.Drawing;
using static CaldeTec.ReportLayout;
#pragma warning disable 1591

namespace CaldeTec
{
    public partial class rptDataSheet_TSK_winter : DevExpress.XtraReports.UI.XtraReport
    {
        public Data_Exchanger exchanger { get; set; }
        virtual internal DevExpress.XtraReports.UI.XRTableCell XrTableCell75
        {
            get => _XrTableCell75;
            [global::System.Runtime.CompilerServices.MethodImpl(global::System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
            set => _XrTableCell75 = value;
        }
        virtual internal DevExpress.XtraReports.UI.XRTableCell XrTableCell78
        {
            get => _XrTableCell78;
            [global::System.Runtime.CompilerServices.MethodImpl(global::System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
            set => _XrTableCell78 = value;
        }
        virtual internal DevExpress.XtraReports.UI.XRTableRow XrTableRow14
        {
            get => _XrTableRow14;
            [global::System.Runtime.CompilerServices.MethodImpl(global::System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
            set => _XrTableRow14 = value;
        }
        virtual internal DevExpress.XtraReports.UI.XRTableCell XrTableCell79
        {
            get => _XrTableCell79;
            [global::System.Runtime.CompilerServices.MethodImpl(global::System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
            set => _XrTableCell79 = value;
        }
        virtual internal DevExpress.XtraReports.UI.XRTableCell XrTableCell80
        {
            get => _XrTableCell80;
            [global::System.Runtime.CompilerServices.MethodImpl(global::System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
            set => _XrTableCell80 = value;
        }
        virtual internal DevExpress.XtraReports.UI.XRTableCell XrTableCell81
        {
            get => _XrTableCell81;
            [global::System.Runtime.CompilerServices.MethodImpl(global::System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
            set => _XrTableCell81 = value;
        }
        virtual internal DevExpress.XtraReports.UI.XRTableCell XrTableCell84
        {
            get => _XrTableCell84;
            [global::System.Runtime.CompilerServices.MethodImpl(global::System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
            set => _XrTableCell84 = value;
        }
        virtual internal DevExpress.XtraReports.UI.XRTableRow XrTableRow15
        {
            get => _XrTableRow15;
            [global::System.Runtime.CompilerServices.MethodImpl(global::System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
            set => _XrTableRow15 = value;
        }
        virtual internal DevExpress.XtraReports.UI.XRTableCell XrTableCell85
        {
            get => _XrTableCell85;
            [global::System.Runtime.CompilerServices.MethodImpl(global::System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
            set => _XrTableCell85 = value;
        }
        virtual internal DevExpress.XtraReports.UI.XRTableCell XrTableCell86
        {
            get => _XrTableCell86;
            [global::System.Runtime.CompilerServices.MethodImpl(global::System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
            set => _XrTableCell86 = value;
        }
        virtual internal DevExpress.XtraReports.UI.XRTableCell XrTableCell87
        {
            get => _XrTableCell87;
            [global::System.Runtime.CompilerServices.MethodImpl(global::System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
            set => _XrTableCell87 = value;
        }
        virtual internal DevExpress.XtraReports.UI.XRTableCell XrTableCell90
        {
            get => _XrTableCell90;
            [global::System.Runtime.CompilerServices.MethodImpl(global::System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
            set => _XrTableCell90 = value;
        }
        virtual internal DevExpress.XtraReports.UI.XRTableRow XrTableRow16
        {
            get => _XrTableRow16;
            [global::System.Runtime.CompilerServices.MethodImpl(global::System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
            set => _XrTableRow16 = value;
        }
        virtual internal DevExpress.XtraReports.UI.XRTableCell XrTableCell91
        {
            get => _XrTableCell91;
            [global::System.Runtime.CompilerServices.MethodImpl(global::System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
            set => _XrTableCell91 = value;
        }
        virtual internal DevExpress.XtraReports.UI.XRTableCell XrTableCell92
        {
            get => _XrTableCell92;
            [global::System.Runtime.CompilerServices.MethodImpl(global::System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
            set => _XrTableCell92 = value;
        }
        virtual internal DevExpress.XtraReports.UI.XRTableCell XrTableCell93
        {
            get => _XrTableCell93;
            [global::System.Runtime.CompilerServices.MethodImpl(global::System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
            set => _XrTableCell93 = value;
        }
        virtual internal DevExpress.XtraReports.UI.XRTableCell XrTableCell96
        {
            get => _XrTableCell96;
            [global::System.Runtime.CompilerServices.MethodImpl(global::System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
            set => _XrTableCell96 = value;
        }
        virtual internal DevExpress.XtraReports.UI.XRTableRow XrTableRow17
        {
            get => _XrTableRow17;
            [global::System.Runtime.CompilerServices.MethodImpl(global::System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
            set => _XrTableRow17 = value;
        }
        virtual internal DevExpress.XtraReports.UI.XRTableCell XrTableCell97
        {
            get => _XrTableCell97;
            [global::System.Runtime.CompilerServices.MethodImpl(global::System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
            set => _XrTableCell97 = value;
        }
        virtual internal DevExpress.XtraReports.UI.XRTableCell XrTableCell98
        {
            get => _XrTableCell98;
            [global::System.Runtime.CompilerServices.MethodImpl(global::System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
            set => _XrTableCell98 = value;
        }
        virtual internal DevExpress.XtraReports.UI.XRTableCell XrTableCell99
        {
            get => _XrTableCell99;
            [global::System.Runtime.CompilerServices.MethodImpl(global::System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
            set => _XrTableCell99 = value;
        }
        virtual internal DevExpress.XtraReports.UI.XRTableCell XrTableCell102
        {
            get => _XrTableCell102;
            [global::System.Runtime.CompilerServices.MethodImpl(global::System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
            set => _XrTableCell102 = value;
        }
        virtual internal DevExpress.XtraReports.UI.XRTableRow XrTableRow18
        {
            get => _XrTableRow18;
            [global::System.Runtime.CompilerServices.MethodImpl(global::System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
            set => _XrTableRow18 = value;
        }
        virtual internal DevExpress.XtraReports.UI.XRTableCell XrTableCell103
        {
            get => _XrTableCell103;
            [global::System.Runtime.CompilerServices.MethodImpl(global::System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
            set => _XrTableCell103 = value;
        }
        virtual internal DevExpress.XtraReports.UI.XRTableCell XrTableCell104
        {
            get => _XrTableCell104;
            [global::System.Runtime.CompilerServices.MethodImpl(global::System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
            set => _XrTableCell104 = value;
        }
        virtual internal DevExpress.XtraReports.UI.XRTableCell XrTableCell105
        {
            get => _XrTableCell105;
            [global::System.Runtime.CompilerServices.MethodImpl(global::System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
            set => _XrTableCell105 = value;
        }
        virtual internal DevExpress.XtraReports.UI.XRTableCell XrTableCell108
        {
            get => _XrTableCell108;
            [global::System.Runtime.CompilerServices.MethodImpl(global::System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
            set => _XrTableCell108 = value;
        }
        virtual internal DevExpress.XtraReports.UI.XRTableRow XrTableRow19
        {
            get => _XrTableRow19;
            [global::System.Runtime.CompilerServices.MethodImpl(global::System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
            set => _XrTableRow19 = value;
        }
        virtual internal DevExpress.XtraReports.UI.XRTableCell XrTableCell109
        {
            get => _XrTableCell109;
            [global::System.Runtime.CompilerServices.MethodImpl(global::System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
            set => _XrTableCell109 = value;
        }
        virtual internal DevExpress.XtraReports.UI.XRTableCell XrTableCell110
        {
            get => _XrTableCell110;
            [global::System.Runtime.CompilerServices.MethodImpl(global::System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
            set => _XrTableCell110 = value;
        }
        virtual internal DevExpress.XtraReports.UI.XRTableCell XrTableCell111
        {
            get => _XrTableCell111;
            [global::System.Runtime.CompilerServices.MethodImpl(global::System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
            set => _XrTableCell111 = value;
        }
        virtual internal DevExpress.XtraReports.UI.XRTableCell XrTableCell114
        {
            get => _XrTableCell114;
            [global::System.Runtime.CompilerServices.MethodImpl(global::System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
            set => _XrTableCell114 = value;
        }
        virtual internal DevExpress.XtraReports.UI.XRTableRow XrTableRow20
        {
            get => _XrTableRow20;
            [global::System.Runtime.CompilerServices.MethodImpl(global::System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
            set => _XrTableRow20 = value;
        }
        virtual internal DevExpress.XtraReports.UI.XRTableCell XrTableCell115
        {
            get => _XrTableCell115;
            [global::System.Runtime.CompilerServices.MethodImpl(global::System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
            set => _XrTableCell115 = value;
        }
        virtual internal DevExpress.XtraReports.UI.XRTableCell XrTableCell116
        {
            get => _XrTableCell116;
            [global::System.Runtime.CompilerServices.MethodImpl(global::System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
            set => _XrTableCell116 = value;
        }
        virtual internal DevExpress.XtraReports.UI.XRTableCell XrTableCell117
        {
            get => _XrTableCell117;
            [global::System.Runtime.CompilerServices.MethodImpl(global::System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
            set => _XrTableCell117 = value;
        }
        virtual internal DevExpress.XtraReports.UI.XRTableCell XrTableCell120
        {
            get => _XrTableCell120;
            [global::System.Runtime.CompilerServices.MethodImpl(global::System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
            set => _XrTableCell120 = value;
        }
        virtual internal DevExpress.XtraReports.UI.XRLabel XrLblExchanger_Type
        {
            get => _XrLblExchanger_Type;
            [global::System.Runtime.CompilerServices.MethodImpl(global::System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
            set => _XrLblExchanger_Type = value;
        }
        virtual internal DevExpress.XtraReports.UI.XRLabel XrLabel7
        {
            get => _XrLabel7;
            [global::System.Runtime.CompilerServices.MethodImpl(global::System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
            set => _XrLabel7 = value;
        }
        virtual internal DevExpress.XtraReports.UI.PageFooterBand PageFooter
        {
            get => _PageFooter;
            [global::System.Runtime.CompilerServices.MethodImpl(global::System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
            set => _PageFooter = value;
        }
        virtual internal DevExpress.XtraReports.UI.XRPictureBox XrPictureBox3
        {
            get => _XrPictureBox3;
            [global::System.Runtime.CompilerServices.MethodImpl(global::System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
            set => _XrPictureBox3 = value;
        }
        virtual internal DevExpress.XtraReports.UI.XRLabel XrLabel14
        {
            get => _XrLabel14;
            [global::System.Runtime.CompilerServices.MethodImpl(global::System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
            set => _XrLabel14 = value;
        }
        virtual internal DevExpress.XtraReports.UI.XRLabel XrLblTotalPrice
        {
            get => _XrLblTotalPrice;
            [global::System.Runtime.CompilerServices.MethodImpl(global::System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
            set => _XrLblTotalPrice = value;
        }
        virtual internal DevExpress.XtraReports.UI.XRLabel XrLabel13
        {
            get => _XrLabel13;
            [global::System.Runtime.CompilerServices.MethodImpl(global::System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
            set => _XrLabel13 = value;
        }
        virtual internal DevExpress.XtraReports.UI.XRLabel XrLblTotalWeight
        {
            get => _XrLblTotalWeight;
            [global::System.Runtime.CompilerServices.MethodImpl(global::System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
            set => _XrLblTotalWeight = value;
        }
        virtual internal DevExpress.XtraReports.UI.XRLabel XrLabel11
        {
            get => _XrLabel11;
            [global::System.Runtime.CompilerServices.MethodImpl(global::System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
            set => _XrLabel11 = value;
        }
        virtual internal DevExpress.XtraReports.UI.XRLabel XrLabel8
        {
            get => _XrLabel8;
            [global::System.Runtime.CompilerServices.MethodImpl(global::System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
            set => _XrLabel8 = value;
        }
        virtual internal DevExpress.XtraReports.UI.XRLabel XrLblBarometricPressure
        {
            get => _XrLblBarometricPressure;
            [global::System.Runtime.CompilerServices.MethodImpl(global::System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
            set => _XrLblBarometricPressure = value;
        }
        virtual internal DevExpress.XtraReports.UI.XRLabel XrLabel12
        {
            get => _XrLabel12;
            [global::System.Runtime.CompilerServices.MethodImpl(global::System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
            set => _XrLabel12 = value;
        }
        virtual internal DevExpress.XtraReports.UI.XRLabel XrLblExchanger_QuantityAndSizes
        {
            get => _XrLblExchanger_QuantityAndSizes;
            [global::System.Runtime.CompilerServices.MethodImpl(global::System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
            set => _XrLblExchanger_QuantityAndSizes = value;
        }
        virtual internal DevExpress.XtraReports.UI.XRLabel XrLblExchanger_Quantity
        {
            get => _XrLblExchanger_Quantity;
            [global::System.Runtime.CompilerServices.MethodImpl(global::System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
            set => _XrLblExchanger_Quantity = value;
        }
        virtual internal DevExpress.XtraReports.UI.XRLabel XrLabel10
        {
            get => _XrLabel10;
            [global::System.Runtime.CompilerServices.MethodImpl(global::System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
            set => _XrLabel10 = value;
        }
        virtual internal DevExpress.XtraReports.UI.XRPictureBox XrPictureBox4
        {
            get => _XrPictureBox4;
            [global::System.Runtime.CompilerServices.MethodImpl(global::System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
            set => _XrPictureBox4 = value;
        }
        virtual internal DevExpress.XtraReports.UI.XRLabel XrLblExchanger_OpeningHeight
        {
            get => _XrLblExchanger_OpeningHeight;
            [global::System.Runtime.CompilerServices.MethodImpl(global::System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
            set => _XrLblExchanger_OpeningHeight = value;
        }
        virtual internal DevExpress.XtraReports.UI.XRLabel XrLabel23
        {
            get => _XrLabel23;
            [global::System.Runtime.CompilerServices.MethodImpl(global::System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
            set => _XrLabel23 = value;
        }
        virtual internal DevExpress.XtraReports.UI.XRLabel XrLblExchanger_Width
        {
            get => _XrLblExchanger_Width;
            [global::System.Runtime.CompilerServices.MethodImpl(global::System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
            set => _XrLblExchanger_Width = value;
        }
        virtual internal DevExpress.XtraReports.UI.XRLabel XrLabel21
        {
            get => _XrLabel21;
            [global::System.Runtime.CompilerServices.MethodImpl(global::System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
            set => _XrLabel21 = value;
        }
        virtual internal DevExpress.XtraReports.UI.XRLabel XrLabel16
        {
            get => _XrLabel16;
            [global::System.Runtime.CompilerServices.MethodImpl(global::System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
            set => _XrLabel16 = value;
        }
        virtual internal DevExpress.XtraReports.UI.XRLabel XrLabel17
        {
            get => _XrLabel17;
            [global::System.Runtime.CompilerServices.MethodImpl(global::System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
            set => _XrLabel17 = value;
        }
        virtual internal DevExpress.XtraReports.UI.XRLabel XrLblExchanger_Length
        {
            get => _XrLblExchanger_Length;
            [global::System.Runtime.CompilerServices.MethodImpl(global::System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
            set => _XrLblExchanger_Length = value;
        }
        virtual internal DevExpress.XtraReports.UI.XRLabel XrLabel19
        {
            get => _XrLabel19;
            [global::System.Runtime.CompilerServices.MethodImpl(global::System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
            set => _XrLabel19 = value;
        }
        virtual internal DevExpress.XtraReports.UI.XRLabel XrLblExchanger_Height
        {
            get => _XrLblExchanger_Height;
            [global::System.Runtime.CompilerServices.MethodImpl(global::System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
            set => _XrLblExchanger_Height = value;
        }
        virtual internal DevExpress.XtraReports.UI.XRLabel XrLabel22
        {
            get => _XrLabel22;
            [global::System.Runtime.CompilerServices.MethodImpl(global::System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
            set => _XrLabel22 = value;
        }
        virtual internal DevExpress.XtraReports.UI.XRLabel XrLabel20
        {
            get => _XrLabel20;
            [global::System.Runtime.CompilerServices.MethodImpl(global::System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
            set => _XrLabel20 = value;
        }
        virtual internal DevExpress.XtraReports.UI.XRLabel XrLabel18
        {
            get => _XrLabel18;
            [global::System.Runtime.CompilerServices.MethodImpl(global::System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
            set => _XrLabel18 = value;
        }
        virtual internal DevExpress.XtraReports.UI.XRLabel XrLabel9
        {
            get => _XrLabel9;
            [global::System.Runtime.CompilerServices.MethodImpl(global::System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
            set => _XrLabel9 = value;
        }
        virtual internal DevExpress.XtraReports.UI.XRLabel XrLblNorm308_Capacity
        {
            get => _XrLblNorm308_Capacity;
            [global::System.Runtime.CompilerServices.MethodImpl(global::System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
            set => _XrLblNorm308_Capacity = value;
        }
        virtual internal DevExpress.XtraReports.UI.XRLabel XrLabel24
        {
            get => _XrLabel24;
            [global::System.Runtime.CompilerServices.MethodImpl(global::System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
            set => _XrLabel24 = value;
        }
        virtual internal DevExpress.XtraReports.UI.XRLabel XrLblNorm308_Efficiency
        {
            get => _XrLblNorm308_Efficiency;
            [global::System.Runtime.CompilerServices.MethodImpl(global::System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
            set => _XrLblNorm308_Efficiency = value;
        }
        virtual internal DevExpress.XtraReports.UI.XRLabel XrLabel28
        {
            get => _XrLabel28;
            [global::System.Runtime.CompilerServices.MethodImpl(global::System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
            set => _XrLabel28 = value;
        }
        virtual internal DevExpress.XtraReports.UI.XRLabel XrLabel26
        {
            get => _XrLabel26;
            [global::System.Runtime.CompilerServices.MethodImpl(global::System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
            set => _XrLabel26 = value;
        }
        virtual internal DevExpress.XtraReports.UI.XRLabel XrLabel31
        {
            get => _XrLabel31;
            [global::System.Runtime.CompilerServices.MethodImpl(global::System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
            set => _XrLabel31 = value;
        }
        virtual internal DevExpress.XtraReports.UI.XRLabel XrLabel30
        {
            get => _XrLabel30;
            [global::System.Runtime.CompilerServices.MethodImpl(global::System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
            set => _XrLabel30 = value;
        }
        virtual internal DevExpress.XtraReports.UI.XRLabel XrLabel29
        {
            get => _XrLabel29;
            [global::System.Runtime.CompilerServices.MethodImpl(global::System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
            set => _XrLabel29 = value;
        }
        virtual internal DevExpress.XtraReports.UI.XRLabel XrLabel27
        {
            get => _XrLabel27;
            [global::System.Runtime.CompilerServices.MethodImpl(global::System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
            set => _XrLabel27 = value;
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
        private DevExpress.XtraReports.UI.XRLabel _XrLblExchanger_OpeningHeight;
        private DevExpress.XtraReports.UI.XRLabel _XrLabel23;
        private DevExpress.XtraReports.UI.XRLabel _XrLblExchanger_Width;
        private DevExpress.XtraReports.UI.XRLabel _XrLabel21;
        private DevExpress.XtraReports.UI.XRLabel _XrLabel16;
        private DevExpress.XtraReports.UI.XRLabel _XrLabel17;
        private DevExpress.XtraReports.UI.XRLabel _XrLblExchanger_Length;
        private DevExpress.XtraReports.UI.XRLabel _XrLabel19;
        private DevExpress.XtraReports.UI.XRLabel _XrLblExchanger_Height;
        private DevExpress.XtraReports.UI.XRLabel _XrLabel22;
        private DevExpress.XtraReports.UI.XRLabel _XrLabel20;
        private DevExpress.XtraReports.UI.XRLabel _XrLabel18;
        private DevExpress.XtraReports.UI.XRLabel _XrLabel9;
        private DevExpress.XtraReports.UI.XRLabel _XrLblNorm308_Capacity;
        private DevExpress.XtraReports.UI.XRLabel _XrLabel24;
        private DevExpress.XtraReports.UI.XRLabel _XrLblNorm308_Efficiency;
        private DevExpress.XtraReports.UI.XRLabel _XrLabel28;
        private DevExpress.XtraReports.UI.XRLabel _XrLabel26;
        private DevExpress.XtraReports.UI.XRLabel _XrLabel31;
        private DevExpress.XtraReports.UI.XRLabel _XrLabel30;
        private DevExpress.XtraReports.UI.XRLabel _XrLabel29;
        private DevExpress.XtraReports.UI.XRLabel _XrLabel27;

        public rptDataSheet_TSK_winter()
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
        virtual internal XRTableCell XrTableCell6 { get; set; }
        virtual internal XRTableRow XrTableRow2 { get; set; }
        virtual internal XRTableCell XrTableCell7 { get; set; }
        virtual internal XRTableCell XrTableCell8 { get; set; }
        virtual internal XRTableCell XrTableCell9 { get; set; }
        virtual internal XRTableCell XrTableCell12 { get; set; }
        virtual internal XRTableRow XrTableRow3 { get; set; }
        virtual internal XRTableCell XrTableCell13 { get; set; }
        virtual internal XRTableCell XrTableCell14 { get; set; }
        virtual internal XRTableCell XrTableCell15 { get; set; }
        virtual internal XRTableCell XrTableCell18 { get; set; }
        virtual internal XRTableRow XrTableRow4 { get; set; }
        virtual internal XRTableCell XrTableCell19 { get; set; }
        virtual internal XRTableCell XrTableCell20 { get; set; }
        virtual internal XRTableCell XrTableCell21 { get; set; }
        virtual internal XRTableCell XrTableCell24 { get; set; }
        virtual internal XRTableRow XrTableRow5 { get; set; }
        virtual internal XRTableCell XrTableCell25 { get; set; }
        virtual internal XRTableCell XrTableCell26 { get; set; }
        virtual internal XRTableCell XrTableCell27 { get; set; }
        virtual internal XRTableCell XrTableCell30 { get; set; }
        virtual internal XRTableRow XrTableRow6 { get; set; }
        virtual internal XRTableCell XrTableCell31 { get; set; }
        virtual internal XRTableCell XrTableCell32 { get; set; }
        virtual internal XRTableCell XrTableCell33 { get; set; }
        virtual internal XRTableCell XrTableCell36 { get; set; }
        virtual internal XRTableRow XrTableRow7 { get; set; }
        virtual internal XRTableCell XrTableCell37 { get; set; }
        virtual internal XRTableCell XrTableCell38 { get; set; }
        virtual internal XRTableCell XrTableCell39 { get; set; }
        virtual internal XRTableCell XrTableCell42 { get; set; }
        virtual internal XRTableRow XrTableRow8 { get; set; }
        virtual internal XRTableCell XrTableCell43 { get; set; }
        virtual internal XRTableCell XrTableCell44 { get; set; }
        virtual internal XRTableCell XrTableCell45 { get; set; }
        virtual internal XRTableCell XrTableCell48 { get; set; }
        virtual internal XRTableRow XrTableRow9 { get; set; }
        virtual internal XRTableCell XrTableCell49 { get; set; }
        virtual internal XRTableCell XrTableCell50 { get; set; }
        virtual internal XRTableCell XrTableCell51 { get; set; }
        virtual internal XRTableCell XrTableCell54 { get; set; }
        virtual internal XRTableRow XrTableRow10 { get; set; }
        virtual internal XRTableCell XrTableCell55 { get; set; }
        virtual internal XRTableCell XrTableCell56 { get; set; }
        virtual internal XRTableCell XrTableCell57 { get; set; }
        virtual internal XRTableCell XrTableCell60 { get; set; }
        virtual internal XRTableRow XrTableRow11 { get; set; }
        virtual internal XRTableCell XrTableCell61 { get; set; }
        virtual internal XRTableCell XrTableCell62 { get; set; }
        virtual internal XRTableCell XrTableCell63 { get; set; }
        virtual internal XRTableCell XrTableCell66 { get; set; }
        virtual internal XRTableRow XrTableRow12 { get; set; }
        virtual internal XRTableCell XrTableCell67 { get; set; }
        virtual internal XRTableCell XrTableCell68 { get; set; }
        virtual internal XRTableCell XrTableCell69 { get; set; }
        virtual internal XRTableCell XrTableCell72 { get; set; }
        virtual internal XRTableRow XrTableRow13 { get; set; }
        virtual internal XRTableCell XrTableCell73 { get; set; }
        virtual internal XRTableCell XrTableCell74 { get; set; }
        virtual internal XRTableRow XrTableRow21 { get; set; }
        virtual internal XRTableCell XrTableCell121 { get; set; }
        virtual internal XRTableCell XrTableCell122 { get; set; }
        virtual internal XRTableCell XrTableCell123 { get; set; }
        virtual internal XRTableCell XrTableCell126 { get; set; }
        virtual internal XRTableRow XrTableRow22 { get; set; }
        virtual internal XRTableCell XrTableCell127 { get; set; }
        virtual internal XRTableCell XrTableCell128 { get; set; }
        virtual internal XRTableCell XrTableCell129 { get; set; }
        virtual internal XRTableCell XrTableCell132 { get; set; }
        virtual internal XRLabel XrLblDateTimeStamp { get; set; }
        virtual internal XRLabel XrLblProgramName { get; set; }
        virtual internal XRLabel XrLblSoftwareVersion { get; set; }

        private void InitializeComponent()
        {
            TopMargin = new TopMarginBand { HeightF = 50 };
            ReportHeader = new ReportHeaderBand { HeightF = 70 };
            ReportHeader.Controls.AddRange(new XRControl[] { XrLabel1 = L("Data sheet TSK - winter", 130, 20, 520) });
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
            BeforePrint += rptDataSheet_TSK_winter_BeforePrint;
        }

        private void rptDataSheet_TSK_winter_BeforePrint(object sender, System.Drawing.Printing.PrintEventArgs e)
        {
            XrLblExchanger_Type.Text = exchanger.Exchanger_Type;
            XrLblExchanger_Quantity.Text = exchanger.Exchanger_Quantity.ToString();
            XrLblExchanger_QuantityAndSizes.Text = exchanger.Exchanger_QuantityAndSizes;
            XrLblExchanger_Width.Text = exchanger.Exchanger_Width.ToString();
            XrLblExchanger_Length.Text = exchanger.Exchanger_Length.ToString();
            XrLblExchanger_Height.Text = exchanger.Exchanger_Height.ToString();
            XrLblExchanger_OpeningHeight.Text = exchanger.Exchanger_OpeningHeight.ToString();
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
#pragma warning restore 1591
