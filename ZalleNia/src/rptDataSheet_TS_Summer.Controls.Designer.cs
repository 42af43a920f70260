using DevExpress.XtraPrinting;
using DevExpress.XtraPrintingLinks;
using System.CodeDom.Compiler;
using System.Runtime.CompilerServices;
using DevExpress.XtraReports;
using DevExpress.XtraReports.Parameters;
using DevExpress.XtraReports.UI;
using Microsoft.VisualBasic.CompilerServices;

namespace ZalleNia
{
	public partial class rptDataSheet_TS_Summer : DevExpress.XtraReports.UI.XtraReport
	{
		private DevExpress.XtraReports.UI.XRTableCell _XrTableCell76;
		internal virtual DevExpress.XtraReports.UI.XRTableCell XrTableCell76 {
			get { return this._XrTableCell76; }
			[MethodImpl(MethodImplOptions.Synchronized)] 
			set { this._XrTableCell76 = value; }
		}

		private DevExpress.XtraReports.UI.XRTableCell _XrTableCell77;
		internal virtual DevExpress.XtraReports.UI.XRTableCell XrTableCell77 {
			get { return this._XrTableCell77; }
			[MethodImpl(MethodImplOptions.Synchronized)] 
			set { this._XrTableCell77 = value; }
		}

		private DevExpress.XtraReports.UI.XRTableCell _XrTableCell78;
		internal virtual DevExpress.XtraReports.UI.XRTableCell XrTableCell78 {
			get { return this._XrTableCell78; }
			[MethodImpl(MethodImplOptions.Synchronized)] 
			set { this._XrTableCell78 = value; }
		}

		private DevExpress.XtraReports.UI.XRTableRow _XrTableRow14;
		internal virtual DevExpress.XtraReports.UI.XRTableRow XrTableRow14 {
			get { return this._XrTableRow14; }
			[MethodImpl(MethodImplOptions.Synchronized)] 
			set { this._XrTableRow14 = value; }
		}

		private DevExpress.XtraReports.UI.XRTableCell _XrTableCell79;
		internal virtual DevExpress.XtraReports.UI.XRTableCell XrTableCell79 {
			get { return this._XrTableCell79; }
			[MethodImpl(MethodImplOptions.Synchronized)] 
			set { this._XrTableCell79 = value; }
		}

		private DevExpress.XtraReports.UI.XRTableCell _XrTableCell82;
		internal virtual DevExpress.XtraReports.UI.XRTableCell XrTableCell82 {
			get { return this._XrTableCell82; }
			[MethodImpl(MethodImplOptions.Synchronized)] 
			set { this._XrTableCell82 = value; }
		}

		private DevExpress.XtraReports.UI.XRTableCell _XrTableCell83;
		internal virtual DevExpress.XtraReports.UI.XRTableCell XrTableCell83 {
			get { return this._XrTableCell83; }
			[MethodImpl(MethodImplOptions.Synchronized)] 
			set { this._XrTableCell83 = value; }
		}

		private DevExpress.XtraReports.UI.XRTableCell _XrTableCell84;
		internal virtual DevExpress.XtraReports.UI.XRTableCell XrTableCell84 {
			get { return this._XrTableCell84; }
			[MethodImpl(MethodImplOptions.Synchronized)] 
			set { this._XrTableCell84 = value; }
		}

		private DevExpress.XtraReports.UI.XRTableRow _XrTableRow15;
		internal virtual DevExpress.XtraReports.UI.XRTableRow XrTableRow15 {
			get { return this._XrTableRow15; }
			[MethodImpl(MethodImplOptions.Synchronized)] 
			set { this._XrTableRow15 = value; }
		}

		private DevExpress.XtraReports.UI.XRTableCell _XrTableCell85;
		internal virtual DevExpress.XtraReports.UI.XRTableCell XrTableCell85 {
			get { return this._XrTableCell85; }
			[MethodImpl(MethodImplOptions.Synchronized)] 
			set { this._XrTableCell85 = value; }
		}

		private DevExpress.XtraReports.UI.XRTableCell _XrTableCell88;
		internal virtual DevExpress.XtraReports.UI.XRTableCell XrTableCell88 {
			get { return this._XrTableCell88; }
			[MethodImpl(MethodImplOptions.Synchronized)] 
			set { this._XrTableCell88 = value; }
		}

