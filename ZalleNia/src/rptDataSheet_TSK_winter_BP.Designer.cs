using DevExpress.XtraPrinting;
using DevExpress.XtraReports.UI;
using Microsoft.VisualBasic.CompilerServices;
using System.Runtime.CompilerServices;

namespace ZalleNia
{
    public partial class rptDataSheet_TSK_winter_BP : XtraReport
    {
        internal virtual XRTableCell XrTableCell75 { get { return _XrTableCell75; } [MethodImpl(MethodImplOptions.Synchronized)] set { _XrTableCell75 = value; } }

        internal virtual XRTableCell XrTableCell78 { get { return _XrTableCell78; } [MethodImpl(MethodImplOptions.Synchronized)] set { _XrTableCell78 = value; } }

        internal virtual XRTableRow XrTableRow14 { get { return _XrTableRow14; } [MethodImpl(MethodImplOptions.Synchronized)] set { _XrTableRow14 = value; } }

        internal virtual XRTableCell XrTableCell79 { get { return _XrTableCell79; } [MethodImpl(MethodImplOptions.Synchronized)] set { _XrTableCell79 = value; } }

        internal virtual XRTableCell XrTableCell80 { get { return _XrTableCell80; } [MethodImpl(MethodImplOptions.Synchronized)] set { _XrTableCell80 = value; } }

        internal virtual XRTableCell XrTableCell81 { get { return _XrTableCell81; } [MethodImpl(MethodImplOptions.Synchronized)] set { _XrTableCell81 = value; } }

        internal virtual XRTableCell XrTableCell84 { get { return _XrTableCell84; } [MethodImpl(MethodImplOptions.Synchronized)] set { _XrTableCell84 = value; } }

        internal virtual XRTableRow XrTableRow15 { get { return _XrTableRow15; } [MethodImpl(MethodImplOptions.Synchronized)] set { _XrTableRow15 = value; } }

        internal virtual XRTableCell XrTableCell85 { get { return _XrTableCell85; } [MethodImpl(MethodImplOptions.Synchronized)] set { _XrTableCell85 = value; } }

        internal virtual XRTableCell XrTableCell86 { get { return _XrTableCell86; } [MethodImpl(MethodImplOptions.Synchronized)] set { _XrTableCell86 = value; } }

        internal virtual XRTableCell XrTableCell87 { get { return _XrTableCell87; } [MethodImpl(MethodImplOptions.Synchronized)] set { _XrTableCell87 = value; } }

        internal virtual XRTableCell XrTableCell90 { get { return _XrTableCell90; } [MethodImpl(MethodImplOptions.Synchronized)] set { _XrTableCell90 = value; } }

        internal virtual XRTableRow XrTableRow16 { get { return _XrTableRow16; } [MethodImpl(MethodImplOptions.Synchronized)] set { _XrTableRow16 = value; } }

        internal virtual XRTableCell XrTableCell91 { get { return _XrTableCell91; } [MethodImpl(MethodImplOptions.Synchronized)] set { _XrTableCell91 = value; } }

        internal virtual XRTableCell XrTableCell92 { get { return _XrTableCell92; } [MethodImpl(MethodImplOptions.Synchronized)] set { _XrTableCell92 = value; } }

        internal virtual XRTableCell XrTableCell93 { get { return _XrTableCell93; } [MethodImpl(MethodImplOptions.Synchronized)] set { _XrTableCell93 = value; } }

        internal virtual XRTableCell XrTableCell96 { get { return _XrTableCell96; } [MethodImpl(MethodImplOptions.Synchronized)] set { _XrTableCell96 = value; } }

        internal virtual XRTableRow XrTableRow17 { get { return _XrTableRow17; } [MethodImpl(MethodImplOptions.Synchronized)] set { _XrTableRow17 = value; } }

        internal virtual XRTableCell XrTableCell97 { get { return _XrTableCell97; } [MethodImpl(MethodImplOptions.Synchronized)] set { _XrTableCell97 = value; } }

        internal virtual XRTableCell XrTableCell98 { get { return _XrTableCell98; } [MethodImpl(MethodImplOptions.Synchronized)] set { _XrTableCell98 = value; } }

        internal virtual XRTableCell XrTableCell99 { get { return _XrTableCell99; } [MethodImpl(MethodImplOptions.Synchronized)] set { _XrTableCell99 = value; } }

        internal virtual XRTableCell XrTableCell102 { get { return _XrTableCell102; } [MethodImpl(MethodImplOptions.Synchronized)] set { _XrTableCell102 = value; } }

        internal virtual XRTableRow XrTableRow18 { get { return _XrTableRow18; } [MethodImpl(MethodImplOptions.Synchronized)] set { _XrTableRow18 = value; } }

        internal virtual XRTableCell XrTableCell103 { get { return _XrTableCell103; } [MethodImpl(MethodImplOptions.Synchronized)] set { _XrTableCell103 = value; } }

