namespace ZalleNia
{
    using Microsoft.VisualBasic.CompilerServices;
    
    
    public partial class rptDataSheet_TSK_winter : DevExpress.XtraReports.UI.XtraReport
    {
        internal virtual DevExpress.XtraReports.UI.XRTableCell XrTableCell75 {
            [System.Diagnostics.DebuggerNonUserCode()]
            get
            {
                return this._XrTableCell75;
            }
            [System.Diagnostics.DebuggerNonUserCode()]
            [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
            set
            {
                this._XrTableCell75 = value;
            }
        }
        
        internal virtual DevExpress.XtraReports.UI.XRTableCell XrTableCell78 {
            [System.Diagnostics.DebuggerNonUserCode()]
            get
            {
                return this._XrTableCell78;
            }
            [System.Diagnostics.DebuggerNonUserCode()]
            [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
            set
            {
                this._XrTableCell78 = value;
            }
        }
        
        internal virtual DevExpress.XtraReports.UI.XRTableRow XrTableRow14 {
            [System.Diagnostics.DebuggerNonUserCode()]
            get
            {
                return this._XrTableRow14;
            }
            [System.Diagnostics.DebuggerNonUserCode()]
            [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
            set
            {
                this._XrTableRow14 = value;
            }
        }
        
        internal virtual DevExpress.XtraReports.UI.XRTableCell XrTableCell79 {
            [System.Diagnostics.DebuggerNonUserCode()]
            get
            {
                return this._XrTableCell79;
            }
            [System.Diagnostics.DebuggerNonUserCode()]
            [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
            set
            {
                this._XrTableCell79 = value;
            }
        }
        
        internal virtual DevExpress.XtraReports.UI.XRTableCell XrTableCell80 {
            [System.Diagnostics.DebuggerNonUserCode()]
            get
            {
                return this._XrTableCell80;
            }
            [System.Diagnostics.DebuggerNonUserCode()]
            [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
            set
            {
                this._XrTableCell80 = value;
            }
        }
        
        internal virtual DevExpress.XtraReports.UI.XRTableCell XrTableCell81 {
            [System.Diagnostics.DebuggerNonUserCode()]
            get
            {
                return this._XrTableCell81;
            }
            [System.Diagnostics.DebuggerNonUserCode()]
            [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
            set
            {
                this._XrTableCell81 = value;
            }
        }
        
        internal virtual DevExpress.XtraReports.UI.XRTableCell XrTableCell84 {
            [System.Diagnostics.DebuggerNonUserCode()]
            get
            {
                return this._XrTableCell84;
            }
            [System.Diagnostics.DebuggerNonUserCode()]
            [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
            set
            {
                this._XrTableCell84 = value;
            }
        }
        
        internal virtual DevExpress.XtraReports.UI.XRTableRow XrTableRow15 {
            [System.Diagnostics.DebuggerNonUserCode()]
            get
            {
                return this._XrTableRow15;
            }
            [System.Diagnostics.DebuggerNonUserCode()]
            [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
            set
            {
                this._XrTableRow15 = value;
            }
        }
        
        internal virtual DevExpress.XtraReports.UI.XRTableCell XrTableCell85 {
            [System.Diagnostics.DebuggerNonUserCode()]
            get
            {
                return this._XrTableCell85;
            }
            [System.Diagnostics.DebuggerNonUserCode()]
            [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
            set
            {
                this._XrTableCell85 = value;
            }
        }
        
        internal virtual DevExpress.XtraReports.UI.XRTableCell XrTableCell86 {
            [System.Diagnostics.DebuggerNonUserCode()]
            get
            {
                return this._XrTableCell86;
            }
            [System.Diagnostics.DebuggerNonUserCode()]
            [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
            set
            {
                this._XrTableCell86 = value;
            }
        }
        
        internal virtual DevExpress.XtraReports.UI.XRTableCell XrTableCell87 {
            [System.Diagnostics.DebuggerNonUserCode()]
            get
            {
                return this._XrTableCell87;
            }
            [System.Diagnostics.DebuggerNonUserCode()]
            [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
            set
            {
                this._XrTableCell87 = value;
            }
        }
        
        internal virtual DevExpress.XtraReports.UI.XRTableCell XrTableCell90 {
            [System.Diagnostics.DebuggerNonUserCode()]
            get
            {
                return this._XrTableCell90;
            }
            [System.Diagnostics.DebuggerNonUserCode()]
            [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
            set
            {
                this._XrTableCell90 = value;
            }
        }
        
        internal virtual DevExpress.XtraReports.UI.XRTableRow XrTableRow16 {
            [System.Diagnostics.DebuggerNonUserCode()]
            get
            {
                return this._XrTableRow16;
            }
            [System.Diagnostics.DebuggerNonUserCode()]
            [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
            set
            {
                this._XrTableRow16 = value;
            }
        }
        
        internal virtual DevExpress.XtraReports.UI.XRTableCell XrTableCell91 {
            [System.Diagnostics.DebuggerNonUserCode()]
            get
            {
                return this._XrTableCell91;
            }
            [System.Diagnostics.DebuggerNonUserCode()]
            [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
            set
            {
                this._XrTableCell91 = value;
            }
        }
        
        internal virtual DevExpress.XtraReports.UI.XRTableCell XrTableCell92 {
            [System.Diagnostics.DebuggerNonUserCode()]
            get
            {
                return this._XrTableCell92;
            }
            [System.Diagnostics.DebuggerNonUserCode()]
            [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
            set
            {
                this._XrTableCell92 = value;
            }
        }
        
        internal virtual DevExpress.XtraReports.UI.XRTableCell XrTableCell93 {
            [System.Diagnostics.DebuggerNonUserCode()]
            get
            {
                return this._XrTableCell93;
            }
            [System.Diagnostics.DebuggerNonUserCode()]
            [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
            set
            {
                this._XrTableCell93 = value;
            }
        }
        
        internal virtual DevExpress.XtraReports.UI.XRTableCell XrTableCell96 {
            [System.Diagnostics.DebuggerNonUserCode()]
            get
            {
                return this._XrTableCell96;
            }
            [System.Diagnostics.DebuggerNonUserCode()]
            [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
            set
            {
                this._XrTableCell96 = value;
            }
        }
        
        internal virtual DevExpress.XtraReports.UI.XRTableRow XrTableRow17 {
            [System.Diagnostics.DebuggerNonUserCode()]
            get
            {
                return this._XrTableRow17;
            }
            [System.Diagnostics.DebuggerNonUserCode()]
            [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
            set
            {
                this._XrTableRow17 = value;
            }
        }
        
        internal virtual DevExpress.XtraReports.UI.XRTableCell XrTableCell97 {
            [System.Diagnostics.DebuggerNonUserCode()]
            get
            {
                return this._XrTableCell97;
            }
            [System.Diagnostics.DebuggerNonUserCode()]
            [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
            set
            {
                this._XrTableCell97 = value;
            }
        }
        
        internal virtual DevExpress.XtraReports.UI.XRTableCell XrTableCell98 {
            [System.Diagnostics.DebuggerNonUserCode()]
            get
            {
                return this._XrTableCell98;
            }
            [System.Diagnostics.DebuggerNonUserCode()]
            [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
            set
            {
                this._XrTableCell98 = value;
            }
        }
        
        internal virtual DevExpress.XtraReports.UI.XRTableCell XrTableCell99 {
            [System.Diagnostics.DebuggerNonUserCode()]
            get
            {
                return this._XrTableCell99;
            }
            [System.Diagnostics.DebuggerNonUserCode()]
            [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
            set
            {
                this._XrTableCell99 = value;
            }
        }
        
        internal virtual DevExpress.XtraReports.UI.XRTableCell XrTableCell102 {
            [System.Diagnostics.DebuggerNonUserCode()]
            get
            {
                return this._XrTableCell102;
            }
            [System.Diagnostics.DebuggerNonUserCode()]
            [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
            set
            {
                this._XrTableCell102 = value;
            }
        }
        
        internal virtual DevExpress.XtraReports.UI.XRTableRow XrTableRow18 {
            [System.Diagnostics.DebuggerNonUserCode()]
            get
            {
                return this._XrTableRow18;
            }
            [System.Diagnostics.DebuggerNonUserCode()]
            [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
            set
            {
                this._XrTableRow18 = value;
            }
        }
        
        internal virtual DevExpress.XtraReports.UI.XRTableCell XrTableCell103 {
            [System.Diagnostics.DebuggerNonUserCode()]
            get
            {
                return this._XrTableCell103;
            }
            [System.Diagnostics.DebuggerNonUserCode()]
            [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
            set
            {
                this._XrTableCell103 = value;
            }
        }
        
        internal virtual DevExpress.XtraReports.UI.XRTableCell XrTableCell104 {
            [System.Diagnostics.DebuggerNonUserCode()]
            get
            {
                return this._XrTableCell104;
            }
            [System.Diagnostics.DebuggerNonUserCode()]
            [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
            set
            {
                this._XrTableCell104 = value;
            }
        }
        
        internal virtual DevExpress.XtraReports.UI.XRTableCell XrTableCell105 {
            [System.Diagnostics.DebuggerNonUserCode()]
            get
            {
                return this._XrTableCell105;
            }
            [System.Diagnostics.DebuggerNonUserCode()]
            [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
            set
            {
                this._XrTableCell105 = value;
            }
        }
        
        internal virtual DevExpress.XtraReports.UI.XRTableCell XrTableCell108 {
            [System.Diagnostics.DebuggerNonUserCode()]
            get
            {
                return this._XrTableCell108;
            }
            [System.Diagnostics.DebuggerNonUserCode()]
            [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
            set
            {
                this._XrTableCell108 = value;
            }
        }
        
        internal virtual DevExpress.XtraReports.UI.XRTableRow XrTableRow19 {
            [System.Diagnostics.DebuggerNonUserCode()]
            get
            {
                return this._XrTableRow19;
            }
            [System.Diagnostics.DebuggerNonUserCode()]
            [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
            set
            {
                this._XrTableRow19 = value;
            }
        }
        
        internal virtual DevExpress.XtraReports.UI.XRTableCell XrTableCell109 {
            [System.Diagnostics.DebuggerNonUserCode()]
            get
            {
                return this._XrTableCell109;
            }
            [System.Diagnostics.DebuggerNonUserCode()]
            [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
            set
            {
                this._XrTableCell109 = value;
            }
        }
        
        internal virtual DevExpress.XtraReports.UI.XRTableCell XrTableCell110 {
            [System.Diagnostics.DebuggerNonUserCode()]
            get
            {
                return this._XrTableCell110;
            }
            [System.Diagnostics.DebuggerNonUserCode()]
            [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
            set
            {
                this._XrTableCell110 = value;
            }
        }
        
        internal virtual DevExpress.XtraReports.UI.XRTableCell XrTableCell111 {
            [System.Diagnostics.DebuggerNonUserCode()]
            get
            {
                return this._XrTableCell111;
            }
            [System.Diagnostics.DebuggerNonUserCode()]
            [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
            set
            {
                this._XrTableCell111 = value;
            }
        }
        
        internal virtual DevExpress.XtraReports.UI.XRTableCell XrTableCell114 {
            [System.Diagnostics.DebuggerNonUserCode()]
            get
            {
                return this._XrTableCell114;
            }
            [System.Diagnostics.DebuggerNonUserCode()]
            [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
            set
            {
                this._XrTableCell114 = value;
            }
        }
        
        internal virtual DevExpress.XtraReports.UI.XRTableRow XrTableRow20 {
            [System.Diagnostics.DebuggerNonUserCode()]
            get
            {
                return this._XrTableRow20;
            }
            [System.Diagnostics.DebuggerNonUserCode()]
            [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
            set
            {
                this._XrTableRow20 = value;
            }
        }
        
        internal virtual DevExpress.XtraReports.UI.XRTableCell XrTableCell115 {
            [System.Diagnostics.DebuggerNonUserCode()]
            get
            {
                return this._XrTableCell115;
            }
            [System.Diagnostics.DebuggerNonUserCode()]
            [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
            set
            {
                this._XrTableCell115 = value;
            }
        }
        
        internal virtual DevExpress.XtraReports.UI.XRTableCell XrTableCell116 {
            [System.Diagnostics.DebuggerNonUserCode()]
            get
            {
                return this._XrTableCell116;
            }
            [System.Diagnostics.DebuggerNonUserCode()]
            [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
            set
            {
                this._XrTableCell116 = value;
            }
        }
        
        internal virtual DevExpress.XtraReports.UI.XRTableCell XrTableCell117 {
            [System.Diagnostics.DebuggerNonUserCode()]
            get
            {
                return this._XrTableCell117;
            }
            [System.Diagnostics.DebuggerNonUserCode()]
            [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
            set
            {
                this._XrTableCell117 = value;
            }
        }
        
        internal virtual DevExpress.XtraReports.UI.XRTableCell XrTableCell120 {
            [System.Diagnostics.DebuggerNonUserCode()]
            get
            {
                return this._XrTableCell120;
            }
            [System.Diagnostics.DebuggerNonUserCode()]
            [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
            set
            {
                this._XrTableCell120 = value;
            }
        }
        
        internal virtual DevExpress.XtraReports.UI.XRLabel XrLblExchanger_Type {
            [System.Diagnostics.DebuggerNonUserCode()]
            get
            {
                return this._XrLblExchanger_Type;
            }
            [System.Diagnostics.DebuggerNonUserCode()]
            [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
            set
            {
                this._XrLblExchanger_Type = value;
            }
        }
        
        internal virtual DevExpress.XtraReports.UI.XRLabel XrLabel7 {
            [System.Diagnostics.DebuggerNonUserCode()]
            get
            {
                return this._XrLabel7;
            }
            [System.Diagnostics.DebuggerNonUserCode()]
            [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
            set
            {
                this._XrLabel7 = value;
            }
        }
        
        internal virtual DevExpress.XtraReports.UI.PageFooterBand PageFooter {
            [System.Diagnostics.DebuggerNonUserCode()]
            get
            {
                return this._PageFooter;
            }
            [System.Diagnostics.DebuggerNonUserCode()]
            [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
            set
            {
                this._PageFooter = value;
            }
        }
        
        internal virtual DevExpress.XtraReports.UI.XRLabel XrLabel14 {
            [System.Diagnostics.DebuggerNonUserCode()]
            get
            {
                return this._XrLabel14;
            }
            [System.Diagnostics.DebuggerNonUserCode()]
            [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
            set
            {
                this._XrLabel14 = value;
            }
        }
        
        internal virtual DevExpress.XtraReports.UI.XRLabel XrLblTotalPrice {
            [System.Diagnostics.DebuggerNonUserCode()]
            get
            {
                return this._XrLblTotalPrice;
            }
            [System.Diagnostics.DebuggerNonUserCode()]
            [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
            set
            {
                this._XrLblTotalPrice = value;
            }
        }
        
        internal virtual DevExpress.XtraReports.UI.XRLabel XrLabel13 {
            [System.Diagnostics.DebuggerNonUserCode()]
            get
            {
                return this._XrLabel13;
            }
            [System.Diagnostics.DebuggerNonUserCode()]
            [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
            set
            {
                this._XrLabel13 = value;
            }
        }
        
        internal virtual DevExpress.XtraReports.UI.XRLabel XrLblTotalWeight {
            [System.Diagnostics.DebuggerNonUserCode()]
            get
            {
                return this._XrLblTotalWeight;
            }
            [System.Diagnostics.DebuggerNonUserCode()]
            [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
            set
            {
                this._XrLblTotalWeight = value;
            }
        }
        
        internal virtual DevExpress.XtraReports.UI.XRLabel XrLabel11 {
            [System.Diagnostics.DebuggerNonUserCode()]
            get
            {
                return this._XrLabel11;
            }
            [System.Diagnostics.DebuggerNonUserCode()]
            [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
            set
            {
                this._XrLabel11 = value;
            }
        }
        
        internal virtual DevExpress.XtraReports.UI.XRLabel XrLabel8 {
            [System.Diagnostics.DebuggerNonUserCode()]
            get
            {
                return this._XrLabel8;
            }
            [System.Diagnostics.DebuggerNonUserCode()]
            [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
            set
            {
                this._XrLabel8 = value;
            }
        }
        
        internal virtual DevExpress.XtraReports.UI.XRLabel XrLblBarometricPressure {
            [System.Diagnostics.DebuggerNonUserCode()]
            get
            {
                return this._XrLblBarometricPressure;
            }
            [System.Diagnostics.DebuggerNonUserCode()]
            [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
            set
            {
                this._XrLblBarometricPressure = value;
            }
        }
        
        internal virtual DevExpress.XtraReports.UI.XRLabel XrLabel12 {
            [System.Diagnostics.DebuggerNonUserCode()]
            get
            {
                return this._XrLabel12;
            }
            [System.Diagnostics.DebuggerNonUserCode()]
            [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
            set
            {
                this._XrLabel12 = value;
            }
        }
        
        internal virtual DevExpress.XtraReports.UI.XRLabel XrLblExchanger_QuantityAndSizes {
            [System.Diagnostics.DebuggerNonUserCode()]
            get
            {
                return this._XrLblExchanger_QuantityAndSizes;
            }
            [System.Diagnostics.DebuggerNonUserCode()]
            [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
            set
            {
                this._XrLblExchanger_QuantityAndSizes = value;
            }
        }
        
        internal virtual DevExpress.XtraReports.UI.XRLabel XrLblExchanger_Quantity {
            [System.Diagnostics.DebuggerNonUserCode()]
            get
            {
                return this._XrLblExchanger_Quantity;
            }
            [System.Diagnostics.DebuggerNonUserCode()]
            [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
            set
            {
                this._XrLblExchanger_Quantity = value;
            }
        }
        
        internal virtual DevExpress.XtraReports.UI.XRLabel XrLabel10 {
            [System.Diagnostics.DebuggerNonUserCode()]
            get
            {
                return this._XrLabel10;
            }
            [System.Diagnostics.DebuggerNonUserCode()]
            [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
            set
            {
                this._XrLabel10 = value;
            }
        }
        
        internal virtual DevExpress.XtraReports.UI.XRPictureBox XrPictureBox4 {
            [System.Diagnostics.DebuggerNonUserCode()]
            get
            {
                return this._XrPictureBox4;
            }
            [System.Diagnostics.DebuggerNonUserCode()]
            [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
            set
            {
                this._XrPictureBox4 = value;
            }
        }
        
        internal virtual DevExpress.XtraReports.UI.XRLabel XrLblExchanger_OpeningHeight {
            [System.Diagnostics.DebuggerNonUserCode()]
            get
            {
                return this._XrLblExchanger_OpeningHeight;
            }
            [System.Diagnostics.DebuggerNonUserCode()]
            [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
            set
            {
                this._XrLblExchanger_OpeningHeight = value;
            }
        }
        
        internal virtual DevExpress.XtraReports.UI.XRLabel XrLabel23 {
            [System.Diagnostics.DebuggerNonUserCode()]
            get
            {
                return this._XrLabel23;
            }
            [System.Diagnostics.DebuggerNonUserCode()]
            [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
            set
            {
                this._XrLabel23 = value;
            }
        }
        
        internal virtual DevExpress.XtraReports.UI.XRLabel XrLblExchanger_Width {
            [System.Diagnostics.DebuggerNonUserCode()]
            get
            {
                return this._XrLblExchanger_Width;
            }
            [System.Diagnostics.DebuggerNonUserCode()]
            [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
            set
            {
                this._XrLblExchanger_Width = value;
            }
        }
        
        internal virtual DevExpress.XtraReports.UI.XRLabel XrLabel21 {
            [System.Diagnostics.DebuggerNonUserCode()]
            get
            {
                return this._XrLabel21;
            }
            [System.Diagnostics.DebuggerNonUserCode()]
            [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
            set
            {
                this._XrLabel21 = value;
            }
        }
        
        internal virtual DevExpress.XtraReports.UI.XRLabel XrLabel16 {
            [System.Diagnostics.DebuggerNonUserCode()]
            get
            {
                return this._XrLabel16;
            }
            [System.Diagnostics.DebuggerNonUserCode()]
            [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
            set
            {
                this._XrLabel16 = value;
            }
        }
        
        internal virtual DevExpress.XtraReports.UI.XRLabel XrLabel17 {
            [System.Diagnostics.DebuggerNonUserCode()]
            get
            {
                return this._XrLabel17;
            }
            [System.Diagnostics.DebuggerNonUserCode()]
            [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
            set
            {
                this._XrLabel17 = value;
            }
        }
        
        internal virtual DevExpress.XtraReports.UI.XRLabel XrLblExchanger_Length {
            [System.Diagnostics.DebuggerNonUserCode()]
            get
            {
                return this._XrLblExchanger_Length;
            }
            [System.Diagnostics.DebuggerNonUserCode()]
            [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
            set
            {
                this._XrLblExchanger_Length = value;
            }
        }
        
        internal virtual DevExpress.XtraReports.UI.XRLabel XrLabel19 {
            [System.Diagnostics.DebuggerNonUserCode()]
            get
            {
                return this._XrLabel19;
            }
            [System.Diagnostics.DebuggerNonUserCode()]
            [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
            set
            {
                this._XrLabel19 = value;
            }
        }
        
        internal virtual DevExpress.XtraReports.UI.XRLabel XrLblExchanger_Height {
            [System.Diagnostics.DebuggerNonUserCode()]
            get
            {
                return this._XrLblExchanger_Height;
            }
            [System.Diagnostics.DebuggerNonUserCode()]
            [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
            set
            {
                this._XrLblExchanger_Height = value;
            }
        }
        
        internal virtual DevExpress.XtraReports.UI.XRLabel XrLabel22 {
            [System.Diagnostics.DebuggerNonUserCode()]
            get
            {
                return this._XrLabel22;
            }
            [System.Diagnostics.DebuggerNonUserCode()]
            [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
            set
            {
                this._XrLabel22 = value;
            }
        }
        
        internal virtual DevExpress.XtraReports.UI.XRLabel XrLabel20 {
            [System.Diagnostics.DebuggerNonUserCode()]
            get
            {
                return this._XrLabel20;
            }
            [System.Diagnostics.DebuggerNonUserCode()]
            [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
            set
            {
                this._XrLabel20 = value;
            }
        }
        
        internal virtual DevExpress.XtraReports.UI.XRLabel XrLabel18 {
            [System.Diagnostics.DebuggerNonUserCode()]
            get
            {
                return this._XrLabel18;
            }
            [System.Diagnostics.DebuggerNonUserCode()]
            [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
            set
            {
                this._XrLabel18 = value;
            }
        }
        
        internal virtual DevExpress.XtraReports.UI.XRLabel XrLabel9 {
            [System.Diagnostics.DebuggerNonUserCode()]
            get
            {
                return this._XrLabel9;
            }
            [System.Diagnostics.DebuggerNonUserCode()]
            [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
            set
            {
                this._XrLabel9 = value;
            }
        }
        
        internal virtual DevExpress.XtraReports.UI.XRLabel XrLblNorm308_Capacity {
            [System.Diagnostics.DebuggerNonUserCode()]
            get
            {
                return this._XrLblNorm308_Capacity;
            }
            [System.Diagnostics.DebuggerNonUserCode()]
            [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
            set
            {
                this._XrLblNorm308_Capacity = value;
            }
        }
        
        internal virtual DevExpress.XtraReports.UI.XRLabel XrLabel24 {
            [System.Diagnostics.DebuggerNonUserCode()]
            get
            {
                return this._XrLabel24;
            }
            [System.Diagnostics.DebuggerNonUserCode()]
            [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
            set
            {
                this._XrLabel24 = value;
            }
        }
        
        internal virtual DevExpress.XtraReports.UI.XRLabel XrLblNorm308_Efficiency {
            [System.Diagnostics.DebuggerNonUserCode()]
            get
            {
                return this._XrLblNorm308_Efficiency;
            }
            [System.Diagnostics.DebuggerNonUserCode()]
            [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
            set
            {
                this._XrLblNorm308_Efficiency = value;
            }
        }
        
        internal virtual DevExpress.XtraReports.UI.XRLabel XrLabel28 {
            [System.Diagnostics.DebuggerNonUserCode()]
            get
            {
                return this._XrLabel28;
            }
            [System.Diagnostics.DebuggerNonUserCode()]
            [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
            set
            {
                this._XrLabel28 = value;
            }
        }
        
        internal virtual DevExpress.XtraReports.UI.XRLabel XrLabel26 {
            [System.Diagnostics.DebuggerNonUserCode()]
            get
            {
                return this._XrLabel26;
            }
            [System.Diagnostics.DebuggerNonUserCode()]
            [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
            set
            {
                this._XrLabel26 = value;
            }
        }
        
        internal virtual DevExpress.XtraReports.UI.XRLabel XrLabel31 {
            [System.Diagnostics.DebuggerNonUserCode()]
            get
            {
                return this._XrLabel31;
            }
            [System.Diagnostics.DebuggerNonUserCode()]
            [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
            set
            {
                this._XrLabel31 = value;
            }
        }
        
        internal virtual DevExpress.XtraReports.UI.XRLabel XrLabel30 {
            [System.Diagnostics.DebuggerNonUserCode()]
            get
            {
                return this._XrLabel30;
            }
            [System.Diagnostics.DebuggerNonUserCode()]
            [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
            set
            {
                this._XrLabel30 = value;
            }
        }
        
        internal virtual DevExpress.XtraReports.UI.XRLabel XrLabel29 {
            [System.Diagnostics.DebuggerNonUserCode()]
            get
            {
                return this._XrLabel29;
            }
            [System.Diagnostics.DebuggerNonUserCode()]
            [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
            set
            {
                this._XrLabel29 = value;
            }
        }
        
        internal virtual DevExpress.XtraReports.UI.XRLabel XrLabel27 {
            [System.Diagnostics.DebuggerNonUserCode()]
            get
            {
                return this._XrLabel27;
            }
            [System.Diagnostics.DebuggerNonUserCode()]
            [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
            set
            {
                this._XrLabel27 = value;
            }
        }
        
        internal virtual DevExpress.XtraReports.UI.XRLabel XrLabel25 {
            [System.Diagnostics.DebuggerNonUserCode()]
            get
            {
                return this._XrLabel25;
            }
            [System.Diagnostics.DebuggerNonUserCode()]
            [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
            set
            {
                this._XrLabel25 = value;
            }
        }
    }
}