		private DevExpress.XtraReports.UI.XRTableCell _XrTableCell89;
		internal virtual DevExpress.XtraReports.UI.XRTableCell XrTableCell89 {
			get { return this._XrTableCell89; }
			[MethodImpl(MethodImplOptions.Synchronized)] 
			set { this._XrTableCell89 = value; }
		}

		private DevExpress.XtraReports.UI.XRTableCell _XrTableCell90;
		internal virtual DevExpress.XtraReports.UI.XRTableCell XrTableCell90 {
			get { return this._XrTableCell90; }
			[MethodImpl(MethodImplOptions.Synchronized)] 
			set { this._XrTableCell90 = value; }
		}

		private DevExpress.XtraReports.UI.XRTableRow _XrTableRow16;
		internal virtual DevExpress.XtraReports.UI.XRTableRow XrTableRow16 {
			get { return this._XrTableRow16; }
			[MethodImpl(MethodImplOptions.Synchronized)] 
			set { this._XrTableRow16 = value; }
		}

		private DevExpress.XtraReports.UI.XRTableCell _XrTableCell91;
		internal virtual DevExpress.XtraReports.UI.XRTableCell XrTableCell91 {
			get { return this._XrTableCell91; }
			[MethodImpl(MethodImplOptions.Synchronized)] 
			set { this._XrTableCell91 = value; }
		}

		private DevExpress.XtraReports.UI.XRTableCell _XrTableCell94;
		internal virtual DevExpress.XtraReports.UI.XRTableCell XrTableCell94 {
			get { return this._XrTableCell94; }
			[MethodImpl(MethodImplOptions.Synchronized)] 
			set { this._XrTableCell94 = value; }
		}

		private DevExpress.XtraReports.UI.XRTableCell _XrTableCell95;
		internal virtual DevExpress.XtraReports.UI.XRTableCell XrTableCell95 {
			get { return this._XrTableCell95; }
			[MethodImpl(MethodImplOptions.Synchronized)] 
			set { this._XrTableCell95 = value; }
		}

		private DevExpress.XtraReports.UI.XRTableCell _XrTableCell96;
		internal virtual DevExpress.XtraReports.UI.XRTableCell XrTableCell96 {
			get { return this._XrTableCell96; }
			[MethodImpl(MethodImplOptions.Synchronized)] 
			set { this._XrTableCell96 = value; }
		}

		private DevExpress.XtraReports.UI.XRTableRow _XrTableRow17;
		internal virtual DevExpress.XtraReports.UI.XRTableRow XrTableRow17 {
			get { return this._XrTableRow17; }
			[MethodImpl(MethodImplOptions.Synchronized)] 
			set { this._XrTableRow17 = value; }
		}

		private DevExpress.XtraReports.UI.XRTableCell _XrTableCell97;
		internal virtual DevExpress.XtraReports.UI.XRTableCell XrTableCell97 {
			get { return this._XrTableCell97; }
			[MethodImpl(MethodImplOptions.Synchronized)] 
			set { this._XrTableCell97 = value; }
		}

		private DevExpress.XtraReports.UI.XRTableCell _XrTableCell100;
		internal virtual DevExpress.XtraReports.UI.XRTableCell XrTableCell100 {
			get { return this._XrTableCell100; }
			[MethodImpl(MethodImplOptions.Synchronized)] 
			set { this._XrTableCell100 = value; }
		}

		private DevExpress.XtraReports.UI.XRTableCell _XrTableCell101;
		internal virtual DevExpress.XtraReports.UI.XRTableCell XrTableCell101 {
			get { return this._XrTableCell101; }
			[MethodImpl(MethodImplOptions.Synchronized)] 
			set { this._XrTableCell101 = value; }
		}

		private DevExpress.XtraReports.UI.XRTableCell _XrTableCell102;
		internal virtual DevExpress.XtraReports.UI.XRTableCell XrTableCell102 {
			get { return this._XrTableCell102; }
			[MethodImpl(MethodImplOptions.Synchronized)] 
			set { this._XrTableCell102 = value; }
		}

		private DevExpress.XtraReports.UI.XRTableRow _XrTableRow18;
		internal virtual DevExpress.XtraReports.UI.XRTableRow XrTableRow18 {
			get { return this._XrTableRow18; }
			[MethodImpl(MethodImplOptions.Synchronized)] 
			set { this._XrTableRow18 = value; }
		}

