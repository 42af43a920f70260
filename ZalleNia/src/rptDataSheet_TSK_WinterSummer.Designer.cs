#pragma warning disable
namespace ZalleNia {

    public partial class rptDataSheet_TSK_WinterSummer : DevExpress.XtraReports.UI.XtraReport {

        internal virtual DevExpress.XtraReports.UI.XRTableCell XrTableCell119 {
            get {
                return _XrTableCell119;
            }
            [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
            set {
                _XrTableCell119 = value;
            }
        }

        internal virtual DevExpress.XtraReports.UI.XRTableCell XrTableCell120 {
            get {
                return _XrTableCell120;
            }
            [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
            set {
                _XrTableCell120 = value;
            }
        }

        internal virtual DevExpress.XtraReports.UI.XRLabel XrLblExchanger_Type {
            get {
                return _XrLblExchanger_Type;
            }
            [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
            set {
                _XrLblExchanger_Type = value;
            }
        }

        internal virtual DevExpress.XtraReports.UI.XRLabel XrLabel7 {
            get {
                return _XrLabel7;
            }
            [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
            set {
                _XrLabel7 = value;
            }
        }

        internal virtual DevExpress.XtraReports.UI.PageFooterBand PageFooter {
            get {
                return _PageFooter;
            }
            [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
            set {
                _PageFooter = value;
            }
        }

        internal virtual DevExpress.XtraReports.UI.XRLabel XrLabel15 {
            get {
                return _XrLabel15;
            }
            [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
            set {
                _XrLabel15 = value;
            }
        }

        internal virtual DevExpress.XtraReports.UI.XRLabel XrLabel14 {
            get {
                return _XrLabel14;
            }
            [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
            set {
                _XrLabel14 = value;
            }
        }

        internal virtual DevExpress.XtraReports.UI.XRLabel XrLblTotalPrice {
            get {
                return _XrLblTotalPrice;
            }
            [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
            set {
                _XrLblTotalPrice = value;
            }
        }

        internal virtual DevExpress.XtraReports.UI.XRLabel XrLabel13 {
            get {
                return _XrLabel13;
            }
            [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
            set {
                _XrLabel13 = value;
            }
        }

        internal virtual DevExpress.XtraReports.UI.XRLabel XrLblTotalWeight {
            get {
                return _XrLblTotalWeight;
            }
            [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
            set {
                _XrLblTotalWeight = value;
            }
        }

        internal virtual DevExpress.XtraReports.UI.XRLabel XrLabel11 {
            get {
                return _XrLabel11;
            }
            [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
            set {
                _XrLabel11 = value;
            }
        }

        internal virtual DevExpress.XtraReports.UI.XRLabel XrLabel8 {
            get {
                return _XrLabel8;
            }
            [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
            set {
                _XrLabel8 = value;
            }
        }

        internal virtual DevExpress.XtraReports.UI.XRLabel XrLblBarometricPressure {
            get {
                return _XrLblBarometricPressure;
            }
            [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
            set {
                _XrLblBarometricPressure = value;
            }
        }

        internal virtual DevExpress.XtraReports.UI.XRLabel XrLabel12 {
            get {
                return _XrLabel12;
            }
            [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
            set {
                _XrLabel12 = value;
            }
        }

        internal virtual DevExpress.XtraReports.UI.XRLabel XrLblExchanger_QuantityAndSizes {
            get {
                return _XrLblExchanger_QuantityAndSizes;
            }
            [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
            set {
                _XrLblExchanger_QuantityAndSizes = value;
            }
        }

        internal virtual DevExpress.XtraReports.UI.XRLabel XrLblExchanger_Quantity {
            get {
                return _XrLblExchanger_Quantity;
            }
            [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
            set {
                _XrLblExchanger_Quantity = value;
            }
        }

        internal virtual DevExpress.XtraReports.UI.XRLabel XrLabel10 {
            get {
                return _XrLabel10;
            }
            [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
            set {
                _XrLabel10 = value;
            }
        }

        internal virtual DevExpress.XtraReports.UI.XRPictureBox XrPictureBox4 {
            get {
                return _XrPictureBox4;
            }
            [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
            set {
                _XrPictureBox4 = value;
            }
        }

        internal virtual DevExpress.XtraReports.UI.XRLabel XrLblExchanger_OpeningHeight {
            get {
                return _XrLblExchanger_OpeningHeight;
            }
            [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
            set {
                _XrLblExchanger_OpeningHeight = value;
            }
        }

        internal virtual DevExpress.XtraReports.UI.XRLabel XrLabel23 {
            get {
                return _XrLabel23;
            }
            [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
            set {
                _XrLabel23 = value;
            }
        }

        internal virtual DevExpress.XtraReports.UI.XRLabel XrLblExchanger_Width {
            get {
                return _XrLblExchanger_Width;
            }
            [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
            set {
                _XrLblExchanger_Width = value;
            }
        }

        internal virtual DevExpress.XtraReports.UI.XRLabel XrLabel21 {
            get {
                return _XrLabel21;
            }
            [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
            set {
                _XrLabel21 = value;
            }
        }

        internal virtual DevExpress.XtraReports.UI.XRLabel XrLabel16 {
            get {
                return _XrLabel16;
            }
            [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
            set {
                _XrLabel16 = value;
            }
        }

        internal virtual DevExpress.XtraReports.UI.XRLabel XrLabel17 {
            get {
                return _XrLabel17;
            }
            [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
            set {
                _XrLabel17 = value;
            }
        }

        internal virtual DevExpress.XtraReports.UI.XRLabel XrLblExchanger_Length {
            get {
                return _XrLblExchanger_Length;
            }
            [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
            set {
                _XrLblExchanger_Length = value;
            }
        }

        internal virtual DevExpress.XtraReports.UI.XRLabel XrLabel19 {
            get {
                return _XrLabel19;
            }
            [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
            set {
                _XrLabel19 = value;
            }
        }

        internal virtual DevExpress.XtraReports.UI.XRLabel XrLblExchanger_Height {
            get {
                return _XrLblExchanger_Height;
            }
            [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
            set {
                _XrLblExchanger_Height = value;
            }
        }

        internal virtual DevExpress.XtraReports.UI.XRLabel XrLabel22 {
            get {
                return _XrLabel22;
            }
            [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
            set {
                _XrLabel22 = value;
            }
        }

        internal virtual DevExpress.XtraReports.UI.XRLabel XrLabel20 {
            get {
                return _XrLabel20;
            }
            [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
            set {
                _XrLabel20 = value;
            }
        }

        internal virtual DevExpress.XtraReports.UI.XRLabel XrLabel18 {
            get {
                return _XrLabel18;
            }
            [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
            set {
                _XrLabel18 = value;
            }
        }

        internal virtual DevExpress.XtraReports.UI.XRLabel XrLabel9 {
            get {
                return _XrLabel9;
            }
            [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
            set {
                _XrLabel9 = value;
            }
        }

        internal virtual DevExpress.XtraReports.UI.XRLabel XrLblNorm308_Capacity {
            get {
                return _XrLblNorm308_Capacity;
            }
            [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
            set {
                _XrLblNorm308_Capacity = value;
            }
        }

        internal virtual DevExpress.XtraReports.UI.XRLabel XrLabel24 {
            get {
                return _XrLabel24;
            }
            [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
            set {
                _XrLabel24 = value;
            }
        }

        internal virtual DevExpress.XtraReports.UI.XRLabel XrLblNorm308_Efficiency {
            get {
                return _XrLblNorm308_Efficiency;
            }
            [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
            set {
                _XrLblNorm308_Efficiency = value;
            }
        }

        internal virtual DevExpress.XtraReports.UI.XRLabel XrLabel28 {
            get {
                return _XrLabel28;
            }
            [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
            set {
                _XrLabel28 = value;
            }
        }

        internal virtual DevExpress.XtraReports.UI.XRLabel XrLabel26 {
            get {
                return _XrLabel26;
            }
            [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
            set {
                _XrLabel26 = value;
            }
        }

        internal virtual DevExpress.XtraReports.UI.XRLabel XrLabel31 {
            get {
                return _XrLabel31;
            }
            [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
            set {
                _XrLabel31 = value;
            }
        }

        internal virtual DevExpress.XtraReports.UI.XRLabel XrLabel30 {
            get {
                return _XrLabel30;
            }
            [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
            set {
                _XrLabel30 = value;
            }
        }

        internal virtual DevExpress.XtraReports.UI.XRLabel XrLabel29 {
            get {
                return _XrLabel29;
            }
            [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
            set {
                _XrLabel29 = value;
            }
        }

        internal virtual DevExpress.XtraReports.UI.XRLabel XrLabel27 {
            get {
                return _XrLabel27;
            }
            [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
            set {
                _XrLabel27 = value;
            }
        }

        internal virtual DevExpress.XtraReports.UI.XRLabel XrLabel25 {
            get {
                return _XrLabel25;
            }
            [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
            set {
                _XrLabel25 = value;
            }
        }

        internal virtual DevExpress.XtraReports.UI.XRLabel XrLblDateTimeStamp {
            get {
                return _XrLblDateTimeStamp;
            }
            [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
            set {
                _XrLblDateTimeStamp = value;
            }
        }

        internal virtual DevExpress.XtraReports.UI.XRLabel XrLblSoftwareVersion {
            get {
                return _XrLblSoftwareVersion;
            }
            [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
            set {
                _XrLblSoftwareVersion = value;
            }
        }

        internal virtual DevExpress.XtraReports.UI.XRLabel XrLblLicensedTo {
            get {
                return _XrLblLicensedTo;
            }
            [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
            set {
                _XrLblLicensedTo = value;
            }
        }

        internal virtual DevExpress.XtraReports.UI.XRPictureBox XrPictureBox2 {
            get {
                return _XrPictureBox2;
            }
            [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
            set {
                _XrPictureBox2 = value;
            }
        }

        internal virtual DevExpress.XtraReports.UI.XRLabel XrLblFileVersion {
            get {
                return _XrLblFileVersion;
            }
            [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
            set {
                _XrLblFileVersion = value;
            }
        }

        internal virtual DevExpress.XtraReports.UI.XRLabel XrLblProgramName {
            get {
                return _XrLblProgramName;
            }
            [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
            set {
                _XrLblProgramName = value;
            }
        }

        internal virtual DevExpress.XtraReports.UI.XRTableRow XrTableRow21 {
            get {
                return _XrTableRow21;
            }
            [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
            set {
                _XrTableRow21 = value;
            }
        }

        internal virtual DevExpress.XtraReports.UI.XRTableCell XrTableCell121 {
            get {
                return _XrTableCell121;
            }
            [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
            set {
                _XrTableCell121 = value;
            }
        }

        internal virtual DevExpress.XtraReports.UI.XRTableCell XrTableCell122 {
            get {
                return _XrTableCell122;
            }
            [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
            set {
                _XrTableCell122 = value;
            }
        }

        internal virtual DevExpress.XtraReports.UI.XRTableCell XrTableCell123 {
            get {
                return _XrTableCell123;
            }
            [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
            set {
                _XrTableCell123 = value;
            }
        }

        internal virtual DevExpress.XtraReports.UI.XRTableCell XrTableCell124 {
            get {
                return _XrTableCell124;
            }
            [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
            set {
                _XrTableCell124 = value;
            }
        }

        internal virtual DevExpress.XtraReports.UI.XRTableCell XrTableCell125 {
            get {
                return _XrTableCell125;
            }
            [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
            set {
                _XrTableCell125 = value;
            }
        }

        internal virtual DevExpress.XtraReports.UI.XRTableCell XrTableCell126 {
            get {
                return _XrTableCell126;
            }
            [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
            set {
                _XrTableCell126 = value;
            }
        }

        internal virtual DevExpress.XtraReports.UI.XRTableRow XrTableRow22 {
            get {
                return _XrTableRow22;
            }
            [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
            set {
                _XrTableRow22 = value;
            }
        }

        internal virtual DevExpress.XtraReports.UI.XRTableCell XrTableCell127 {
            get {
                return _XrTableCell127;
            }
            [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
            set {
                _XrTableCell127 = value;
            }
        }

        internal virtual DevExpress.XtraReports.UI.XRTableCell XrTableCell128 {
            get {
                return _XrTableCell128;
            }
            [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
            set {
                _XrTableCell128 = value;
            }
        }

        internal virtual DevExpress.XtraReports.UI.XRTableCell XrTableCell129 {
            get {
                return _XrTableCell129;
            }
            [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
            set {
                _XrTableCell129 = value;
            }
        }

        internal virtual DevExpress.XtraReports.UI.XRTableCell XrTableCell130 {
            get {
                return _XrTableCell130;
            }
            [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
            set {
                _XrTableCell130 = value;
            }
        }

        internal virtual DevExpress.XtraReports.UI.XRTableCell XrTableCell131 {
            get {
                return _XrTableCell131;
            }
            [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
            set {
                _XrTableCell131 = value;
            }
        }

        internal virtual DevExpress.XtraReports.UI.XRTableCell XrTableCell132 {
            get {
                return _XrTableCell132;
            }
            [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
            set {
                _XrTableCell132 = value;
            }
        }

        internal virtual DevExpress.XtraReports.UI.XRTableRow XrTableRow23 {
            get {
                return _XrTableRow23;
            }
            [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
            set {
                _XrTableRow23 = value;
            }
        }

        internal virtual DevExpress.XtraReports.UI.XRTableCell XrTableCell_PressDiffOnDP {
            get {
                return _XrTableCell_PressDiffOnDP;
            }
            [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
            set {
                _XrTableCell_PressDiffOnDP = value;
            }
        }

        internal virtual DevExpress.XtraReports.UI.XRTableCell XrTableCell134 {
            get {
                return _XrTableCell134;
            }
            [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
            set {
                _XrTableCell134 = value;
            }
        }

        internal virtual DevExpress.XtraReports.UI.XRTableCell XrTableCell135 {
            get {
                return _XrTableCell135;
            }
            [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
            set {
                _XrTableCell135 = value;
            }
        }

        internal virtual DevExpress.XtraReports.UI.XRTableCell XrTableCell136 {
            get {
                return _XrTableCell136;
            }
            [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
            set {
                _XrTableCell136 = value;
            }
        }

        internal virtual DevExpress.XtraReports.UI.XRTableCell XrTableCell137 {
            get {
                return _XrTableCell137;
            }
            [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
            set {
                _XrTableCell137 = value;
            }
        }

        internal virtual DevExpress.XtraReports.UI.XRTableCell XrTableCell138 {
            get {
                return _XrTableCell138;
            }
            [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
            set {
                _XrTableCell138 = value;
            }
        }

        internal virtual DevExpress.XtraReports.UI.XRPictureBox XrPictureBox1 {
            get {
                return _XrPictureBox1;
            }
            [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
            set {
                _XrPictureBox1 = value;
            }
        }

        public object exchanger {
            get {
                return _exchanger;
            }
            set {
                _exchanger = value;
            }
        }
    }
}
#pragma warning restore
