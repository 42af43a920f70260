using System.Runtime.CompilerServices;
using DevExpress.XtraReports.UI;

namespace ZalleNia
{
	public partial class rptDataSheet_TS_Summer_BP : XtraReport
	{
		internal virtual DetailBand Detail
		{
			get => _Detail;
			[MethodImpl(MethodImplOptions.Synchronized)]
			set => _Detail = value;
		}

		internal virtual TopMarginBand TopMargin
		{
			get => _TopMargin;
			[MethodImpl(MethodImplOptions.Synchronized)]
			set => _TopMargin = value;
		}

		internal virtual BottomMarginBand BottomMargin
		{
			get => _BottomMargin;
			[MethodImpl(MethodImplOptions.Synchronized)]
			set => _BottomMargin = value;
		}

		internal virtual ReportHeaderBand ReportHeader
		{
			get => _ReportHeader;
			[MethodImpl(MethodImplOptions.Synchronized)]
			set => _ReportHeader = value;
		}

		internal virtual XRLabel XrLabel1
		{
			get => _XrLabel1;
			[MethodImpl(MethodImplOptions.Synchronized)]
			set => _XrLabel1 = value;
		}

		internal virtual XRLabel XrLabel6
		{
			get => _XrLabel6;
			[MethodImpl(MethodImplOptions.Synchronized)]
			set => _XrLabel6 = value;
		}

		internal virtual XRLabel XrLabel5
		{
			get => _XrLabel5;
			[MethodImpl(MethodImplOptions.Synchronized)]
			set => _XrLabel5 = value;
		}

		internal virtual XRLabel XrLabel4
		{
			get => _XrLabel4;
			[MethodImpl(MethodImplOptions.Synchronized)]
			set => _XrLabel4 = value;
		}

		internal virtual XRLabel XrLabel3
		{
			get => _XrLabel3;
			[MethodImpl(MethodImplOptions.Synchronized)]
			set => _XrLabel3 = value;
		}

		internal virtual XRLabel XrLabel2
		{
			get => _XrLabel2;
			[MethodImpl(MethodImplOptions.Synchronized)]
			set => _XrLabel2 = value;
		}

		internal virtual XRTable XrTable1
		{
			get => _XrTable1;
			[MethodImpl(MethodImplOptions.Synchronized)]
			set => _XrTable1 = value;
		}

		internal virtual XRTableRow XrTableRow1
		{
			get => _XrTableRow1;
			[MethodImpl(MethodImplOptions.Synchronized)]
			set => _XrTableRow1 = value;
		}

		internal virtual XRTableCell XrTableCell1
		{
			get => _XrTableCell1;
			[MethodImpl(MethodImplOptions.Synchronized)]
			set => _XrTableCell1 = value;
		}

		internal virtual XRTableCell XrTableCell4
		{
			get => _XrTableCell4;
			[MethodImpl(MethodImplOptions.Synchronized)]
			set => _XrTableCell4 = value;
		}

		internal virtual XRTableCell XrTableCell5
		{
			get => _XrTableCell5;
			[MethodImpl(MethodImplOptions.Synchronized)]
			set => _XrTableCell5 = value;
		}

		internal virtual XRTableCell XrTableCell6
		{
			get => _XrTableCell6;
			[MethodImpl(MethodImplOptions.Synchronized)]
			set => _XrTableCell6 = value;
		}

		internal virtual XRTableRow XrTableRow2
		{
			get => _XrTableRow2;
			[MethodImpl(MethodImplOptions.Synchronized)]
			set => _XrTableRow2 = value;
		}

		internal virtual XRTableCell XrTableCell7
		{
			get => _XrTableCell7;
			[MethodImpl(MethodImplOptions.Synchronized)]
			set => _XrTableCell7 = value;
		}

		internal virtual XRTableCell XrTableCell10
		{
			get => _XrTableCell10;
			[MethodImpl(MethodImplOptions.Synchronized)]
			set => _XrTableCell10 = value;
		}

		internal virtual XRTableCell XrTableCell11
		{
			get => _XrTableCell11;
			[MethodImpl(MethodImplOptions.Synchronized)]
			set => _XrTableCell11 = value;
		}

		internal virtual XRTableCell XrTableCell12
		{
			get => _XrTableCell12;
			[MethodImpl(MethodImplOptions.Synchronized)]
			set => _XrTableCell12 = value;
		}

		internal virtual XRTableRow XrTableRow3
		{
			get => _XrTableRow3;
			[MethodImpl(MethodImplOptions.Synchronized)]
			set => _XrTableRow3 = value;
		}

		internal virtual XRTableCell XrTableCell13
		{
			get => _XrTableCell13;
			[MethodImpl(MethodImplOptions.Synchronized)]
			set => _XrTableCell13 = value;
		}

		internal virtual XRTableCell XrTableCell16
		{
			get => _XrTableCell16;
			[MethodImpl(MethodImplOptions.Synchronized)]
			set => _XrTableCell16 = value;
		}

		internal virtual XRTableCell XrTableCell17
		{
			get => _XrTableCell17;
			[MethodImpl(MethodImplOptions.Synchronized)]
			set => _XrTableCell17 = value;
		}