		private DevExpress.XtraReports.UI.XRTableCell _XrTableCell103;
		internal virtual DevExpress.XtraReports.UI.XRTableCell XrTableCell103 {
			get { return this._XrTableCell103; }
			[MethodImpl(MethodImplOptions.Synchronized)] 
			set { this._XrTableCell103 = value; }
		}

		private DevExpress.XtraReports.UI.XRTableCell _XrTableCell106;
		internal virtual DevExpress.XtraReports.UI.XRTableCell XrTableCell106 {
			get { return this._XrTableCell106; }
			[MethodImpl(MethodImplOptions.Synchronized)] 
			set { this._XrTableCell106 = value; }
		}

		private DevExpress.XtraReports.UI.XRTableCell _XrTableCell107;
		internal virtual DevExpress.XtraReports.UI.XRTableCell XrTableCell107 {
			get { return this._XrTableCell107; }
			[MethodImpl(MethodImplOptions.Synchronized)] 
			set { this._XrTableCell107 = value; }
		}

		private DevExpress.XtraReports.UI.XRTableCell _XrTableCell108;
		internal virtual DevExpress.XtraReports.UI.XRTableCell XrTableCell108 {
			get { return this._XrTableCell108; }
			[MethodImpl(MethodImplOptions.Synchronized)] 
			set { this._XrTableCell108 = value; }
		}

		private DevExpress.XtraReports.UI.XRTableRow _XrTableRow19;
		internal virtual DevExpress.XtraReports.UI.XRTableRow XrTableRow19 {
			get { return this._XrTableRow19; }
			[MethodImpl(MethodImplOptions.Synchronized)] 
			set { this._XrTableRow19 = value; }
		}

		private DevExpress.XtraReports.UI.XRTableCell _XrTableCell109;
		internal virtual DevExpress.XtraReports.UI.XRTableCell XrTableCell109 {
			get { return this._XrTableCell109; }
			[MethodImpl(MethodImplOptions.Synchronized)] 
			set { this._XrTableCell109 = value; }
		}

		private DevExpress.XtraReports.UI.XRTableCell _XrTableCell112;
		internal virtual DevExpress.XtraReports.UI.XRTableCell XrTableCell112 {
			get { return this._XrTableCell112; }
			[MethodImpl(MethodImplOptions.Synchronized)] 
			set { this._XrTableCell112 = value; }
		}

		private DevExpress.XtraReports.UI.XRTableCell _XrTableCell113;
		internal virtual DevExpress.XtraReports.UI.XRTableCell XrTableCell113 {
			get { return this._XrTableCell113; }
			[MethodImpl(MethodImplOptions.Synchronized)] 
			set { this._XrTableCell113 = value; }
		}

		private DevExpress.XtraReports.UI.XRTableCell _XrTableCell114;
		internal virtual DevExpress.XtraReports.UI.XRTableCell XrTableCell114 {
			get { return this._XrTableCell114; }
			[MethodImpl(MethodImplOptions.Synchronized)] 
			set { this._XrTableCell114 = value; }
		}

		private DevExpress.XtraReports.UI.XRTableRow _XrTableRow20;
		internal virtual DevExpress.XtraReports.UI.XRTableRow XrTableRow20 {
			get { return this._XrTableRow20; }
			[MethodImpl(MethodImplOptions.Synchronized)] 
			set { this._XrTableRow20 = value; }
		}

		private DevExpress.XtraReports.UI.XRTableCell _XrTableCell115;
		internal virtual DevExpress.XtraReports.UI.XRTableCell XrTableCell115 {
			get { return this._XrTableCell115; }
			[MethodImpl(MethodImplOptions.Synchronized)] 
			set { this._XrTableCell115 = value; }
		}

		private DevExpress.XtraReports.UI.XRTableCell _XrTableCell118;
		internal virtual DevExpress.XtraReports.UI.XRTableCell XrTableCell118 {
			get { return this._XrTableCell118; }
			[MethodImpl(MethodImplOptions.Synchronized)] 
			set { this._XrTableCell118 = value; }
		}

		private DevExpress.XtraReports.UI.XRTableCell _XrTableCell119;
		internal virtual DevExpress.XtraReports.UI.XRTableCell XrTableCell119 {
			get { return this._XrTableCell119; }
			[MethodImpl(MethodImplOptions.Synchronized)] 
			set { this._XrTableCell119 = value; }
		}