        internal virtual XRTableCell XrTableCell104 { get { return _XrTableCell104; } [MethodImpl(MethodImplOptions.Synchronized)] set { _XrTableCell104 = value; } }

        internal virtual XRTableCell XrTableCell105 { get { return _XrTableCell105; } [MethodImpl(MethodImplOptions.Synchronized)] set { _XrTableCell105 = value; } }

        internal virtual XRTableCell XrTableCell108 { get { return _XrTableCell108; } [MethodImpl(MethodImplOptions.Synchronized)] set { _XrTableCell108 = value; } }

        internal virtual XRTableRow XrTableRow19 { get { return _XrTableRow19; } [MethodImpl(MethodImplOptions.Synchronized)] set { _XrTableRow19 = value; } }

        internal virtual XRTableCell XrTableCell109 { get { return _XrTableCell109; } [MethodImpl(MethodImplOptions.Synchronized)] set { _XrTableCell109 = value; } }

        internal virtual XRTableCell XrTableCell110 { get { return _XrTableCell110; } [MethodImpl(MethodImplOptions.Synchronized)] set { _XrTableCell110 = value; } }

        internal virtual XRTableCell XrTableCell111 { get { return _XrTableCell111; } [MethodImpl(MethodImplOptions.Synchronized)] set { _XrTableCell111 = value; } }

        internal virtual XRTableCell XrTableCell114 { get { return _XrTableCell114; } [MethodImpl(MethodImplOptions.Synchronized)] set { _XrTableCell114 = value; } }

        internal virtual XRTableRow XrTableRow20 { get { return _XrTableRow20; } [MethodImpl(MethodImplOptions.Synchronized)] set { _XrTableRow20 = value; } }

        internal virtual XRTableCell XrTableCell115 { get { return _XrTableCell115; } [MethodImpl(MethodImplOptions.Synchronized)] set { _XrTableCell115 = value; } }

        internal virtual XRTableCell XrTableCell116 { get { return _XrTableCell116; } [MethodImpl(MethodImplOptions.Synchronized)] set { _XrTableCell116 = value; } }

        internal virtual XRTableCell XrTableCell117 { get { return _XrTableCell117; } [MethodImpl(MethodImplOptions.Synchronized)] set { _XrTableCell117 = value; } }

        internal virtual XRTableCell XrTableCell120 { get { return _XrTableCell120; } [MethodImpl(MethodImplOptions.Synchronized)] set { _XrTableCell120 = value; } }

        internal virtual XRLabel XrLblExchanger_Type { get { return _XrLblExchanger_Type; } [MethodImpl(MethodImplOptions.Synchronized)] set { _XrLblExchanger_Type = value; } }

        internal virtual XRLabel XrLabel7 { get { return _XrLabel7; } [MethodImpl(MethodImplOptions.Synchronized)] set { _XrLabel7 = value; } }

        internal virtual PageFooterBand PageFooter { get { return _PageFooter; } [MethodImpl(MethodImplOptions.Synchronized)] set { _PageFooter = value; } }

        internal virtual XRLabel XrLabel14 { get { return _XrLabel14; } [MethodImpl(MethodImplOptions.Synchronized)] set { _XrLabel14 = value; } }

        internal virtual XRLabel XrLblTotalPrice { get { return _XrLblTotalPrice; } [MethodImpl(MethodImplOptions.Synchronized)] set { _XrLblTotalPrice = value; } }

        internal virtual XRLabel XrLabel13 { get { return _XrLabel13; } [MethodImpl(MethodImplOptions.Synchronized)] set { _XrLabel13 = value; } }

        internal virtual XRLabel XrLblTotalWeight { get { return _XrLblTotalWeight; } [MethodImpl(MethodImplOptions.Synchronized)] set { _XrLblTotalWeight = value; } }

        internal virtual XRLabel XrLabel11 { get { return _XrLabel11; } [MethodImpl(MethodImplOptions.Synchronized)] set { _XrLabel11 = value; } }

        internal virtual XRLabel XrLabel8 { get { return _XrLabel8; } [MethodImpl(MethodImplOptions.Synchronized)] set { _XrLabel8 = value; } }

        internal virtual XRLabel XrLblBarometricPressure { get { return _XrLblBarometricPressure; } [MethodImpl(MethodImplOptions.Synchronized)] set { _XrLblBarometricPressure = value; } }

        internal virtual XRLabel XrLabel12 { get { return _XrLabel12; } [MethodImpl(MethodImplOptions.Synchronized)] set { _XrLabel12 = value; } }

        internal virtual XRLabel XrLblExchanger_QuantityAndSizes { get { return _XrLblExchanger_QuantityAndSizes; } [MethodImpl(MethodImplOptions.Synchronized)] set { _XrLblExchanger_QuantityAndSizes = value; } }

        internal virtual XRLabel XrLblExchanger_Quantity { get { return _XrLblExchanger_Quantity; } [MethodImpl(MethodImplOptions.Synchronized)] set { _XrLblExchanger_Quantity = value; } }

