#pragma warning disable 1591

namespace CaldeTec
{
    public partial class rptDataSheet_TSK_winter : DevExpress.XtraReports.UI.XtraReport
    {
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
    }
}
#pragma warning restore 1591