		private DevExpress.XtraReports.UI.XRTableCell _XrTableCell120;
		internal virtual DevExpress.XtraReports.UI.XRTableCell XrTableCell120 {
			get { return this._XrTableCell120; }
			[MethodImpl(MethodImplOptions.Synchronized)] 
			set { this._XrTableCell120 = value; }
		}

		private DevExpress.XtraReports.UI.XRLabel _XrLblExchanger_Type;
		internal virtual DevExpress.XtraReports.UI.XRLabel XrLblExchanger_Type {
			get { return this._XrLblExchanger_Type; }
			[MethodImpl(MethodImplOptions.Synchronized)] 
			set { this._XrLblExchanger_Type = value; }
		}

		private DevExpress.XtraReports.UI.XRLabel _XrLabel7;
		internal virtual DevExpress.XtraReports.UI.XRLabel XrLabel7 {
			get { return this._XrLabel7; }
			[MethodImpl(MethodImplOptions.Synchronized)] 
			set { this._XrLabel7 = value; }
		}

		private DevExpress.XtraReports.UI.PageFooterBand _PageFooter;
		internal virtual DevExpress.XtraReports.UI.PageFooterBand PageFooter {
			get { return this._PageFooter; }
			[MethodImpl(MethodImplOptions.Synchronized)] 
			set { this._PageFooter = value; }
		}

		private DevExpress.XtraReports.UI.XRLabel _XrLabel14;
		internal virtual DevExpress.XtraReports.UI.XRLabel XrLabel14 {
			get { return this._XrLabel14; }
			[MethodImpl(MethodImplOptions.Synchronized)] 
			set { this._XrLabel14 = value; }
		}

		private DevExpress.XtraReports.UI.XRLabel _XrLblTotalPrice;
		internal virtual DevExpress.XtraReports.UI.XRLabel XrLblTotalPrice {
			get { return this._XrLblTotalPrice; }
			[MethodImpl(MethodImplOptions.Synchronized)] 
			set { this._XrLblTotalPrice = value; }
		}

		private DevExpress.XtraReports.UI.XRLabel _XrLabel13;
		internal virtual DevExpress.XtraReports.UI.XRLabel XrLabel13 {
			get { return this._XrLabel13; }
			[MethodImpl(MethodImplOptions.Synchronized)] 
			set { this._XrLabel13 = value; }
		}

		private DevExpress.XtraReports.UI.XRLabel _XrLblTotalWeight;
		internal virtual DevExpress.XtraReports.UI.XRLabel XrLblTotalWeight {
			get { return this._XrLblTotalWeight; }
			[MethodImpl(MethodImplOptions.Synchronized)] 
			set { this._XrLblTotalWeight = value; }
		}

		private DevExpress.XtraReports.UI.XRLabel _XrLabel11;
		internal virtual DevExpress.XtraReports.UI.XRLabel XrLabel11 {
			get { return this._XrLabel11; }
			[MethodImpl(MethodImplOptions.Synchronized)] 
			set { this._XrLabel11 = value; }
		}

		private DevExpress.XtraReports.UI.XRLabel _XrLabel8;
		internal virtual DevExpress.XtraReports.UI.XRLabel XrLabel8 {
			get { return this._XrLabel8; }
			[MethodImpl(MethodImplOptions.Synchronized)] 
			set { this._XrLabel8 = value; }
		}

		private DevExpress.XtraReports.UI.XRLabel _XrLblBarometricPressure;
		internal virtual DevExpress.XtraReports.UI.XRLabel XrLblBarometricPressure {
			get { return this._XrLblBarometricPressure; }
			[MethodImpl(MethodImplOptions.Synchronized)] 
			set { this._XrLblBarometricPressure = value; }
		}

		private DevExpress.XtraReports.UI.XRLabel _XrLabel12;
		internal virtual DevExpress.XtraReports.UI.XRLabel XrLabel12 {
			get { return this._XrLabel12; }
			[MethodImpl(MethodImplOptions.Synchronized)] 
			set { this._XrLabel12 = value; }
		}

		private DevExpress.XtraReports.UI.XRLabel _XrLblExchanger_QuantityAndSizes;
		internal virtual DevExpress.XtraReports.UI.XRLabel XrLblExchanger_QuantityAndSizes {
			get { return this._XrLblExchanger_QuantityAndSizes; }
			[MethodImpl(MethodImplOptions.Synchronized)] 
			set { this._XrLblExchanger_QuantityAndSizes = value; }
		}