		internal virtual XRTableCell XrTableCell18
		{
			get => _XrTableCell18;
			[MethodImpl(MethodImplOptions.Synchronized)]
			set => _XrTableCell18 = value;
		}

		internal virtual XRTableRow XrTableRow4
		{
			get => _XrTableRow4;
			[MethodImpl(MethodImplOptions.Synchronized)]
			set => _XrTableRow4 = value;
		}

		internal virtual XRTableCell XrTableCell19
		{
			get => _XrTableCell19;
			[MethodImpl(MethodImplOptions.Synchronized)]
			set => _XrTableCell19 = value;
		}

		internal virtual XRTableCell XrTableCell22
		{
			get => _XrTableCell22;
			[MethodImpl(MethodImplOptions.Synchronized)]
			set => _XrTableCell22 = value;
		}

		internal virtual XRTableCell XrTableCell23
		{
			get => _XrTableCell23;
			[MethodImpl(MethodImplOptions.Synchronized)]
			set => _XrTableCell23 = value;
		}

		internal virtual XRTableCell XrTableCell24
		{
			get => _XrTableCell24;
			[MethodImpl(MethodImplOptions.Synchronized)]
			set => _XrTableCell24 = value;
		}

		internal virtual XRTableRow XrTableRow5
		{
			get => _XrTableRow5;
			[MethodImpl(MethodImplOptions.Synchronized)]
			set => _XrTableRow5 = value;
		}

		internal virtual XRTableCell XrTableCell25
		{
			get => _XrTableCell25;
			[MethodImpl(MethodImplOptions.Synchronized)]
			set => _XrTableCell25 = value;
		}

		internal virtual XRTableCell XrTableCell28
		{
			get => _XrTableCell28;
			[MethodImpl(MethodImplOptions.Synchronized)]
			set => _XrTableCell28 = value;
		}

		internal virtual XRTableCell XrTableCell29
		{
			get => _XrTableCell29;
			[MethodImpl(MethodImplOptions.Synchronized)]
			set => _XrTableCell29 = value;
		}

		internal virtual XRTableCell XrTableCell30
		{
			get => _XrTableCell30;
			[MethodImpl(MethodImplOptions.Synchronized)]
			set => _XrTableCell30 = value;
		}

		internal virtual XRTableRow XrTableRow6
		{
			get => _XrTableRow6;
			[MethodImpl(MethodImplOptions.Synchronized)]
			set => _XrTableRow6 = value;
		}

		internal virtual XRTableCell XrTableCell31
		{
			get => _XrTableCell31;
			[MethodImpl(MethodImplOptions.Synchronized)]
			set => _XrTableCell31 = value;
		}

		internal virtual XRTableCell XrTableCell34
		{
			get => _XrTableCell34;
			[MethodImpl(MethodImplOptions.Synchronized)]
			set => _XrTableCell34 = value;
		}

		internal virtual XRTableCell XrTableCell35
		{
			get => _XrTableCell35;
			[MethodImpl(MethodImplOptions.Synchronized)]
			set => _XrTableCell35 = value;
		}

		internal virtual XRTableCell XrTableCell36
		{
			get => _XrTableCell36;
			[MethodImpl(MethodImplOptions.Synchronized)]
			set => _XrTableCell36 = value;
		}

		internal virtual XRTableRow XrTableRow7
		{
			get => _XrTableRow7;
			[MethodImpl(MethodImplOptions.Synchronized)]
			set => _XrTableRow7 = value;
		}

		internal virtual XRTableCell XrTableCell37
		{
			get => _XrTableCell37;
			[MethodImpl(MethodImplOptions.Synchronized)]
			set => _XrTableCell37 = value;
		}

		internal virtual XRTableCell XrTableCell40
		{
			get => _XrTableCell40;
			[MethodImpl(MethodImplOptions.Synchronized)]
			set => _XrTableCell40 = value;
		}

		internal virtual XRTableCell XrTableCell41
		{
			get => _XrTableCell41;
			[MethodImpl(MethodImplOptions.Synchronized)]
			set => _XrTableCell41 = value;
		}

		internal virtual XRTableCell XrTableCell42
		{
			get => _XrTableCell42;
			[MethodImpl(MethodImplOptions.Synchronized)]
			set => _XrTableCell42 = value;
		}

		internal virtual XRTable XrTable2
		{
			get => _XrTable2;
			[MethodImpl(MethodImplOptions.Synchronized)]
			set => _XrTable2 = value;
		}

		internal virtual XRTableRow XrTableRow8
		{
			get => _XrTableRow8;
			[MethodImpl(MethodImplOptions.Synchronized)]
			set => _XrTableRow8 = value;
		}

		internal virtual XRTableCell XrTableCell43
		{
			get => _XrTableCell43;
			[MethodImpl(MethodImplOptions.Synchronized)]
			set => _XrTableCell43 = value;
		}

		internal virtual XRTableCell XrTableCell46
		{
			get => _XrTableCell46;
			[MethodImpl(MethodImplOptions.Synchronized)]
			set => _XrTableCell46 = value;
		}

