namespace ZalleNia
{
    public partial class rptDataSheet_TS_WinterSummer : DevExpress.XtraReports.UI.XtraReport
    {
        internal virtual DevExpress.XtraReports.UI.XRTableCell XrTableCell119 { get; set; }

        internal virtual DevExpress.XtraReports.UI.XRTableCell XrTableCell120 { get; set; }

        internal virtual DevExpress.XtraReports.UI.XRLabel XrLblExchanger_Type { get; set; }

        internal virtual DevExpress.XtraReports.UI.XRLabel XrLabel7 { get; set; }

        internal virtual DevExpress.XtraReports.UI.PageFooterBand PageFooter { get; set; }

        internal virtual DevExpress.XtraReports.UI.XRLabel XrLabel15 { get; set; }

        internal virtual DevExpress.XtraReports.UI.XRLabel XrLabel14 { get; set; }

        internal virtual DevExpress.XtraReports.UI.XRLabel XrLblTotalPrice { get; set; }

        internal virtual DevExpress.XtraReports.UI.XRLabel XrLabel13 { get; set; }

        internal virtual DevExpress.XtraReports.UI.XRLabel XrLblTotalWeight { get; set; }

        internal virtual DevExpress.XtraReports.UI.XRLabel XrLabel11 { get; set; }

        internal virtual DevExpress.XtraReports.UI.XRLabel XrLabel8 { get; set; }

        internal virtual DevExpress.XtraReports.UI.XRLabel XrLblBarometricPressure { get; set; }

        internal virtual DevExpress.XtraReports.UI.XRLabel XrLabel12 { get; set; }

        internal virtual DevExpress.XtraReports.UI.XRLabel XrLblExchanger_QuantityAndSizes { get; set; }

        internal virtual DevExpress.XtraReports.UI.XRLabel XrLblExchanger_Quantity { get; set; }

        internal virtual DevExpress.XtraReports.UI.XRLabel XrLabel10 { get; set; }

        internal virtual DevExpress.XtraReports.UI.XRPictureBox XrPictureBox4 { get; set; }

        internal virtual DevExpress.XtraReports.UI.XRLabel XrLblExchanger_OpeningHeight { get; set; }

        internal virtual DevExpress.XtraReports.UI.XRLabel XrLabel23 { get; set; }

        internal virtual DevExpress.XtraReports.UI.XRLabel XrLblExchanger_Width { get; set; }

        internal virtual DevExpress.XtraReports.UI.XRLabel XrLabel21 { get; set; }

        internal virtual DevExpress.XtraReports.UI.XRLabel XrLabel16 { get; set; }

        internal virtual DevExpress.XtraReports.UI.XRLabel XrLabel17 { get; set; }

        internal virtual DevExpress.XtraReports.UI.XRLabel XrLblExchanger_Length { get; set; }

        internal virtual DevExpress.XtraReports.UI.XRLabel XrLabel19 { get; set; }

        internal virtual DevExpress.XtraReports.UI.XRLabel XrLblExchanger_Height { get; set; }

        internal virtual DevExpress.XtraReports.UI.XRLabel XrLabel22 { get; set; }

        internal virtual DevExpress.XtraReports.UI.XRLabel XrLabel20 { get; set; }

        internal virtual DevExpress.XtraReports.UI.XRLabel XrLabel18 { get; set; }

        internal virtual DevExpress.XtraReports.UI.XRLabel XrLabel9 { get; set; }

        internal virtual DevExpress.XtraReports.UI.XRLabel XrLblNorm308_Capacity { get; set; }

        internal virtual DevExpress.XtraReports.UI.XRLabel XrLabel24 { get; set; }

        internal virtual DevExpress.XtraReports.UI.XRLabel XrLblNorm308_Efficiency { get; set; }

        internal virtual DevExpress.XtraReports.UI.XRLabel XrLabel28 { get; set; }

        internal virtual DevExpress.XtraReports.UI.XRLabel XrLabel26 { get; set; }

        internal virtual DevExpress.XtraReports.UI.XRLabel XrLabel31 { get; set; }

        internal virtual DevExpress.XtraReports.UI.XRLabel XrLabel30 { get; set; }

        internal virtual DevExpress.XtraReports.UI.XRLabel XrLabel29 { get; set; }

        internal virtual DevExpress.XtraReports.UI.XRLabel XrLabel27 { get; set; }

        internal virtual DevExpress.XtraReports.UI.XRLabel XrLabel25 { get; set; }

        internal virtual DevExpress.XtraReports.UI.XRLabel XrLblDateTimeStamp { get; set; }

        internal virtual DevExpress.XtraReports.UI.XRLabel XrLblSoftwareVersion { get; set; }

        internal virtual DevExpress.XtraReports.UI.XRLabel XrLblLicensedTo { get; set; }

        internal virtual DevExpress.XtraReports.UI.XRPictureBox XrPictureBox2 { get; set; }

        internal virtual DevExpress.XtraReports.UI.XRLabel XrLblFileVersion { get; set; }

        internal virtual DevExpress.XtraReports.UI.XRLabel XrLblProgramName { get; set; }

        internal virtual DevExpress.XtraReports.UI.XRTableRow XrTableRow21 { get; set; }

        internal virtual DevExpress.XtraReports.UI.XRTableCell XrTableCell121 { get; set; }

        internal virtual DevExpress.XtraReports.UI.XRTableCell XrTableCell122 { get; set; }

        internal virtual DevExpress.XtraReports.UI.XRTableCell XrTableCell123 { get; set; }

        internal virtual DevExpress.XtraReports.UI.XRTableCell XrTableCell124 { get; set; }

        internal virtual DevExpress.XtraReports.UI.XRTableCell XrTableCell125 { get; set; }

        internal virtual DevExpress.XtraReports.UI.XRTableCell XrTableCell126 { get; set; }

        internal virtual DevExpress.XtraReports.UI.XRTableRow XrTableRow22 { get; set; }

        internal virtual DevExpress.XtraReports.UI.XRTableCell XrTableCell127 { get; set; }

        internal virtual DevExpress.XtraReports.UI.XRTableCell XrTableCell128 { get; set; }

        internal virtual DevExpress.XtraReports.UI.XRTableCell XrTableCell129 { get; set; }

        internal virtual DevExpress.XtraReports.UI.XRTableCell XrTableCell130 { get; set; }

        internal virtual DevExpress.XtraReports.UI.XRTableCell XrTableCell131 { get; set; }

        internal virtual DevExpress.XtraReports.UI.XRTableCell XrTableCell132 { get; set; }

        internal virtual DevExpress.XtraReports.UI.XRTableRow XrTableRow23 { get; set; }

        internal virtual DevExpress.XtraReports.UI.XRTableCell XrTableCell_PressDiffOnDP { get; set; }

        internal virtual DevExpress.XtraReports.UI.XRTableCell XrTableCell134 { get; set; }

        internal virtual DevExpress.XtraReports.UI.XRTableCell XrTableCell135 { get; set; }

        internal virtual DevExpress.XtraReports.UI.XRTableCell XrTableCell136 { get; set; }

        internal virtual DevExpress.XtraReports.UI.XRTableCell XrTableCell137 { get; set; }

        internal virtual DevExpress.XtraReports.UI.XRTableCell XrTableCell138 { get; set; }

        internal virtual DevExpress.XtraReports.UI.XRPictureBox XrPictureBox1 { get; set; }

        object _exchanger;
        public object exchanger
        {
            get
            {
                return _exchanger;
            }

            set
            {
                _exchanger = value;
            }
        }
    }
}
