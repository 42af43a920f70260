using Microsoft.VisualBasic;

namespace ZalleNia
{
    public partial class rptDataSheet_TS_Summer : DevExpress.XtraReports.UI.XtraReport
    {
        internal virtual DevExpress.XtraReports.UI.DetailBand Detail
        {
            get
            {
                return _Detail;
            }

            [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
            set
            {
                _Detail = value;
            }
        }

        internal virtual DevExpress.XtraReports.UI.TopMarginBand TopMargin
        {
            get
            {
                return _TopMargin;
            }

            [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
            set
            {
                _TopMargin = value;
            }
        }

        internal virtual DevExpress.XtraReports.UI.BottomMarginBand BottomMargin
        {
            get
            {
                return _BottomMargin;
            }

            [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
            set
            {
                _BottomMargin = value;
            }
        }

        internal virtual DevExpress.XtraReports.UI.ReportHeaderBand ReportHeader
        {
            get
            {
                return _ReportHeader;
            }

            [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
            set
            {
                _ReportHeader = value;
            }
        }

        internal virtual DevExpress.XtraReports.UI.XRPictureBox XrPictureBox1
        {
            get
            {
                return _XrPictureBox1;
            }

            [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
            set
            {
                _XrPictureBox1 = value;
            }
        }

        internal virtual DevExpress.XtraReports.UI.XRLabel XrLabel1
        {
            get
            {
                return _XrLabel1;
            }

            [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
            set
            {
                _XrLabel1 = value;
            }
        }

        internal virtual DevExpress.XtraReports.UI.XRLabel XrLabel6
        {
            get
            {
                return _XrLabel6;
            }

            [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
            set
            {
                _XrLabel6 = value;
            }
        }

        internal virtual DevExpress.XtraReports.UI.XRLabel XrLabel5
        {
            get
            {
                return _XrLabel5;
            }

            [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
            set
            {
                _XrLabel5 = value;
            }
        }

        internal virtual DevExpress.XtraReports.UI.XRLabel XrLabel4
        {
            get
            {
                return _XrLabel4;
            }

            [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
            set
            {
                _XrLabel4 = value;
            }
        }

        internal virtual DevExpress.XtraReports.UI.XRLabel XrLabel3
        {
            get
            {
                return _XrLabel3;
            }

            [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
            set
            {
                _XrLabel3 = value;
            }
        }

        internal virtual DevExpress.XtraReports.UI.XRLabel XrLabel2
        {
            get
            {
                return _XrLabel2;
            }

            [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
            set
            {
                _XrLabel2 = value;
            }
        }

        internal virtual DevExpress.XtraReports.UI.XRTable XrTable1
        {
            get
            {
                return _XrTable1;
            }

            [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
            set
            {
                _XrTable1 = value;
            }
        }

        internal virtual DevExpress.XtraReports.UI.XRTableRow XrTableRow1
        {
            get
            {
                return _XrTableRow1;
            }

            [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
            set
            {
                _XrTableRow1 = value;
            }
        }

        internal virtual DevExpress.XtraReports.UI.XRTableCell XrTableCell1
        {
            get
            {
                return _XrTableCell1;
            }

            [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
            set
            {
                _XrTableCell1 = value;
            }
        }

        internal virtual DevExpress.XtraReports.UI.XRTableCell XrTableCell4
        {
            get
            {
                return _XrTableCell4;
            }

            [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
            set
            {
                _XrTableCell4 = value;
            }
        }

        internal virtual DevExpress.XtraReports.UI.XRTableCell XrTableCell5
        {
            get
            {
                return _XrTableCell5;
            }

            [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
            set
            {
                _XrTableCell5 = value;
            }
        }

        internal virtual DevExpress.XtraReports.UI.XRTableCell XrTableCell6
        {
            get
            {
                return _XrTableCell6;
            }

            [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
            set
            {
                _XrTableCell6 = value;
            }
        }

        internal virtual DevExpress.XtraReports.UI.XRTableRow XrTableRow2
        {
            get
            {
                return _XrTableRow2;
            }

            [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
            set
            {
                _XrTableRow2 = value;
            }
        }

        internal virtual DevExpress.XtraReports.UI.XRTableCell XrTableCell7
        {
            get
            {
                return _XrTableCell7;
            }

            [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
            set
            {
                _XrTableCell7 = value;
            }
        }

        internal virtual DevExpress.XtraReports.UI.XRTableCell XrTableCell10
        {
            get
            {
                return _XrTableCell10;
            }

            [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
            set
            {
                _XrTableCell10 = value;
            }
        }

        internal virtual DevExpress.XtraReports.UI.XRTableCell XrTableCell11
        {
            get
            {
                return _XrTableCell11;
            }

            [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
            set
            {
                _XrTableCell11 = value;
            }
        }

        internal virtual DevExpress.XtraReports.UI.XRTableCell XrTableCell12
        {
            get
            {
                return _XrTableCell12;
            }

            [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
            set
            {
                _XrTableCell12 = value;
            }
        }

        internal virtual DevExpress.XtraReports.UI.XRTableRow XrTableRow3
        {
            get
            {
                return _XrTableRow3;
            }

            [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
            set
            {
                _XrTableRow3 = value;
            }
        }

        internal virtual DevExpress.XtraReports.UI.XRTableCell XrTableCell13
        {
            get
            {
                return _XrTableCell13;
            }

            [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
            set
            {
                _XrTableCell13 = value;
            }
        }

        internal virtual DevExpress.XtraReports.UI.XRTableCell XrTableCell16
        {
            get
            {
                return _XrTableCell16;
            }

            [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
            set
            {
                _XrTableCell16 = value;
            }
        }

        internal virtual DevExpress.XtraReports.UI.XRTableCell XrTableCell17
        {
            get
            {
                return _XrTableCell17;
            }

            [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
            set
            {
                _XrTableCell17 = value;
            }
        }

        internal virtual DevExpress.XtraReports.UI.XRTableCell XrTableCell18
        {
            get
            {
                return _XrTableCell18;
            }

            [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
            set
            {
                _XrTableCell18 = value;
            }
        }

        internal virtual DevExpress.XtraReports.UI.XRTableRow XrTableRow4
        {
            get
            {
                return _XrTableRow4;
            }

            [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
            set
            {
                _XrTableRow4 = value;
            }
        }

        internal virtual DevExpress.XtraReports.UI.XRTableCell XrTableCell19
        {
            get
            {
                return _XrTableCell19;
            }

            [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
            set
            {
                _XrTableCell19 = value;
            }
        }

        internal virtual DevExpress.XtraReports.UI.XRTableCell XrTableCell22
        {
            get
            {
                return _XrTableCell22;
            }

            [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
            set
            {
                _XrTableCell22 = value;
            }
        }

        internal virtual DevExpress.XtraReports.UI.XRTableCell XrTableCell23
        {
            get
            {
                return _XrTableCell23;
            }

            [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
            set
            {
                _XrTableCell23 = value;
            }
        }

        internal virtual DevExpress.XtraReports.UI.XRTableCell XrTableCell24
        {
            get
            {
                return _XrTableCell24;
            }

            [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
            set
            {
                _XrTableCell24 = value;
            }
        }

        internal virtual DevExpress.XtraReports.UI.XRTableRow XrTableRow5
        {
            get
            {
                return _XrTableRow5;
            }

            [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
            set
            {
                _XrTableRow5 = value;
            }
        }

        internal virtual DevExpress.XtraReports.UI.XRTableCell XrTableCell25
        {
            get
            {
                return _XrTableCell25;
            }

            [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
            set
            {
                _XrTableCell25 = value;
            }
        }

        internal virtual DevExpress.XtraReports.UI.XRTableCell XrTableCell28
        {
            get
            {
                return _XrTableCell28;
            }

            [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
            set
            {
                _XrTableCell28 = value;
            }
        }

        internal virtual DevExpress.XtraReports.UI.XRTableCell XrTableCell29
        {
            get
            {
                return _XrTableCell29;
            }

            [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
            set
            {
                _XrTableCell29 = value;
            }
        }

        internal virtual DevExpress.XtraReports.UI.XRTableCell XrTableCell30
        {
            get
            {
                return _XrTableCell30;
            }

            [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
            set
            {
                _XrTableCell30 = value;
            }
        }

        internal virtual DevExpress.XtraReports.UI.XRTableRow XrTableRow6
        {
            get
            {
                return _XrTableRow6;
            }

            [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
            set
            {
                _XrTableRow6 = value;
            }
        }

        internal virtual DevExpress.XtraReports.UI.XRTableCell XrTableCell31
        {
            get
            {
                return _XrTableCell31;
            }

            [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
            set
            {
                _XrTableCell31 = value;
            }
        }

        internal virtual DevExpress.XtraReports.UI.XRTableCell XrTableCell34
        {
            get
            {
                return _XrTableCell34;
            }

            [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
            set
            {
                _XrTableCell34 = value;
            }
        }

        internal virtual DevExpress.XtraReports.UI.XRTableCell XrTableCell35
        {
            get
            {
                return _XrTableCell35;
            }

            [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
            set
            {
                _XrTableCell35 = value;
            }
        }

        internal virtual DevExpress.XtraReports.UI.XRTableCell XrTableCell36
        {
            get
            {
                return _XrTableCell36;
            }

            [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
            set
            {
                _XrTableCell36 = value;
            }
        }

        internal virtual DevExpress.XtraReports.UI.XRTableRow XrTableRow7
        {
            get
            {
                return _XrTableRow7;
            }

            [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
            set
            {
                _XrTableRow7 = value;
            }
        }

        internal virtual DevExpress.XtraReports.UI.XRTableCell XrTableCell37
        {
            get
            {
                return _XrTableCell37;
            }

            [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
            set
            {
                _XrTableCell37 = value;
            }
        }

        internal virtual DevExpress.XtraReports.UI.XRTableCell XrTableCell40
        {
            get
            {
                return _XrTableCell40;
            }

            [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
            set
            {
                _XrTableCell40 = value;
            }
        }

        internal virtual DevExpress.XtraReports.UI.XRTableCell XrTableCell41
        {
            get
            {
                return _XrTableCell41;
            }

            [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
            set
            {
                _XrTableCell41 = value;
            }
        }

        internal virtual DevExpress.XtraReports.UI.XRTableCell XrTableCell42
        {
            get
            {
                return _XrTableCell42;
            }

            [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
            set
            {
                _XrTableCell42 = value;
            }
        }

        internal virtual DevExpress.XtraReports.UI.XRTable XrTable2
        {
            get
            {
                return _XrTable2;
            }

            [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
            set
            {
                _XrTable2 = value;
            }
        }

        internal virtual DevExpress.XtraReports.UI.XRTableRow XrTableRow8
        {
            get
            {
                return _XrTableRow8;
            }

            [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
            set
            {
                _XrTableRow8 = value;
            }
        }

        internal virtual DevExpress.XtraReports.UI.XRTableCell XrTableCell43
        {
            get
            {
                return _XrTableCell43;
            }

            [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
            set
            {
                _XrTableCell43 = value;
            }
        }

        internal virtual DevExpress.XtraReports.UI.XRTableCell XrTableCell46
        {
            get
            {
                return _XrTableCell46;
            }

            [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
            set
            {
                _XrTableCell46 = value;
            }
        }

        internal virtual DevExpress.XtraReports.UI.XRTableCell XrTableCell47
        {
            get
            {
                return _XrTableCell47;
            }

            [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
            set
            {
                _XrTableCell47 = value;
            }
        }

        internal virtual DevExpress.XtraReports.UI.XRTableCell XrTableCell48
        {
            get
            {
                return _XrTableCell48;
            }

            [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
            set
            {
                _XrTableCell48 = value;
            }
        }

        internal virtual DevExpress.XtraReports.UI.XRTableRow XrTableRow9
        {
            get
            {
                return _XrTableRow9;
            }

            [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
            set
            {
                _XrTableRow9 = value;
            }
        }

        internal virtual DevExpress.XtraReports.UI.XRTableCell XrTableCell49
        {
            get
            {
                return _XrTableCell49;
            }

            [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
            set
            {
                _XrTableCell49 = value;
            }
        }

        internal virtual DevExpress.XtraReports.UI.XRTableCell XrTableCell52
        {
            get
            {
                return _XrTableCell52;
            }

            [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
            set
            {
                _XrTableCell52 = value;
            }
        }

        internal virtual DevExpress.XtraReports.UI.XRTableCell XrTableCell53
        {
            get
            {
                return _XrTableCell53;
            }

            [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
            set
            {
                _XrTableCell53 = value;
            }
        }

        internal virtual DevExpress.XtraReports.UI.XRTableCell XrTableCell54
        {
            get
            {
                return _XrTableCell54;
            }

            [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
            set
            {
                _XrTableCell54 = value;
            }
        }

        internal virtual DevExpress.XtraReports.UI.XRTableRow XrTableRow10
        {
            get
            {
                return _XrTableRow10;
            }

            [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
            set
            {
                _XrTableRow10 = value;
            }
        }

        internal virtual DevExpress.XtraReports.UI.XRTableCell XrTableCell55
        {
            get
            {
                return _XrTableCell55;
            }

            [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
            set
            {
                _XrTableCell55 = value;
            }
        }

        internal virtual DevExpress.XtraReports.UI.XRTableCell XrTableCell58
        {
            get
            {
                return _XrTableCell58;
            }

            [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
            set
            {
                _XrTableCell58 = value;
            }
        }

        internal virtual DevExpress.XtraReports.UI.XRTableCell XrTableCell59
        {
            get
            {
                return _XrTableCell59;
            }

            [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
            set
            {
                _XrTableCell59 = value;
            }
        }

        internal virtual DevExpress.XtraReports.UI.XRTableCell XrTableCell60
        {
            get
            {
                return _XrTableCell60;
            }

            [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
            set
            {
                _XrTableCell60 = value;
            }
        }

        internal virtual DevExpress.XtraReports.UI.XRTableRow XrTableRow11
        {
            get
            {
                return _XrTableRow11;
            }

            [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
            set
            {
                _XrTableRow11 = value;
            }
        }

        internal virtual DevExpress.XtraReports.UI.XRTableCell XrTableCell61
        {
            get
            {
                return _XrTableCell61;
            }

            [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
            set
            {
                _XrTableCell61 = value;
            }
        }

        internal virtual DevExpress.XtraReports.UI.XRTableCell XrTableCell64
        {
            get
            {
                return _XrTableCell64;
            }

            [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
            set
            {
                _XrTableCell64 = value;
            }
        }

        internal virtual DevExpress.XtraReports.UI.XRTableCell XrTableCell65
        {
            get
            {
                return _XrTableCell65;
            }

            [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
            set
            {
                _XrTableCell65 = value;
            }
        }

        internal virtual DevExpress.XtraReports.UI.XRTableCell XrTableCell66
        {
            get
            {
                return _XrTableCell66;
            }

            [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
            set
            {
                _XrTableCell66 = value;
            }
        }

        internal virtual DevExpress.XtraReports.UI.XRTableRow XrTableRow12
        {
            get
            {
                return _XrTableRow12;
            }

            [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
            set
            {
                _XrTableRow12 = value;
            }
        }

        internal virtual DevExpress.XtraReports.UI.XRTableCell XrTableCell67
        {
            get
            {
                return _XrTableCell67;
            }

            [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
            set
            {
                _XrTableCell67 = value;
            }
        }

        internal virtual DevExpress.XtraReports.UI.XRTableCell XrTableCell70
        {
            get
            {
                return _XrTableCell70;
            }

            [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
            set
            {
                _XrTableCell70 = value;
            }
        }

        internal virtual DevExpress.XtraReports.UI.XRTableCell XrTableCell71
        {
            get
            {
                return _XrTableCell71;
            }

            [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
            set
            {
                _XrTableCell71 = value;
            }
        }

        internal virtual DevExpress.XtraReports.UI.XRTableCell XrTableCell72
        {
            get
            {
                return _XrTableCell72;
            }

            [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
            set
            {
                _XrTableCell72 = value;
            }
        }

        internal virtual DevExpress.XtraReports.UI.XRTableRow XrTableRow13
        {
            get
            {
                return _XrTableRow13;
            }

            [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
            set
            {
                _XrTableRow13 = value;
            }
        }

        internal virtual DevExpress.XtraReports.UI.XRTableCell XrTableCell73
        {
            get
            {
                return _XrTableCell73;
            }

            [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
            set
            {
                _XrTableCell73 = value;
            }
        }
    }
}
