Namespace ZalleNia
Partial Class rptDataSheet_Summer_BP
    Inherits DevExpress.XtraReports.UI.XtraReport

    Public Sub New()
        MyBase.New()
        'This call is required by the designer.
        InitializeComponent()
    End Sub

    'NOTE: The following procedure is required by the report designer
    'It can be modified using the report designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponent()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(rptDataSheet_Summer_BP))
        Me.Detail = New DevExpress.XtraReports.UI.DetailBand()
        Me.XrLabel33 = New DevExpress.XtraReports.UI.XRLabel()
        Me.XrLabel32 = New DevExpress.XtraReports.UI.XRLabel()
        Me.XrLblExchanger_OpeningHeight = New DevExpress.XtraReports.UI.XRLabel()
        Me.XrLabel34 = New DevExpress.XtraReports.UI.XRLabel()
        Me.XrLabel22 = New DevExpress.XtraReports.UI.XRLabel()
        Me.XrLabel20 = New DevExpress.XtraReports.UI.XRLabel()
        Me.XrLabel18 = New DevExpress.XtraReports.UI.XRLabel()
        Me.XrLblExchanger_Total_With = New DevExpress.XtraReports.UI.XRLabel()
        Me.XrLabel36 = New DevExpress.XtraReports.UI.XRLabel()
        Me.XrLabel9 = New DevExpress.XtraReports.UI.XRLabel()
        Me.XrLblExchanger_Width = New DevExpress.XtraReports.UI.XRLabel()
        Me.XrLabel21 = New DevExpress.XtraReports.UI.XRLabel()
        Me.XrLabel16 = New DevExpress.XtraReports.UI.XRLabel()
        Me.XrLabel17 = New DevExpress.XtraReports.UI.XRLabel()
        Me.XrLblExchanger_Length = New DevExpress.XtraReports.UI.XRLabel()
        Me.XrLabel19 = New DevExpress.XtraReports.UI.XRLabel()
        Me.XrLblExchanger_Bypass_With = New DevExpress.XtraReports.UI.XRLabel()
        Me.XrLabel23 = New DevExpress.XtraReports.UI.XRLabel()
        Me.XrLblExchanger_Height = New DevExpress.XtraReports.UI.XRLabel()
        Me.XrLabel31 = New DevExpress.XtraReports.UI.XRLabel()
        Me.XrLabel30 = New DevExpress.XtraReports.UI.XRLabel()
        Me.XrLabel29 = New DevExpress.XtraReports.UI.XRLabel()
        Me.XrLabel27 = New DevExpress.XtraReports.UI.XRLabel()
        Me.XrLabel25 = New DevExpress.XtraReports.UI.XRLabel()
        Me.XrLabel28 = New DevExpress.XtraReports.UI.XRLabel()
        Me.XrLabel26 = New DevExpress.XtraReports.UI.XRLabel()
        Me.XrLblNorm308_Capacity = New DevExpress.XtraReports.UI.XRLabel()
        Me.XrLabel24 = New DevExpress.XtraReports.UI.XRLabel()
        Me.XrLblNorm308_Efficiency = New DevExpress.XtraReports.UI.XRLabel()
        Me.XrPictureBox4 = New DevExpress.XtraReports.UI.XRPictureBox()
        Me.XrLabel12 = New DevExpress.XtraReports.UI.XRLabel()
        Me.XrLblExchanger_QuantityAndSizes = New DevExpress.XtraReports.UI.XRLabel()
        Me.XrLblExchanger_Quantity = New DevExpress.XtraReports.UI.XRLabel()
        Me.XrLabel10 = New DevExpress.XtraReports.UI.XRLabel()
        Me.XrLabel14 = New DevExpress.XtraReports.UI.XRLabel()
        Me.XrLblTotalPrice = New DevExpress.XtraReports.UI.XRLabel()
        Me.XrLabel13 = New DevExpress.XtraReports.UI.XRLabel()
        Me.XrLblTotalWeight = New DevExpress.XtraReports.UI.XRLabel()
        Me.XrLabel11 = New DevExpress.XtraReports.UI.XRLabel()
        Me.XrLabel8 = New DevExpress.XtraReports.UI.XRLabel()
        Me.XrLblBarometricPressure = New DevExpress.XtraReports.UI.XRLabel()
        Me.XrTable2 = New DevExpress.XtraReports.UI.XRTable()
        Me.XrTableRow8 = New DevExpress.XtraReports.UI.XRTableRow()
        Me.XrTableCell43 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.XrTableCell46 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.XrTableCell47 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.XrTableCell48 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.XrTableRow9 = New DevExpress.XtraReports.UI.XRTableRow()
        Me.XrTableCell49 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.XrTableCell52 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.XrTableCell53 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.XrTableCell54 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.XrTableRow21 = New DevExpress.XtraReports.UI.XRTableRow()
        Me.XrTableCell2 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.XrTableCell124 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.XrTableCell125 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.XrTableCell9 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.XrTableRow10 = New DevExpress.XtraReports.UI.XRTableRow()
        Me.XrTableCell55 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.XrTableCell58 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.XrTableCell59 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.XrTableCell60 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.XrTableRow11 = New DevExpress.XtraReports.UI.XRTableRow()
        Me.XrTableCell61 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.XrTableCell64 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.XrTableCell65 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.XrTableCell66 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.XrTableRow12 = New DevExpress.XtraReports.UI.XRTableRow()
        Me.XrTableCell67 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.XrTableCell70 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.XrTableCell71 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.XrTableCell72 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.XrTableRow13 = New DevExpress.XtraReports.UI.XRTableRow()
        Me.XrTableCell73 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.XrTableCell76 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.XrTableCell77 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.XrTableCell78 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.XrTableRow14 = New DevExpress.XtraReports.UI.XRTableRow()
        Me.XrTableCell79 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.XrTableCell82 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.XrTableCell83 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.XrTableCell84 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.XrTableRow15 = New DevExpress.XtraReports.UI.XRTableRow()
        Me.XrTableCell85 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.XrTableCell88 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.XrTableCell89 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.XrTableCell90 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.XrTableRow22 = New DevExpress.XtraReports.UI.XRTableRow()
        Me.XrTableCell14 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.XrTableCell130 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.XrTableCell131 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.XrTableCell21 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.XrTableRow16 = New DevExpress.XtraReports.UI.XRTableRow()
        Me.XrTableCell91 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.XrTableCell94 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.XrTableCell95 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.XrTableCell96 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.XrTableRow17 = New DevExpress.XtraReports.UI.XRTableRow()
        Me.XrTableCell97 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.XrTableCell100 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.XrTableCell101 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.XrTableCell102 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.XrTableRow18 = New DevExpress.XtraReports.UI.XRTableRow()
        Me.XrTableCell103 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.XrTableCell106 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.XrTableCell107 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.XrTableCell108 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.XrTableRow19 = New DevExpress.XtraReports.UI.XRTableRow()
        Me.XrTableCell109 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.XrTableCell112 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.XrTableCell113 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.XrTableCell114 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.XrTableRow20 = New DevExpress.XtraReports.UI.XRTableRow()
        Me.XrTableCell115 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.XrTableCell118 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.XrTableCell119 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.XrTableCell120 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.XrTableRow23 = New DevExpress.XtraReports.UI.XRTableRow()
        Me.XrTableCell_PressDiffOnDP = New DevExpress.XtraReports.UI.XRTableCell()
        Me.XrTableCell8 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.XrTableCell15 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.XrTableCell20 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.XrTable1 = New DevExpress.XtraReports.UI.XRTable()
        Me.XrTableRow1 = New DevExpress.XtraReports.UI.XRTableRow()
        Me.XrTableCell1 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.XrTableCell4 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.XrTableCell5 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.XrTableCell6 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.XrTableRow2 = New DevExpress.XtraReports.UI.XRTableRow()
        Me.XrTableCell7 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.XrTableCell10 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.XrTableCell11 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.XrTableCell12 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.XrTableRow3 = New DevExpress.XtraReports.UI.XRTableRow()
        Me.XrTableCell13 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.XrTableCell16 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.XrTableCell17 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.XrTableCell18 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.XrTableRow4 = New DevExpress.XtraReports.UI.XRTableRow()
        Me.XrTableCell19 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.XrTableCell22 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.XrTableCell23 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.XrTableCell24 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.XrTableRow5 = New DevExpress.XtraReports.UI.XRTableRow()
        Me.XrTableCell25 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.XrTableCell28 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.XrTableCell29 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.XrTableCell30 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.XrTableRow6 = New DevExpress.XtraReports.UI.XRTableRow()
        Me.XrTableCell31 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.XrTableCell34 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.XrTableCell35 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.XrTableCell36 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.XrTableRow7 = New DevExpress.XtraReports.UI.XRTableRow()
        Me.XrTableCell37 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.XrTableCell40 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.XrTableCell41 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.XrTableCell42 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.TopMargin = New DevExpress.XtraReports.UI.TopMarginBand()
        Me.BottomMargin = New DevExpress.XtraReports.UI.BottomMarginBand()
        Me.ReportHeader = New DevExpress.XtraReports.UI.ReportHeaderBand()
        Me.XrPictureBox1 = New DevExpress.XtraReports.UI.XRPictureBox()
        Me.XrPictureBox2 = New DevExpress.XtraReports.UI.XRPictureBox()
        Me.XrLblExchanger_Type = New DevExpress.XtraReports.UI.XRLabel()
        Me.XrLabel7 = New DevExpress.XtraReports.UI.XRLabel()
        Me.XrLabel6 = New DevExpress.XtraReports.UI.XRLabel()
        Me.XrLabel5 = New DevExpress.XtraReports.UI.XRLabel()
        Me.XrLabel4 = New DevExpress.XtraReports.UI.XRLabel()
        Me.XrLabel3 = New DevExpress.XtraReports.UI.XRLabel()
        Me.XrLabel1 = New DevExpress.XtraReports.UI.XRLabel()
        Me.XrLabel2 = New DevExpress.XtraReports.UI.XRLabel()
        Me.PageFooter = New DevExpress.XtraReports.UI.PageFooterBand()
        Me.XrLblDateTimeStamp = New DevExpress.XtraReports.UI.XRLabel()
        Me.XrLblLicensedTo = New DevExpress.XtraReports.UI.XRLabel()
        Me.XrLblSoftwareVersion = New DevExpress.XtraReports.UI.XRLabel()
        Me.XrLblFileVersion = New DevExpress.XtraReports.UI.XRLabel()
        Me.XrLblProgramName = New DevExpress.XtraReports.UI.XRLabel()
        CType(Me.XrTable2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.XrTable1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me, System.ComponentModel.ISupportInitialize).BeginInit()
        '
        'Detail
        '
        Me.Detail.Controls.AddRange(New DevExpress.XtraReports.UI.XRControl() {Me.XrLabel33, Me.XrLabel32, Me.XrLblExchanger_OpeningHeight, Me.XrLabel34, Me.XrLabel22, Me.XrLabel20, Me.XrLabel18, Me.XrLblExchanger_Total_With, Me.XrLabel36, Me.XrLabel9, Me.XrLblExchanger_Width, Me.XrLabel21, Me.XrLabel16, Me.XrLabel17, Me.XrLblExchanger_Length, Me.XrLabel19, Me.XrLblExchanger_Bypass_With, Me.XrLabel23, Me.XrLblExchanger_Height, Me.XrLabel31, Me.XrLabel30, Me.XrLabel29, Me.XrLabel27, Me.XrLabel25, Me.XrLabel28, Me.XrLabel26, Me.XrLblNorm308_Capacity, Me.XrLabel24, Me.XrLblNorm308_Efficiency, Me.XrPictureBox4, Me.XrLabel12, Me.XrLblExchanger_QuantityAndSizes, Me.XrLblExchanger_Quantity, Me.XrLabel10, Me.XrLabel14, Me.XrLblTotalPrice, Me.XrLabel13, Me.XrLblTotalWeight, Me.XrLabel11, Me.XrLabel8, Me.XrLblBarometricPressure, Me.XrTable2, Me.XrTable1})
        Me.Detail.HeightF = 728.0833!
        Me.Detail.Name = "Detail"
        Me.Detail.Padding = New DevExpress.XtraPrinting.PaddingInfo(0, 0, 0, 0, 100.0!)
        Me.Detail.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopLeft
        '
        'XrLabel33
        '
        Me.XrLabel33.Font = New DevExpress.Drawing.DXFont("Arial", 11.0!)
        Me.XrLabel33.LocationFloat = New DevExpress.Utils.PointFloat(338.5416!, 663.3177!)
        Me.XrLabel33.Name = "XrLabel33"
        Me.XrLabel33.NavigateUrl = "www.vendor.example"
        Me.XrLabel33.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrLabel33.SizeF = New System.Drawing.SizeF(69.74985!, 19.875!)
        Me.XrLabel33.StylePriority.UseFont = False
        Me.XrLabel33.StylePriority.UseTextAlignment = False
        Me.XrLabel33.Text = "C+C1 ="
        Me.XrLabel33.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopLeft
        '
        'XrLabel32
        '
        Me.XrLabel32.Font = New DevExpress.Drawing.DXFont("Arial", 11.0!)
        Me.XrLabel32.LocationFloat = New DevExpress.Utils.PointFloat(338.5416!, 683.1928!)
        Me.XrLabel32.Name = "XrLabel32"
        Me.XrLabel32.NavigateUrl = "www.vendor.example"
        Me.XrLabel32.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrLabel32.SizeF = New System.Drawing.SizeF(69.74988!, 19.875!)
        Me.XrLabel32.StylePriority.UseFont = False
        Me.XrLabel32.StylePriority.UseTextAlignment = False
        Me.XrLabel32.Text = "D ="
        Me.XrLabel32.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopLeft
        '
        'XrLblExchanger_OpeningHeight
        '
        Me.XrLblExchanger_OpeningHeight.Font = New DevExpress.Drawing.DXFont("Arial", 11.0!)
        Me.XrLblExchanger_OpeningHeight.LocationFloat = New DevExpress.Utils.PointFloat(408.2914!, 683.1926!)
        Me.XrLblExchanger_OpeningHeight.Name = "XrLblExchanger_OpeningHeight"
        Me.XrLblExchanger_OpeningHeight.NavigateUrl = "www.vendor.example"
        Me.XrLblExchanger_OpeningHeight.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrLblExchanger_OpeningHeight.SizeF = New System.Drawing.SizeF(55.25006!, 19.875!)
        Me.XrLblExchanger_OpeningHeight.StylePriority.UseFont = False
        Me.XrLblExchanger_OpeningHeight.Text = "-"
        '
        'XrLabel34
        '
        Me.XrLabel34.Font = New DevExpress.Drawing.DXFont("Arial", 11.0!)
        Me.XrLabel34.LocationFloat = New DevExpress.Utils.PointFloat(463.5414!, 683.1926!)
        Me.XrLabel34.Name = "XrLabel34"
        Me.XrLabel34.NavigateUrl = "www.vendor.example"
        Me.XrLabel34.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrLabel34.SizeF = New System.Drawing.SizeF(35.41669!, 19.875!)
        Me.XrLabel34.StylePriority.UseFont = False
        Me.XrLabel34.Text = "mm"
        '
        'XrLabel22
        '
        Me.XrLabel22.Font = New DevExpress.Drawing.DXFont("Arial", 11.0!)
        Me.XrLabel22.LocationFloat = New DevExpress.Utils.PointFloat(463.5415!, 643.4427!)
        Me.XrLabel22.Name = "XrLabel22"
        Me.XrLabel22.NavigateUrl = "www.vendor.example"
        Me.XrLabel22.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrLabel22.SizeF = New System.Drawing.SizeF(35.41663!, 19.875!)
        Me.XrLabel22.StylePriority.UseFont = False
        Me.XrLabel22.Text = "mm"
        '
        'XrLabel20
        '
        Me.XrLabel20.Font = New DevExpress.Drawing.DXFont("Arial", 11.0!)
        Me.XrLabel20.LocationFloat = New DevExpress.Utils.PointFloat(463.5415!, 623.5677!)
        Me.XrLabel20.Name = "XrLabel20"
        Me.XrLabel20.NavigateUrl = "www.vendor.example"
        Me.XrLabel20.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrLabel20.SizeF = New System.Drawing.SizeF(35.41663!, 19.875!)
        Me.XrLabel20.StylePriority.UseFont = False
        Me.XrLabel20.Text = "mm"
        '
        'XrLabel18
        '
        Me.XrLabel18.Font = New DevExpress.Drawing.DXFont("Arial", 11.0!)
        Me.XrLabel18.LocationFloat = New DevExpress.Utils.PointFloat(463.5415!, 603.6877!)
        Me.XrLabel18.Name = "XrLabel18"
        Me.XrLabel18.NavigateUrl = "www.vendor.example"
        Me.XrLabel18.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrLabel18.SizeF = New System.Drawing.SizeF(35.41663!, 19.875!)
        Me.XrLabel18.StylePriority.UseFont = False
        Me.XrLabel18.Text = "mm"
        '
        'XrLblExchanger_Total_With
        '
        Me.XrLblExchanger_Total_With.Font = New DevExpress.Drawing.DXFont("Arial", 11.0!)
        Me.XrLblExchanger_Total_With.LocationFloat = New DevExpress.Utils.PointFloat(408.2914!, 663.3174!)
        Me.XrLblExchanger_Total_With.Name = "XrLblExchanger_Total_With"
        Me.XrLblExchanger_Total_With.NavigateUrl = "www.vendor.example"
        Me.XrLblExchanger_Total_With.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrLblExchanger_Total_With.SizeF = New System.Drawing.SizeF(55.25003!, 19.875!)
        Me.XrLblExchanger_Total_With.StylePriority.UseFont = False
        Me.XrLblExchanger_Total_With.Text = "-"
        '
        'XrLabel36
        '
        Me.XrLabel36.Font = New DevExpress.Drawing.DXFont("Arial", 11.0!)
        Me.XrLabel36.LocationFloat = New DevExpress.Utils.PointFloat(463.5414!, 663.3177!)
        Me.XrLabel36.Name = "XrLabel36"
        Me.XrLabel36.NavigateUrl = "www.vendor.example"
        Me.XrLabel36.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrLabel36.SizeF = New System.Drawing.SizeF(35.41663!, 19.875!)
        Me.XrLabel36.StylePriority.UseFont = False
        Me.XrLabel36.Text = "mm"
        '
        'XrLabel9
        '
        Me.XrLabel9.Font = New DevExpress.Drawing.DXFont("Arial", 11.0!)
        Me.XrLabel9.LocationFloat = New DevExpress.Utils.PointFloat(463.5415!, 583.8121!)
        Me.XrLabel9.Name = "XrLabel9"
        Me.XrLabel9.NavigateUrl = "www.vendor.example"
        Me.XrLabel9.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrLabel9.SizeF = New System.Drawing.SizeF(35.41663!, 19.875!)
        Me.XrLabel9.StylePriority.UseFont = False
        Me.XrLabel9.Text = "mm"
        '
        'XrLblExchanger_Width
        '
        Me.XrLblExchanger_Width.Font = New DevExpress.Drawing.DXFont("Arial", 11.0!)
        Me.XrLblExchanger_Width.LocationFloat = New DevExpress.Utils.PointFloat(408.2916!, 623.5674!)
        Me.XrLblExchanger_Width.Name = "XrLblExchanger_Width"
        Me.XrLblExchanger_Width.NavigateUrl = "www.vendor.example"
        Me.XrLblExchanger_Width.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrLblExchanger_Width.SizeF = New System.Drawing.SizeF(55.24997!, 19.875!)
        Me.XrLblExchanger_Width.StylePriority.UseFont = False
        Me.XrLblExchanger_Width.Text = "-"
        '
        'XrLabel21
        '
        Me.XrLabel21.Font = New DevExpress.Drawing.DXFont("Arial", 11.0!)
        Me.XrLabel21.LocationFloat = New DevExpress.Utils.PointFloat(338.5416!, 623.5677!)
        Me.XrLabel21.Name = "XrLabel21"
        Me.XrLabel21.NavigateUrl = "www.vendor.example"
        Me.XrLabel21.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrLabel21.SizeF = New System.Drawing.SizeF(69.74988!, 19.875!)
        Me.XrLabel21.StylePriority.UseFont = False
        Me.XrLabel21.StylePriority.UseTextAlignment = False
        Me.XrLabel21.Text = "C ="
        Me.XrLabel21.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopLeft
        '
        'XrLabel16
        '
        Me.XrLabel16.Font = New DevExpress.Drawing.DXFont("Arial", 11.0!, DevExpress.Drawing.DXFontStyle.Bold)
        Me.XrLabel16.LocationFloat = New DevExpress.Utils.PointFloat(338.5417!, 563.9374!)
        Me.XrLabel16.Name = "XrLabel16"
        Me.XrLabel16.NavigateUrl = "www.vendor.example"
        Me.XrLabel16.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrLabel16.SizeF = New System.Drawing.SizeF(158.2915!, 19.87494!)
        Me.XrLabel16.StylePriority.UseFont = False
        Me.XrLabel16.Text = "Dimensions"
        '
        'XrLabel17
        '
        Me.XrLabel17.Font = New DevExpress.Drawing.DXFont("Arial", 11.0!)
        Me.XrLabel17.LocationFloat = New DevExpress.Utils.PointFloat(338.5416!, 583.8122!)
        Me.XrLabel17.Name = "XrLabel17"
        Me.XrLabel17.NavigateUrl = "www.vendor.example"
        Me.XrLabel17.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrLabel17.SizeF = New System.Drawing.SizeF(69.74988!, 19.875!)
        Me.XrLabel17.StylePriority.UseFont = False
        Me.XrLabel17.StylePriority.UseTextAlignment = False
        Me.XrLabel17.Text = "A ="
        Me.XrLabel17.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopLeft
        '
        'XrLblExchanger_Length
        '
        Me.XrLblExchanger_Length.Font = New DevExpress.Drawing.DXFont("Arial", 11.0!)
        Me.XrLblExchanger_Length.LocationFloat = New DevExpress.Utils.PointFloat(408.2916!, 583.8119!)
        Me.XrLblExchanger_Length.Name = "XrLblExchanger_Length"
        Me.XrLblExchanger_Length.NavigateUrl = "www.vendor.example"
        Me.XrLblExchanger_Length.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrLblExchanger_Length.SizeF = New System.Drawing.SizeF(55.25006!, 19.875!)
        Me.XrLblExchanger_Length.StylePriority.UseFont = False
        Me.XrLblExchanger_Length.Text = "-"
        '
        'XrLabel19
        '
        Me.XrLabel19.Font = New DevExpress.Drawing.DXFont("Arial", 11.0!)
        Me.XrLabel19.LocationFloat = New DevExpress.Utils.PointFloat(338.5416!, 603.6878!)
        Me.XrLabel19.Name = "XrLabel19"
        Me.XrLabel19.NavigateUrl = "www.vendor.example"
        Me.XrLabel19.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrLabel19.SizeF = New System.Drawing.SizeF(69.74988!, 19.875!)
        Me.XrLabel19.StylePriority.UseFont = False
        Me.XrLabel19.StylePriority.UseTextAlignment = False
        Me.XrLabel19.Text = "B ="
        Me.XrLabel19.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopLeft
        '
        'XrLblExchanger_Bypass_With
        '
        Me.XrLblExchanger_Bypass_With.Font = New DevExpress.Drawing.DXFont("Arial", 11.0!)
        Me.XrLblExchanger_Bypass_With.LocationFloat = New DevExpress.Utils.PointFloat(408.2916!, 643.4423!)
        Me.XrLblExchanger_Bypass_With.Name = "XrLblExchanger_Bypass_With"
        Me.XrLblExchanger_Bypass_With.NavigateUrl = "www.vendor.example"
        Me.XrLblExchanger_Bypass_With.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrLblExchanger_Bypass_With.SizeF = New System.Drawing.SizeF(55.25003!, 19.875!)
        Me.XrLblExchanger_Bypass_With.StylePriority.UseFont = False
        Me.XrLblExchanger_Bypass_With.Text = "-"
        '
        'XrLabel23
        '
        Me.XrLabel23.Font = New DevExpress.Drawing.DXFont("Arial", 11.0!)
        Me.XrLabel23.LocationFloat = New DevExpress.Utils.PointFloat(338.5416!, 643.4427!)
        Me.XrLabel23.Name = "XrLabel23"
        Me.XrLabel23.NavigateUrl = "www.vendor.example"
        Me.XrLabel23.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrLabel23.SizeF = New System.Drawing.SizeF(69.74988!, 19.875!)
        Me.XrLabel23.StylePriority.UseFont = False
        Me.XrLabel23.StylePriority.UseTextAlignment = False
        Me.XrLabel23.Text = "C1 ="
        Me.XrLabel23.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopLeft
        '
        'XrLblExchanger_Height
        '
        Me.XrLblExchanger_Height.Font = New DevExpress.Drawing.DXFont("Arial", 11.0!)
        Me.XrLblExchanger_Height.LocationFloat = New DevExpress.Utils.PointFloat(408.2916!, 603.6875!)
        Me.XrLblExchanger_Height.Name = "XrLblExchanger_Height"
        Me.XrLblExchanger_Height.NavigateUrl = "www.vendor.example"
        Me.XrLblExchanger_Height.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrLblExchanger_Height.SizeF = New System.Drawing.SizeF(55.25!, 19.88!)
        Me.XrLblExchanger_Height.StylePriority.UseFont = False
        Me.XrLblExchanger_Height.Text = "-"
        '
        'XrLabel31
        '
        Me.XrLabel31.Font = New DevExpress.Drawing.DXFont("Arial", 11.0!)
        Me.XrLabel31.ForeColor = System.Drawing.Color.DarkRed
        Me.XrLabel31.LocationFloat = New DevExpress.Utils.PointFloat(221.875!, 603.6871!)
        Me.XrLabel31.Name = "XrLabel31"
        Me.XrLabel31.NavigateUrl = "www.vendor.example"
        Me.XrLabel31.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrLabel31.SizeF = New System.Drawing.SizeF(69.79164!, 19.875!)
        Me.XrLabel31.StylePriority.UseFont = False
        Me.XrLabel31.StylePriority.UseForeColor = False
        Me.XrLabel31.Text = "EURO"
        Me.XrLabel31.Visible = False
        '
        'XrLabel30
        '
        Me.XrLabel30.Font = New DevExpress.Drawing.DXFont("Arial", 11.0!)
        Me.XrLabel30.LocationFloat = New DevExpress.Utils.PointFloat(221.875!, 583.8121!)
        Me.XrLabel30.Name = "XrLabel30"
        Me.XrLabel30.NavigateUrl = "www.vendor.example"
        Me.XrLabel30.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrLabel30.SizeF = New System.Drawing.SizeF(47.91663!, 19.875!)
        Me.XrLabel30.StylePriority.UseFont = False
        Me.XrLabel30.Text = "kg"
        '
        'XrLabel29
        '
        Me.XrLabel29.Font = New DevExpress.Drawing.DXFont("Arial", 11.0!)
        Me.XrLabel29.LocationFloat = New DevExpress.Utils.PointFloat(221.875!, 563.9374!)
        Me.XrLabel29.Name = "XrLabel29"
        Me.XrLabel29.NavigateUrl = "www.vendor.example"
        Me.XrLabel29.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrLabel29.SizeF = New System.Drawing.SizeF(47.91663!, 19.875!)
        Me.XrLabel29.StylePriority.UseFont = False
        Me.XrLabel29.Text = "hPa"
        '
        'XrLabel27
        '
        Me.XrLabel27.Font = New DevExpress.Drawing.DXFont("Arial", 11.0!)
        Me.XrLabel27.ForeColor = System.Drawing.Color.DarkRed
        Me.XrLabel27.LocationFloat = New DevExpress.Utils.PointFloat(221.875!, 667.5623!)
        Me.XrLabel27.Name = "XrLabel27"
        Me.XrLabel27.NavigateUrl = "www.vendor.example"
        Me.XrLabel27.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrLabel27.SizeF = New System.Drawing.SizeF(47.91663!, 19.875!)
        Me.XrLabel27.StylePriority.UseFont = False
        Me.XrLabel27.StylePriority.UseForeColor = False
        Me.XrLabel27.Text = "kW"
        Me.XrLabel27.Visible = False
        '
        'XrLabel25
        '
        Me.XrLabel25.Font = New DevExpress.Drawing.DXFont("Arial", 11.0!)
        Me.XrLabel25.ForeColor = System.Drawing.Color.DarkRed
        Me.XrLabel25.LocationFloat = New DevExpress.Utils.PointFloat(221.875!, 687.4372!)
        Me.XrLabel25.Name = "XrLabel25"
        Me.XrLabel25.NavigateUrl = "www.vendor.example"
        Me.XrLabel25.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrLabel25.SizeF = New System.Drawing.SizeF(47.91663!, 19.875!)
        Me.XrLabel25.StylePriority.UseFont = False
        Me.XrLabel25.StylePriority.UseForeColor = False
        Me.XrLabel25.Text = "%"
        Me.XrLabel25.Visible = False
        '
        'XrLabel28
        '
        Me.XrLabel28.Font = New DevExpress.Drawing.DXFont("Arial", 11.0!, DevExpress.Drawing.DXFontStyle.Bold)
        Me.XrLabel28.ForeColor = System.Drawing.Color.DarkRed
        Me.XrLabel28.LocationFloat = New DevExpress.Utils.PointFloat(3.178914E-05!, 647.6874!)
        Me.XrLabel28.Name = "XrLabel28"
        Me.XrLabel28.NavigateUrl = "www.vendor.example"
        Me.XrLabel28.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrLabel28.SizeF = New System.Drawing.SizeF(153.125!, 19.875!)
        Me.XrLabel28.StylePriority.UseFont = False
        Me.XrLabel28.StylePriority.UseForeColor = False
        Me.XrLabel28.Text = "NEN-EN 308"
        Me.XrLabel28.Visible = False
        '
        'XrLabel26
        '
        Me.XrLabel26.Font = New DevExpress.Drawing.DXFont("Arial", 11.0!)
        Me.XrLabel26.ForeColor = System.Drawing.Color.DarkRed
        Me.XrLabel26.LocationFloat = New DevExpress.Utils.PointFloat(0.0!, 667.5626!)
        Me.XrLabel26.Name = "XrLabel26"
        Me.XrLabel26.NavigateUrl = "www.vendor.example"
        Me.XrLabel26.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrLabel26.SizeF = New System.Drawing.SizeF(153.125!, 19.875!)
        Me.XrLabel26.StylePriority.UseFont = False
        Me.XrLabel26.StylePriority.UseForeColor = False
        Me.XrLabel26.Text = "Capacity [Qhrs]"
        Me.XrLabel26.Visible = False
        '
        'XrLblNorm308_Capacity
        '
        Me.XrLblNorm308_Capacity.Font = New DevExpress.Drawing.DXFont("Arial", 11.0!)
        Me.XrLblNorm308_Capacity.ForeColor = System.Drawing.Color.DarkRed
        Me.XrLblNorm308_Capacity.LocationFloat = New DevExpress.Utils.PointFloat(153.125!, 667.5625!)
        Me.XrLblNorm308_Capacity.Name = "XrLblNorm308_Capacity"
        Me.XrLblNorm308_Capacity.NavigateUrl = "www.vendor.example"
        Me.XrLblNorm308_Capacity.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrLblNorm308_Capacity.SizeF = New System.Drawing.SizeF(68.75003!, 19.875!)
        Me.XrLblNorm308_Capacity.StylePriority.UseFont = False
        Me.XrLblNorm308_Capacity.StylePriority.UseForeColor = False
        Me.XrLblNorm308_Capacity.Text = "-"
        Me.XrLblNorm308_Capacity.Visible = False
        '
        'XrLabel24
        '
        Me.XrLabel24.Font = New DevExpress.Drawing.DXFont("Arial", 11.0!)
        Me.XrLabel24.ForeColor = System.Drawing.Color.DarkRed
        Me.XrLabel24.LocationFloat = New DevExpress.Utils.PointFloat(0.0!, 687.4376!)
        Me.XrLabel24.Name = "XrLabel24"
        Me.XrLabel24.NavigateUrl = "www.vendor.example"
        Me.XrLabel24.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrLabel24.SizeF = New System.Drawing.SizeF(153.125!, 19.875!)
        Me.XrLabel24.StylePriority.UseFont = False
        Me.XrLabel24.StylePriority.UseForeColor = False
        Me.XrLabel24.Text = "Energy efficiency [ηe]"
        Me.XrLabel24.Visible = False
        '
        'XrLblNorm308_Efficiency
        '
        Me.XrLblNorm308_Efficiency.Font = New DevExpress.Drawing.DXFont("Arial", 11.0!)
        Me.XrLblNorm308_Efficiency.ForeColor = System.Drawing.Color.DarkRed
        Me.XrLblNorm308_Efficiency.LocationFloat = New DevExpress.Utils.PointFloat(153.125!, 687.4375!)
        Me.XrLblNorm308_Efficiency.Name = "XrLblNorm308_Efficiency"
        Me.XrLblNorm308_Efficiency.NavigateUrl = "www.vendor.example"
        Me.XrLblNorm308_Efficiency.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrLblNorm308_Efficiency.SizeF = New System.Drawing.SizeF(68.75003!, 19.875!)
        Me.XrLblNorm308_Efficiency.StylePriority.UseFont = False
        Me.XrLblNorm308_Efficiency.StylePriority.UseForeColor = False
        Me.XrLblNorm308_Efficiency.Text = "-"
        Me.XrLblNorm308_Efficiency.Visible = False
        '
        'XrPictureBox4
        '
        Me.XrPictureBox4.Image = CType(resources.GetObject("XrPictureBox4.Image"), System.Drawing.Image)
        Me.XrPictureBox4.LocationFloat = New DevExpress.Utils.PointFloat(502.0416!, 536.4166!)
        Me.XrPictureBox4.Name = "XrPictureBox4"
        Me.XrPictureBox4.SizeF = New System.Drawing.SizeF(248.9584!, 191.6667!)
        Me.XrPictureBox4.Sizing = DevExpress.XtraPrinting.ImageSizeMode.StretchImage
        '
        'XrLabel12
        '
        Me.XrLabel12.Font = New DevExpress.Drawing.DXFont("Arial", 11.0!)
        Me.XrLabel12.LocationFloat = New DevExpress.Utils.PointFloat(0.0!, 536.4166!)
        Me.XrLabel12.Name = "XrLabel12"
        Me.XrLabel12.NavigateUrl = "www.vendor.example"
        Me.XrLabel12.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrLabel12.SizeF = New System.Drawing.SizeF(153.125!, 19.875!)
        Me.XrLabel12.StylePriority.UseFont = False
        Me.XrLabel12.Text = "Module sizes in mm"
        '
        'XrLblExchanger_QuantityAndSizes
        '
        Me.XrLblExchanger_QuantityAndSizes.Font = New DevExpress.Drawing.DXFont("Arial", 11.0!)
        Me.XrLblExchanger_QuantityAndSizes.LocationFloat = New DevExpress.Utils.PointFloat(153.125!, 536.4166!)
        Me.XrLblExchanger_QuantityAndSizes.Name = "XrLblExchanger_QuantityAndSizes"
        Me.XrLblExchanger_QuantityAndSizes.NavigateUrl = "www.vendor.example"
        Me.XrLblExchanger_QuantityAndSizes.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrLblExchanger_QuantityAndSizes.SizeF = New System.Drawing.SizeF(348.9166!, 19.875!)
        Me.XrLblExchanger_QuantityAndSizes.StylePriority.UseFont = False
        Me.XrLblExchanger_QuantityAndSizes.Text = "-"
        '
        'XrLblExchanger_Quantity
        '
        Me.XrLblExchanger_Quantity.Font = New DevExpress.Drawing.DXFont("Arial", 11.0!)
        Me.XrLblExchanger_Quantity.LocationFloat = New DevExpress.Utils.PointFloat(153.125!, 516.5417!)
        Me.XrLblExchanger_Quantity.Name = "XrLblExchanger_Quantity"
        Me.XrLblExchanger_Quantity.NavigateUrl = "www.vendor.example"
        Me.XrLblExchanger_Quantity.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrLblExchanger_Quantity.SizeF = New System.Drawing.SizeF(68.75003!, 19.875!)
        Me.XrLblExchanger_Quantity.StylePriority.UseFont = False
        Me.XrLblExchanger_Quantity.Text = "-"
        '
        'XrLabel10
        '
        Me.XrLabel10.Font = New DevExpress.Drawing.DXFont("Arial", 11.0!)
        Me.XrLabel10.LocationFloat = New DevExpress.Utils.PointFloat(0.0!, 516.5417!)
        Me.XrLabel10.Name = "XrLabel10"
        Me.XrLabel10.NavigateUrl = "www.vendor.example"
        Me.XrLabel10.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrLabel10.SizeF = New System.Drawing.SizeF(153.125!, 19.875!)
        Me.XrLabel10.StylePriority.UseFont = False
        Me.XrLabel10.Text = "Module quantity"
        '
        'XrLabel14
        '
        Me.XrLabel14.Font = New DevExpress.Drawing.DXFont("Arial", 11.0!, DevExpress.Drawing.DXFontStyle.Bold)
        Me.XrLabel14.LocationFloat = New DevExpress.Utils.PointFloat(395.7916!, 6.791655!)
        Me.XrLabel14.Name = "XrLabel14"
        Me.XrLabel14.NavigateUrl = "www.vendor.example"
        Me.XrLabel14.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrLabel14.SizeF = New System.Drawing.SizeF(76.04166!, 19.875!)
        Me.XrLabel14.StylePriority.UseFont = False
        Me.XrLabel14.Text = "SUMMER"
        '
        'XrLblTotalPrice
        '
        Me.XrLblTotalPrice.Font = New DevExpress.Drawing.DXFont("Arial", 11.0!)
        Me.XrLblTotalPrice.ForeColor = System.Drawing.Color.DarkRed
        Me.XrLblTotalPrice.LocationFloat = New DevExpress.Utils.PointFloat(153.125!, 603.6875!)
        Me.XrLblTotalPrice.Name = "XrLblTotalPrice"
        Me.XrLblTotalPrice.NavigateUrl = "www.vendor.example"
        Me.XrLblTotalPrice.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrLblTotalPrice.SizeF = New System.Drawing.SizeF(68.75003!, 19.87494!)
        Me.XrLblTotalPrice.StylePriority.UseFont = False
        Me.XrLblTotalPrice.StylePriority.UseForeColor = False
        Me.XrLblTotalPrice.Text = "-"
        Me.XrLblTotalPrice.Visible = False
        '
        'XrLabel13
        '
        Me.XrLabel13.Font = New DevExpress.Drawing.DXFont("Arial", 11.0!)
        Me.XrLabel13.ForeColor = System.Drawing.Color.DarkRed
        Me.XrLabel13.LocationFloat = New DevExpress.Utils.PointFloat(3.178914E-05!, 603.6875!)
        Me.XrLabel13.Name = "XrLabel13"
        Me.XrLabel13.NavigateUrl = "www.vendor.example"
        Me.XrLabel13.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrLabel13.SizeF = New System.Drawing.SizeF(153.125!, 19.875!)
        Me.XrLabel13.StylePriority.UseFont = False
        Me.XrLabel13.StylePriority.UseForeColor = False
        Me.XrLabel13.Text = "Total price"
        Me.XrLabel13.Visible = False
        '
        'XrLblTotalWeight
        '
        Me.XrLblTotalWeight.Font = New DevExpress.Drawing.DXFont("Arial", 11.0!)
        Me.XrLblTotalWeight.LocationFloat = New DevExpress.Utils.PointFloat(153.125!, 583.8124!)
        Me.XrLblTotalWeight.Name = "XrLblTotalWeight"
        Me.XrLblTotalWeight.NavigateUrl = "www.vendor.example"
        Me.XrLblTotalWeight.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrLblTotalWeight.SizeF = New System.Drawing.SizeF(68.75003!, 19.87494!)
        Me.XrLblTotalWeight.StylePriority.UseFont = False
        Me.XrLblTotalWeight.Text = "-"
        '
        'XrLabel11
        '
        Me.XrLabel11.Font = New DevExpress.Drawing.DXFont("Arial", 11.0!)
        Me.XrLabel11.LocationFloat = New DevExpress.Utils.PointFloat(3.178914E-05!, 583.8124!)
        Me.XrLabel11.Name = "XrLabel11"
        Me.XrLabel11.NavigateUrl = "www.vendor.example"
        Me.XrLabel11.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrLabel11.SizeF = New System.Drawing.SizeF(153.125!, 19.87494!)
        Me.XrLabel11.StylePriority.UseFont = False
        Me.XrLabel11.Text = "Total weight"
        '
        'XrLabel8
        '
        Me.XrLabel8.Font = New DevExpress.Drawing.DXFont("Arial", 11.0!)
        Me.XrLabel8.LocationFloat = New DevExpress.Utils.PointFloat(3.178914E-05!, 563.9375!)
        Me.XrLabel8.Name = "XrLabel8"
        Me.XrLabel8.NavigateUrl = "www.vendor.example"
        Me.XrLabel8.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrLabel8.SizeF = New System.Drawing.SizeF(153.125!, 19.875!)
        Me.XrLabel8.StylePriority.UseFont = False
        Me.XrLabel8.Text = "Barometric pressure"
        '
        'XrLblBarometricPressure
        '
        Me.XrLblBarometricPressure.Font = New DevExpress.Drawing.DXFont("Arial", 11.0!)
        Me.XrLblBarometricPressure.LocationFloat = New DevExpress.Utils.PointFloat(153.125!, 563.9375!)
        Me.XrLblBarometricPressure.Name = "XrLblBarometricPressure"
        Me.XrLblBarometricPressure.NavigateUrl = "www.vendor.example"
        Me.XrLblBarometricPressure.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrLblBarometricPressure.SizeF = New System.Drawing.SizeF(68.75003!, 19.87494!)
        Me.XrLblBarometricPressure.StylePriority.UseFont = False
        Me.XrLblBarometricPressure.Text = "-"
        '
        'XrTable2
        '
        Me.XrTable2.Font = New DevExpress.Drawing.DXFont("Arial", 10.0!)
        Me.XrTable2.LocationFloat = New DevExpress.Utils.PointFloat(0.0!, 177.0833!)
        Me.XrTable2.Name = "XrTable2"
        Me.XrTable2.Rows.AddRange(New DevExpress.XtraReports.UI.XRTableRow() {Me.XrTableRow8, Me.XrTableRow9, Me.XrTableRow21, Me.XrTableRow10, Me.XrTableRow11, Me.XrTableRow12, Me.XrTableRow13, Me.XrTableRow14, Me.XrTableRow15, Me.XrTableRow22, Me.XrTableRow16, Me.XrTableRow17, Me.XrTableRow18, Me.XrTableRow19, Me.XrTableRow20, Me.XrTableRow23})
        Me.XrTable2.SizeF = New System.Drawing.SizeF(751.0!, 320.0!)
        Me.XrTable2.StylePriority.UseFont = False
        '
        'XrTableRow8
        '
        Me.XrTableRow8.Cells.AddRange(New DevExpress.XtraReports.UI.XRTableCell() {Me.XrTableCell43, Me.XrTableCell46, Me.XrTableCell47, Me.XrTableCell48})
        Me.XrTableRow8.Name = "XrTableRow8"
        Me.XrTableRow8.Weight = 1.0R
        '
        'XrTableCell43
        '
        Me.XrTableCell43.Font = New DevExpress.Drawing.DXFont("Arial", 10.0!, DevExpress.Drawing.DXFontStyle.Bold)
        Me.XrTableCell43.Name = "XrTableCell43"
        Me.XrTableCell43.StylePriority.UseFont = False
        Me.XrTableCell43.Text = "OUTLET CONDITIONS"
        Me.XrTableCell43.Weight = 3.4895832426813667R
        '
        'XrTableCell46
        '
        Me.XrTableCell46.Font = New DevExpress.Drawing.DXFont("Arial", 10.0!, DevExpress.Drawing.DXFontStyle.Bold)
        Me.XrTableCell46.Name = "XrTableCell46"
        Me.XrTableCell46.StylePriority.UseFont = False
        Me.XrTableCell46.StylePriority.UseTextAlignment = False
        Me.XrTableCell46.Text = "Supply"
        Me.XrTableCell46.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleCenter
        Me.XrTableCell46.Weight = 0.8854168126681576R
        '
        'XrTableCell47
        '
        Me.XrTableCell47.Font = New DevExpress.Drawing.DXFont("Arial", 10.0!, DevExpress.Drawing.DXFontStyle.Bold)
        Me.XrTableCell47.Name = "XrTableCell47"
        Me.XrTableCell47.StylePriority.UseFont = False
        Me.XrTableCell47.StylePriority.UseTextAlignment = False
        Me.XrTableCell47.Text = "Exhaust"
        Me.XrTableCell47.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleCenter
        Me.XrTableCell47.Weight = 0.8645818428331666R
        '
        'XrTableCell48
        '
        Me.XrTableCell48.Name = "XrTableCell48"
        Me.XrTableCell48.Text = "-"
        Me.XrTableCell48.Weight = 2.2704174914657473R
        '
        'XrTableRow9
        '
        Me.XrTableRow9.Cells.AddRange(New DevExpress.XtraReports.UI.XRTableCell() {Me.XrTableCell49, Me.XrTableCell52, Me.XrTableCell53, Me.XrTableCell54})
        Me.XrTableRow9.Name = "XrTableRow9"
        Me.XrTableRow9.Weight = 1.0R
        '
        'XrTableCell49
        '
        Me.XrTableCell49.Font = New DevExpress.Drawing.DXFont("Arial", 10.0!)
        Me.XrTableCell49.Name = "XrTableCell49"
        Me.XrTableCell49.StylePriority.UseFont = False
        Me.XrTableCell49.Text = "ACTUAL AIRFLOW"
        Me.XrTableCell49.Weight = 3.4895832426813667R
        '
        'XrTableCell52
        '
        Me.XrTableCell52.BackColor = System.Drawing.Color.Gainsboro
        Me.XrTableCell52.Font = New DevExpress.Drawing.DXFont("Arial", 10.0!)
        Me.XrTableCell52.Name = "XrTableCell52"
        Me.XrTableCell52.StylePriority.UseBackColor = False
        Me.XrTableCell52.StylePriority.UseFont = False
        Me.XrTableCell52.StylePriority.UseTextAlignment = False
        Me.XrTableCell52.Text = "-"
        Me.XrTableCell52.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleCenter
        Me.XrTableCell52.Weight = 0.8854168126681576R
        '
        'XrTableCell53
        '
        Me.XrTableCell53.BackColor = System.Drawing.Color.Gainsboro
        Me.XrTableCell53.Name = "XrTableCell53"
        Me.XrTableCell53.StylePriority.UseBackColor = False
        Me.XrTableCell53.StylePriority.UseTextAlignment = False
        Me.XrTableCell53.Text = "-"
        Me.XrTableCell53.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleCenter
        Me.XrTableCell53.Weight = 0.8645818428331666R
        '
        'XrTableCell54
        '
        Me.XrTableCell54.Name = "XrTableCell54"
        Me.XrTableCell54.Text = "m³/h"
        Me.XrTableCell54.Weight = 2.2704174914657473R
        '
        'XrTableRow21
        '
        Me.XrTableRow21.Cells.AddRange(New DevExpress.XtraReports.UI.XRTableCell() {Me.XrTableCell2, Me.XrTableCell124, Me.XrTableCell125, Me.XrTableCell9})
        Me.XrTableRow21.Name = "XrTableRow21"
        Me.XrTableRow21.Weight = 1.0R
        '
        'XrTableCell2
        '
        Me.XrTableCell2.Name = "XrTableCell2"
        Me.XrTableCell2.Text = "ACTUAL AIR MASS FLOW"
        Me.XrTableCell2.Weight = 3.48958293750561R
        '
        'XrTableCell124
        '
        Me.XrTableCell124.BackColor = System.Drawing.Color.Gainsboro
        Me.XrTableCell124.Name = "XrTableCell124"
        Me.XrTableCell124.StylePriority.UseBackColor = False
        Me.XrTableCell124.StylePriority.UseTextAlignment = False
        Me.XrTableCell124.Text = "-"
        Me.XrTableCell124.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopCenter
        Me.XrTableCell124.Weight = 0.8854171178439139R
        '
        'XrTableCell125
        '
        Me.XrTableCell125.BackColor = System.Drawing.Color.Gainsboro
        Me.XrTableCell125.Name = "XrTableCell125"
        Me.XrTableCell125.StylePriority.UseBackColor = False
        Me.XrTableCell125.StylePriority.UseTextAlignment = False
        Me.XrTableCell125.Text = "-"
        Me.XrTableCell125.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopCenter
        Me.XrTableCell125.Weight = 0.8645818428331666R
        '
        'XrTableCell9
        '
        Me.XrTableCell9.Name = "XrTableCell9"
        Me.XrTableCell9.Text = "kg/h"
        Me.XrTableCell9.Weight = 2.2704174914657473R
        '
        'XrTableRow10
        '
        Me.XrTableRow10.Cells.AddRange(New DevExpress.XtraReports.UI.XRTableCell() {Me.XrTableCell55, Me.XrTableCell58, Me.XrTableCell59, Me.XrTableCell60})
        Me.XrTableRow10.Name = "XrTableRow10"
        Me.XrTableRow10.Weight = 1.0R
        '
        'XrTableCell55
        '
        Me.XrTableCell55.Name = "XrTableCell55"
        Me.XrTableCell55.Text = "TEMPERATURE"
        Me.XrTableCell55.Weight = 3.48958293750561R
        '
        'XrTableCell58
        '
        Me.XrTableCell58.BackColor = System.Drawing.Color.Gainsboro
        Me.XrTableCell58.Name = "XrTableCell58"
        Me.XrTableCell58.StylePriority.UseBackColor = False
        Me.XrTableCell58.StylePriority.UseTextAlignment = False
        Me.XrTableCell58.Text = "-"
        Me.XrTableCell58.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleCenter
        Me.XrTableCell58.Weight = 0.8854171178439139R
        '
        'XrTableCell59
        '
        Me.XrTableCell59.BackColor = System.Drawing.Color.Gainsboro
        Me.XrTableCell59.Name = "XrTableCell59"
        Me.XrTableCell59.StylePriority.UseBackColor = False
        Me.XrTableCell59.StylePriority.UseTextAlignment = False
        Me.XrTableCell59.Text = "-"
        Me.XrTableCell59.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleCenter
        Me.XrTableCell59.Weight = 0.8645818428331666R
        '
        'XrTableCell60
        '
        Me.XrTableCell60.Name = "XrTableCell60"
        Me.XrTableCell60.Text = "°C"
        Me.XrTableCell60.Weight = 2.2704174914657473R
        '
        'XrTableRow11
        '
        Me.XrTableRow11.Cells.AddRange(New DevExpress.XtraReports.UI.XRTableCell() {Me.XrTableCell61, Me.XrTableCell64, Me.XrTableCell65, Me.XrTableCell66})
        Me.XrTableRow11.Name = "XrTableRow11"
        Me.XrTableRow11.Weight = 1.0R
        '
        'XrTableCell61
        '
        Me.XrTableCell61.Name = "XrTableCell61"
        Me.XrTableCell61.Text = "ABSOLUTE HUMIDITY "
        Me.XrTableCell61.Weight = 3.4895826323298538R
        '
        'XrTableCell64
        '
        Me.XrTableCell64.BackColor = System.Drawing.Color.Gainsboro
        Me.XrTableCell64.Name = "XrTableCell64"
        Me.XrTableCell64.StylePriority.UseBackColor = False
        Me.XrTableCell64.StylePriority.UseTextAlignment = False
        Me.XrTableCell64.Text = "-"
        Me.XrTableCell64.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleCenter
        Me.XrTableCell64.Weight = 0.8854174230196705R
        '
        'XrTableCell65
        '
        Me.XrTableCell65.BackColor = System.Drawing.Color.Gainsboro
        Me.XrTableCell65.Name = "XrTableCell65"
        Me.XrTableCell65.StylePriority.UseBackColor = False
        Me.XrTableCell65.StylePriority.UseTextAlignment = False
        Me.XrTableCell65.Text = "-"
        Me.XrTableCell65.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleCenter
        Me.XrTableCell65.Weight = 0.8645818428331666R
        '
        'XrTableCell66
        '
        Me.XrTableCell66.Name = "XrTableCell66"
        Me.XrTableCell66.Text = "g/kg"
        Me.XrTableCell66.Weight = 2.2704174914657473R
        '
        'XrTableRow12
        '
        Me.XrTableRow12.Cells.AddRange(New DevExpress.XtraReports.UI.XRTableCell() {Me.XrTableCell67, Me.XrTableCell70, Me.XrTableCell71, Me.XrTableCell72})
        Me.XrTableRow12.Name = "XrTableRow12"
        Me.XrTableRow12.Weight = 1.0R
        '
        'XrTableCell67
        '
        Me.XrTableCell67.Name = "XrTableCell67"
        Me.XrTableCell67.Text = "RELATIVE HUMIDITY"
        Me.XrTableCell67.Weight = 3.4895826323298538R
        '
        'XrTableCell70
        '
        Me.XrTableCell70.BackColor = System.Drawing.Color.Gainsboro
        Me.XrTableCell70.Name = "XrTableCell70"
        Me.XrTableCell70.StylePriority.UseBackColor = False
        Me.XrTableCell70.StylePriority.UseTextAlignment = False
        Me.XrTableCell70.Text = "-"
        Me.XrTableCell70.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleCenter
        Me.XrTableCell70.Weight = 0.8854174230196705R
        '
        'XrTableCell71
        '
        Me.XrTableCell71.BackColor = System.Drawing.Color.Gainsboro
        Me.XrTableCell71.Name = "XrTableCell71"
        Me.XrTableCell71.StylePriority.UseBackColor = False
        Me.XrTableCell71.StylePriority.UseTextAlignment = False
        Me.XrTableCell71.Text = "-"
        Me.XrTableCell71.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleCenter
        Me.XrTableCell71.Weight = 0.8645818428331666R
        '
        'XrTableCell72
        '
        Me.XrTableCell72.Name = "XrTableCell72"
        Me.XrTableCell72.Text = "%"
        Me.XrTableCell72.Weight = 2.2704174914657473R
        '
        'XrTableRow13
        '
        Me.XrTableRow13.Cells.AddRange(New DevExpress.XtraReports.UI.XRTableCell() {Me.XrTableCell73, Me.XrTableCell76, Me.XrTableCell77, Me.XrTableCell78})
        Me.XrTableRow13.Name = "XrTableRow13"
        Me.XrTableRow13.Weight = 1.0R
        '
        'XrTableCell73
        '
        Me.XrTableCell73.Name = "XrTableCell73"
        Me.XrTableCell73.Text = "ENTHALPY"
        Me.XrTableCell73.Weight = 3.4895826323298538R
        '
        'XrTableCell76
        '
        Me.XrTableCell76.BackColor = System.Drawing.Color.Gainsboro
        Me.XrTableCell76.Name = "XrTableCell76"
        Me.XrTableCell76.StylePriority.UseBackColor = False
        Me.XrTableCell76.StylePriority.UseTextAlignment = False
        Me.XrTableCell76.Text = "-"
        Me.XrTableCell76.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleCenter
        Me.XrTableCell76.Weight = 0.8854174230196705R
        '
        'XrTableCell77
        '
        Me.XrTableCell77.BackColor = System.Drawing.Color.Gainsboro
        Me.XrTableCell77.Name = "XrTableCell77"
        Me.XrTableCell77.StylePriority.UseBackColor = False
        Me.XrTableCell77.StylePriority.UseTextAlignment = False
        Me.XrTableCell77.Text = "-"
        Me.XrTableCell77.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleCenter
        Me.XrTableCell77.Weight = 0.8645818428331666R
        '
        'XrTableCell78
        '
        Me.XrTableCell78.Name = "XrTableCell78"
        Me.XrTableCell78.Text = "kJ/kg"
        Me.XrTableCell78.Weight = 2.2704174914657473R
        '
        'XrTableRow14
        '
        Me.XrTableRow14.Cells.AddRange(New DevExpress.XtraReports.UI.XRTableCell() {Me.XrTableCell79, Me.XrTableCell82, Me.XrTableCell83, Me.XrTableCell84})
        Me.XrTableRow14.Name = "XrTableRow14"
        Me.XrTableRow14.Weight = 1.0R
        '
        'XrTableCell79
        '
        Me.XrTableCell79.Name = "XrTableCell79"
        Me.XrTableCell79.Text = "VELOCITY FACE"
        Me.XrTableCell79.Weight = 3.4895826323298538R
        '
        'XrTableCell82
        '
        Me.XrTableCell82.BackColor = System.Drawing.Color.Gainsboro
        Me.XrTableCell82.Name = "XrTableCell82"
        Me.XrTableCell82.StylePriority.UseBackColor = False
        Me.XrTableCell82.StylePriority.UseTextAlignment = False
        Me.XrTableCell82.Text = "-"
        Me.XrTableCell82.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleCenter
        Me.XrTableCell82.Weight = 0.8854174230196705R
        '
        'XrTableCell83
        '
        Me.XrTableCell83.BackColor = System.Drawing.Color.Gainsboro
        Me.XrTableCell83.Name = "XrTableCell83"
        Me.XrTableCell83.StylePriority.UseBackColor = False
        Me.XrTableCell83.StylePriority.UseTextAlignment = False
        Me.XrTableCell83.Text = "-"
        Me.XrTableCell83.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleCenter
        Me.XrTableCell83.Weight = 0.8645818428331666R
        '
        'XrTableCell84
        '
        Me.XrTableCell84.Name = "XrTableCell84"
        Me.XrTableCell84.Text = "m/s"
        Me.XrTableCell84.Weight = 2.2704174914657473R
        '
        'XrTableRow15
        '
        Me.XrTableRow15.Cells.AddRange(New DevExpress.XtraReports.UI.XRTableCell() {Me.XrTableCell85, Me.XrTableCell88, Me.XrTableCell89, Me.XrTableCell90})
        Me.XrTableRow15.Name = "XrTableRow15"
        Me.XrTableRow15.Weight = 1.0R
        '
        'XrTableCell85
        '
        Me.XrTableCell85.Name = "XrTableCell85"
        Me.XrTableCell85.Text = "PRESSURE DROP"
        Me.XrTableCell85.Weight = 3.4895826323298538R
        '
        'XrTableCell88
        '
        Me.XrTableCell88.BackColor = System.Drawing.Color.Gainsboro
        Me.XrTableCell88.Name = "XrTableCell88"
        Me.XrTableCell88.StylePriority.UseBackColor = False
        Me.XrTableCell88.StylePriority.UseTextAlignment = False
        Me.XrTableCell88.Text = "-"
        Me.XrTableCell88.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleCenter
        Me.XrTableCell88.Weight = 0.8854174230196705R
        '
        'XrTableCell89
        '
        Me.XrTableCell89.BackColor = System.Drawing.Color.Gainsboro
        Me.XrTableCell89.Name = "XrTableCell89"
        Me.XrTableCell89.StylePriority.UseBackColor = False
        Me.XrTableCell89.StylePriority.UseTextAlignment = False
        Me.XrTableCell89.Text = "-"
        Me.XrTableCell89.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleCenter
        Me.XrTableCell89.Weight = 0.8645818428331666R
        '
        'XrTableCell90
        '
        Me.XrTableCell90.Name = "XrTableCell90"
        Me.XrTableCell90.Text = "Pa"
        Me.XrTableCell90.Weight = 2.2704174914657473R
        '
        'XrTableRow22
        '
        Me.XrTableRow22.Cells.AddRange(New DevExpress.XtraReports.UI.XRTableCell() {Me.XrTableCell14, Me.XrTableCell130, Me.XrTableCell131, Me.XrTableCell21})
        Me.XrTableRow22.Name = "XrTableRow22"
        Me.XrTableRow22.Weight = 1.0R
        '
        'XrTableCell14
        '
        Me.XrTableCell14.Name = "XrTableCell14"
        Me.XrTableCell14.Text = "STANDARD PRESSURE DROP"
        Me.XrTableCell14.Weight = 3.4895826323298538R
        '
        'XrTableCell130
        '
        Me.XrTableCell130.BackColor = System.Drawing.Color.Gainsboro
        Me.XrTableCell130.Name = "XrTableCell130"
        Me.XrTableCell130.StylePriority.UseBackColor = False
        Me.XrTableCell130.StylePriority.UseTextAlignment = False
        Me.XrTableCell130.Text = "-"
        Me.XrTableCell130.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopCenter
        Me.XrTableCell130.Weight = 0.8854174230196705R
        '
        'XrTableCell131
        '
        Me.XrTableCell131.BackColor = System.Drawing.Color.Gainsboro
        Me.XrTableCell131.Name = "XrTableCell131"
        Me.XrTableCell131.StylePriority.UseBackColor = False
        Me.XrTableCell131.StylePriority.UseTextAlignment = False
        Me.XrTableCell131.Text = "-"
        Me.XrTableCell131.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopCenter
        Me.XrTableCell131.Weight = 0.8645818428331666R
        '
        'XrTableCell21
        '
        Me.XrTableCell21.Name = "XrTableCell21"
        Me.XrTableCell21.Text = "Pa"
        Me.XrTableCell21.Weight = 2.2704174914657473R
        '
        'XrTableRow16
        '
        Me.XrTableRow16.Cells.AddRange(New DevExpress.XtraReports.UI.XRTableCell() {Me.XrTableCell91, Me.XrTableCell94, Me.XrTableCell95, Me.XrTableCell96})
        Me.XrTableRow16.Name = "XrTableRow16"
        Me.XrTableRow16.Weight = 1.0R
        '
        'XrTableCell91
        '
        Me.XrTableCell91.Name = "XrTableCell91"
        Me.XrTableCell91.Text = "TEMPERATURE EFFICIENCY, DRY"
        Me.XrTableCell91.Weight = 3.4895826323298538R
        '
        'XrTableCell94
        '
        Me.XrTableCell94.BackColor = System.Drawing.Color.Gainsboro
        Me.XrTableCell94.Name = "XrTableCell94"
        Me.XrTableCell94.StylePriority.UseBackColor = False
        Me.XrTableCell94.StylePriority.UseTextAlignment = False
        Me.XrTableCell94.Text = "-"
        Me.XrTableCell94.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleCenter
        Me.XrTableCell94.Weight = 0.8854174230196705R
        '
        'XrTableCell95
        '
        Me.XrTableCell95.BackColor = System.Drawing.Color.Gainsboro
        Me.XrTableCell95.Name = "XrTableCell95"
        Me.XrTableCell95.StylePriority.UseBackColor = False
        Me.XrTableCell95.StylePriority.UseTextAlignment = False
        Me.XrTableCell95.Text = "-"
        Me.XrTableCell95.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleCenter
        Me.XrTableCell95.Weight = 0.8645818428331666R
        '
        'XrTableCell96
        '
        Me.XrTableCell96.Name = "XrTableCell96"
        Me.XrTableCell96.Text = "%"
        Me.XrTableCell96.Weight = 2.2704174914657473R
        '
        'XrTableRow17
        '
        Me.XrTableRow17.Cells.AddRange(New DevExpress.XtraReports.UI.XRTableCell() {Me.XrTableCell97, Me.XrTableCell100, Me.XrTableCell101, Me.XrTableCell102})
        Me.XrTableRow17.Name = "XrTableRow17"
        Me.XrTableRow17.Weight = 1.0R
        '
        'XrTableCell97
        '
        Me.XrTableCell97.Name = "XrTableCell97"
        Me.XrTableCell97.Text = "TEMPERATURE EFFICIENCY, WET"
        Me.XrTableCell97.Weight = 3.4895826323298538R
        '
        'XrTableCell100
        '
        Me.XrTableCell100.BackColor = System.Drawing.Color.Gainsboro
        Me.XrTableCell100.Name = "XrTableCell100"
        Me.XrTableCell100.StylePriority.UseBackColor = False
        Me.XrTableCell100.StylePriority.UseTextAlignment = False
        Me.XrTableCell100.Text = "-"
        Me.XrTableCell100.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleCenter
        Me.XrTableCell100.Weight = 0.8854174230196705R
        '
        'XrTableCell101
        '
        Me.XrTableCell101.BackColor = System.Drawing.Color.Gainsboro
        Me.XrTableCell101.Name = "XrTableCell101"
        Me.XrTableCell101.StylePriority.UseBackColor = False
        Me.XrTableCell101.StylePriority.UseTextAlignment = False
        Me.XrTableCell101.Text = "-"
        Me.XrTableCell101.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleCenter
        Me.XrTableCell101.Weight = 0.8645818428331666R
        '
        'XrTableCell102
        '
        Me.XrTableCell102.Name = "XrTableCell102"
        Me.XrTableCell102.Text = "%"
        Me.XrTableCell102.Weight = 2.2704174914657473R
        '
        'XrTableRow18
        '
        Me.XrTableRow18.Cells.AddRange(New DevExpress.XtraReports.UI.XRTableCell() {Me.XrTableCell103, Me.XrTableCell106, Me.XrTableCell107, Me.XrTableCell108})
        Me.XrTableRow18.Name = "XrTableRow18"
        Me.XrTableRow18.Weight = 1.0R
        '
        'XrTableCell103
        '
        Me.XrTableCell103.Name = "XrTableCell103"
        Me.XrTableCell103.Text = "CAPACITY OF HEAT RECOVERY SYSTEM, DRY"
        Me.XrTableCell103.Weight = 3.4895826323298538R
        '
        'XrTableCell106
        '
        Me.XrTableCell106.BackColor = System.Drawing.Color.Gainsboro
        Me.XrTableCell106.Name = "XrTableCell106"
        Me.XrTableCell106.StylePriority.UseBackColor = False
        Me.XrTableCell106.StylePriority.UseTextAlignment = False
        Me.XrTableCell106.Text = "-"
        Me.XrTableCell106.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleCenter
        Me.XrTableCell106.Weight = 0.8854174230196705R
        '
        'XrTableCell107
        '
        Me.XrTableCell107.BackColor = System.Drawing.Color.Gainsboro
        Me.XrTableCell107.Name = "XrTableCell107"
        Me.XrTableCell107.StylePriority.UseBackColor = False
        Me.XrTableCell107.StylePriority.UseTextAlignment = False
        Me.XrTableCell107.Text = "-"
        Me.XrTableCell107.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleCenter
        Me.XrTableCell107.Weight = 0.8645818428331666R
        '
        'XrTableCell108
        '
        Me.XrTableCell108.Name = "XrTableCell108"
        Me.XrTableCell108.Text = "kW"
        Me.XrTableCell108.Weight = 2.2704174914657473R
        '
        'XrTableRow19
        '
        Me.XrTableRow19.Cells.AddRange(New DevExpress.XtraReports.UI.XRTableCell() {Me.XrTableCell109, Me.XrTableCell112, Me.XrTableCell113, Me.XrTableCell114})
        Me.XrTableRow19.Name = "XrTableRow19"
        Me.XrTableRow19.Weight = 1.0R
        '
        'XrTableCell109
        '
        Me.XrTableCell109.Name = "XrTableCell109"
        Me.XrTableCell109.Text = "CAPACITY OF HEAT RECOVERY SYSTEM, WET"
        Me.XrTableCell109.Weight = 3.4895826323298538R
        '
        'XrTableCell112
        '
        Me.XrTableCell112.BackColor = System.Drawing.Color.Gainsboro
        Me.XrTableCell112.Name = "XrTableCell112"
        Me.XrTableCell112.StylePriority.UseBackColor = False
        Me.XrTableCell112.StylePriority.UseTextAlignment = False
        Me.XrTableCell112.Text = "-"
        Me.XrTableCell112.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleCenter
        Me.XrTableCell112.Weight = 0.8854174230196705R
        '
        'XrTableCell113
        '
        Me.XrTableCell113.BackColor = System.Drawing.Color.Gainsboro
        Me.XrTableCell113.Name = "XrTableCell113"
        Me.XrTableCell113.StylePriority.UseBackColor = False
        Me.XrTableCell113.StylePriority.UseTextAlignment = False
        Me.XrTableCell113.Text = "-"
        Me.XrTableCell113.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleCenter
        Me.XrTableCell113.Weight = 0.8645818428331666R
        '
        'XrTableCell114
        '
        Me.XrTableCell114.Name = "XrTableCell114"
        Me.XrTableCell114.Text = "kW"
        Me.XrTableCell114.Weight = 2.2704174914657473R
        '
        'XrTableRow20
        '
        Me.XrTableRow20.Cells.AddRange(New DevExpress.XtraReports.UI.XRTableCell() {Me.XrTableCell115, Me.XrTableCell118, Me.XrTableCell119, Me.XrTableCell120})
        Me.XrTableRow20.Name = "XrTableRow20"
        Me.XrTableRow20.Weight = 1.0R
        '
        'XrTableCell115
        '
        Me.XrTableCell115.Name = "XrTableCell115"
        Me.XrTableCell115.Text = "CONDENSATION"
        Me.XrTableCell115.Weight = 3.4895826323298538R
        '
        'XrTableCell118
        '
        Me.XrTableCell118.BackColor = System.Drawing.Color.Gainsboro
        Me.XrTableCell118.Name = "XrTableCell118"
        Me.XrTableCell118.StylePriority.UseBackColor = False
        Me.XrTableCell118.StylePriority.UseTextAlignment = False
        Me.XrTableCell118.Text = "-"
        Me.XrTableCell118.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleCenter
        Me.XrTableCell118.Weight = 0.8854174230196705R
        '
        'XrTableCell119
        '
        Me.XrTableCell119.Name = "XrTableCell119"
        Me.XrTableCell119.StylePriority.UseTextAlignment = False
        Me.XrTableCell119.Text = " "
        Me.XrTableCell119.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleCenter
        Me.XrTableCell119.Weight = 0.8645818428331666R
        '
        'XrTableCell120
        '
        Me.XrTableCell120.Name = "XrTableCell120"
        Me.XrTableCell120.Text = "kg/h"
        Me.XrTableCell120.Weight = 2.2704174914657473R
        '
        'XrTableRow23
        '
        Me.XrTableRow23.Cells.AddRange(New DevExpress.XtraReports.UI.XRTableCell() {Me.XrTableCell_PressDiffOnDP, Me.XrTableCell8, Me.XrTableCell15, Me.XrTableCell20})
        Me.XrTableRow23.Name = "XrTableRow23"
        Me.XrTableRow23.Weight = 1.0R
        '
        'XrTableCell_PressDiffOnDP
        '
        Me.XrTableCell_PressDiffOnDP.Font = New DevExpress.Drawing.DXFont("Arial", 11.25!, DevExpress.Drawing.DXFontStyle.Regular, DevExpress.Drawing.DXGraphicsUnit.Point, New DevExpress.Drawing.DXFontAdditionalProperty() {New DevExpress.Drawing.DXFontAdditionalProperty("GdiCharSet", CType(0, Byte))})
        Me.XrTableCell_PressDiffOnDP.Name = "XrTableCell_PressDiffOnDP"
        Me.XrTableCell_PressDiffOnDP.StylePriority.UseFont = False
        Me.XrTableCell_PressDiffOnDP.Text = "Influence of pressure difference on DP = 100 Pa"
        Me.XrTableCell_PressDiffOnDP.Weight = 3.4895826323298538R
        '
        'XrTableCell8
        '
        Me.XrTableCell8.Name = "XrTableCell8"
        Me.XrTableCell8.Weight = 0.8854174230196705R
        '
        'XrTableCell15
        '
        Me.XrTableCell15.Name = "XrTableCell15"
        Me.XrTableCell15.Weight = 0.8645818428331666R
        '
        'XrTableCell20
        '
        Me.XrTableCell20.Name = "XrTableCell20"
        Me.XrTableCell20.Weight = 2.2704174914657473R
        '
        'XrTable1
        '
        Me.XrTable1.Font = New DevExpress.Drawing.DXFont("Arial", 10.0!)
        Me.XrTable1.LocationFloat = New DevExpress.Utils.PointFloat(0.0!, 26.66667!)
        Me.XrTable1.Name = "XrTable1"
        Me.XrTable1.Rows.AddRange(New DevExpress.XtraReports.UI.XRTableRow() {Me.XrTableRow1, Me.XrTableRow2, Me.XrTableRow3, Me.XrTableRow4, Me.XrTableRow5, Me.XrTableRow6, Me.XrTableRow7})
        Me.XrTable1.SizeF = New System.Drawing.SizeF(751.0!, 140.0!)
        Me.XrTable1.StylePriority.UseFont = False
        '
        'XrTableRow1
        '
        Me.XrTableRow1.Cells.AddRange(New DevExpress.XtraReports.UI.XRTableCell() {Me.XrTableCell1, Me.XrTableCell4, Me.XrTableCell5, Me.XrTableCell6})
        Me.XrTableRow1.Name = "XrTableRow1"
        Me.XrTableRow1.Weight = 1.0R
        '
        'XrTableCell1
        '
        Me.XrTableCell1.Font = New DevExpress.Drawing.DXFont("Arial", 10.0!, DevExpress.Drawing.DXFontStyle.Bold)
        Me.XrTableCell1.Name = "XrTableCell1"
        Me.XrTableCell1.StylePriority.UseFont = False
        Me.XrTableCell1.Text = "INLET CONDITIONS"
        Me.XrTableCell1.Weight = 3.4895832426813667R
        '
        'XrTableCell4
        '
        Me.XrTableCell4.Font = New DevExpress.Drawing.DXFont("Arial", 10.0!, DevExpress.Drawing.DXFontStyle.Bold)
        Me.XrTableCell4.Name = "XrTableCell4"
        Me.XrTableCell4.StylePriority.UseFont = False
        Me.XrTableCell4.StylePriority.UseTextAlignment = False
        Me.XrTableCell4.Text = "Supply"
        Me.XrTableCell4.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleCenter
        Me.XrTableCell4.Weight = 0.8854168126681575R
        '
        'XrTableCell5
        '
        Me.XrTableCell5.Font = New DevExpress.Drawing.DXFont("Arial", 10.0!, DevExpress.Drawing.DXFontStyle.Bold)
        Me.XrTableCell5.Name = "XrTableCell5"
        Me.XrTableCell5.StylePriority.UseFont = False
        Me.XrTableCell5.StylePriority.UseTextAlignment = False
        Me.XrTableCell5.Text = "Exhaust"
        Me.XrTableCell5.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleCenter
        Me.XrTableCell5.Weight = 0.8645824531846795R
        '
        'XrTableCell6
        '
        Me.XrTableCell6.Name = "XrTableCell6"
        Me.XrTableCell6.Text = "-"
        Me.XrTableCell6.Weight = 2.2704168811142345R
        '
        'XrTableRow2
        '
        Me.XrTableRow2.Cells.AddRange(New DevExpress.XtraReports.UI.XRTableCell() {Me.XrTableCell7, Me.XrTableCell10, Me.XrTableCell11, Me.XrTableCell12})
        Me.XrTableRow2.Name = "XrTableRow2"
        Me.XrTableRow2.Weight = 1.0R
        '
        'XrTableCell7
        '
        Me.XrTableCell7.Font = New DevExpress.Drawing.DXFont("Arial", 10.0!)
        Me.XrTableCell7.Name = "XrTableCell7"
        Me.XrTableCell7.StylePriority.UseFont = False
        Me.XrTableCell7.Text = "STANDARD AIRFLOW"
        Me.XrTableCell7.Weight = 3.4895832426813667R
        '
        'XrTableCell10
        '
        Me.XrTableCell10.BackColor = System.Drawing.Color.Gainsboro
        Me.XrTableCell10.Font = New DevExpress.Drawing.DXFont("Arial", 10.0!)
        Me.XrTableCell10.Name = "XrTableCell10"
        Me.XrTableCell10.StylePriority.UseBackColor = False
        Me.XrTableCell10.StylePriority.UseFont = False
        Me.XrTableCell10.StylePriority.UseTextAlignment = False
        Me.XrTableCell10.Text = "-"
        Me.XrTableCell10.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleCenter
        Me.XrTableCell10.Weight = 0.8854168126681576R
        '
        'XrTableCell11
        '
        Me.XrTableCell11.BackColor = System.Drawing.Color.Gainsboro
        Me.XrTableCell11.Name = "XrTableCell11"
        Me.XrTableCell11.StylePriority.UseBackColor = False
        Me.XrTableCell11.StylePriority.UseTextAlignment = False
        Me.XrTableCell11.Text = "-"
        Me.XrTableCell11.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleCenter
        Me.XrTableCell11.Weight = 0.8645824531846795R
        '
        'XrTableCell12
        '
        Me.XrTableCell12.Name = "XrTableCell12"
        Me.XrTableCell12.Text = "m³/h"
        Me.XrTableCell12.Weight = 2.270416881114235R
        '
        'XrTableRow3
        '
        Me.XrTableRow3.Cells.AddRange(New DevExpress.XtraReports.UI.XRTableCell() {Me.XrTableCell13, Me.XrTableCell16, Me.XrTableCell17, Me.XrTableCell18})
        Me.XrTableRow3.Name = "XrTableRow3"
        Me.XrTableRow3.Weight = 1.0R
        '
        'XrTableCell13
        '
        Me.XrTableCell13.Name = "XrTableCell13"
        Me.XrTableCell13.Text = "ACTUAL AIRFLOW"
        Me.XrTableCell13.Weight = 3.48958293750561R
        '
        'XrTableCell16
        '
        Me.XrTableCell16.BackColor = System.Drawing.Color.Gainsboro
        Me.XrTableCell16.Name = "XrTableCell16"
        Me.XrTableCell16.StylePriority.UseBackColor = False
        Me.XrTableCell16.StylePriority.UseTextAlignment = False
        Me.XrTableCell16.Text = "-"
        Me.XrTableCell16.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleCenter
        Me.XrTableCell16.Weight = 0.8854171178439139R
        '
        'XrTableCell17
        '
        Me.XrTableCell17.BackColor = System.Drawing.Color.Gainsboro
        Me.XrTableCell17.Name = "XrTableCell17"
        Me.XrTableCell17.StylePriority.UseBackColor = False
        Me.XrTableCell17.StylePriority.UseTextAlignment = False
        Me.XrTableCell17.Text = "-"
        Me.XrTableCell17.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleCenter
        Me.XrTableCell17.Weight = 0.8645824531846795R
        '
        'XrTableCell18
        '
        Me.XrTableCell18.Name = "XrTableCell18"
        Me.XrTableCell18.Text = "m³/h"
        Me.XrTableCell18.Weight = 2.270416881114235R
        '
        'XrTableRow4
        '
        Me.XrTableRow4.Cells.AddRange(New DevExpress.XtraReports.UI.XRTableCell() {Me.XrTableCell19, Me.XrTableCell22, Me.XrTableCell23, Me.XrTableCell24})
        Me.XrTableRow4.Name = "XrTableRow4"
        Me.XrTableRow4.Weight = 1.0R
        '
        'XrTableCell19
        '
        Me.XrTableCell19.Name = "XrTableCell19"
        Me.XrTableCell19.Text = "TEMPERATURE"
        Me.XrTableCell19.Weight = 3.4895826323298538R
        '
        'XrTableCell22
        '
        Me.XrTableCell22.BackColor = System.Drawing.Color.Gainsboro
        Me.XrTableCell22.Name = "XrTableCell22"
        Me.XrTableCell22.StylePriority.UseBackColor = False
        Me.XrTableCell22.StylePriority.UseTextAlignment = False
        Me.XrTableCell22.Text = "-"
        Me.XrTableCell22.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleCenter
        Me.XrTableCell22.Weight = 0.8854174230196705R
        '
        'XrTableCell23
        '
        Me.XrTableCell23.BackColor = System.Drawing.Color.Gainsboro
        Me.XrTableCell23.Name = "XrTableCell23"
        Me.XrTableCell23.StylePriority.UseBackColor = False
        Me.XrTableCell23.StylePriority.UseTextAlignment = False
        Me.XrTableCell23.Text = "-"
        Me.XrTableCell23.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleCenter
        Me.XrTableCell23.Weight = 0.8645824531846795R
        '
        'XrTableCell24
        '
        Me.XrTableCell24.Name = "XrTableCell24"
        Me.XrTableCell24.Text = "°C"
        Me.XrTableCell24.Weight = 2.270416881114235R
        '
        'XrTableRow5
        '
        Me.XrTableRow5.Cells.AddRange(New DevExpress.XtraReports.UI.XRTableCell() {Me.XrTableCell25, Me.XrTableCell28, Me.XrTableCell29, Me.XrTableCell30})
        Me.XrTableRow5.Name = "XrTableRow5"
        Me.XrTableRow5.Weight = 1.0R
        '
        'XrTableCell25
        '
        Me.XrTableCell25.Name = "XrTableCell25"
        Me.XrTableCell25.Text = "ABSOLUTE HUMIDITY "
        Me.XrTableCell25.Weight = 3.4895826323298538R
        '
        'XrTableCell28
        '
        Me.XrTableCell28.BackColor = System.Drawing.Color.Gainsboro
        Me.XrTableCell28.Name = "XrTableCell28"
        Me.XrTableCell28.StylePriority.UseBackColor = False
        Me.XrTableCell28.StylePriority.UseTextAlignment = False
        Me.XrTableCell28.Text = "-"
        Me.XrTableCell28.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleCenter
        Me.XrTableCell28.Weight = 0.8854174230196705R
        '
        'XrTableCell29
        '
        Me.XrTableCell29.BackColor = System.Drawing.Color.Gainsboro
        Me.XrTableCell29.Name = "XrTableCell29"
        Me.XrTableCell29.StylePriority.UseBackColor = False
        Me.XrTableCell29.StylePriority.UseTextAlignment = False
        Me.XrTableCell29.Text = "-"
        Me.XrTableCell29.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleCenter
        Me.XrTableCell29.Weight = 0.8645824531846795R
        '
        'XrTableCell30
        '
        Me.XrTableCell30.Name = "XrTableCell30"
        Me.XrTableCell30.Text = "g/kg"
        Me.XrTableCell30.Weight = 2.270416881114235R
        '
        'XrTableRow6
        '
        Me.XrTableRow6.Cells.AddRange(New DevExpress.XtraReports.UI.XRTableCell() {Me.XrTableCell31, Me.XrTableCell34, Me.XrTableCell35, Me.XrTableCell36})
        Me.XrTableRow6.Name = "XrTableRow6"
        Me.XrTableRow6.Weight = 1.0R
        '
        'XrTableCell31
        '
        Me.XrTableCell31.Name = "XrTableCell31"
        Me.XrTableCell31.Text = "RELATIVE HUMIDITY"
        Me.XrTableCell31.Weight = 3.4895826323298538R
        '
        'XrTableCell34
        '
        Me.XrTableCell34.BackColor = System.Drawing.Color.Gainsboro
        Me.XrTableCell34.Name = "XrTableCell34"
        Me.XrTableCell34.StylePriority.UseBackColor = False
        Me.XrTableCell34.StylePriority.UseTextAlignment = False
        Me.XrTableCell34.Text = "-"
        Me.XrTableCell34.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleCenter
        Me.XrTableCell34.Weight = 0.8854174230196705R
        '
        'XrTableCell35
        '
        Me.XrTableCell35.BackColor = System.Drawing.Color.Gainsboro
        Me.XrTableCell35.Name = "XrTableCell35"
        Me.XrTableCell35.StylePriority.UseBackColor = False
        Me.XrTableCell35.StylePriority.UseTextAlignment = False
        Me.XrTableCell35.Text = "-"
        Me.XrTableCell35.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleCenter
        Me.XrTableCell35.Weight = 0.8645824531846795R
        '
        'XrTableCell36
        '
        Me.XrTableCell36.Name = "XrTableCell36"
        Me.XrTableCell36.Text = "%"
        Me.XrTableCell36.Weight = 2.270416881114235R
        '
        'XrTableRow7
        '
        Me.XrTableRow7.Cells.AddRange(New DevExpress.XtraReports.UI.XRTableCell() {Me.XrTableCell37, Me.XrTableCell40, Me.XrTableCell41, Me.XrTableCell42})
        Me.XrTableRow7.Name = "XrTableRow7"
        Me.XrTableRow7.Weight = 1.0R
        '
        'XrTableCell37
        '
        Me.XrTableCell37.Name = "XrTableCell37"
        Me.XrTableCell37.Text = "ENTHALPY"
        Me.XrTableCell37.Weight = 3.4895826323298538R
        '
        'XrTableCell40
        '
        Me.XrTableCell40.BackColor = System.Drawing.Color.Gainsboro
        Me.XrTableCell40.Name = "XrTableCell40"
        Me.XrTableCell40.StylePriority.UseBackColor = False
        Me.XrTableCell40.StylePriority.UseTextAlignment = False
        Me.XrTableCell40.Text = "-"
        Me.XrTableCell40.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleCenter
        Me.XrTableCell40.Weight = 0.8854174230196705R
        '
        'XrTableCell41
        '
        Me.XrTableCell41.BackColor = System.Drawing.Color.Gainsboro
        Me.XrTableCell41.Name = "XrTableCell41"
        Me.XrTableCell41.StylePriority.UseBackColor = False
        Me.XrTableCell41.StylePriority.UseTextAlignment = False
        Me.XrTableCell41.Text = "-"
        Me.XrTableCell41.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleCenter
        Me.XrTableCell41.Weight = 0.8645824531846795R
        '
        'XrTableCell42
        '
        Me.XrTableCell42.Name = "XrTableCell42"
        Me.XrTableCell42.Text = "kJ/kg"
        Me.XrTableCell42.Weight = 2.270416881114235R
        '
        'TopMargin
        '
        Me.TopMargin.HeightF = 51.0!
        Me.TopMargin.Name = "TopMargin"
        Me.TopMargin.Padding = New DevExpress.XtraPrinting.PaddingInfo(0, 0, 0, 0, 100.0!)
        Me.TopMargin.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopLeft
        '
        'BottomMargin
        '
        Me.BottomMargin.HeightF = 26.04167!
        Me.BottomMargin.Name = "BottomMargin"
        Me.BottomMargin.Padding = New DevExpress.XtraPrinting.PaddingInfo(0, 0, 0, 0, 100.0!)
        Me.BottomMargin.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopLeft
        '
        'ReportHeader
        '
        Me.ReportHeader.Controls.AddRange(New DevExpress.XtraReports.UI.XRControl() {Me.XrPictureBox1, Me.XrPictureBox2, Me.XrLblExchanger_Type, Me.XrLabel7, Me.XrLabel6, Me.XrLabel5, Me.XrLabel4, Me.XrLabel3, Me.XrLabel1, Me.XrLabel2})
        Me.ReportHeader.HeightF = 182.1667!
        Me.ReportHeader.Name = "ReportHeader"
        '
        'XrPictureBox1
        '
        Me.XrPictureBox1.Image = CType(resources.GetObject("XrPictureBox1.Image"), System.Drawing.Image)
        Me.XrPictureBox1.LocationFloat = New DevExpress.Utils.PointFloat(3.178914E-05!, 0.0!)
        Me.XrPictureBox1.Name = "XrPictureBox1"
        Me.XrPictureBox1.SizeF = New System.Drawing.SizeF(95.0!, 84.79166!)
        Me.XrPictureBox1.Sizing = DevExpress.XtraPrinting.ImageSizeMode.StretchImage
        '
        'XrPictureBox2
        '
        Me.XrPictureBox2.Image = CType(resources.GetObject("XrPictureBox2.Image"), System.Drawing.Image)
        Me.XrPictureBox2.LocationFloat = New DevExpress.Utils.PointFloat(558.9163!, 0.0!)
        Me.XrPictureBox2.Name = "XrPictureBox2"
        Me.XrPictureBox2.SizeF = New System.Drawing.SizeF(192.0836!, 77.625!)
        '
        'XrLblExchanger_Type
        '
        Me.XrLblExchanger_Type.Font = New DevExpress.Drawing.DXFont("Arial", 12.0!)
        Me.XrLblExchanger_Type.LocationFloat = New DevExpress.Utils.PointFloat(389.5833!, 150.7501!)
        Me.XrLblExchanger_Type.Name = "XrLblExchanger_Type"
        Me.XrLblExchanger_Type.NavigateUrl = "www.vendor.example"
        Me.XrLblExchanger_Type.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrLblExchanger_Type.SizeF = New System.Drawing.SizeF(361.4166!, 23.0!)
        Me.XrLblExchanger_Type.StylePriority.UseFont = False
        Me.XrLblExchanger_Type.Text = "type"
        '
        'XrLabel7
        '
        Me.XrLabel7.Font = New DevExpress.Drawing.DXFont("Arial", 12.0!)
        Me.XrLabel7.LocationFloat = New DevExpress.Utils.PointFloat(338.5417!, 150.7501!)
        Me.XrLabel7.Name = "XrLabel7"
        Me.XrLabel7.NavigateUrl = "www.vendor.example"
        Me.XrLabel7.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrLabel7.SizeF = New System.Drawing.SizeF(51.04163!, 23.0!)
        Me.XrLabel7.StylePriority.UseFont = False
        Me.XrLabel7.Text = "Type:"
        '
        'XrLabel6
        '
        Me.XrLabel6.Font = New DevExpress.Drawing.DXFont("Arial", 11.0!)
        Me.XrLabel6.LocationFloat = New DevExpress.Utils.PointFloat(0.0!, 155.9584!)
        Me.XrLabel6.Name = "XrLabel6"
        Me.XrLabel6.NavigateUrl = "www.vendor.example"
        Me.XrLabel6.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrLabel6.SizeF = New System.Drawing.SizeF(198.9583!, 17.79167!)
        Me.XrLabel6.StylePriority.UseFont = False
        Me.XrLabel6.Text = "www.vendor.example"
        '
        'XrLabel5
        '
        Me.XrLabel5.Font = New DevExpress.Drawing.DXFont("Arial", 11.0!)
        Me.XrLabel5.LocationFloat = New DevExpress.Utils.PointFloat(0.0!, 138.1667!)
        Me.XrLabel5.Name = "XrLabel5"
        Me.XrLabel5.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrLabel5.SizeF = New System.Drawing.SizeF(198.9583!, 17.79167!)
        Me.XrLabel5.StylePriority.UseFont = False
        Me.XrLabel5.Text = "Tel.: +00 000 000000"
        '
        'XrLabel4
        '
        Me.XrLabel4.Font = New DevExpress.Drawing.DXFont("Arial", 11.0!)
        Me.XrLabel4.LocationFloat = New DevExpress.Utils.PointFloat(0.0!, 120.375!)
        Me.XrLabel4.Name = "XrLabel4"
        Me.XrLabel4.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrLabel4.SizeF = New System.Drawing.SizeF(198.9583!, 17.79167!)
        Me.XrLabel4.StylePriority.UseFont = False
        Me.XrLabel4.Text = "1000 AA Sampletown"
        '
        'XrLabel3
        '
        Me.XrLabel3.Font = New DevExpress.Drawing.DXFont("Arial", 11.0!)
        Me.XrLabel3.LocationFloat = New DevExpress.Utils.PointFloat(0.0!, 102.5833!)
        Me.XrLabel3.Name = "XrLabel3"
        Me.XrLabel3.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrLabel3.SizeF = New System.Drawing.SizeF(198.9583!, 17.79168!)
        Me.XrLabel3.StylePriority.UseFont = False
        Me.XrLabel3.Text = "PO Box 100"
        '
        'XrLabel1
        '
        Me.XrLabel1.Font = New DevExpress.Drawing.DXFont("Arial", 12.0!, DevExpress.Drawing.DXFontStyle.Bold)
        Me.XrLabel1.LocationFloat = New DevExpress.Utils.PointFloat(338.5417!, 127.7501!)
        Me.XrLabel1.Name = "XrLabel1"
        Me.XrLabel1.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrLabel1.SizeF = New System.Drawing.SizeF(412.4583!, 22.99998!)
        Me.XrLabel1.StylePriority.UseFont = False
        Me.XrLabel1.Text = "COUNTERFLOW HEAT EXCHANGER DATA SHEET"
        '
        'XrLabel2
        '
        Me.XrLabel2.Font = New DevExpress.Drawing.DXFont("Arial", 11.0!, DevExpress.Drawing.DXFontStyle.Bold)
        Me.XrLabel2.LocationFloat = New DevExpress.Utils.PointFloat(0.0!, 84.79166!)
        Me.XrLabel2.Name = "XrLabel2"
        Me.XrLabel2.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrLabel2.SizeF = New System.Drawing.SizeF(198.9583!, 17.79167!)
        Me.XrLabel2.StylePriority.UseFont = False
        Me.XrLabel2.Text = "Symetia HeatX"
        '
        'PageFooter
        '
        Me.PageFooter.Controls.AddRange(New DevExpress.XtraReports.UI.XRControl() {Me.XrLblDateTimeStamp, Me.XrLblLicensedTo, Me.XrLblSoftwareVersion, Me.XrLblFileVersion, Me.XrLblProgramName})
        Me.PageFooter.HeightF = 112.5417!
        Me.PageFooter.Name = "PageFooter"
        '
        'XrLblDateTimeStamp
        '
        Me.XrLblDateTimeStamp.Font = New DevExpress.Drawing.DXFont("Arial", 8.0!)
        Me.XrLblDateTimeStamp.ForeColor = System.Drawing.Color.DimGray
        Me.XrLblDateTimeStamp.LocationFloat = New DevExpress.Utils.PointFloat(0.0!, 53.16658!)
        Me.XrLblDateTimeStamp.Name = "XrLblDateTimeStamp"
        Me.XrLblDateTimeStamp.NavigateUrl = "www.vendor.example"
        Me.XrLblDateTimeStamp.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrLblDateTimeStamp.SizeF = New System.Drawing.SizeF(523.9583!, 14.66662!)
        Me.XrLblDateTimeStamp.StylePriority.UseFont = False
        Me.XrLblDateTimeStamp.StylePriority.UseForeColor = False
        Me.XrLblDateTimeStamp.Text = "date time stamp"
        '
        'XrLblLicensedTo
        '
        Me.XrLblLicensedTo.Font = New DevExpress.Drawing.DXFont("Arial", 8.0!)
        Me.XrLblLicensedTo.ForeColor = System.Drawing.Color.DimGray
        Me.XrLblLicensedTo.LocationFloat = New DevExpress.Utils.PointFloat(0.0!, 38.49996!)
        Me.XrLblLicensedTo.Name = "XrLblLicensedTo"
        Me.XrLblLicensedTo.NavigateUrl = "www.vendor.example"
        Me.XrLblLicensedTo.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrLblLicensedTo.SizeF = New System.Drawing.SizeF(523.9583!, 14.66662!)
        Me.XrLblLicensedTo.StylePriority.UseFont = False
        Me.XrLblLicensedTo.StylePriority.UseForeColor = False
        Me.XrLblLicensedTo.Text = "Software licensed to"
        '
        'XrLblSoftwareVersion
        '
        Me.XrLblSoftwareVersion.Font = New DevExpress.Drawing.DXFont("Arial", 8.0!)
        Me.XrLblSoftwareVersion.ForeColor = System.Drawing.Color.DimGray
        Me.XrLblSoftwareVersion.LocationFloat = New DevExpress.Utils.PointFloat(0.0!, 83.20834!)
        Me.XrLblSoftwareVersion.Name = "XrLblSoftwareVersion"
        Me.XrLblSoftwareVersion.NavigateUrl = "www.vendor.example"
        Me.XrLblSoftwareVersion.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrLblSoftwareVersion.SizeF = New System.Drawing.SizeF(523.9583!, 14.66667!)
        Me.XrLblSoftwareVersion.StylePriority.UseFont = False
        Me.XrLblSoftwareVersion.StylePriority.UseForeColor = False
        Me.XrLblSoftwareVersion.Text = "Software version"
        '
        'XrLblFileVersion
        '
        Me.XrLblFileVersion.Font = New DevExpress.Drawing.DXFont("Arial", 8.0!)
        Me.XrLblFileVersion.ForeColor = System.Drawing.Color.DimGray
        Me.XrLblFileVersion.LocationFloat = New DevExpress.Utils.PointFloat(0.0!, 97.87496!)
        Me.XrLblFileVersion.Name = "XrLblFileVersion"
        Me.XrLblFileVersion.NavigateUrl = "www.vendor.example"
        Me.XrLblFileVersion.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrLblFileVersion.SizeF = New System.Drawing.SizeF(523.9583!, 14.66667!)
        Me.XrLblFileVersion.StylePriority.UseFont = False
        Me.XrLblFileVersion.StylePriority.UseForeColor = False
        Me.XrLblFileVersion.Text = "File version"
        '
        'XrLblProgramName
        '
        Me.XrLblProgramName.Font = New DevExpress.Drawing.DXFont("Arial", 8.0!)
        Me.XrLblProgramName.ForeColor = System.Drawing.Color.DimGray
        Me.XrLblProgramName.LocationFloat = New DevExpress.Utils.PointFloat(0.0!, 68.54172!)
        Me.XrLblProgramName.Name = "XrLblProgramName"
        Me.XrLblProgramName.NavigateUrl = "www.vendor.example"
        Me.XrLblProgramName.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrLblProgramName.SizeF = New System.Drawing.SizeF(523.9583!, 14.66667!)
        Me.XrLblProgramName.StylePriority.UseFont = False
        Me.XrLblProgramName.StylePriority.UseForeColor = False
        Me.XrLblProgramName.Text = "Program name"
        '
        'rptDataSheet_Summer_BP
        '
        Me.Bands.AddRange(New DevExpress.XtraReports.UI.Band() {Me.Detail, Me.TopMargin, Me.BottomMargin, Me.ReportHeader, Me.PageFooter})
        Me.Margins = New DevExpress.Drawing.DXMargins(49.0!, 27.0!, 51.0!, 26.0!)
        Me.PageHeight = 1169
        Me.PageWidth = 827
        Me.PaperKind = DevExpress.Drawing.Printing.DXPaperKind.A4
        Me.ScriptLanguage = DevExpress.XtraReports.ScriptLanguage.VisualBasic
        Me.Version = "14.1"
        CType(Me.XrTable2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.XrTable1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me, System.ComponentModel.ISupportInitialize).EndInit()

    End Sub

    Friend WithEvents Detail As DevExpress.XtraReports.UI.DetailBand
    Friend WithEvents XrLabel33 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrLabel32 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrLabel34 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrLabel22 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrLabel20 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrLabel18 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrLabel36 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrLabel9 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrLabel21 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrLabel31 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrLabel30 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrLabel29 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrLabel27 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrLabel25 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrLabel28 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrLabel26 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrLabel24 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrLabel12 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrLabel10 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrLabel14 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrLabel13 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrLabel11 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrLabel8 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrTable2 As DevExpress.XtraReports.UI.XRTable
    Friend WithEvents XrTableRow8 As DevExpress.XtraReports.UI.XRTableRow
    Friend WithEvents XrTableCell43 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents XrTableCell46 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents XrTableCell47 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents XrTableCell48 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents XrTableRow9 As DevExpress.XtraReports.UI.XRTableRow
    Friend WithEvents XrTableCell49 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents XrTableCell54 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents XrTableRow10 As DevExpress.XtraReports.UI.XRTableRow
    Friend WithEvents XrTableCell55 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents XrTableCell60 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents XrTableRow11 As DevExpress.XtraReports.UI.XRTableRow
    Friend WithEvents XrTableCell61 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents XrTableCell66 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents XrTableRow12 As DevExpress.XtraReports.UI.XRTableRow
    Friend WithEvents XrTableCell67 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents XrTableCell72 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents XrTableRow13 As DevExpress.XtraReports.UI.XRTableRow
    Friend WithEvents XrTableCell73 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents XrTableCell78 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents XrTableRow14 As DevExpress.XtraReports.UI.XRTableRow
    Friend WithEvents XrTableCell79 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents XrTableCell84 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents XrTableRow15 As DevExpress.XtraReports.UI.XRTableRow
    Friend WithEvents XrTableCell85 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents XrTableCell90 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents XrTableRow16 As DevExpress.XtraReports.UI.XRTableRow
    Friend WithEvents XrTableCell91 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents XrTableCell96 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents XrTableRow17 As DevExpress.XtraReports.UI.XRTableRow
    Friend WithEvents XrTableCell97 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents XrTableCell102 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents XrTableRow18 As DevExpress.XtraReports.UI.XRTableRow
    Friend WithEvents XrTableCell103 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents XrTableCell108 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents XrTableRow19 As DevExpress.XtraReports.UI.XRTableRow
    Friend WithEvents XrTableCell109 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents XrTableCell114 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents XrTableRow20 As DevExpress.XtraReports.UI.XRTableRow
    Friend WithEvents XrTableCell115 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents XrTableCell119 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents XrTableCell120 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents XrTable1 As DevExpress.XtraReports.UI.XRTable
    Friend WithEvents XrTableRow1 As DevExpress.XtraReports.UI.XRTableRow
    Friend WithEvents XrTableCell1 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents XrTableCell4 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents XrTableCell5 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents XrTableCell6 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents XrTableRow2 As DevExpress.XtraReports.UI.XRTableRow
    Friend WithEvents XrTableCell7 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents XrTableCell12 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents XrTableRow3 As DevExpress.XtraReports.UI.XRTableRow
    Friend WithEvents XrTableCell13 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents XrTableCell18 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents XrTableRow4 As DevExpress.XtraReports.UI.XRTableRow
    Friend WithEvents XrTableCell19 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents XrTableCell24 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents XrTableRow5 As DevExpress.XtraReports.UI.XRTableRow
    Friend WithEvents XrTableCell25 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents XrTableCell30 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents XrTableRow6 As DevExpress.XtraReports.UI.XRTableRow
    Friend WithEvents XrTableCell31 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents XrTableCell36 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents XrTableRow7 As DevExpress.XtraReports.UI.XRTableRow
    Friend WithEvents XrTableCell37 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents XrTableCell42 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents TopMargin As DevExpress.XtraReports.UI.TopMarginBand
    Friend WithEvents BottomMargin As DevExpress.XtraReports.UI.BottomMarginBand
    Friend WithEvents ReportHeader As DevExpress.XtraReports.UI.ReportHeaderBand
    Friend WithEvents XrPictureBox2 As DevExpress.XtraReports.UI.XRPictureBox
    Friend WithEvents XrLabel7 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrLabel6 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrLabel5 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrLabel4 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrLabel3 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrLabel1 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrLabel2 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents PageFooter As DevExpress.XtraReports.UI.PageFooterBand
End Class
End Namespace