        internal virtual XRLabel XrLabel10 { get { return _XrLabel10; } [MethodImpl(MethodImplOptions.Synchronized)] set { _XrLabel10 = value; } }

        internal virtual XRPictureBox XrPictureBox4 { get { return _XrPictureBox4; } [MethodImpl(MethodImplOptions.Synchronized)] set { _XrPictureBox4 = value; } }

        internal virtual XRLabel XrLblNorm308_Capacity { get { return _XrLblNorm308_Capacity; } [MethodImpl(MethodImplOptions.Synchronized)] set { _XrLblNorm308_Capacity = value; } }

        internal virtual XRLabel XrLabel24 { get { return _XrLabel24; } [MethodImpl(MethodImplOptions.Synchronized)] set { _XrLabel24 = value; } }

        internal virtual XRLabel XrLblNorm308_Efficiency { get { return _XrLblNorm308_Efficiency; } [MethodImpl(MethodImplOptions.Synchronized)] set { _XrLblNorm308_Efficiency = value; } }

        internal virtual XRLabel XrLabel28 { get { return _XrLabel28; } [MethodImpl(MethodImplOptions.Synchronized)] set { _XrLabel28 = value; } }

        internal virtual XRLabel XrLabel26 { get { return _XrLabel26; } [MethodImpl(MethodImplOptions.Synchronized)] set { _XrLabel26 = value; } }

        internal virtual XRLabel XrLabel31 { get { return _XrLabel31; } [MethodImpl(MethodImplOptions.Synchronized)] set { _XrLabel31 = value; } }

        internal virtual XRLabel XrLabel30 { get { return _XrLabel30; } [MethodImpl(MethodImplOptions.Synchronized)] set { _XrLabel30 = value; } }

        internal virtual XRLabel XrLabel29 { get { return _XrLabel29; } [MethodImpl(MethodImplOptions.Synchronized)] set { _XrLabel29 = value; } }

        internal virtual XRLabel XrLabel27 { get { return _XrLabel27; } [MethodImpl(MethodImplOptions.Synchronized)] set { _XrLabel27 = value; } }

        internal virtual XRLabel XrLabel25 { get { return _XrLabel25; } [MethodImpl(MethodImplOptions.Synchronized)] set { _XrLabel25 = value; } }

        internal virtual XRPictureBox XrPictureBox2 { get { return _XrPictureBox2; } [MethodImpl(MethodImplOptions.Synchronized)] set { _XrPictureBox2 = value; } }

        internal virtual XRLabel XrLblExchanger_Height { get { return _XrLblExchanger_Height; } [MethodImpl(MethodImplOptions.Synchronized)] set { _XrLblExchanger_Height = value; } }

        internal virtual XRLabel XrLabel36 { get { return _XrLabel36; } [MethodImpl(MethodImplOptions.Synchronized)] set { _XrLabel36 = value; } }

        internal virtual XRLabel XrLabel32 { get { return _XrLabel32; } [MethodImpl(MethodImplOptions.Synchronized)] set { _XrLabel32 = value; } }

        internal virtual XRLabel XrLblExchanger_OpeningHeight { get { return _XrLblExchanger_OpeningHeight; } [MethodImpl(MethodImplOptions.Synchronized)] set { _XrLblExchanger_OpeningHeight = value; } }

        internal virtual XRLabel XrLabel34 { get { return _XrLabel34; } [MethodImpl(MethodImplOptions.Synchronized)] set { _XrLabel34 = value; } }

        internal virtual XRLabel XrLabel22 { get { return _XrLabel22; } [MethodImpl(MethodImplOptions.Synchronized)] set { _XrLabel22 = value; } }

        internal virtual XRLabel XrLabel20 { get { return _XrLabel20; } [MethodImpl(MethodImplOptions.Synchronized)] set { _XrLabel20 = value; } }

        internal virtual XRLabel XrLabel18 { get { return _XrLabel18; } [MethodImpl(MethodImplOptions.Synchronized)] set { _XrLabel18 = value; } }

        internal virtual XRLabel XrLblExchanger_Total_With { get { return _XrLblExchanger_Total_With; } [MethodImpl(MethodImplOptions.Synchronized)] set { _XrLblExchanger_Total_With = value; } }

        internal virtual XRLabel XrLabel9 { get { return _XrLabel9; } [MethodImpl(MethodImplOptions.Synchronized)] set { _XrLabel9 = value; } }

        internal virtual XRLabel XrLabel23 { get { return _XrLabel23; } [MethodImpl(MethodImplOptions.Synchronized)] set { _XrLabel23 = value; } }

        internal virtual XRLabel XrLblExchanger_Width { get { return _XrLblExchanger_Width; } [MethodImpl(MethodImplOptions.Synchronized)] set { _XrLblExchanger_Width = value; } }
    }
}
