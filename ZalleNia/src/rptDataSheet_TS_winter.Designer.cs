namespace ZalleNia
{
    [global::Microsoft.VisualBasic.CompilerServices.DesignerGenerated()]
    public partial class rptDataSheet_TS_winter : DevExpress.XtraReports.UI.XtraReport
    {
        internal virtual DevExpress.XtraReports.UI.XRTableCell XrTableCell75
        {
            get
            {
                return _XrTableCell75;
            }

            [global::System.Runtime.CompilerServices.MethodImpl(global::System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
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

            [global::System.Runtime.CompilerServices.MethodImpl(global::System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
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

            [global::System.Runtime.CompilerServices.MethodImpl(global::System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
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

            [global::System.Runtime.CompilerServices.MethodImpl(global::System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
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

            [global::System.Runtime.CompilerServices.MethodImpl(global::System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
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

            [global::System.Runtime.CompilerServices.MethodImpl(global::System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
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

            [global::System.Runtime.CompilerServices.MethodImpl(global::System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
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

            [global::System.Runtime.CompilerServices.MethodImpl(global::System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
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

            [global::System.Runtime.CompilerServices.MethodImpl(global::System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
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

            [global::System.Runtime.CompilerServices.MethodImpl(global::System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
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

            [global::System.Runtime.CompilerServices.MethodImpl(global::System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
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

            [global::System.Runtime.CompilerServices.MethodImpl(global::System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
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

            [global::System.Runtime.CompilerServices.MethodImpl(global::System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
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

            [global::System.Runtime.CompilerServices.MethodImpl(global::System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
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

            [global::System.Runtime.CompilerServices.MethodImpl(global::System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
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

            [global::System.Runtime.CompilerServices.MethodImpl(global::System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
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

            [global::System.Runtime.CompilerServices.MethodImpl(global::System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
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

            [global::System.Runtime.CompilerServices.MethodImpl(global::System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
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

            [global::System.Runtime.CompilerServices.MethodImpl(global::System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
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

            [global::System.Runtime.CompilerServices.MethodImpl(global::System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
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

            [global::System.Runtime.CompilerServices.MethodImpl(global::System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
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

            [global::System.Runtime.CompilerServices.MethodImpl(global::System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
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

            [global::System.Runtime.CompilerServices.MethodImpl(global::System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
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

            [global::System.Runtime.CompilerServices.MethodImpl(global::System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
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

            [global::System.Runtime.CompilerServices.MethodImpl(global::System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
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

            [global::System.Runtime.CompilerServices.MethodImpl(global::System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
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

            [global::System.Runtime.CompilerServices.MethodImpl(global::System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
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

            [global::System.Runtime.CompilerServices.MethodImpl(global::System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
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

            [global::System.Runtime.CompilerServices.MethodImpl(global::System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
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

            [global::System.Runtime.CompilerServices.MethodImpl(global::System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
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

            [global::System.Runtime.CompilerServices.MethodImpl(global::System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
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

            [global::System.Runtime.CompilerServices.MethodImpl(global::System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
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

            [global::System.Runtime.CompilerServices.MethodImpl(global::System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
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

            [global::System.Runtime.CompilerServices.MethodImpl(global::System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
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

            [global::System.Runtime.CompilerServices.MethodImpl(global::System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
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

            [global::System.Runtime.CompilerServices.MethodImpl(global::System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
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

            [global::System.Runtime.CompilerServices.MethodImpl(global::System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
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

            [global::System.Runtime.CompilerServices.MethodImpl(global::System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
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

            [global::System.Runtime.CompilerServices.MethodImpl(global::System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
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

            [global::System.Runtime.CompilerServices.MethodImpl(global::System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
            set
            {
                _PageFooter = value;
            }
        }
        internal virtual DevExpress.XtraReports.UI.XRLabel XrLabel14
        {
            get
            {
                return _XrLabel14;
            }

            [global::System.Runtime.CompilerServices.MethodImpl(global::System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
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

            [global::System.Runtime.CompilerServices.MethodImpl(global::System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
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

            [global::System.Runtime.CompilerServices.MethodImpl(global::System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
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

            [global::System.Runtime.CompilerServices.MethodImpl(global::System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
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

            [global::System.Runtime.CompilerServices.MethodImpl(global::System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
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

            [global::System.Runtime.CompilerServices.MethodImpl(global::System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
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

            [global::System.Runtime.CompilerServices.MethodImpl(global::System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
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

            [global::System.Runtime.CompilerServices.MethodImpl(global::System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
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

            [global::System.Runtime.CompilerServices.MethodImpl(global::System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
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

            [global::System.Runtime.CompilerServices.MethodImpl(global::System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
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

            [global::System.Runtime.CompilerServices.MethodImpl(global::System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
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

            [global::System.Runtime.CompilerServices.MethodImpl(global::System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
            set
            {
                _XrPictureBox4 = value;
            }
        }
        internal virtual DevExpress.XtraReports.UI.XRLabel XrLblExchanger_OpeningHeight
        {
            get
            {
                return _XrLblExchanger_OpeningHeight;
            }

            [global::System.Runtime.CompilerServices.MethodImpl(global::System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
            set
            {
                _XrLblExchanger_OpeningHeight = value;
            }
        }
        internal virtual DevExpress.XtraReports.UI.XRLabel XrLabel23
        {
            get
            {
                return _XrLabel23;
            }

            [global::System.Runtime.CompilerServices.MethodImpl(global::System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
            set
            {
                _XrLabel23 = value;
            }
        }
        internal virtual DevExpress.XtraReports.UI.XRLabel XrLblExchanger_Width
        {
            get
            {
                return _XrLblExchanger_Width;
            }

            [global::System.Runtime.CompilerServices.MethodImpl(global::System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
            set
            {
                _XrLblExchanger_Width = value;
            }
        }
        internal virtual DevExpress.XtraReports.UI.XRLabel XrLabel21
        {
            get
            {
                return _XrLabel21;
            }

            [global::System.Runtime.CompilerServices.MethodImpl(global::System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
            set
            {
                _XrLabel21 = value;
            }
        }
        internal virtual DevExpress.XtraReports.UI.XRLabel XrLabel16
        {
            get
            {
                return _XrLabel16;
            }

            [global::System.Runtime.CompilerServices.MethodImpl(global::System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
            set
            {
                _XrLabel16 = value;
            }
        }
        internal virtual DevExpress.XtraReports.UI.XRLabel XrLabel17
        {
            get
            {
                return _XrLabel17;
            }

            [global::System.Runtime.CompilerServices.MethodImpl(global::System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
            set
            {
                _XrLabel17 = value;
            }
        }
        internal virtual DevExpress.XtraReports.UI.XRLabel XrLblExchanger_Length
        {
            get
            {
                return _XrLblExchanger_Length;
            }

            [global::System.Runtime.CompilerServices.MethodImpl(global::System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
            set
            {
                _XrLblExchanger_Length = value;
            }
        }
        internal virtual DevExpress.XtraReports.UI.XRLabel XrLabel19
        {
            get
            {
                return _XrLabel19;
            }

            [global::System.Runtime.CompilerServices.MethodImpl(global::System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
            set
            {
                _XrLabel19 = value;
            }
        }
        internal virtual DevExpress.XtraReports.UI.XRLabel XrLblExchanger_Height
        {
            get
            {
                return _XrLblExchanger_Height;
            }

            [global::System.Runtime.CompilerServices.MethodImpl(global::System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
            set
            {
                _XrLblExchanger_Height = value;
            }
        }
        internal virtual DevExpress.XtraReports.UI.XRLabel XrLabel22
        {
            get
            {
                return _XrLabel22;
            }

            [global::System.Runtime.CompilerServices.MethodImpl(global::System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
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

            [global::System.Runtime.CompilerServices.MethodImpl(global::System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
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

            [global::System.Runtime.CompilerServices.MethodImpl(global::System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
            set
            {
                _XrLabel18 = value;
            }
        }
        internal virtual DevExpress.XtraReports.UI.XRLabel XrLabel9
        {
            get
            {
                return _XrLabel9;
            }

            [global::System.Runtime.CompilerServices.MethodImpl(global::System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
            set
            {
                _XrLabel9 = value;
            }
        }
        internal virtual DevExpress.XtraReports.UI.XRLabel XrLblNorm308_Capacity
        {
            get
            {
                return _XrLblNorm308_Capacity;
            }

            [global::System.Runtime.CompilerServices.MethodImpl(global::System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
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

            [global::System.Runtime.CompilerServices.MethodImpl(global::System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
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

            [global::System.Runtime.CompilerServices.MethodImpl(global::System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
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

            [global::System.Runtime.CompilerServices.MethodImpl(global::System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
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

            [global::System.Runtime.CompilerServices.MethodImpl(global::System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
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

            [global::System.Runtime.CompilerServices.MethodImpl(global::System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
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

            [global::System.Runtime.CompilerServices.MethodImpl(global::System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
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

            [global::System.Runtime.CompilerServices.MethodImpl(global::System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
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

            [global::System.Runtime.CompilerServices.MethodImpl(global::System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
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

            [global::System.Runtime.CompilerServices.MethodImpl(global::System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
            set
            {
                _XrLabel25 = value;
            }
        }
    }
}
