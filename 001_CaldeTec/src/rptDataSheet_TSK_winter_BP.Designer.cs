namespace CaldeTec
{
    partial class rptDataSheet_TSK_winter_BP
    {

        internal virtual DevExpress.XtraReports.UI.XRTableCell XrTableCell75
        {
            get
            {
                return _XrTableCell75;
            }
            [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
            set
            {
                _XrTableCell75 = value;
            }
        }
        internal virtual DevExpress.XtraReports.UI.XRTableCell XrTableCell78
        {
            get
            {
                return _XrTableCell78;
            }
            [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
            set
            {
                _XrTableCell78 = value;
            }
        }
        internal virtual DevExpress.XtraReports.UI.XRTableRow XrTableRow14
        {
            get
            {
                return _XrTableRow14;
            }
            [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
            set
            {
                _XrTableRow14 = value;
            }
        }
        internal virtual DevExpress.XtraReports.UI.XRTableCell XrTableCell79
        {
            get
            {
                return _XrTableCell79;
            }
            [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
            set
            {
                _XrTableCell79 = value;
            }
        }
        internal virtual DevExpress.XtraReports.UI.XRTableCell XrTableCell80
        {
            get
            {
                return _XrTableCell80;
            }
            [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
            set
            {
                _XrTableCell80 = value;
            }
        }
        internal virtual DevExpress.XtraReports.UI.XRTableCell XrTableCell81
        {
            get
            {
                return _XrTableCell81;
            }
            [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
            set
            {
                _XrTableCell81 = value;
            }
        }
        internal virtual DevExpress.XtraReports.UI.XRTableCell XrTableCell84
        {
            get
            {
                return _XrTableCell84;
            }
            [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
            set
            {
                _XrTableCell84 = value;
            }
        }
        internal virtual DevExpress.XtraReports.UI.XRTableRow XrTableRow15
        {
            get
            {
                return _XrTableRow15;
            }
            [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
            set
            {
                _XrTableRow15 = value;
            }
        }
        internal virtual DevExpress.XtraReports.UI.XRTableCell XrTableCell85
        {
            get
            {
                return _XrTableCell85;
            }
            [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
            set
            {
                _XrTableCell85 = value;
            }
        }
        internal virtual DevExpress.XtraReports.UI.XRTableCell XrTableCell86
        {
            get
            {
                return _XrTableCell86;
            }
            [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
            set
            {
                _XrTableCell86 = value;
            }
        }
        internal virtual DevExpress.XtraReports.UI.XRTableCell XrTableCell87
        {
            get
            {
                return _XrTableCell87;
            }
            [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
            set
            {
                _XrTableCell87 = value;
            }
        }
        internal virtual DevExpress.XtraReports.UI.XRTableCell XrTableCell90
        {
            get
            {
                return _XrTableCell90;
            }
            [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
            set
            {
                _XrTableCell90 = value;
            }
        }
        internal virtual DevExpress.XtraReports.UI.XRTableRow XrTableRow16
        {
            get
            {
                return _XrTableRow16;
            }
            [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
            set
            {
                _XrTableRow16 = value;
            }
        }
        internal virtual DevExpress.XtraReports.UI.XRTableCell XrTableCell91
        {
            get
            {
                return _XrTableCell91;
            }
            [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
            set
            {
                _XrTableCell91 = value;
            }
        }
        internal virtual DevExpress.XtraReports.UI.XRTableCell XrTableCell92
        {
            get
            {
                return _XrTableCell92;
            }
            [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
            set
            {
                _XrTableCell92 = value;
            }
        }
        internal virtual DevExpress.XtraReports.UI.XRTableCell XrTableCell93
        {
            get
            {
                return _XrTableCell93;
            }
            [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
            set
            {
                _XrTableCell93 = value;
            }
        }
        internal virtual DevExpress.XtraReports.UI.XRTableCell XrTableCell96
        {
            get
            {
                return _XrTableCell96;
            }
            [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
            set
            {
                _XrTableCell96 = value;
            }
        }
        internal virtual DevExpress.XtraReports.UI.XRTableRow XrTableRow17
        {
            get
            {
                return _XrTableRow17;
            }
            [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
            set
            {
                _XrTableRow17 = value;
            }
        }
        internal virtual DevExpress.XtraReports.UI.XRTableCell XrTableCell97
        {
            get
            {
                return _XrTableCell97;
            }
            [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
            set
            {
                _XrTableCell97 = value;
            }
        }
        internal virtual DevExpress.XtraReports.UI.XRTableCell XrTableCell98
        {
            get
            {
                return _XrTableCell98;
            }
            [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
            set
            {
                _XrTableCell98 = value;
            }
        }
        internal virtual DevExpress.XtraReports.UI.XRTableCell XrTableCell99
        {
            get
            {
                return _XrTableCell99;
            }
            [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
            set
            {
                _XrTableCell99 = value;
            }
        }
        internal virtual DevExpress.XtraReports.UI.XRTableCell XrTableCell102
        {
            get
            {
                return _XrTableCell102;
            }
            [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
            set
            {
                _XrTableCell102 = value;
            }
        }
        internal virtual DevExpress.XtraReports.UI.XRTableRow XrTableRow18
        {
            get
            {
                return _XrTableRow18;
            }
            [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
            set
            {
                _XrTableRow18 = value;
            }
        }
        internal virtual DevExpress.XtraReports.UI.XRTableCell XrTableCell103
        {
            get
            {
                return _XrTableCell103;
            }
            [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
            set
            {
                _XrTableCell103 = value;
            }
        }
        internal virtual DevExpress.XtraReports.UI.XRTableCell XrTableCell104
        {
            get
            {
                return _XrTableCell104;
            }
            [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
            set
            {
                _XrTableCell104 = value;
            }
        }
        internal virtual DevExpress.XtraReports.UI.XRTableCell XrTableCell105
        {
            get
            {
                return _XrTableCell105;
            }
            [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
            set
            {
                _XrTableCell105 = value;
            }
        }
        internal virtual DevExpress.XtraReports.UI.XRTableCell XrTableCell108
        {
            get
            {
                return _XrTableCell108;
            }
            [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
            set
            {
                _XrTableCell108 = value;
            }
        }
        internal virtual DevExpress.XtraReports.UI.XRTableRow XrTableRow19
        {
            get
            {
                return _XrTableRow19;
            }
            [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
            set
            {
                _XrTableRow19 = value;
            }
        }
        internal virtual DevExpress.XtraReports.UI.XRTableCell XrTableCell109
        {
            get
            {
                return _XrTableCell109;
            }
            [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
            set
            {
                _XrTableCell109 = value;
            }
        }
        internal virtual DevExpress.XtraReports.UI.XRTableCell XrTableCell110
        {
            get
            {
                return _XrTableCell110;
            }
            [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
            set
            {
                _XrTableCell110 = value;
            }
        }
        internal virtual DevExpress.XtraReports.UI.XRTableCell XrTableCell111
        {
            get
            {
                return _XrTableCell111;
            }
            [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
            set
            {
                _XrTableCell111 = value;
            }
        }
        internal virtual DevExpress.XtraReports.UI.XRTableCell XrTableCell114
        {
            get
            {
                return _XrTableCell114;
            }
            [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
            set
            {
                _XrTableCell114 = value;
            }
        }
        internal virtual DevExpress.XtraReports.UI.XRTableRow XrTableRow20
        {
            get
            {
                return _XrTableRow20;
            }
            [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
            set
            {
                _XrTableRow20 = value;
            }
        }
        internal virtual DevExpress.XtraReports.UI.XRTableCell XrTableCell115
        {
            get
            {
                return _XrTableCell115;
            }
            [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
            set
            {
                _XrTableCell115 = value;
            }
        }
        internal virtual DevExpress.XtraReports.UI.XRTableCell XrTableCell116
        {
            get
            {
                return _XrTableCell116;
            }
            [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
            set
            {
                _XrTableCell116 = value;
            }
        }
        internal virtual DevExpress.XtraReports.UI.XRTableCell XrTableCell117
        {
            get
            {
                return _XrTableCell117;
            }
            [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
            set
            {
                _XrTableCell117 = value;
            }
        }
        internal virtual DevExpress.XtraReports.UI.XRTableCell XrTableCell120
        {
            get
            {
                return _XrTableCell120;
            }
            [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
            set
            {
                _XrTableCell120 = value;
            }
        }
        internal virtual DevExpress.XtraReports.UI.XRLabel XrLblExchanger_Type
        {
            get
            {
                return _XrLblExchanger_Type;
            }
            [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
            set
            {
                _XrLblExchanger_Type = value;
            }
        }
        internal virtual DevExpress.XtraReports.UI.XRLabel XrLabel7
        {
            get
            {
                return _XrLabel7;
            }
            [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
            set
            {
                _XrLabel7 = value;
            }
        }


        internal virtual DevExpress.XtraReports.UI.PageFooterBand PageFooter
        {
            get
            {
                return _PageFooter;
            }
            [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
            set
            {
                _PageFooter = value;
            }
        }



        internal virtual DevExpress.XtraReports.UI.XRPictureBox XrPictureBox3
        {
            get
            {
                return _XrPictureBox3;
            }
            [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
            set
            {
                _XrPictureBox3 = value;
            }
        }
        internal virtual DevExpress.XtraReports.UI.XRLabel XrLabel14
        {
            get
            {
                return _XrLabel14;
            }
            [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
            set
            {
                _XrLabel14 = value;
            }
        }
        internal virtual DevExpress.XtraReports.UI.XRLabel XrLblTotalPrice
        {
            get
            {
                return _XrLblTotalPrice;
            }
            [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
            set
            {
                _XrLblTotalPrice = value;
            }
        }
        internal virtual DevExpress.XtraReports.UI.XRLabel XrLabel13
        {
            get
            {
                return _XrLabel13;
            }
            [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
            set
            {
                _XrLabel13 = value;
            }
        }
        internal virtual DevExpress.XtraReports.UI.XRLabel XrLblTotalWeight
        {
            get
            {
                return _XrLblTotalWeight;
            }
            [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
            set
            {
                _XrLblTotalWeight = value;
            }
        }
        internal virtual DevExpress.XtraReports.UI.XRLabel XrLabel11
        {
            get
            {
                return _XrLabel11;
            }
            [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
            set
            {
                _XrLabel11 = value;
            }
        }
        internal virtual DevExpress.XtraReports.UI.XRLabel XrLabel8
        {
            get
            {
                return _XrLabel8;
            }
            [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
            set
            {
                _XrLabel8 = value;
            }
        }
        internal virtual DevExpress.XtraReports.UI.XRLabel XrLblBarometricPressure
        {
            get
            {
                return _XrLblBarometricPressure;
            }
            [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
            set
            {
                _XrLblBarometricPressure = value;
            }
        }
        internal virtual DevExpress.XtraReports.UI.XRLabel XrLabel12
        {
            get
            {
                return _XrLabel12;
            }
            [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
            set
            {
                _XrLabel12 = value;
            }
        }
        internal virtual DevExpress.XtraReports.UI.XRLabel XrLblExchanger_QuantityAndSizes
        {
            get
            {
                return _XrLblExchanger_QuantityAndSizes;
            }
            [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
            set
            {
                _XrLblExchanger_QuantityAndSizes = value;
            }
        }
        internal virtual DevExpress.XtraReports.UI.XRLabel XrLblExchanger_Quantity
        {
            get
            {
                return _XrLblExchanger_Quantity;
            }
            [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
            set
            {
                _XrLblExchanger_Quantity = value;
            }
        }
        internal virtual DevExpress.XtraReports.UI.XRLabel XrLabel10
        {
            get
            {
                return _XrLabel10;
            }
            [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
            set
            {
                _XrLabel10 = value;
            }
        }
        internal virtual DevExpress.XtraReports.UI.XRPictureBox XrPictureBox4
        {
            get
            {
                return _XrPictureBox4;
            }
            [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
            set
            {
                _XrPictureBox4 = value;
            }
        }
        internal virtual DevExpress.XtraReports.UI.XRLabel XrLblNorm308_Capacity
        {
            get
            {
                return _XrLblNorm308_Capacity;
            }
            [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
            set
            {
                _XrLblNorm308_Capacity = value;
            }
        }
        internal virtual DevExpress.XtraReports.UI.XRLabel XrLabel24
        {
            get
            {
                return _XrLabel24;
            }
            [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
            set
            {
                _XrLabel24 = value;
            }
        }
        internal virtual DevExpress.XtraReports.UI.XRLabel XrLblNorm308_Efficiency
        {
            get
            {
                return _XrLblNorm308_Efficiency;
            }
            [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
            set
            {
                _XrLblNorm308_Efficiency = value;
            }
        }
        internal virtual DevExpress.XtraReports.UI.XRLabel XrLabel28
        {
            get
            {
                return _XrLabel28;
            }
            [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
            set
            {
                _XrLabel28 = value;
            }
        }
        internal virtual DevExpress.XtraReports.UI.XRLabel XrLabel26
        {
            get
            {
                return _XrLabel26;
            }
            [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
            set
            {
                _XrLabel26 = value;
            }
        }
        internal virtual DevExpress.XtraReports.UI.XRLabel XrLabel31
        {
            get
            {
                return _XrLabel31;
            }
            [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
            set
            {
                _XrLabel31 = value;
            }
        }
        internal virtual DevExpress.XtraReports.UI.XRLabel XrLabel30
        {
            get
            {
                return _XrLabel30;
            }
            [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
            set
            {
                _XrLabel30 = value;
            }
        }
        internal virtual DevExpress.XtraReports.UI.XRLabel XrLabel29
        {
            get
            {
                return _XrLabel29;
            }
            [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
            set
            {
                _XrLabel29 = value;
            }
        }
        internal virtual DevExpress.XtraReports.UI.XRLabel XrLabel27
        {
            get
            {
                return _XrLabel27;
            }
            [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
            set
            {
                _XrLabel27 = value;
            }
        }
        internal virtual DevExpress.XtraReports.UI.XRLabel XrLabel25
        {
            get
            {
                return _XrLabel25;
            }
            [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
            set
            {
                _XrLabel25 = value;
            }
        }


        internal virtual DevExpress.XtraReports.UI.XRPictureBox XrPictureBox2
        {
            get
            {
                return _XrPictureBox2;
            }
            [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
            set
            {
                _XrPictureBox2 = value;
            }
        }
        internal virtual DevExpress.XtraReports.UI.XRLabel XrLblExchanger_Height
        {
            get
            {
                return _XrLblExchanger_Height;
            }
            [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
            set
            {
                _XrLblExchanger_Height = value;
            }
        }
        internal virtual DevExpress.XtraReports.UI.XRLabel XrLabel36
        {
            get
            {
                return _XrLabel36;
            }
            [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
            set
            {
                _XrLabel36 = value;
            }
        }
        internal virtual DevExpress.XtraReports.UI.XRLabel XrLabel32
        {
            get
            {
                return _XrLabel32;
            }
            [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
            set
            {
                _XrLabel32 = value;
            }
        }
        internal virtual DevExpress.XtraReports.UI.XRLabel XrLblExchanger_OpeningHeight
        {
            get
            {
                return _XrLblExchanger_OpeningHeight;
            }
            [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
            set
            {
                _XrLblExchanger_OpeningHeight = value;
            }
        }
        internal virtual DevExpress.XtraReports.UI.XRLabel XrLabel34
        {
            get
            {
                return _XrLabel34;
            }
            [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
            set
            {
                _XrLabel34 = value;
            }
        }
        internal virtual DevExpress.XtraReports.UI.XRLabel XrLabel22
        {
            get
            {
                return _XrLabel22;
            }
            [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
            set
            {
                _XrLabel22 = value;
            }
        }
        internal virtual DevExpress.XtraReports.UI.XRLabel XrLabel20
        {
            get
            {
                return _XrLabel20;
            }
            [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
            set
            {
                _XrLabel20 = value;
            }
        }
        internal virtual DevExpress.XtraReports.UI.XRLabel XrLabel18
        {
            get
            {
                return _XrLabel18;
            }
            [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
            set
            {
                _XrLabel18 = value;
            }
        }
        internal virtual DevExpress.XtraReports.UI.XRLabel XrLblExchanger_Total_With
        {
            get
            {
                return _XrLblExchanger_Total_With;
            }
            [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
            set
            {
                _XrLblExchanger_Total_With = value;
            }
        }
        internal virtual DevExpress.XtraReports.UI.XRLabel XrLabel9
        {
            get
            {
                return _XrLabel9;
            }
            [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
            set
            {
                _XrLabel9 = value;
            }
        }
        internal virtual DevExpress.XtraReports.UI.XRLabel XrLabel23
        {
            get
            {
                return _XrLabel23;
            }
            [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
            set
            {
                _XrLabel23 = value;
            }
        }

    }

}