		internal virtual XRTableCell XrTableCell47
		{
			get => _XrTableCell47;
			[MethodImpl(MethodImplOptions.Synchronized)]
			set => _XrTableCell47 = value;
		}

		internal virtual XRTableCell XrTableCell48
		{
			get => _XrTableCell48;
			[MethodImpl(MethodImplOptions.Synchronized)]
			set => _XrTableCell48 = value;
		}

		internal virtual XRTableRow XrTableRow9
		{
			get => _XrTableRow9;
			[MethodImpl(MethodImplOptions.Synchronized)]
			set => _XrTableRow9 = value;
		}

		internal virtual XRTableCell XrTableCell49
		{
			get => _XrTableCell49;
			[MethodImpl(MethodImplOptions.Synchronized)]
			set => _XrTableCell49 = value;
		}

		internal virtual XRTableCell XrTableCell52
		{
			get => _XrTableCell52;
			[MethodImpl(MethodImplOptions.Synchronized)]
			set => _XrTableCell52 = value;
		}

		internal virtual XRTableCell XrTableCell53
		{
			get => _XrTableCell53;
			[MethodImpl(MethodImplOptions.Synchronized)]
			set => _XrTableCell53 = value;
		}

		internal virtual XRTableCell XrTableCell54
		{
			get => _XrTableCell54;
			[MethodImpl(MethodImplOptions.Synchronized)]
			set => _XrTableCell54 = value;
		}

		internal virtual XRTableRow XrTableRow10
		{
			get => _XrTableRow10;
			[MethodImpl(MethodImplOptions.Synchronized)]
			set => _XrTableRow10 = value;
		}

		internal virtual XRTableCell XrTableCell55
		{
			get => _XrTableCell55;
			[MethodImpl(MethodImplOptions.Synchronized)]
			set => _XrTableCell55 = value;
		}

		internal virtual XRTableCell XrTableCell58
		{
			get => _XrTableCell58;
			[MethodImpl(MethodImplOptions.Synchronized)]
			set => _XrTableCell58 = value;
		}

		internal virtual XRTableCell XrTableCell59
		{
			get => _XrTableCell59;
			[MethodImpl(MethodImplOptions.Synchronized)]
			set => _XrTableCell59 = value;
		}

		internal virtual XRTableCell XrTableCell60
		{
			get => _XrTableCell60;
			[MethodImpl(MethodImplOptions.Synchronized)]
			set => _XrTableCell60 = value;
		}

		internal virtual XRTableRow XrTableRow11
		{
			get => _XrTableRow11;
			[MethodImpl(MethodImplOptions.Synchronized)]
			set => _XrTableRow11 = value;
		}

		internal virtual XRTableCell XrTableCell61
		{
			get => _XrTableCell61;
			[MethodImpl(MethodImplOptions.Synchronized)]
			set => _XrTableCell61 = value;
		}

		internal virtual XRTableCell XrTableCell64
		{
			get => _XrTableCell64;
			[MethodImpl(MethodImplOptions.Synchronized)]
			set => _XrTableCell64 = value;
		}

		internal virtual XRTableCell XrTableCell65
		{
			get => _XrTableCell65;
			[MethodImpl(MethodImplOptions.Synchronized)]
			set => _XrTableCell65 = value;
		}

		internal virtual XRTableCell XrTableCell66
		{
			get => _XrTableCell66;
			[MethodImpl(MethodImplOptions.Synchronized)]
			set => _XrTableCell66 = value;
		}

		internal virtual XRTableRow XrTableRow12
		{
			get => _XrTableRow12;
			[MethodImpl(MethodImplOptions.Synchronized)]
			set => _XrTableRow12 = value;
		}

		internal virtual XRTableCell XrTableCell67
		{
			get => _XrTableCell67;
			[MethodImpl(MethodImplOptions.Synchronized)]
			set => _XrTableCell67 = value;
		}

		internal virtual XRTableCell XrTableCell70
		{
			get => _XrTableCell70;
			[MethodImpl(MethodImplOptions.Synchronized)]
			set => _XrTableCell70 = value;
		}

		internal virtual XRTableCell XrTableCell71
		{
			get => _XrTableCell71;
			[MethodImpl(MethodImplOptions.Synchronized)]
			set => _XrTableCell71 = value;
		}

		internal virtual XRTableCell XrTableCell72
		{
			get => _XrTableCell72;
			[MethodImpl(MethodImplOptions.Synchronized)]
			set => _XrTableCell72 = value;
		}

		internal virtual XRTableRow XrTableRow13
		{
			get => _XrTableRow13;
			[MethodImpl(MethodImplOptions.Synchronized)]
			set => _XrTableRow13 = value;
		}

		internal virtual XRTableCell XrTableCell73
		{
			get => _XrTableCell73;
			[MethodImpl(MethodImplOptions.Synchronized)]
			set => _XrTableCell73 = value;
		}

		internal virtual XRTableCell XrTableCell76
		{
			get => _XrTableCell76;
			[MethodImpl(MethodImplOptions.Synchronized)]
			set => _XrTableCell76 = value;
		}
	}
}