		private DevExpress.XtraReports.UI.XRLabel _XrLblExchanger_Quantity;
		internal virtual DevExpress.XtraReports.UI.XRLabel XrLblExchanger_Quantity {
			get { return this._XrLblExchanger_Quantity; }
			[MethodImpl(MethodImplOptions.Synchronized)] 
			set { this._XrLblExchanger_Quantity = value; }
		}

		private DevExpress.XtraReports.UI.XRLabel _XrLabel10;
		internal virtual DevExpress.XtraReports.UI.XRLabel XrLabel10 {
			get { return this._XrLabel10; }
			[MethodImpl(MethodImplOptions.Synchronized)] 
			set { this._XrLabel10 = value; }
		}

		private DevExpress.XtraReports.UI.XRPictureBox _XrPictureBox4;
		internal virtual DevExpress.XtraReports.UI.XRPictureBox XrPictureBox4 {
			get { return this._XrPictureBox4; }
			[MethodImpl(MethodImplOptions.Synchronized)] 
			set { this._XrPictureBox4 = value; }
		}

		private DevExpress.XtraReports.UI.XRLabel _XrLblExchanger_OpeningHeight;
		internal virtual DevExpress.XtraReports.UI.XRLabel XrLblExchanger_OpeningHeight {
			get { return this._XrLblExchanger_OpeningHeight; }
			[MethodImpl(MethodImplOptions.Synchronized)] 
			set { this._XrLblExchanger_OpeningHeight = value; }
		}

		private DevExpress.XtraReports.UI.XRLabel _XrLabel23;
		internal virtual DevExpress.XtraReports.UI.XRLabel XrLabel23 {
			get { return this._XrLabel23; }
			[MethodImpl(MethodImplOptions.Synchronized)] 
			set { this._XrLabel23 = value; }
		}

		private DevExpress.XtraReports.UI.XRLabel _XrLblExchanger_Width;
		internal virtual DevExpress.XtraReports.UI.XRLabel XrLblExchanger_Width {
			get { return this._XrLblExchanger_Width; }
			[MethodImpl(MethodImplOptions.Synchronized)] 
			set { this._XrLblExchanger_Width = value; }
		}

		private DevExpress.XtraReports.UI.XRLabel _XrLabel21;
		internal virtual DevExpress.XtraReports.UI.XRLabel XrLabel21 {
			get { return this._XrLabel21; }
			[MethodImpl(MethodImplOptions.Synchronized)] 
			set { this._XrLabel21 = value; }
		}

		private DevExpress.XtraReports.UI.XRLabel _XrLabel16;
		internal virtual DevExpress.XtraReports.UI.XRLabel XrLabel16 {
			get { return this._XrLabel16; }
			[MethodImpl(MethodImplOptions.Synchronized)] 
			set { this._XrLabel16 = value; }
		}

		private DevExpress.XtraReports.UI.XRLabel _XrLabel17;
		internal virtual DevExpress.XtraReports.UI.XRLabel XrLabel17 {
			get { return this._XrLabel17; }
			[MethodImpl(MethodImplOptions.Synchronized)] 
			set { this._XrLabel17 = value; }
		}

		private DevExpress.XtraReports.UI.XRLabel _XrLblExchanger_Length;
		internal virtual DevExpress.XtraReports.UI.XRLabel XrLblExchanger_Length {
			get { return this._XrLblExchanger_Length; }
			[MethodImpl(MethodImplOptions.Synchronized)] 
			set { this._XrLblExchanger_Length = value; }
		}

		private DevExpress.XtraReports.UI.XRLabel _XrLabel19;
		internal virtual DevExpress.XtraReports.UI.XRLabel XrLabel19 {
			get { return this._XrLabel19; }
			[MethodImpl(MethodImplOptions.Synchronized)] 
			set { this._XrLabel19 = value; }
		}

		private DevExpress.XtraReports.UI.XRLabel _XrLblExchanger_Height;
		internal virtual DevExpress.XtraReports.UI.XRLabel XrLblExchanger_Height {
			get { return this._XrLblExchanger_Height; }
			[MethodImpl(MethodImplOptions.Synchronized)] 
			set { this._XrLblExchanger_Height = value; }
		}

		private DevExpress.XtraReports.UI.XRLabel _XrLabel22;
		internal virtual DevExpress.XtraReports.UI.XRLabel XrLabel22 {
			get { return this._XrLabel22; }
			[MethodImpl(MethodImplOptions.Synchronized)] 
			set { this._XrLabel22 = value; }
		}

		private DevExpress.XtraReports.UI.XRLabel _XrLabel20;
		internal virtual DevExpress.XtraReports.UI.XRLabel XrLabel20 {
			get { return this._XrLabel20; }
			[MethodImpl(MethodImplOptions.Synchronized)] 
			set { this._XrLabel20 = value; }
		}

		private DevExpress.XtraReports.UI.XRLabel _XrLabel18;
		internal virtual DevExpress.XtraReports.UI.XRLabel XrLabel18 {
			get { return this._XrLabel18; }
			[MethodImpl(MethodImplOptions.Synchronized)] 
			set { this._XrLabel18 = value; }
		}

		private DevExpress.XtraReports.UI.XRLabel _XrLabel9;
		internal virtual DevExpress.XtraReports.UI.XRLabel XrLabel9 {
			get { return this._XrLabel9; }
			[MethodImpl(MethodImplOptions.Synchronized)] 
			set { this._XrLabel9 = value; }
		}

		private DevExpress.XtraReports.UI.XRLabel _XrLblNorm308_Capacity;
		internal virtual DevExpress.XtraReports.UI.XRLabel XrLblNorm308_Capacity {
			get { return this._XrLblNorm308_Capacity; }
			[MethodImpl(MethodImplOptions.Synchronized)] 
			set { this._XrLblNorm308_Capacity = value; }
		}

		private DevExpress.XtraReports.UI.XRLabel _XrLabel24;
		internal virtual DevExpress.XtraReports.UI.XRLabel XrLabel24 {
			get { return this._XrLabel24; }
			[MethodImpl(MethodImplOptions.Synchronized)] 
			set { this._XrLabel24 = value; }
		}

		private DevExpress.XtraReports.UI.XRLabel _XrLblNorm308_Efficiency;
		internal virtual DevExpress.XtraReports.UI.XRLabel XrLblNorm308_Efficiency {
			get { return this._XrLblNorm308_Efficiency; }
			[MethodImpl(MethodImplOptions.Synchronized)] 
			set { this._XrLblNorm308_Efficiency = value; }
		}

		private DevExpress.XtraReports.UI.XRLabel _XrLabel28;
		internal virtual DevExpress.XtraReports.UI.XRLabel XrLabel28 {
			get { return this._XrLabel28; }
			[MethodImpl(MethodImplOptions.Synchronized)] 
			set { this._XrLabel28 = value; }
		}

		private DevExpress.XtraReports.UI.XRLabel _XrLabel26;
		internal virtual DevExpress.XtraReports.UI.XRLabel XrLabel26 {
			get { return this._XrLabel26; }
			[MethodImpl(MethodImplOptions.Synchronized)] 
			set { this._XrLabel26 = value; }
		}

		private DevExpress.XtraReports.UI.XRLabel _XrLabel31;
		internal virtual DevExpress.XtraReports.UI.XRLabel XrLabel31 {
			get { return this._XrLabel31; }
			[MethodImpl(MethodImplOptions.Synchronized)] 
			set { this._XrLabel31 = value; }
		}

		private DevExpress.XtraReports.UI.XRLabel _XrLabel30;
		internal virtual DevExpress.XtraReports.UI.XRLabel XrLabel30 {
			get { return this._XrLabel30; }
			[MethodImpl(MethodImplOptions.Synchronized)] 
			set { this._XrLabel30 = value; }
		}

		private DevExpress.XtraReports.UI.XRLabel _XrLabel29;
		internal virtual DevExpress.XtraReports.UI.XRLabel XrLabel29 {
			get { return this._XrLabel29; }
			[MethodImpl(MethodImplOptions.Synchronized)] 
			set { this._XrLabel29 = value; }
		}

		private DevExpress.XtraReports.UI.XRLabel _XrLabel27;
		internal virtual DevExpress.XtraReports.UI.XRLabel XrLabel27 {
			get { return this._XrLabel27; }
			[MethodImpl(MethodImplOptions.Synchronized)] 
			set { this._XrLabel27 = value; }
		}
	}
}
