Namespace ZalleNia
Partial Class rptDataSheet_C_WinterSummer_BP
    Inherits DevExpress.XtraReports.UI.XtraReport

    Public Sub New()
        MyBase.New()
        'This call is required by the designer.
        InitializeComponent()
    End Sub

    'NOTE: The following procedure is required by the DevExpress Report Designer
    'It can be modified using the DevExpress Report Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponent()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(rptDataSheet_C_WinterSummer_BP))
        Detail = New DevExpress.XtraReports.UI.DetailBand()
        XrLabel33 = New DevExpress.XtraReports.UI.XRLabel()
        XrLblExchanger_Total_With = New DevExpress.XtraReports.UI.XRLabel()
        XrLabel36 = New DevExpress.XtraReports.UI.XRLabel()
        XrLabel32 = New DevExpress.XtraReports.UI.XRLabel()
        XrLblExchanger_OpeningHeight = New DevExpress.XtraReports.UI.XRLabel()
        XrLabel34 = New DevExpress.XtraReports.UI.XRLabel()
        XrLabel31 = New DevExpress.XtraReports.UI.XRLabel()
        XrLabel30 = New DevExpress.XtraReports.UI.XRLabel()
        XrLabel29 = New DevExpress.XtraReports.UI.XRLabel()
        XrLabel27 = New DevExpress.XtraReports.UI.XRLabel()
        XrLabel25 = New DevExpress.XtraReports.UI.XRLabel()
        XrLabel28 = New DevExpress.XtraReports.UI.XRLabel()
        XrLabel26 = New DevExpress.XtraReports.UI.XRLabel()
        XrLblNorm308_Capacity = New DevExpress.XtraReports.UI.XRLabel()
        XrLabel24 = New DevExpress.XtraReports.UI.XRLabel()
        XrLblNorm308_Efficiency = New DevExpress.XtraReports.UI.XRLabel()
        XrLabel22 = New DevExpress.XtraReports.UI.XRLabel()
        XrLabel20 = New DevExpress.XtraReports.UI.XRLabel()
        XrLabel18 = New DevExpress.XtraReports.UI.XRLabel()
        XrLabel9 = New DevExpress.XtraReports.UI.XRLabel()
        XrLblExchanger_Bypass_With = New DevExpress.XtraReports.UI.XRLabel()
        XrLabel23 = New DevExpress.XtraReports.UI.XRLabel()
        XrLblExchanger_Width = New DevExpress.XtraReports.UI.XRLabel()
        XrLabel21 = New DevExpress.XtraReports.UI.XRLabel()
        XrLabel16 = New DevExpress.XtraReports.UI.XRLabel()
        XrLabel17 = New DevExpress.XtraReports.UI.XRLabel()
        XrLblExchanger_Length = New DevExpress.XtraReports.UI.XRLabel()
        XrLabel19 = New DevExpress.XtraReports.UI.XRLabel()
        XrLblExchanger_Height = New DevExpress.XtraReports.UI.XRLabel()
        XrPictureBox4 = New DevExpress.XtraReports.UI.XRPictureBox()
        XrLabel12 = New DevExpress.XtraReports.UI.XRLabel()
        XrLblExchanger_QuantityAndSizes = New DevExpress.XtraReports.UI.XRLabel()
        XrLblExchanger_Quantity = New DevExpress.XtraReports.UI.XRLabel()
        XrLabel10 = New DevExpress.XtraReports.UI.XRLabel()
        XrLabel15 = New DevExpress.XtraReports.UI.XRLabel()
        XrLabel14 = New DevExpress.XtraReports.UI.XRLabel()
        XrLblTotalPrice = New DevExpress.XtraReports.UI.XRLabel()
        XrLabel13 = New DevExpress.XtraReports.UI.XRLabel()
        XrLblTotalWeight = New DevExpress.XtraReports.UI.XRLabel()
        XrLabel11 = New DevExpress.XtraReports.UI.XRLabel()
        XrLabel8 = New DevExpress.XtraReports.UI.XRLabel()
        XrLblBarometricPressure = New DevExpress.XtraReports.UI.XRLabel()
        XrTable2 = New DevExpress.XtraReports.UI.XRTable()
        XrTableRow8 = New DevExpress.XtraReports.UI.XRTableRow()
        XrTableCell43 = New DevExpress.XtraReports.UI.XRTableCell()
        XrTableCell44 = New DevExpress.XtraReports.UI.XRTableCell()
        XrTableCell45 = New DevExpress.XtraReports.UI.XRTableCell()
        XrTableCell46 = New DevExpress.XtraReports.UI.XRTableCell()
        XrTableCell47 = New DevExpress.XtraReports.UI.XRTableCell()
        XrTableCell48 = New DevExpress.XtraReports.UI.XRTableCell()
        XrTableRow9 = New DevExpress.XtraReports.UI.XRTableRow()
        XrTableCell49 = New DevExpress.XtraReports.UI.XRTableCell()
        XrTableCell50 = New DevExpress.XtraReports.UI.XRTableCell()
        XrTableCell51 = New DevExpress.XtraReports.UI.XRTableCell()
        XrTableCell52 = New DevExpress.XtraReports.UI.XRTableCell()
        XrTableCell53 = New DevExpress.XtraReports.UI.XRTableCell()
        XrTableCell54 = New DevExpress.XtraReports.UI.XRTableCell()
        XrTableRow21 = New DevExpress.XtraReports.UI.XRTableRow()
        XrTableCell121 = New DevExpress.XtraReports.UI.XRTableCell()
        XrTableCell122 = New DevExpress.XtraReports.UI.XRTableCell()
        XrTableCell123 = New DevExpress.XtraReports.UI.XRTableCell()
        XrTableCell124 = New DevExpress.XtraReports.UI.XRTableCell()
        XrTableCell125 = New DevExpress.XtraReports.UI.XRTableCell()
        XrTableCell126 = New DevExpress.XtraReports.UI.XRTableCell()
        XrTableRow10 = New DevExpress.XtraReports.UI.XRTableRow()
        XrTableCell55 = New DevExpress.XtraReports.UI.XRTableCell()
        XrTableCell56 = New DevExpress.XtraReports.UI.XRTableCell()
        XrTableCell57 = New DevExpress.XtraReports.UI.XRTableCell()
        XrTableCell58 = New DevExpress.XtraReports.UI.XRTableCell()
        XrTableCell59 = New DevExpress.XtraReports.UI.XRTableCell()
        XrTableCell60 = New DevExpress.XtraReports.UI.XRTableCell()
        XrTableRow11 = New DevExpress.XtraReports.UI.XRTableRow()
        XrTableCell61 = New DevExpress.XtraReports.UI.XRTableCell()
        XrTableCell62 = New DevExpress.XtraReports.UI.XRTableCell()
        XrTableCell63 = New DevExpress.XtraReports.UI.XRTableCell()
        XrTableCell64 = New DevExpress.XtraReports.UI.XRTableCell()
        XrTableCell65 = New DevExpress.XtraReports.UI.XRTableCell()
        XrTableCell66 = New DevExpress.XtraReports.UI.XRTableCell()
        XrTableRow12 = New DevExpress.XtraReports.UI.XRTableRow()
        XrTableCell67 = New DevExpress.XtraReports.UI.XRTableCell()
        XrTableCell68 = New DevExpress.XtraReports.UI.XRTableCell()
        XrTableCell69 = New DevExpress.XtraReports.UI.XRTableCell()
        XrTableCell70 = New DevExpress.XtraReports.UI.XRTableCell()
        XrTableCell71 = New DevExpress.XtraReports.UI.XRTableCell()
        XrTableCell72 = New DevExpress.XtraReports.UI.XRTableCell()
        XrTableRow13 = New DevExpress.XtraReports.UI.XRTableRow()
        XrTableCell73 = New DevExpress.XtraReports.UI.XRTableCell()
        XrTableCell74 = New DevExpress.XtraReports.UI.XRTableCell()
        XrTableCell75 = New DevExpress.XtraReports.UI.XRTableCell()
        XrTableCell76 = New DevExpress.XtraReports.UI.XRTableCell()
        XrTableCell77 = New DevExpress.XtraReports.UI.XRTableCell()
        XrTableCell78 = New DevExpress.XtraReports.UI.XRTableCell()
        XrTableRow14 = New DevExpress.XtraReports.UI.XRTableRow()
        XrTableCell79 = New DevExpress.XtraReports.UI.XRTableCell()
        XrTableCell80 = New DevExpress.XtraReports.UI.XRTableCell()
        XrTableCell81 = New DevExpress.XtraReports.UI.XRTableCell()
        XrTableCell82 = New DevExpress.XtraReports.UI.XRTableCell()
        XrTableCell83 = New DevExpress.XtraReports.UI.XRTableCell()
        XrTableCell84 = New DevExpress.XtraReports.UI.XRTableCell()
        XrTableRow15 = New DevExpress.XtraReports.UI.XRTableRow()
        XrTableCell85 = New DevExpress.XtraReports.UI.XRTableCell()
        XrTableCell86 = New DevExpress.XtraReports.UI.XRTableCell()
        XrTableCell87 = New DevExpress.XtraReports.UI.XRTableCell()
        XrTableCell88 = New DevExpress.XtraReports.UI.XRTableCell()
        XrTableCell89 = New DevExpress.XtraReports.UI.XRTableCell()
        XrTableCell90 = New DevExpress.XtraReports.UI.XRTableCell()
        XrTableRow22 = New DevExpress.XtraReports.UI.XRTableRow()
        XrTableCell127 = New DevExpress.XtraReports.UI.XRTableCell()
        XrTableCell128 = New DevExpress.XtraReports.UI.XRTableCell()
        XrTableCell129 = New DevExpress.XtraReports.UI.XRTableCell()
        XrTableCell130 = New DevExpress.XtraReports.UI.XRTableCell()
        XrTableCell131 = New DevExpress.XtraReports.UI.XRTableCell()
        XrTableCell132 = New DevExpress.XtraReports.UI.XRTableCell()
        XrTableRow16 = New DevExpress.XtraReports.UI.XRTableRow()
        XrTableCell91 = New DevExpress.XtraReports.UI.XRTableCell()
        XrTableCell92 = New DevExpress.XtraReports.UI.XRTableCell()
        XrTableCell93 = New DevExpress.XtraReports.UI.XRTableCell()
        XrTableCell94 = New DevExpress.XtraReports.UI.XRTableCell()
        XrTableCell95 = New DevExpress.XtraReports.UI.XRTableCell()
        XrTableCell96 = New DevExpress.XtraReports.UI.XRTableCell()
        XrTableRow17 = New DevExpress.XtraReports.UI.XRTableRow()
        XrTableCell97 = New DevExpress.XtraReports.UI.XRTableCell()
        XrTableCell98 = New DevExpress.XtraReports.UI.XRTableCell()
        XrTableCell99 = New DevExpress.XtraReports.UI.XRTableCell()
        XrTableCell100 = New DevExpress.XtraReports.UI.XRTableCell()
        XrTableCell101 = New DevExpress.XtraReports.UI.XRTableCell()
        XrTableCell102 = New DevExpress.XtraReports.UI.XRTableCell()
        XrTableRow18 = New DevExpress.XtraReports.UI.XRTableRow()
        XrTableCell103 = New DevExpress.XtraReports.UI.XRTableCell()
        XrTableCell104 = New DevExpress.XtraReports.UI.XRTableCell()
        XrTableCell105 = New DevExpress.XtraReports.UI.XRTableCell()
        XrTableCell106 = New DevExpress.XtraReports.UI.XRTableCell()
        XrTableCell107 = New DevExpress.XtraReports.UI.XRTableCell()
        XrTableCell108 = New DevExpress.XtraReports.UI.XRTableCell()
        XrTableRow19 = New DevExpress.XtraReports.UI.XRTableRow()
        XrTableCell109 = New DevExpress.XtraReports.UI.XRTableCell()
        XrTableCell110 = New DevExpress.XtraReports.UI.XRTableCell()
        XrTableCell111 = New DevExpress.XtraReports.UI.XRTableCell()
        XrTableCell112 = New DevExpress.XtraReports.UI.XRTableCell()
        XrTableCell113 = New DevExpress.XtraReports.UI.XRTableCell()
        XrTableCell114 = New DevExpress.XtraReports.UI.XRTableCell()
        XrTableRow20 = New DevExpress.XtraReports.UI.XRTableRow()
        XrTableCell115 = New DevExpress.XtraReports.UI.XRTableCell()
        XrTableCell116 = New DevExpress.XtraReports.UI.XRTableCell()
        XrTableCell117 = New DevExpress.XtraReports.UI.XRTableCell()
        XrTableCell118 = New DevExpress.XtraReports.UI.XRTableCell()
        XrTableCell119 = New DevExpress.XtraReports.UI.XRTableCell()
        XrTableCell120 = New DevExpress.XtraReports.UI.XRTableCell()
        XrTableRow23 = New DevExpress.XtraReports.UI.XRTableRow()
        XrTableCell_PressDiffOnDP = New DevExpress.XtraReports.UI.XRTableCell()
        XrTableCell134 = New DevExpress.XtraReports.UI.XRTableCell()
        XrTableCell135 = New DevExpress.XtraReports.UI.XRTableCell()
        XrTableCell136 = New DevExpress.XtraReports.UI.XRTableCell()
        XrTableCell137 = New DevExpress.XtraReports.UI.XRTableCell()
        XrTableCell138 = New DevExpress.XtraReports.UI.XRTableCell()
        XrTable1 = New DevExpress.XtraReports.UI.XRTable()
        XrTableRow1 = New DevExpress.XtraReports.UI.XRTableRow()
        XrTableCell1 = New DevExpress.XtraReports.UI.XRTableCell()
        XrTableCell2 = New DevExpress.XtraReports.UI.XRTableCell()
        XrTableCell3 = New DevExpress.XtraReports.UI.XRTableCell()
        XrTableCell4 = New DevExpress.XtraReports.UI.XRTableCell()
        XrTableCell5 = New DevExpress.XtraReports.UI.XRTableCell()
        XrTableCell6 = New DevExpress.XtraReports.UI.XRTableCell()
        XrTableRow2 = New DevExpress.XtraReports.UI.XRTableRow()
        XrTableCell7 = New DevExpress.XtraReports.UI.XRTableCell()
        XrTableCell8 = New DevExpress.XtraReports.UI.XRTableCell()
        XrTableCell9 = New DevExpress.XtraReports.UI.XRTableCell()
        XrTableCell10 = New DevExpress.XtraReports.UI.XRTableCell()
        XrTableCell11 = New DevExpress.XtraReports.UI.XRTableCell()
        XrTableCell12 = New DevExpress.XtraReports.UI.XRTableCell()
        XrTableRow3 = New DevExpress.XtraReports.UI.XRTableRow()
        XrTableCell13 = New DevExpress.XtraReports.UI.XRTableCell()
        XrTableCell14 = New DevExpress.XtraReports.UI.XRTableCell()
        XrTableCell15 = New DevExpress.XtraReports.UI.XRTableCell()
        XrTableCell16 = New DevExpress.XtraReports.UI.XRTableCell()
        XrTableCell17 = New DevExpress.XtraReports.UI.XRTableCell()
        XrTableCell18 = New DevExpress.XtraReports.UI.XRTableCell()
        XrTableRow4 = New DevExpress.XtraReports.UI.XRTableRow()
        XrTableCell19 = New DevExpress.XtraReports.UI.XRTableCell()
        XrTableCell20 = New DevExpress.XtraReports.UI.XRTableCell()
        XrTableCell21 = New DevExpress.XtraReports.UI.XRTableCell()
        XrTableCell22 = New DevExpress.XtraReports.UI.XRTableCell()
        XrTableCell23 = New DevExpress.XtraReports.UI.XRTableCell()
        XrTableCell24 = New DevExpress.XtraReports.UI.XRTableCell()
        XrTableRow5 = New DevExpress.XtraReports.UI.XRTableRow()
        XrTableCell25 = New DevExpress.XtraReports.UI.XRTableCell()
        XrTableCell26 = New DevExpress.XtraReports.UI.XRTableCell()
        XrTableCell27 = New DevExpress.XtraReports.UI.XRTableCell()
        XrTableCell28 = New DevExpress.XtraReports.UI.XRTableCell()
        XrTableCell29 = New DevExpress.XtraReports.UI.XRTableCell()
        XrTableCell30 = New DevExpress.XtraReports.UI.XRTableCell()
        XrTableRow6 = New DevExpress.XtraReports.UI.XRTableRow()
        XrTableCell31 = New DevExpress.XtraReports.UI.XRTableCell()
        XrTableCell32 = New DevExpress.XtraReports.UI.XRTableCell()
        XrTableCell33 = New DevExpress.XtraReports.UI.XRTableCell()
        XrTableCell34 = New DevExpress.XtraReports.UI.XRTableCell()
        XrTableCell35 = New DevExpress.XtraReports.UI.XRTableCell()
        XrTableCell36 = New DevExpress.XtraReports.UI.XRTableCell()
        XrTableRow7 = New DevExpress.XtraReports.UI.XRTableRow()
        XrTableCell37 = New DevExpress.XtraReports.UI.XRTableCell()
        XrTableCell38 = New DevExpress.XtraReports.UI.XRTableCell()
        XrTableCell39 = New DevExpress.XtraReports.UI.XRTableCell()
        XrTableCell40 = New DevExpress.XtraReports.UI.XRTableCell()
        XrTableCell41 = New DevExpress.XtraReports.UI.XRTableCell()
        XrTableCell42 = New DevExpress.XtraReports.UI.XRTableCell()
        TopMargin = New DevExpress.XtraReports.UI.TopMarginBand()
        BottomMargin = New DevExpress.XtraReports.UI.BottomMarginBand()
        ReportHeader = New DevExpress.XtraReports.UI.ReportHeaderBand()
        XrPictureBox1 = New DevExpress.XtraReports.UI.XRPictureBox()
        XrPictureBox2 = New DevExpress.XtraReports.UI.XRPictureBox()
        XrLblExchanger_Type = New DevExpress.XtraReports.UI.XRLabel()
        XrLabel7 = New DevExpress.XtraReports.UI.XRLabel()
        XrLabel6 = New DevExpress.XtraReports.UI.XRLabel()
        XrLabel5 = New DevExpress.XtraReports.UI.XRLabel()
        XrLabel4 = New DevExpress.XtraReports.UI.XRLabel()
        XrLabel3 = New DevExpress.XtraReports.UI.XRLabel()
        XrLabel1 = New DevExpress.XtraReports.UI.XRLabel()
        XrLabel2 = New DevExpress.XtraReports.UI.XRLabel()
        PageFooter = New DevExpress.XtraReports.UI.PageFooterBand()
        XrLblDateTimeStamp = New DevExpress.XtraReports.UI.XRLabel()
        XrLblLicensedTo = New DevExpress.XtraReports.UI.XRLabel()
        XrLblSoftwareVersion = New DevExpress.XtraReports.UI.XRLabel()
        XrLblFileVersion = New DevExpress.XtraReports.UI.XRLabel()
        XrLblProgramName = New DevExpress.XtraReports.UI.XRLabel()
        CType(XrTable2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(XrTable1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me, System.ComponentModel.ISupportInitialize).BeginInit()
        ' 
        ' Detail
        ' 
        Detail.Controls.AddRange(New DevExpress.XtraReports.UI.XRControl() {XrLabel33, XrLblExchanger_Total_With, XrLabel36, XrLabel32, XrLblExchanger_OpeningHeight, XrLabel34, XrLabel31, XrLabel30, XrLabel29, XrLabel27, XrLabel25, XrLabel28, XrLabel26, XrLblNorm308_Capacity, XrLabel24, XrLblNorm308_Efficiency, XrLabel22, XrLabel20, XrLabel18, XrLabel9, XrLblExchanger_Bypass_With, XrLabel23, XrLblExchanger_Width, XrLabel21, XrLabel16, XrLabel17, XrLblExchanger_Length, XrLabel19, XrLblExchanger_Height, XrPictureBox4, XrLabel12, XrLblExchanger_QuantityAndSizes, XrLblExchanger_Quantity, XrLabel10, XrLabel15, XrLabel14, XrLblTotalPrice, XrLabel13, XrLblTotalWeight, XrLabel11, XrLabel8, XrLblBarometricPressure, XrTable2, XrTable1})
        Detail.HeightF = 730.1666F
        Detail.Name = "Detail"
        Detail.Padding = New DevExpress.XtraPrinting.PaddingInfo(0, 0, 0, 0, 100F)
        Detail.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopLeft
        ' 
        ' XrLabel33
        ' 
        XrLabel33.Font = New DevExpress.Drawing.DXFont("Arial", 11F)
        XrLabel33.LocationFloat = New DevExpress.Utils.PointFloat(338.5418F, 665.3958F)
        XrLabel33.Name = "XrLabel33"
        XrLabel33.NavigateUrl = "www.vendor.example"
        XrLabel33.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100F)
        XrLabel33.SizeF = New System.Drawing.SizeF(69.74985F, 19.875F)
        XrLabel33.StylePriority.UseFont = False
        XrLabel33.StylePriority.UseTextAlignment = False
        XrLabel33.Text = "C+C1 ="
        XrLabel33.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopLeft
        ' 
        ' XrLblExchanger_Total_With
        ' 
        XrLblExchanger_Total_With.Font = New DevExpress.Drawing.DXFont("Arial", 11F)
        XrLblExchanger_Total_With.LocationFloat = New DevExpress.Utils.PointFloat(408.2916F, 665.3955F)
        XrLblExchanger_Total_With.Name = "XrLblExchanger_Total_With"
        XrLblExchanger_Total_With.NavigateUrl = "www.vendor.example"
        XrLblExchanger_Total_With.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100F)
        XrLblExchanger_Total_With.SizeF = New System.Drawing.SizeF(55.25003F, 19.875F)
        XrLblExchanger_Total_With.StylePriority.UseFont = False
        XrLblExchanger_Total_With.Text = "-"
        ' 
        ' XrLabel36
        ' 
        XrLabel36.Font = New DevExpress.Drawing.DXFont("Arial", 11F)
        XrLabel36.LocationFloat = New DevExpress.Utils.PointFloat(463.5417F, 665.3958F)
        XrLabel36.Name = "XrLabel36"
        XrLabel36.NavigateUrl = "www.vendor.example"
        XrLabel36.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100F)
        XrLabel36.SizeF = New System.Drawing.SizeF(35.41663F, 19.875F)
        XrLabel36.StylePriority.UseFont = False
        XrLabel36.Text = "mm"
        ' 
        ' XrLabel32
        ' 
        XrLabel32.Font = New DevExpress.Drawing.DXFont("Arial", 11F)
        XrLabel32.LocationFloat = New DevExpress.Utils.PointFloat(338.5417F, 685.2708F)
        XrLabel32.Name = "XrLabel32"
        XrLabel32.NavigateUrl = "www.vendor.example"
        XrLabel32.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100F)
        XrLabel32.SizeF = New System.Drawing.SizeF(69.74988F, 19.875F)
        XrLabel32.StylePriority.UseFont = False
        XrLabel32.StylePriority.UseTextAlignment = False
        XrLabel32.Text = "D ="
        XrLabel32.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopLeft
        ' 
        ' XrLblExchanger_OpeningHeight
        ' 
        XrLblExchanger_OpeningHeight.Font = New DevExpress.Drawing.DXFont("Arial", 11F)
        XrLblExchanger_OpeningHeight.LocationFloat = New DevExpress.Utils.PointFloat(408.2916F, 685.2705F)
        XrLblExchanger_OpeningHeight.Name = "XrLblExchanger_OpeningHeight"
        XrLblExchanger_OpeningHeight.NavigateUrl = "www.vendor.example"
        XrLblExchanger_OpeningHeight.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100F)
        XrLblExchanger_OpeningHeight.SizeF = New System.Drawing.SizeF(55.25003F, 19.875F)
        XrLblExchanger_OpeningHeight.StylePriority.UseFont = False
        XrLblExchanger_OpeningHeight.Text = "-"
        ' 
        ' XrLabel34
        ' 
        XrLabel34.Font = New DevExpress.Drawing.DXFont("Arial", 11F)
        XrLabel34.LocationFloat = New DevExpress.Utils.PointFloat(463.5415F, 685.2708F)
        XrLabel34.Name = "XrLabel34"
        XrLabel34.NavigateUrl = "www.vendor.example"
        XrLabel34.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100F)
        XrLabel34.SizeF = New System.Drawing.SizeF(35.41669F, 19.875F)
        XrLabel34.StylePriority.UseFont = False
        XrLabel34.Text = "mm"
        ' 
        ' XrLabel31
        ' 
        XrLabel31.Font = New DevExpress.Drawing.DXFont("Arial", 11F)
        XrLabel31.ForeColor = Color.DarkRed
        XrLabel31.LocationFloat = New DevExpress.Utils.PointFloat(221.875F, 605.7705F)
        XrLabel31.Name = "XrLabel31"
        XrLabel31.NavigateUrl = "www.vendor.example"
        XrLabel31.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100F)
        XrLabel31.SizeF = New System.Drawing.SizeF(69.79164F, 19.875F)
        XrLabel31.StylePriority.UseFont = False
        XrLabel31.StylePriority.UseForeColor = False
        XrLabel31.Text = "EURO"
        XrLabel31.Visible = False
        ' 
        ' XrLabel30
        ' 
        XrLabel30.Font = New DevExpress.Drawing.DXFont("Arial", 11F)
        XrLabel30.LocationFloat = New DevExpress.Utils.PointFloat(221.875F, 585.8954F)
        XrLabel30.Name = "XrLabel30"
        XrLabel30.NavigateUrl = "www.vendor.example"
        XrLabel30.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100F)
        XrLabel30.SizeF = New System.Drawing.SizeF(47.91663F, 19.875F)
        XrLabel30.StylePriority.UseFont = False
        XrLabel30.Text = "kg"
        ' 
        ' XrLabel29
        ' 
        XrLabel29.Font = New DevExpress.Drawing.DXFont("Arial", 11F)
        XrLabel29.LocationFloat = New DevExpress.Utils.PointFloat(221.875F, 566.0204F)
        XrLabel29.Name = "XrLabel29"
        XrLabel29.NavigateUrl = "www.vendor.example"
        XrLabel29.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100F)
        XrLabel29.SizeF = New System.Drawing.SizeF(47.91663F, 19.875F)
        XrLabel29.StylePriority.UseFont = False
        XrLabel29.Text = "hPa"
        ' 
        ' XrLabel27
        ' 
        XrLabel27.Font = New DevExpress.Drawing.DXFont("Arial", 11F)
        XrLabel27.LocationFloat = New DevExpress.Utils.PointFloat(221.875F, 669.6456F)
        XrLabel27.Name = "XrLabel27"
        XrLabel27.NavigateUrl = "www.vendor.example"
        XrLabel27.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100F)
        XrLabel27.SizeF = New System.Drawing.SizeF(47.91663F, 19.875F)
        XrLabel27.StylePriority.UseFont = False
        XrLabel27.Text = "kW"
        ' 
        ' XrLabel25
        ' 
        XrLabel25.Font = New DevExpress.Drawing.DXFont("Arial", 11F)
        XrLabel25.LocationFloat = New DevExpress.Utils.PointFloat(221.875F, 689.5205F)
        XrLabel25.Name = "XrLabel25"
        XrLabel25.NavigateUrl = "www.vendor.example"
        XrLabel25.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100F)
        XrLabel25.SizeF = New System.Drawing.SizeF(47.91663F, 19.875F)
        XrLabel25.StylePriority.UseFont = False
        XrLabel25.Text = "%"
        ' 
        ' XrLabel28
        ' 
        XrLabel28.Font = New DevExpress.Drawing.DXFont("Arial", 11F, DevExpress.Drawing.DXFontStyle.Bold)
        XrLabel28.LocationFloat = New DevExpress.Utils.PointFloat(3.178914E-05F, 649.7708F)
        XrLabel28.Name = "XrLabel28"
        XrLabel28.NavigateUrl = "www.vendor.example"
        XrLabel28.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100F)
        XrLabel28.SizeF = New System.Drawing.SizeF(153.125F, 19.875F)
        XrLabel28.StylePriority.UseFont = False
        XrLabel28.Text = "NEN-EN 308"
        ' 
        ' XrLabel26
        ' 
        XrLabel26.Font = New DevExpress.Drawing.DXFont("Arial", 11F)
        XrLabel26.LocationFloat = New DevExpress.Utils.PointFloat(0F, 669.6458F)
        XrLabel26.Name = "XrLabel26"
        XrLabel26.NavigateUrl = "www.vendor.example"
        XrLabel26.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100F)
        XrLabel26.SizeF = New System.Drawing.SizeF(153.125F, 19.875F)
        XrLabel26.StylePriority.UseFont = False
        XrLabel26.Text = "Capacity [Qhrs]"
        ' 
        ' XrLblNorm308_Capacity
        ' 
        XrLblNorm308_Capacity.Font = New DevExpress.Drawing.DXFont("Arial", 11F)
        XrLblNorm308_Capacity.LocationFloat = New DevExpress.Utils.PointFloat(153.125F, 669.6458F)
        XrLblNorm308_Capacity.Name = "XrLblNorm308_Capacity"
        XrLblNorm308_Capacity.NavigateUrl = "www.vendor.example"
        XrLblNorm308_Capacity.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100F)
        XrLblNorm308_Capacity.SizeF = New System.Drawing.SizeF(68.75003F, 19.875F)
        XrLblNorm308_Capacity.StylePriority.UseFont = False
        XrLblNorm308_Capacity.Text = "-"
        ' 
        ' XrLabel24
        ' 
        XrLabel24.Font = New DevExpress.Drawing.DXFont("Arial", 11F)
        XrLabel24.LocationFloat = New DevExpress.Utils.PointFloat(0F, 689.5208F)
        XrLabel24.Name = "XrLabel24"
        XrLabel24.NavigateUrl = "www.vendor.example"
        XrLabel24.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100F)
        XrLabel24.SizeF = New System.Drawing.SizeF(153.125F, 19.875F)
        XrLabel24.StylePriority.UseFont = False
        XrLabel24.Text = "Energy efficiency [ηe]"
        ' 
        ' XrLblNorm308_Efficiency
        ' 
        XrLblNorm308_Efficiency.Font = New DevExpress.Drawing.DXFont("Arial", 11F)
        XrLblNorm308_Efficiency.LocationFloat = New DevExpress.Utils.PointFloat(153.125F, 689.5208F)
        XrLblNorm308_Efficiency.Name = "XrLblNorm308_Efficiency"
        XrLblNorm308_Efficiency.NavigateUrl = "www.vendor.example"
        XrLblNorm308_Efficiency.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100F)
        XrLblNorm308_Efficiency.SizeF = New System.Drawing.SizeF(68.75003F, 19.875F)
        XrLblNorm308_Efficiency.StylePriority.UseFont = False
        XrLblNorm308_Efficiency.Text = "-"
        ' 
        ' XrLabel22
        ' 
        XrLabel22.Font = New DevExpress.Drawing.DXFont("Arial", 11F)
        XrLabel22.LocationFloat = New DevExpress.Utils.PointFloat(463.5416F, 645.5208F)
        XrLabel22.Name = "XrLabel22"
        XrLabel22.NavigateUrl = "www.vendor.example"
        XrLabel22.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100F)
        XrLabel22.SizeF = New System.Drawing.SizeF(35.41663F, 19.875F)
        XrLabel22.StylePriority.UseFont = False
        XrLabel22.Text = "mm"
        ' 
        ' XrLabel20
        ' 
        XrLabel20.Font = New DevExpress.Drawing.DXFont("Arial", 11F)
        XrLabel20.LocationFloat = New DevExpress.Utils.PointFloat(463.5416F, 625.6457F)
        XrLabel20.Name = "XrLabel20"
        XrLabel20.NavigateUrl = "www.vendor.example"
        XrLabel20.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100F)
        XrLabel20.SizeF = New System.Drawing.SizeF(35.41663F, 19.875F)
        XrLabel20.StylePriority.UseFont = False
        XrLabel20.Text = "mm"
        ' 
        ' XrLabel18
        ' 
        XrLabel18.Font = New DevExpress.Drawing.DXFont("Arial", 11F)
        XrLabel18.LocationFloat = New DevExpress.Utils.PointFloat(463.5416F, 605.7707F)
        XrLabel18.Name = "XrLabel18"
        XrLabel18.NavigateUrl = "www.vendor.example"
        XrLabel18.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100F)
        XrLabel18.SizeF = New System.Drawing.SizeF(35.41663F, 19.875F)
        XrLabel18.StylePriority.UseFont = False
        XrLabel18.Text = "mm"
        ' 
        ' XrLabel9
        ' 
        XrLabel9.Font = New DevExpress.Drawing.DXFont("Arial", 11F)
        XrLabel9.LocationFloat = New DevExpress.Utils.PointFloat(463.5416F, 585.8957F)
        XrLabel9.Name = "XrLabel9"
        XrLabel9.NavigateUrl = "www.vendor.example"
        XrLabel9.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100F)
        XrLabel9.SizeF = New System.Drawing.SizeF(35.41663F, 19.875F)
        XrLabel9.StylePriority.UseFont = False
        XrLabel9.Text = "mm"
        ' 
        ' XrLblExchanger_Bypass_With
        ' 
        XrLblExchanger_Bypass_With.Font = New DevExpress.Drawing.DXFont("Arial", 11F)
        XrLblExchanger_Bypass_With.LocationFloat = New DevExpress.Utils.PointFloat(408.2916F, 645.5204F)
        XrLblExchanger_Bypass_With.Name = "XrLblExchanger_Bypass_With"
        XrLblExchanger_Bypass_With.NavigateUrl = "www.vendor.example"
        XrLblExchanger_Bypass_With.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100F)
        XrLblExchanger_Bypass_With.SizeF = New System.Drawing.SizeF(55.25003F, 19.875F)
        XrLblExchanger_Bypass_With.StylePriority.UseFont = False
        XrLblExchanger_Bypass_With.Text = "-"
        ' 
        ' XrLabel23
        ' 
        XrLabel23.Font = New DevExpress.Drawing.DXFont("Arial", 11F)
        XrLabel23.LocationFloat = New DevExpress.Utils.PointFloat(338.5417F, 645.5208F)
        XrLabel23.Name = "XrLabel23"
        XrLabel23.NavigateUrl = "www.vendor.example"
        XrLabel23.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100F)
        XrLabel23.SizeF = New System.Drawing.SizeF(69.74988F, 19.875F)
        XrLabel23.StylePriority.UseFont = False
        XrLabel23.StylePriority.UseTextAlignment = False
        XrLabel23.Text = "C1 ="
        XrLabel23.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopLeft
        ' 
        ' XrLblExchanger_Width
        ' 
        XrLblExchanger_Width.Font = New DevExpress.Drawing.DXFont("Arial", 11F)
        XrLblExchanger_Width.LocationFloat = New DevExpress.Utils.PointFloat(408.2916F, 625.6454F)
        XrLblExchanger_Width.Name = "XrLblExchanger_Width"
        XrLblExchanger_Width.NavigateUrl = "www.vendor.example"
        XrLblExchanger_Width.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100F)
        XrLblExchanger_Width.SizeF = New System.Drawing.SizeF(55.25006F, 19.875F)
        XrLblExchanger_Width.StylePriority.UseFont = False
        XrLblExchanger_Width.Text = "-"
        ' 
        ' XrLabel21
        ' 
        XrLabel21.Font = New DevExpress.Drawing.DXFont("Arial", 11F)
        XrLabel21.LocationFloat = New DevExpress.Utils.PointFloat(338.5417F, 625.6457F)
        XrLabel21.Name = "XrLabel21"
        XrLabel21.NavigateUrl = "www.vendor.example"
        XrLabel21.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100F)
        XrLabel21.SizeF = New System.Drawing.SizeF(69.74988F, 19.875F)
        XrLabel21.StylePriority.UseFont = False
        XrLabel21.StylePriority.UseTextAlignment = False
        XrLabel21.Text = "C ="
        XrLabel21.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopLeft
        ' 
        ' XrLabel16
        ' 
        XrLabel16.Font = New DevExpress.Drawing.DXFont("Arial", 11F, DevExpress.Drawing.DXFontStyle.Bold)
        XrLabel16.LocationFloat = New DevExpress.Utils.PointFloat(338.5417F, 566.0205F)
        XrLabel16.Name = "XrLabel16"
        XrLabel16.NavigateUrl = "www.vendor.example"
        XrLabel16.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100F)
        XrLabel16.SizeF = New System.Drawing.SizeF(158.2915F, 19.87494F)
        XrLabel16.StylePriority.UseFont = False
        XrLabel16.Text = "Dimensions"
        ' 
        ' XrLabel17
        ' 
        XrLabel17.Font = New DevExpress.Drawing.DXFont("Arial", 11F)
        XrLabel17.LocationFloat = New DevExpress.Utils.PointFloat(338.5417F, 585.8958F)
        XrLabel17.Name = "XrLabel17"
        XrLabel17.NavigateUrl = "www.vendor.example"
        XrLabel17.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100F)
        XrLabel17.SizeF = New System.Drawing.SizeF(69.74988F, 19.875F)
        XrLabel17.StylePriority.UseFont = False
        XrLabel17.StylePriority.UseTextAlignment = False
        XrLabel17.Text = "A ="
        XrLabel17.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopLeft
        ' 
        ' XrLblExchanger_Length
        ' 
        XrLblExchanger_Length.Font = New DevExpress.Drawing.DXFont("Arial", 11F)
        XrLblExchanger_Length.LocationFloat = New DevExpress.Utils.PointFloat(408.2916F, 585.8954F)
        XrLblExchanger_Length.Name = "XrLblExchanger_Length"
        XrLblExchanger_Length.NavigateUrl = "www.vendor.example"
        XrLblExchanger_Length.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100F)
        XrLblExchanger_Length.SizeF = New System.Drawing.SizeF(55.25006F, 19.875F)
        XrLblExchanger_Length.StylePriority.UseFont = False
        XrLblExchanger_Length.Text = "-"
        ' 
        ' XrLabel19
        ' 
        XrLabel19.Font = New DevExpress.Drawing.DXFont("Arial", 11F)
        XrLabel19.LocationFloat = New DevExpress.Utils.PointFloat(338.5417F, 605.7708F)
        XrLabel19.Name = "XrLabel19"
        XrLabel19.NavigateUrl = "www.vendor.example"
        XrLabel19.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100F)
        XrLabel19.SizeF = New System.Drawing.SizeF(69.74988F, 19.875F)
        XrLabel19.StylePriority.UseFont = False
        XrLabel19.StylePriority.UseTextAlignment = False
        XrLabel19.Text = "B ="
        XrLabel19.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopLeft
        ' 
        ' XrLblExchanger_Height
        ' 
        XrLblExchanger_Height.Font = New DevExpress.Drawing.DXFont("Arial", 11F)
        XrLblExchanger_Height.LocationFloat = New DevExpress.Utils.PointFloat(408.2916F, 605.7705F)
        XrLblExchanger_Height.Name = "XrLblExchanger_Height"
        XrLblExchanger_Height.NavigateUrl = "www.vendor.example"
        XrLblExchanger_Height.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100F)
        XrLblExchanger_Height.SizeF = New System.Drawing.SizeF(55.25006F, 19.87494F)
        XrLblExchanger_Height.StylePriority.UseFont = False
        XrLblExchanger_Height.Text = "-"
        ' 
        ' XrPictureBox4
        ' 
        XrPictureBox4.Image = CType(resources.GetObject("XrPictureBox4.Image"), System.Drawing.Image)
        XrPictureBox4.LocationFloat = New DevExpress.Utils.PointFloat(502.0416F, 538.4999F)
        XrPictureBox4.Name = "XrPictureBox4"
        XrPictureBox4.SizeF = New System.Drawing.SizeF(248.9584F, 191.6667F)
        XrPictureBox4.Sizing = DevExpress.XtraPrinting.ImageSizeMode.StretchImage
        ' 
        ' XrLabel12
        ' 
        XrLabel12.Font = New DevExpress.Drawing.DXFont("Arial", 11F)
        XrLabel12.LocationFloat = New DevExpress.Utils.PointFloat(0F, 538.4998F)
        XrLabel12.Name = "XrLabel12"
        XrLabel12.NavigateUrl = "www.vendor.example"
        XrLabel12.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100F)
        XrLabel12.SizeF = New System.Drawing.SizeF(153.125F, 19.875F)
        XrLabel12.StylePriority.UseFont = False
        XrLabel12.Text = "Module sizes in mm"
        ' 
        ' XrLblExchanger_QuantityAndSizes
        ' 
        XrLblExchanger_QuantityAndSizes.Font = New DevExpress.Drawing.DXFont("Arial", 11F)
        XrLblExchanger_QuantityAndSizes.LocationFloat = New DevExpress.Utils.PointFloat(153.125F, 538.4998F)
        XrLblExchanger_QuantityAndSizes.Name = "XrLblExchanger_QuantityAndSizes"
        XrLblExchanger_QuantityAndSizes.NavigateUrl = "www.vendor.example"
        XrLblExchanger_QuantityAndSizes.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100F)
        XrLblExchanger_QuantityAndSizes.SizeF = New System.Drawing.SizeF(348.9166F, 19.875F)
        XrLblExchanger_QuantityAndSizes.StylePriority.UseFont = False
        XrLblExchanger_QuantityAndSizes.Text = "-"
        ' 
        ' XrLblExchanger_Quantity
        ' 
        XrLblExchanger_Quantity.Font = New DevExpress.Drawing.DXFont("Arial", 11F)
        XrLblExchanger_Quantity.LocationFloat = New DevExpress.Utils.PointFloat(153.125F, 518.6248F)
        XrLblExchanger_Quantity.Name = "XrLblExchanger_Quantity"
        XrLblExchanger_Quantity.NavigateUrl = "www.vendor.example"
        XrLblExchanger_Quantity.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100F)
        XrLblExchanger_Quantity.SizeF = New System.Drawing.SizeF(68.75003F, 19.875F)
        XrLblExchanger_Quantity.StylePriority.UseFont = False
        XrLblExchanger_Quantity.Text = "-"
        ' 
        ' XrLabel10
        ' 
        XrLabel10.Font = New DevExpress.Drawing.DXFont("Arial", 11F)
        XrLabel10.LocationFloat = New DevExpress.Utils.PointFloat(0F, 518.6248F)
        XrLabel10.Name = "XrLabel10"
        XrLabel10.NavigateUrl = "www.vendor.example"
        XrLabel10.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100F)
        XrLabel10.SizeF = New System.Drawing.SizeF(153.125F, 19.875F)
        XrLabel10.StylePriority.UseFont = False
        XrLabel10.Text = "Module quantity"
        ' 
        ' XrLabel15
        ' 
        XrLabel15.Font = New DevExpress.Drawing.DXFont("Arial", 11F, DevExpress.Drawing.DXFontStyle.Bold)
        XrLabel15.LocationFloat = New DevExpress.Utils.PointFloat(575F, 6.791687F)
        XrLabel15.Name = "XrLabel15"
        XrLabel15.NavigateUrl = "www.vendor.example"
        XrLabel15.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100F)
        XrLabel15.SizeF = New System.Drawing.SizeF(78.125F, 19.875F)
        XrLabel15.StylePriority.UseFont = False
        XrLabel15.Text = "SUMMER"
        ' 
        ' XrLabel14
        ' 
        XrLabel14.Font = New DevExpress.Drawing.DXFont("Arial", 11F, DevExpress.Drawing.DXFontStyle.Bold)
        XrLabel14.LocationFloat = New DevExpress.Utils.PointFloat(403.1249F, 6.791687F)
        XrLabel14.Name = "XrLabel14"
        XrLabel14.NavigateUrl = "www.vendor.example"
        XrLabel14.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100F)
        XrLabel14.SizeF = New System.Drawing.SizeF(68.75F, 19.875F)
        XrLabel14.StylePriority.UseFont = False
        XrLabel14.Text = "WINTER"
        ' 
        ' XrLblTotalPrice
        ' 
        XrLblTotalPrice.Font = New DevExpress.Drawing.DXFont("Arial", 11F)
        XrLblTotalPrice.ForeColor = Color.DarkRed
        XrLblTotalPrice.LocationFloat = New DevExpress.Utils.PointFloat(153.125F, 605.7708F)
        XrLblTotalPrice.Name = "XrLblTotalPrice"
        XrLblTotalPrice.NavigateUrl = "www.vendor.example"
        XrLblTotalPrice.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100F)
        XrLblTotalPrice.SizeF = New System.Drawing.SizeF(68.75003F, 19.87494F)
        XrLblTotalPrice.StylePriority.UseFont = False
        XrLblTotalPrice.StylePriority.UseForeColor = False
        XrLblTotalPrice.Text = "-"
        XrLblTotalPrice.Visible = False
        ' 
        ' XrLabel13
        ' 
        XrLabel13.Font = New DevExpress.Drawing.DXFont("Arial", 11F)
        XrLabel13.ForeColor = Color.DarkRed
        XrLabel13.LocationFloat = New DevExpress.Utils.PointFloat(3.178914E-05F, 605.7708F)
        XrLabel13.Name = "XrLabel13"
        XrLabel13.NavigateUrl = "www.vendor.example"
        XrLabel13.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100F)
        XrLabel13.SizeF = New System.Drawing.SizeF(153.125F, 19.875F)
        XrLabel13.StylePriority.UseFont = False
        XrLabel13.StylePriority.UseForeColor = False
        XrLabel13.Text = "Total price"
        XrLabel13.Visible = False
        ' 
        ' XrLblTotalWeight
        ' 
        XrLblTotalWeight.Font = New DevExpress.Drawing.DXFont("Arial", 11F)
        XrLblTotalWeight.LocationFloat = New DevExpress.Utils.PointFloat(153.125F, 585.8958F)
        XrLblTotalWeight.Name = "XrLblTotalWeight"
        XrLblTotalWeight.NavigateUrl = "www.vendor.example"
        XrLblTotalWeight.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100F)
        XrLblTotalWeight.SizeF = New System.Drawing.SizeF(68.75003F, 19.87494F)
        XrLblTotalWeight.StylePriority.UseFont = False
        XrLblTotalWeight.Text = "-"
        ' 
        ' XrLabel11
        ' 
        XrLabel11.Font = New DevExpress.Drawing.DXFont("Arial", 11F)
        XrLabel11.LocationFloat = New DevExpress.Utils.PointFloat(3.178914E-05F, 585.8958F)
        XrLabel11.Name = "XrLabel11"
        XrLabel11.NavigateUrl = "www.vendor.example"
        XrLabel11.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100F)
        XrLabel11.SizeF = New System.Drawing.SizeF(153.125F, 19.87494F)
        XrLabel11.StylePriority.UseFont = False
        XrLabel11.Text = "Total weight"
        ' 
        ' XrLabel8
        ' 
        XrLabel8.Font = New DevExpress.Drawing.DXFont("Arial", 11F)
        XrLabel8.LocationFloat = New DevExpress.Utils.PointFloat(3.178914E-05F, 566.0208F)
        XrLabel8.Name = "XrLabel8"
        XrLabel8.NavigateUrl = "www.vendor.example"
        XrLabel8.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100F)
        XrLabel8.SizeF = New System.Drawing.SizeF(153.125F, 19.875F)
        XrLabel8.StylePriority.UseFont = False
        XrLabel8.Text = "Barometric pressure"
        ' 
        ' XrLblBarometricPressure
        ' 
        XrLblBarometricPressure.Font = New DevExpress.Drawing.DXFont("Arial", 11F)
        XrLblBarometricPressure.LocationFloat = New DevExpress.Utils.PointFloat(153.125F, 566.0208F)
        XrLblBarometricPressure.Name = "XrLblBarometricPressure"
        XrLblBarometricPressure.NavigateUrl = "www.vendor.example"
        XrLblBarometricPressure.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100F)
        XrLblBarometricPressure.SizeF = New System.Drawing.SizeF(68.75003F, 19.87494F)
        XrLblBarometricPressure.StylePriority.UseFont = False
        XrLblBarometricPressure.Text = "-"
        ' 
        ' XrTable2
        ' 
        XrTable2.Font = New DevExpress.Drawing.DXFont("Arial", 10F)
        XrTable2.LocationFloat = New DevExpress.Utils.PointFloat(0F, 177.0833F)
        XrTable2.Name = "XrTable2"
        XrTable2.Rows.AddRange(New DevExpress.XtraReports.UI.XRTableRow() {XrTableRow8, XrTableRow9, XrTableRow21, XrTableRow10, XrTableRow11, XrTableRow12, XrTableRow13, XrTableRow14, XrTableRow15, XrTableRow22, XrTableRow16, XrTableRow17, XrTableRow18, XrTableRow19, XrTableRow20, XrTableRow23})
        XrTable2.SizeF = New System.Drawing.SizeF(751F, 320F)
        XrTable2.StylePriority.UseFont = False
        ' 
        ' XrTableRow8
        ' 
        XrTableRow8.Cells.AddRange(New DevExpress.XtraReports.UI.XRTableCell() {XrTableCell43, XrTableCell44, XrTableCell45, XrTableCell46, XrTableCell47, XrTableCell48})
        XrTableRow8.Name = "XrTableRow8"
        XrTableRow8.Weight = 1R
        ' 
        ' XrTableCell43
        ' 
        XrTableCell43.Font = New DevExpress.Drawing.DXFont("Arial", 10F, DevExpress.Drawing.DXFontStyle.Bold)
        XrTableCell43.Name = "XrTableCell43"
        XrTableCell43.StylePriority.UseFont = False
        XrTableCell43.Text = "OUTLET CONDITIONS"
        XrTableCell43.Weight = 3.4895832426813667R
        ' 
        ' XrTableCell44
        ' 
        XrTableCell44.Font = New DevExpress.Drawing.DXFont("Arial", 10F, DevExpress.Drawing.DXFontStyle.Bold)
        XrTableCell44.Name = "XrTableCell44"
        XrTableCell44.StylePriority.UseFont = False
        XrTableCell44.StylePriority.UseTextAlignment = False
        XrTableCell44.Text = "Supply"
        XrTableCell44.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleCenter
        XrTableCell44.Weight = 0.8854168031356183R
        ' 
        ' XrTableCell45
        ' 
        XrTableCell45.Font = New DevExpress.Drawing.DXFont("Arial", 10F, DevExpress.Drawing.DXFontStyle.Bold)
        XrTableCell45.Name = "XrTableCell45"
        XrTableCell45.StylePriority.UseFont = False
        XrTableCell45.StylePriority.UseTextAlignment = False
        XrTableCell45.Text = "Exhaust"
        XrTableCell45.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleCenter
        XrTableCell45.Weight = 0.8645830637478793R
        ' 
        ' XrTableCell46
        ' 
        XrTableCell46.Font = New DevExpress.Drawing.DXFont("Arial", 10F, DevExpress.Drawing.DXFontStyle.Bold)
        XrTableCell46.Name = "XrTableCell46"
        XrTableCell46.StylePriority.UseFont = False
        XrTableCell46.StylePriority.UseTextAlignment = False
        XrTableCell46.Text = "Supply"
        XrTableCell46.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleCenter
        XrTableCell46.Weight = 0.8802086740993915R
        ' 
        ' XrTableCell47
        ' 
        XrTableCell47.Font = New DevExpress.Drawing.DXFont("Arial", 10F, DevExpress.Drawing.DXFontStyle.Bold)
        XrTableCell47.Name = "XrTableCell47"
        XrTableCell47.StylePriority.UseFont = False
        XrTableCell47.StylePriority.UseTextAlignment = False
        XrTableCell47.Text = "Exhaust"
        XrTableCell47.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleCenter
        XrTableCell47.Weight = 0.8619786936306668R
        ' 
        ' XrTableCell48
        ' 
        XrTableCell48.Name = "XrTableCell48"
        XrTableCell48.Text = "-"
        XrTableCell48.Weight = 0.5282289123535155R
        ' 
        ' XrTableRow9
        ' 
        XrTableRow9.Cells.AddRange(New DevExpress.XtraReports.UI.XRTableCell() {XrTableCell49, XrTableCell50, XrTableCell51, XrTableCell52, XrTableCell53, XrTableCell54})
        XrTableRow9.Name = "XrTableRow9"
        XrTableRow9.Weight = 1R
        ' 
        ' XrTableCell49
        ' 
        XrTableCell49.Font = New DevExpress.Drawing.DXFont("Arial", 10F)
        XrTableCell49.Name = "XrTableCell49"
        XrTableCell49.StylePriority.UseFont = False
        XrTableCell49.Text = "ACTUAL AIRFLOW"
        XrTableCell49.Weight = 3.4895832426813667R
        ' 
        ' XrTableCell50
        ' 
        XrTableCell50.BackColor = Color.Silver
        XrTableCell50.Font = New DevExpress.Drawing.DXFont("Arial", 10F)
        XrTableCell50.Name = "XrTableCell50"
        XrTableCell50.StylePriority.UseBackColor = False
        XrTableCell50.StylePriority.UseFont = False
        XrTableCell50.StylePriority.UseTextAlignment = False
        XrTableCell50.Text = "-"
        XrTableCell50.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleCenter
        XrTableCell50.Weight = 0.8854168031356183R
        ' 
        ' XrTableCell51
        ' 
        XrTableCell51.BackColor = Color.Silver
        XrTableCell51.Font = New DevExpress.Drawing.DXFont("Arial", 10F)
        XrTableCell51.Name = "XrTableCell51"
        XrTableCell51.StylePriority.UseBackColor = False
        XrTableCell51.StylePriority.UseFont = False
        XrTableCell51.StylePriority.UseTextAlignment = False
        XrTableCell51.Text = "-"
        XrTableCell51.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleCenter
        XrTableCell51.Weight = 0.8645830637478793R
        ' 
        ' XrTableCell52
        ' 
        XrTableCell52.BackColor = Color.Gainsboro
        XrTableCell52.Font = New DevExpress.Drawing.DXFont("Arial", 10F)
        XrTableCell52.Name = "XrTableCell52"
        XrTableCell52.StylePriority.UseBackColor = False
        XrTableCell52.StylePriority.UseFont = False
        XrTableCell52.StylePriority.UseTextAlignment = False
        XrTableCell52.Text = "-"
        XrTableCell52.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleCenter
        XrTableCell52.Weight = 0.8802086740993915R
        ' 
        ' XrTableCell53
        ' 
        XrTableCell53.BackColor = Color.Gainsboro
        XrTableCell53.Name = "XrTableCell53"
        XrTableCell53.StylePriority.UseBackColor = False
        XrTableCell53.StylePriority.UseTextAlignment = False
        XrTableCell53.Text = "-"
        XrTableCell53.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleCenter
        XrTableCell53.Weight = 0.8619786936306668R
        ' 
        ' XrTableCell54
        ' 
        XrTableCell54.Name = "XrTableCell54"
        XrTableCell54.Text = "m³/h"
        XrTableCell54.Weight = 0.5282289123535155R
        ' 
        ' XrTableRow21
        ' 
        XrTableRow21.Cells.AddRange(New DevExpress.XtraReports.UI.XRTableCell() {XrTableCell121, XrTableCell122, XrTableCell123, XrTableCell124, XrTableCell125, XrTableCell126})
        XrTableRow21.Name = "XrTableRow21"
        XrTableRow21.Weight = 1R
        ' 
        ' XrTableCell121
        ' 
        XrTableCell121.Name = "XrTableCell121"
        XrTableCell121.Text = "ACTUAL AIR MASS FLOW"
        XrTableCell121.Weight = 3.48958293750561R
        ' 
        ' XrTableCell122
        ' 
        XrTableCell122.BackColor = Color.Silver
        XrTableCell122.Name = "XrTableCell122"
        XrTableCell122.StylePriority.UseBackColor = False
        XrTableCell122.StylePriority.UseTextAlignment = False
        XrTableCell122.Text = "-"
        XrTableCell122.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopCenter
        XrTableCell122.Weight = 0.8854171083113748R
        ' 
        ' XrTableCell123
        ' 
        XrTableCell123.BackColor = Color.Silver
        XrTableCell123.Name = "XrTableCell123"
        XrTableCell123.StylePriority.UseBackColor = False
        XrTableCell123.StylePriority.UseTextAlignment = False
        XrTableCell123.Text = "-"
        XrTableCell123.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopCenter
        XrTableCell123.Weight = 0.8645830637478793R
        ' 
        ' XrTableCell124
        ' 
        XrTableCell124.BackColor = Color.Gainsboro
        XrTableCell124.Name = "XrTableCell124"
        XrTableCell124.StylePriority.UseBackColor = False
        XrTableCell124.StylePriority.UseTextAlignment = False
        XrTableCell124.Text = "-"
        XrTableCell124.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopCenter
        XrTableCell124.Weight = 0.8802086740993915R
        ' 
        ' XrTableCell125
        ' 
        XrTableCell125.BackColor = Color.Gainsboro
        XrTableCell125.Name = "XrTableCell125"
        XrTableCell125.StylePriority.UseBackColor = False
        XrTableCell125.StylePriority.UseTextAlignment = False
        XrTableCell125.Text = "-"
        XrTableCell125.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopCenter
        XrTableCell125.Weight = 0.8619786936306668R
        ' 
        ' XrTableCell126
        ' 
        XrTableCell126.Name = "XrTableCell126"
        XrTableCell126.Text = "kg/h"
        XrTableCell126.Weight = 0.5282289123535155R
        ' 
        ' XrTableRow10
        ' 
        XrTableRow10.Cells.AddRange(New DevExpress.XtraReports.UI.XRTableCell() {XrTableCell55, XrTableCell56, XrTableCell57, XrTableCell58, XrTableCell59, XrTableCell60})
        XrTableRow10.Name = "XrTableRow10"
        XrTableRow10.Weight = 1R
        ' 
        ' XrTableCell55
        ' 
        XrTableCell55.Name = "XrTableCell55"
        XrTableCell55.Text = "TEMPERATURE"
        XrTableCell55.Weight = 3.48958293750561R
        ' 
        ' XrTableCell56
        ' 
        XrTableCell56.BackColor = Color.Silver
        XrTableCell56.Name = "XrTableCell56"
        XrTableCell56.StylePriority.UseBackColor = False
        XrTableCell56.StylePriority.UseTextAlignment = False
        XrTableCell56.Text = "-"
        XrTableCell56.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleCenter
        XrTableCell56.Weight = 0.8854171083113748R
        ' 
        ' XrTableCell57
        ' 
        XrTableCell57.BackColor = Color.Silver
        XrTableCell57.Name = "XrTableCell57"
        XrTableCell57.StylePriority.UseBackColor = False
        XrTableCell57.StylePriority.UseTextAlignment = False
        XrTableCell57.Text = "-"
        XrTableCell57.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleCenter
        XrTableCell57.Weight = 0.8645830637478793R
        ' 
        ' XrTableCell58
        ' 
        XrTableCell58.BackColor = Color.Gainsboro
        XrTableCell58.Name = "XrTableCell58"
        XrTableCell58.StylePriority.UseBackColor = False
        XrTableCell58.StylePriority.UseTextAlignment = False
        XrTableCell58.Text = "-"
        XrTableCell58.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleCenter
        XrTableCell58.Weight = 0.8802086740993915R
        ' 
        ' XrTableCell59
        ' 
        XrTableCell59.BackColor = Color.Gainsboro
        XrTableCell59.Name = "XrTableCell59"
        XrTableCell59.StylePriority.UseBackColor = False
        XrTableCell59.StylePriority.UseTextAlignment = False
        XrTableCell59.Text = "-"
        XrTableCell59.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleCenter
        XrTableCell59.Weight = 0.8619786936306668R
        ' 
        ' XrTableCell60
        ' 
        XrTableCell60.Name = "XrTableCell60"
        XrTableCell60.Text = "°C"
        XrTableCell60.Weight = 0.5282289123535155R
        ' 
        ' XrTableRow11
        ' 
        XrTableRow11.Cells.AddRange(New DevExpress.XtraReports.UI.XRTableCell() {XrTableCell61, XrTableCell62, XrTableCell63, XrTableCell64, XrTableCell65, XrTableCell66})
        XrTableRow11.Name = "XrTableRow11"
        XrTableRow11.Weight = 1R
        ' 
        ' XrTableCell61
        ' 
        XrTableCell61.Name = "XrTableCell61"
        XrTableCell61.Text = "ABSOLUTE HUMIDITY "
        XrTableCell61.Weight = 3.4895826323298538R
        ' 
        ' XrTableCell62
        ' 
        XrTableCell62.BackColor = Color.Silver
        XrTableCell62.Name = "XrTableCell62"
        XrTableCell62.StylePriority.UseBackColor = False
        XrTableCell62.StylePriority.UseTextAlignment = False
        XrTableCell62.Text = "-"
        XrTableCell62.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleCenter
        XrTableCell62.Weight = 0.8854180238386442R
        ' 
        ' XrTableCell63
        ' 
        XrTableCell63.BackColor = Color.Silver
        XrTableCell63.Name = "XrTableCell63"
        XrTableCell63.StylePriority.UseBackColor = False
        XrTableCell63.StylePriority.UseTextAlignment = False
        XrTableCell63.Text = "-"
        XrTableCell63.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleCenter
        XrTableCell63.Weight = 0.8645824533963664R
        ' 
        ' XrTableCell64
        ' 
        XrTableCell64.BackColor = Color.Gainsboro
        XrTableCell64.Name = "XrTableCell64"
        XrTableCell64.StylePriority.UseBackColor = False
        XrTableCell64.StylePriority.UseTextAlignment = False
        XrTableCell64.Text = "-"
        XrTableCell64.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleCenter
        XrTableCell64.Weight = 0.8802086740993915R
        ' 
        ' XrTableCell65
        ' 
        XrTableCell65.BackColor = Color.Gainsboro
        XrTableCell65.Name = "XrTableCell65"
        XrTableCell65.StylePriority.UseBackColor = False
        XrTableCell65.StylePriority.UseTextAlignment = False
        XrTableCell65.Text = "-"
        XrTableCell65.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleCenter
        XrTableCell65.Weight = 0.8619786936306668R
        ' 
        ' XrTableCell66
        ' 
        XrTableCell66.Name = "XrTableCell66"
        XrTableCell66.Text = "g/kg"
        XrTableCell66.Weight = 0.5282289123535155R
        ' 
        ' XrTableRow12
        ' 
        XrTableRow12.Cells.AddRange(New DevExpress.XtraReports.UI.XRTableCell() {XrTableCell67, XrTableCell68, XrTableCell69, XrTableCell70, XrTableCell71, XrTableCell72})
        XrTableRow12.Name = "XrTableRow12"
        XrTableRow12.Weight = 1R
        ' 
        ' XrTableCell67
        ' 
        XrTableCell67.Name = "XrTableCell67"
        XrTableCell67.Text = "RELATIVE HUMIDITY"
        XrTableCell67.Weight = 3.4895826323298538R
        ' 
        ' XrTableCell68
        ' 
        XrTableCell68.BackColor = Color.Silver
        XrTableCell68.Name = "XrTableCell68"
        XrTableCell68.StylePriority.UseBackColor = False
        XrTableCell68.StylePriority.UseTextAlignment = False
        XrTableCell68.Text = "-"
        XrTableCell68.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleCenter
        XrTableCell68.Weight = 0.8854180238386442R
        ' 
        ' XrTableCell69
        ' 
        XrTableCell69.BackColor = Color.Silver
        XrTableCell69.Name = "XrTableCell69"
        XrTableCell69.StylePriority.UseBackColor = False
        XrTableCell69.StylePriority.UseTextAlignment = False
        XrTableCell69.Text = "-"
        XrTableCell69.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleCenter
        XrTableCell69.Weight = 0.8645824533963664R
        ' 
        ' XrTableCell70
        ' 
        XrTableCell70.BackColor = Color.Gainsboro
        XrTableCell70.Name = "XrTableCell70"
        XrTableCell70.StylePriority.UseBackColor = False
        XrTableCell70.StylePriority.UseTextAlignment = False
        XrTableCell70.Text = "-"
        XrTableCell70.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleCenter
        XrTableCell70.Weight = 0.8802086740993915R
        ' 
        ' XrTableCell71
        ' 
        XrTableCell71.BackColor = Color.Gainsboro
        XrTableCell71.Name = "XrTableCell71"
        XrTableCell71.StylePriority.UseBackColor = False
        XrTableCell71.StylePriority.UseTextAlignment = False
        XrTableCell71.Text = "-"
        XrTableCell71.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleCenter
        XrTableCell71.Weight = 0.8619786936306668R
        ' 
        ' XrTableCell72
        ' 
        XrTableCell72.Name = "XrTableCell72"
        XrTableCell72.Text = "%"
        XrTableCell72.Weight = 0.5282289123535155R
        ' 
        ' XrTableRow13
        ' 
        XrTableRow13.Cells.AddRange(New DevExpress.XtraReports.UI.XRTableCell() {XrTableCell73, XrTableCell74, XrTableCell75, XrTableCell76, XrTableCell77, XrTableCell78})
        XrTableRow13.Name = "XrTableRow13"
        XrTableRow13.Weight = 1R
        ' 
        ' XrTableCell73
        ' 
        XrTableCell73.Name = "XrTableCell73"
        XrTableCell73.Text = "ENTHALPY"
        XrTableCell73.Weight = 3.4895826323298538R
        ' 
        ' XrTableCell74
        ' 
        XrTableCell74.BackColor = Color.Silver
        XrTableCell74.Name = "XrTableCell74"
        XrTableCell74.StylePriority.UseBackColor = False
        XrTableCell74.StylePriority.UseTextAlignment = False
        XrTableCell74.Text = "-"
        XrTableCell74.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleCenter
        XrTableCell74.Weight = 0.8854180238386442R
        ' 
        ' XrTableCell75
        ' 
        XrTableCell75.BackColor = Color.Silver
        XrTableCell75.Name = "XrTableCell75"
        XrTableCell75.StylePriority.UseBackColor = False
        XrTableCell75.StylePriority.UseTextAlignment = False
        XrTableCell75.Text = "-"
        XrTableCell75.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleCenter
        XrTableCell75.Weight = 0.8645824533963664R
        ' 
        ' XrTableCell76
        ' 
        XrTableCell76.BackColor = Color.Gainsboro
        XrTableCell76.Name = "XrTableCell76"
        XrTableCell76.StylePriority.UseBackColor = False
        XrTableCell76.StylePriority.UseTextAlignment = False
        XrTableCell76.Text = "-"
        XrTableCell76.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleCenter
        XrTableCell76.Weight = 0.8802086740993915R
        ' 
        ' XrTableCell77
        ' 
        XrTableCell77.BackColor = Color.Gainsboro
        XrTableCell77.Name = "XrTableCell77"
        XrTableCell77.StylePriority.UseBackColor = False
        XrTableCell77.StylePriority.UseTextAlignment = False
        XrTableCell77.Text = "-"
        XrTableCell77.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleCenter
        XrTableCell77.Weight = 0.8619786936306668R
        ' 
        ' XrTableCell78
        ' 
        XrTableCell78.Name = "XrTableCell78"
        XrTableCell78.Text = "kJ/kg"
        XrTableCell78.Weight = 0.5282289123535155R
        ' 
        ' XrTableRow14
        ' 
        XrTableRow14.Cells.AddRange(New DevExpress.XtraReports.UI.XRTableCell() {XrTableCell79, XrTableCell80, XrTableCell81, XrTableCell82, XrTableCell83, XrTableCell84})
        XrTableRow14.Name = "XrTableRow14"
        XrTableRow14.Weight = 1R
        ' 
        ' XrTableCell79
        ' 
        XrTableCell79.Name = "XrTableCell79"
        XrTableCell79.Text = "VELOCITY FACE"
        XrTableCell79.Weight = 3.4895826323298538R
        ' 
        ' XrTableCell80
        ' 
        XrTableCell80.BackColor = Color.Silver
        XrTableCell80.Name = "XrTableCell80"
        XrTableCell80.StylePriority.UseBackColor = False
        XrTableCell80.StylePriority.UseTextAlignment = False
        XrTableCell80.Text = "-"
        XrTableCell80.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleCenter
        XrTableCell80.Weight = 0.8854180238386442R
        ' 
        ' XrTableCell81
        ' 
        XrTableCell81.BackColor = Color.Silver
        XrTableCell81.Name = "XrTableCell81"
        XrTableCell81.StylePriority.UseBackColor = False
        XrTableCell81.StylePriority.UseTextAlignment = False
        XrTableCell81.Text = "-"
        XrTableCell81.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleCenter
        XrTableCell81.Weight = 0.8645824533963664R
        ' 
        ' XrTableCell82
        ' 
        XrTableCell82.BackColor = Color.Gainsboro
        XrTableCell82.Name = "XrTableCell82"
        XrTableCell82.StylePriority.UseBackColor = False
        XrTableCell82.StylePriority.UseTextAlignment = False
        XrTableCell82.Text = "-"
        XrTableCell82.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleCenter
        XrTableCell82.Weight = 0.8802086740993915R
        ' 
        ' XrTableCell83
        ' 
        XrTableCell83.BackColor = Color.Gainsboro
        XrTableCell83.Name = "XrTableCell83"
        XrTableCell83.StylePriority.UseBackColor = False
        XrTableCell83.StylePriority.UseTextAlignment = False
        XrTableCell83.Text = "-"
        XrTableCell83.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleCenter
        XrTableCell83.Weight = 0.8619786936306668R
        ' 
        ' XrTableCell84
        ' 
        XrTableCell84.Name = "XrTableCell84"
        XrTableCell84.Text = "m/s"
        XrTableCell84.Weight = 0.5282289123535155R
        ' 
        ' XrTableRow15
        ' 
        XrTableRow15.Cells.AddRange(New DevExpress.XtraReports.UI.XRTableCell() {XrTableCell85, XrTableCell86, XrTableCell87, XrTableCell88, XrTableCell89, XrTableCell90})
        XrTableRow15.Name = "XrTableRow15"
        XrTableRow15.Weight = 1R
        ' 
        ' XrTableCell85
        ' 
        XrTableCell85.Name = "XrTableCell85"
        XrTableCell85.Text = "PRESSURE DROP"
        XrTableCell85.Weight = 3.4895826323298538R
        ' 
        ' XrTableCell86
        ' 
        XrTableCell86.BackColor = Color.Silver
        XrTableCell86.Name = "XrTableCell86"
        XrTableCell86.StylePriority.UseBackColor = False
        XrTableCell86.StylePriority.UseTextAlignment = False
        XrTableCell86.Text = "-"
        XrTableCell86.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleCenter
        XrTableCell86.Weight = 0.8854180238386442R
        ' 
        ' XrTableCell87
        ' 
        XrTableCell87.BackColor = Color.Silver
        XrTableCell87.Name = "XrTableCell87"
        XrTableCell87.StylePriority.UseBackColor = False
        XrTableCell87.StylePriority.UseTextAlignment = False
        XrTableCell87.Text = "-"
        XrTableCell87.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleCenter
        XrTableCell87.Weight = 0.8645824533963664R
        ' 
        ' XrTableCell88
        ' 
        XrTableCell88.BackColor = Color.Gainsboro
        XrTableCell88.Name = "XrTableCell88"
        XrTableCell88.StylePriority.UseBackColor = False
        XrTableCell88.StylePriority.UseTextAlignment = False
        XrTableCell88.Text = "-"
        XrTableCell88.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleCenter
        XrTableCell88.Weight = 0.8802086740993915R
        ' 
        ' XrTableCell89
        ' 
        XrTableCell89.BackColor = Color.Gainsboro
        XrTableCell89.Name = "XrTableCell89"
        XrTableCell89.StylePriority.UseBackColor = False
        XrTableCell89.StylePriority.UseTextAlignment = False
        XrTableCell89.Text = "-"
        XrTableCell89.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleCenter
        XrTableCell89.Weight = 0.8619786936306668R
        ' 
        ' XrTableCell90
        ' 
        XrTableCell90.Name = "XrTableCell90"
        XrTableCell90.Text = "Pa"
        XrTableCell90.Weight = 0.5282289123535155R
        ' 
        ' XrTableRow22
        ' 
        XrTableRow22.Cells.AddRange(New DevExpress.XtraReports.UI.XRTableCell() {XrTableCell127, XrTableCell128, XrTableCell129, XrTableCell130, XrTableCell131, XrTableCell132})
        XrTableRow22.Name = "XrTableRow22"
        XrTableRow22.Weight = 1R
        ' 
        ' XrTableCell127
        ' 
        XrTableCell127.Name = "XrTableCell127"
        XrTableCell127.Text = "STANDARD PRESSURE DROP"
        XrTableCell127.Weight = 3.4895826323298538R
        ' 
        ' XrTableCell128
        ' 
        XrTableCell128.BackColor = Color.Silver
        XrTableCell128.Name = "XrTableCell128"
        XrTableCell128.StylePriority.UseBackColor = False
        XrTableCell128.StylePriority.UseTextAlignment = False
        XrTableCell128.Text = "-"
        XrTableCell128.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopCenter
        XrTableCell128.Weight = 0.8854180238386442R
        ' 
        ' XrTableCell129
        ' 
        XrTableCell129.BackColor = Color.Silver
        XrTableCell129.Name = "XrTableCell129"
        XrTableCell129.StylePriority.UseBackColor = False
        XrTableCell129.StylePriority.UseTextAlignment = False
        XrTableCell129.Text = "-"
        XrTableCell129.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopCenter
        XrTableCell129.Weight = 0.8645824533963664R
        ' 
        ' XrTableCell130
        ' 
        XrTableCell130.BackColor = Color.Gainsboro
        XrTableCell130.Name = "XrTableCell130"
        XrTableCell130.StylePriority.UseBackColor = False
        XrTableCell130.StylePriority.UseTextAlignment = False
        XrTableCell130.Text = "-"
        XrTableCell130.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopCenter
        XrTableCell130.Weight = 0.8802086740993915R
        ' 
        ' XrTableCell131
        ' 
        XrTableCell131.BackColor = Color.Gainsboro
        XrTableCell131.Name = "XrTableCell131"
        XrTableCell131.StylePriority.UseBackColor = False
        XrTableCell131.StylePriority.UseTextAlignment = False
        XrTableCell131.Text = "-"
        XrTableCell131.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopCenter
        XrTableCell131.Weight = 0.8619786936306668R
        ' 
        ' XrTableCell132
        ' 
        XrTableCell132.Name = "XrTableCell132"
        XrTableCell132.Text = "Pa"
        XrTableCell132.Weight = 0.5282289123535155R
        ' 
        ' XrTableRow16
        ' 
        XrTableRow16.Cells.AddRange(New DevExpress.XtraReports.UI.XRTableCell() {XrTableCell91, XrTableCell92, XrTableCell93, XrTableCell94, XrTableCell95, XrTableCell96})
        XrTableRow16.Name = "XrTableRow16"
        XrTableRow16.Weight = 1R
        ' 
        ' XrTableCell91
        ' 
        XrTableCell91.Name = "XrTableCell91"
        XrTableCell91.Text = "TEMPERATURE EFFICIENCY, DRY"
        XrTableCell91.Weight = 3.4895826323298538R
        ' 
        ' XrTableCell92
        ' 
        XrTableCell92.BackColor = Color.Silver
        XrTableCell92.Name = "XrTableCell92"
        XrTableCell92.StylePriority.UseBackColor = False
        XrTableCell92.StylePriority.UseTextAlignment = False
        XrTableCell92.Text = "-"
        XrTableCell92.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleCenter
        XrTableCell92.Weight = 0.8854180238386442R
        ' 
        ' XrTableCell93
        ' 
        XrTableCell93.BackColor = Color.Silver
        XrTableCell93.Name = "XrTableCell93"
        XrTableCell93.StylePriority.UseBackColor = False
        XrTableCell93.StylePriority.UseTextAlignment = False
        XrTableCell93.Text = "-"
        XrTableCell93.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleCenter
        XrTableCell93.Weight = 0.8645824533963664R
        ' 
        ' XrTableCell94
        ' 
        XrTableCell94.BackColor = Color.Gainsboro
        XrTableCell94.Name = "XrTableCell94"
        XrTableCell94.StylePriority.UseBackColor = False
        XrTableCell94.StylePriority.UseTextAlignment = False
        XrTableCell94.Text = "-"
        XrTableCell94.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleCenter
        XrTableCell94.Weight = 0.8802086740993915R
        ' 
        ' XrTableCell95
        ' 
        XrTableCell95.BackColor = Color.Gainsboro
        XrTableCell95.Name = "XrTableCell95"
        XrTableCell95.StylePriority.UseBackColor = False
        XrTableCell95.StylePriority.UseTextAlignment = False
        XrTableCell95.Text = "-"
        XrTableCell95.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleCenter
        XrTableCell95.Weight = 0.8619786936306668R
        ' 
        ' XrTableCell96
        ' 
        XrTableCell96.Name = "XrTableCell96"
        XrTableCell96.Text = "%"
        XrTableCell96.Weight = 0.5282289123535155R
        ' 
        ' XrTableRow17
        ' 
        XrTableRow17.Cells.AddRange(New DevExpress.XtraReports.UI.XRTableCell() {XrTableCell97, XrTableCell98, XrTableCell99, XrTableCell100, XrTableCell101, XrTableCell102})
        XrTableRow17.Name = "XrTableRow17"
        XrTableRow17.Weight = 1R
        ' 
        ' XrTableCell97
        ' 
        XrTableCell97.Name = "XrTableCell97"
        XrTableCell97.Text = "TEMPERATURE EFFICIENCY, WET"
        XrTableCell97.Weight = 3.4895826323298538R
        ' 
        ' XrTableCell98
        ' 
        XrTableCell98.BackColor = Color.Silver
        XrTableCell98.Name = "XrTableCell98"
        XrTableCell98.StylePriority.UseBackColor = False
        XrTableCell98.StylePriority.UseTextAlignment = False
        XrTableCell98.Text = "-"
        XrTableCell98.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleCenter
        XrTableCell98.Weight = 0.8854180238386442R
        ' 
        ' XrTableCell99
        ' 
        XrTableCell99.BackColor = Color.Silver
        XrTableCell99.Name = "XrTableCell99"
        XrTableCell99.StylePriority.UseBackColor = False
        XrTableCell99.StylePriority.UseTextAlignment = False
        XrTableCell99.Text = "-"
        XrTableCell99.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleCenter
        XrTableCell99.Weight = 0.8645824533963664R
        ' 
        ' XrTableCell100
        ' 
        XrTableCell100.BackColor = Color.Gainsboro
        XrTableCell100.Name = "XrTableCell100"
        XrTableCell100.StylePriority.UseBackColor = False
        XrTableCell100.StylePriority.UseTextAlignment = False
        XrTableCell100.Text = "-"
        XrTableCell100.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleCenter
        XrTableCell100.Weight = 0.8802086740993915R
        ' 
        ' XrTableCell101
        ' 
        XrTableCell101.BackColor = Color.Gainsboro
        XrTableCell101.Name = "XrTableCell101"
        XrTableCell101.StylePriority.UseBackColor = False
        XrTableCell101.StylePriority.UseTextAlignment = False
        XrTableCell101.Text = "-"
        XrTableCell101.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleCenter
        XrTableCell101.Weight = 0.8619786936306668R
        ' 
        ' XrTableCell102
        ' 
        XrTableCell102.Name = "XrTableCell102"
        XrTableCell102.Text = "%"
        XrTableCell102.Weight = 0.5282289123535155R
        ' 
        ' XrTableRow18
        ' 
        XrTableRow18.Cells.AddRange(New DevExpress.XtraReports.UI.XRTableCell() {XrTableCell103, XrTableCell104, XrTableCell105, XrTableCell106, XrTableCell107, XrTableCell108})
        XrTableRow18.Name = "XrTableRow18"
        XrTableRow18.Weight = 1R
        ' 
        ' XrTableCell103
        ' 
        XrTableCell103.Name = "XrTableCell103"
        XrTableCell103.Text = "CAPACITY OF HEAT RECOVERY SYSTEM, DRY"
        XrTableCell103.Weight = 3.4895826323298538R
        ' 
        ' XrTableCell104
        ' 
        XrTableCell104.BackColor = Color.Silver
        XrTableCell104.Name = "XrTableCell104"
        XrTableCell104.StylePriority.UseBackColor = False
        XrTableCell104.StylePriority.UseTextAlignment = False
        XrTableCell104.Text = "-"
        XrTableCell104.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleCenter
        XrTableCell104.Weight = 0.8854180238386442R
        ' 
        ' XrTableCell105
        ' 
        XrTableCell105.BackColor = Color.Silver
        XrTableCell105.Name = "XrTableCell105"
        XrTableCell105.StylePriority.UseBackColor = False
        XrTableCell105.StylePriority.UseTextAlignment = False
        XrTableCell105.Text = "-"
        XrTableCell105.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleCenter
        XrTableCell105.Weight = 0.8645824533963664R
        ' 
        ' XrTableCell106
        ' 
        XrTableCell106.BackColor = Color.Gainsboro
        XrTableCell106.Name = "XrTableCell106"
        XrTableCell106.StylePriority.UseBackColor = False
        XrTableCell106.StylePriority.UseTextAlignment = False
        XrTableCell106.Text = "-"
        XrTableCell106.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleCenter
        XrTableCell106.Weight = 0.8802086740993915R
        ' 
        ' XrTableCell107
        ' 
        XrTableCell107.BackColor = Color.Gainsboro
        XrTableCell107.Name = "XrTableCell107"
        XrTableCell107.StylePriority.UseBackColor = False
        XrTableCell107.StylePriority.UseTextAlignment = False
        XrTableCell107.Text = "-"
        XrTableCell107.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleCenter
        XrTableCell107.Weight = 0.8619786936306668R
        ' 
        ' XrTableCell108
        ' 
        XrTableCell108.Name = "XrTableCell108"
        XrTableCell108.Text = "kW"
        XrTableCell108.Weight = 0.5282289123535155R
        ' 
        ' XrTableRow19
        ' 
        XrTableRow19.Cells.AddRange(New DevExpress.XtraReports.UI.XRTableCell() {XrTableCell109, XrTableCell110, XrTableCell111, XrTableCell112, XrTableCell113, XrTableCell114})
        XrTableRow19.Name = "XrTableRow19"
        XrTableRow19.Weight = 1R
        ' 
        ' XrTableCell109
        ' 
        XrTableCell109.Name = "XrTableCell109"
        XrTableCell109.Text = "CAPACITY OF HEAT RECOVERY SYSTEM, WET"
        XrTableCell109.Weight = 3.4895826323298538R
        ' 
        ' XrTableCell110
        ' 
        XrTableCell110.BackColor = Color.Silver
        XrTableCell110.Name = "XrTableCell110"
        XrTableCell110.StylePriority.UseBackColor = False
        XrTableCell110.StylePriority.UseTextAlignment = False
        XrTableCell110.Text = "-"
        XrTableCell110.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleCenter
        XrTableCell110.Weight = 0.8854180238386442R
        ' 
        ' XrTableCell111
        ' 
        XrTableCell111.BackColor = Color.Silver
        XrTableCell111.Name = "XrTableCell111"
        XrTableCell111.StylePriority.UseBackColor = False
        XrTableCell111.StylePriority.UseTextAlignment = False
        XrTableCell111.Text = "-"
        XrTableCell111.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleCenter
        XrTableCell111.Weight = 0.8645824533963664R
        ' 
        ' XrTableCell112
        ' 
        XrTableCell112.BackColor = Color.Gainsboro
        XrTableCell112.Name = "XrTableCell112"
        XrTableCell112.StylePriority.UseBackColor = False
        XrTableCell112.StylePriority.UseTextAlignment = False
        XrTableCell112.Text = "-"
        XrTableCell112.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleCenter
        XrTableCell112.Weight = 0.8802086740993915R
        ' 
        ' XrTableCell113
        ' 
        XrTableCell113.BackColor = Color.Gainsboro
        XrTableCell113.Name = "XrTableCell113"
        XrTableCell113.StylePriority.UseBackColor = False
        XrTableCell113.StylePriority.UseTextAlignment = False
        XrTableCell113.Text = "-"
        XrTableCell113.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleCenter
        XrTableCell113.Weight = 0.8619786936306668R
        ' 
        ' XrTableCell114
        ' 
        XrTableCell114.Name = "XrTableCell114"
        XrTableCell114.Text = "kW"
        XrTableCell114.Weight = 0.5282289123535155R
        ' 
        ' XrTableRow20
        ' 
        XrTableRow20.Cells.AddRange(New DevExpress.XtraReports.UI.XRTableCell() {XrTableCell115, XrTableCell116, XrTableCell117, XrTableCell118, XrTableCell119, XrTableCell120})
        XrTableRow20.Name = "XrTableRow20"
        XrTableRow20.Weight = 1R
        ' 
        ' XrTableCell115
        ' 
        XrTableCell115.Name = "XrTableCell115"
        XrTableCell115.Text = "CONDENSATION"
        XrTableCell115.Weight = 3.4895826323298538R
        ' 
        ' XrTableCell116
        ' 
        XrTableCell116.Name = "XrTableCell116"
        XrTableCell116.StylePriority.UseTextAlignment = False
        XrTableCell116.Text = " "
        XrTableCell116.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleCenter
        XrTableCell116.Weight = 0.8854180238386442R
        ' 
        ' XrTableCell117
        ' 
        XrTableCell117.BackColor = Color.Silver
        XrTableCell117.Name = "XrTableCell117"
        XrTableCell117.StylePriority.UseBackColor = False
        XrTableCell117.StylePriority.UseTextAlignment = False
        XrTableCell117.Text = "-"
        XrTableCell117.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleCenter
        XrTableCell117.Weight = 0.8645824533963664R
        ' 
        ' XrTableCell118
        ' 
        XrTableCell118.BackColor = Color.Gainsboro
        XrTableCell118.Name = "XrTableCell118"
        XrTableCell118.StylePriority.UseBackColor = False
        XrTableCell118.StylePriority.UseTextAlignment = False
        XrTableCell118.Text = "-"
        XrTableCell118.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleCenter
        XrTableCell118.Weight = 0.8802086740993915R
        ' 
        ' XrTableCell119
        ' 
        XrTableCell119.Name = "XrTableCell119"
        XrTableCell119.StylePriority.UseTextAlignment = False
        XrTableCell119.Text = " "
        XrTableCell119.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleCenter
        XrTableCell119.Weight = 0.8619786936306668R
        ' 
        ' XrTableCell120
        ' 
        XrTableCell120.Name = "XrTableCell120"
        XrTableCell120.Text = "kg/h"
        XrTableCell120.Weight = 0.5282289123535155R
        ' 
        ' XrTableRow23
        ' 
        XrTableRow23.Cells.AddRange(New DevExpress.XtraReports.UI.XRTableCell() {XrTableCell_PressDiffOnDP, XrTableCell134, XrTableCell135, XrTableCell136, XrTableCell137, XrTableCell138})
        XrTableRow23.Name = "XrTableRow23"
        XrTableRow23.Weight = 1R
        ' 
        ' XrTableCell_PressDiffOnDP
        ' 
        XrTableCell_PressDiffOnDP.Font = New DevExpress.Drawing.DXFont("Arial", 11F)
        XrTableCell_PressDiffOnDP.Name = "XrTableCell_PressDiffOnDP"
        XrTableCell_PressDiffOnDP.StylePriority.UseFont = False
        XrTableCell_PressDiffOnDP.Text = "Influence of pressure difference on DP = 100 Pa"
        XrTableCell_PressDiffOnDP.Weight = 3.4895826323298538R
        ' 
        ' XrTableCell134
        ' 
        XrTableCell134.Name = "XrTableCell134"
        XrTableCell134.Weight = 0.8854180238386442R
        ' 
        ' XrTableCell135
        ' 
        XrTableCell135.Name = "XrTableCell135"
        XrTableCell135.Weight = 0.8645824533963664R
        ' 
        ' XrTableCell136
        ' 
        XrTableCell136.Name = "XrTableCell136"
        XrTableCell136.Weight = 0.8802086740993915R
        ' 
        ' XrTableCell137
        ' 
        XrTableCell137.Name = "XrTableCell137"
        XrTableCell137.Weight = 0.8619786936306668R
        ' 
        ' XrTableCell138
        ' 
        XrTableCell138.Name = "XrTableCell138"
        XrTableCell138.Weight = 0.5282289123535155R
        ' 
        ' XrTable1
        ' 
        XrTable1.Font = New DevExpress.Drawing.DXFont("Arial", 10F)
        XrTable1.LocationFloat = New DevExpress.Utils.PointFloat(0F, 26.66667F)
        XrTable1.Name = "XrTable1"
        XrTable1.Rows.AddRange(New DevExpress.XtraReports.UI.XRTableRow() {XrTableRow1, XrTableRow2, XrTableRow3, XrTableRow4, XrTableRow5, XrTableRow6, XrTableRow7})
        XrTable1.SizeF = New System.Drawing.SizeF(751F, 140F)
        XrTable1.StylePriority.UseFont = False
        ' 
        ' XrTableRow1
        ' 
        XrTableRow1.Cells.AddRange(New DevExpress.XtraReports.UI.XRTableCell() {XrTableCell1, XrTableCell2, XrTableCell3, XrTableCell4, XrTableCell5, XrTableCell6})
        XrTableRow1.Name = "XrTableRow1"
        XrTableRow1.Weight = 1R
        ' 
        ' XrTableCell1
        ' 
        XrTableCell1.Font = New DevExpress.Drawing.DXFont("Arial", 10F, DevExpress.Drawing.DXFontStyle.Bold)
        XrTableCell1.Name = "XrTableCell1"
        XrTableCell1.StylePriority.UseFont = False
        XrTableCell1.Text = "INLET CONDITIONS"
        XrTableCell1.Weight = 3.4895832426813667R
        ' 
        ' XrTableCell2
        ' 
        XrTableCell2.Font = New DevExpress.Drawing.DXFont("Arial", 10F, DevExpress.Drawing.DXFontStyle.Bold)
        XrTableCell2.Name = "XrTableCell2"
        XrTableCell2.StylePriority.UseFont = False
        XrTableCell2.StylePriority.UseTextAlignment = False
        XrTableCell2.Text = "Supply"
        XrTableCell2.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleCenter
        XrTableCell2.Weight = 0.8854168031356183R
        ' 
        ' XrTableCell3
        ' 
        XrTableCell3.Font = New DevExpress.Drawing.DXFont("Arial", 10F, DevExpress.Drawing.DXFontStyle.Bold)
        XrTableCell3.Name = "XrTableCell3"
        XrTableCell3.StylePriority.UseFont = False
        XrTableCell3.StylePriority.UseTextAlignment = False
        XrTableCell3.Text = "Exhaust"
        XrTableCell3.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleCenter
        XrTableCell3.Weight = 0.8645830637478793R
        ' 
        ' XrTableCell4
        ' 
        XrTableCell4.Font = New DevExpress.Drawing.DXFont("Arial", 10F, DevExpress.Drawing.DXFontStyle.Bold)
        XrTableCell4.Name = "XrTableCell4"
        XrTableCell4.StylePriority.UseFont = False
        XrTableCell4.StylePriority.UseTextAlignment = False
        XrTableCell4.Text = "Supply"
        XrTableCell4.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleCenter
        XrTableCell4.Weight = 0.8802086740993915R
        ' 
        ' XrTableCell5
        ' 
        XrTableCell5.Font = New DevExpress.Drawing.DXFont("Arial", 10F, DevExpress.Drawing.DXFontStyle.Bold)
        XrTableCell5.Name = "XrTableCell5"
        XrTableCell5.StylePriority.UseFont = False
        XrTableCell5.StylePriority.UseTextAlignment = False
        XrTableCell5.Text = "Exhaust"
        XrTableCell5.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleCenter
        XrTableCell5.Weight = 0.8619786936306668R
        ' 
        ' XrTableCell6
        ' 
        XrTableCell6.Name = "XrTableCell6"
        XrTableCell6.Text = "-"
        XrTableCell6.Weight = 0.5282289123535155R
        ' 
        ' XrTableRow2
        ' 
        XrTableRow2.Cells.AddRange(New DevExpress.XtraReports.UI.XRTableCell() {XrTableCell7, XrTableCell8, XrTableCell9, XrTableCell10, XrTableCell11, XrTableCell12})
        XrTableRow2.Name = "XrTableRow2"
        XrTableRow2.Weight = 1R
        ' 
        ' XrTableCell7
        ' 
        XrTableCell7.Font = New DevExpress.Drawing.DXFont("Arial", 10F)
        XrTableCell7.Name = "XrTableCell7"
        XrTableCell7.StylePriority.UseFont = False
        XrTableCell7.Text = "STANDARD AIRFLOW"
        XrTableCell7.Weight = 3.4895832426813667R
        ' 
        ' XrTableCell8
        ' 
        XrTableCell8.BackColor = Color.Silver
        XrTableCell8.Font = New DevExpress.Drawing.DXFont("Arial", 10F)
        XrTableCell8.Name = "XrTableCell8"
        XrTableCell8.StylePriority.UseBackColor = False
        XrTableCell8.StylePriority.UseFont = False
        XrTableCell8.StylePriority.UseTextAlignment = False
        XrTableCell8.Text = "-"
        XrTableCell8.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleCenter
        XrTableCell8.Weight = 0.8854168031356183R
        ' 
        ' XrTableCell9
        ' 
        XrTableCell9.BackColor = Color.Silver
        XrTableCell9.Font = New DevExpress.Drawing.DXFont("Arial", 10F)
        XrTableCell9.Name = "XrTableCell9"
        XrTableCell9.StylePriority.UseBackColor = False
        XrTableCell9.StylePriority.UseFont = False
        XrTableCell9.StylePriority.UseTextAlignment = False
        XrTableCell9.Text = "-"
        XrTableCell9.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleCenter
        XrTableCell9.Weight = 0.8645830637478793R
        ' 
        ' XrTableCell10
        ' 
        XrTableCell10.BackColor = Color.Gainsboro
        XrTableCell10.Font = New DevExpress.Drawing.DXFont("Arial", 10F)
        XrTableCell10.Name = "XrTableCell10"
        XrTableCell10.StylePriority.UseBackColor = False
        XrTableCell10.StylePriority.UseFont = False
        XrTableCell10.StylePriority.UseTextAlignment = False
        XrTableCell10.Text = "-"
        XrTableCell10.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleCenter
        XrTableCell10.Weight = 0.8802086740993915R
        ' 
        ' XrTableCell11
        ' 
        XrTableCell11.BackColor = Color.Gainsboro
        XrTableCell11.Name = "XrTableCell11"
        XrTableCell11.StylePriority.UseBackColor = False
        XrTableCell11.StylePriority.UseTextAlignment = False
        XrTableCell11.Text = "-"
        XrTableCell11.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleCenter
        XrTableCell11.Weight = 0.8619786936306668R
        ' 
        ' XrTableCell12
        ' 
        XrTableCell12.Name = "XrTableCell12"
        XrTableCell12.Text = "m³/h"
        XrTableCell12.Weight = 0.5282289123535155R
        ' 
        ' XrTableRow3
        ' 
        XrTableRow3.Cells.AddRange(New DevExpress.XtraReports.UI.XRTableCell() {XrTableCell13, XrTableCell14, XrTableCell15, XrTableCell16, XrTableCell17, XrTableCell18})
        XrTableRow3.Name = "XrTableRow3"
        XrTableRow3.Weight = 1R
        ' 
        ' XrTableCell13
        ' 
        XrTableCell13.Name = "XrTableCell13"
        XrTableCell13.Text = "ACTUAL AIRFLOW"
        XrTableCell13.Weight = 3.48958293750561R
        ' 
        ' XrTableCell14
        ' 
        XrTableCell14.BackColor = Color.Silver
        XrTableCell14.Name = "XrTableCell14"
        XrTableCell14.StylePriority.UseBackColor = False
        XrTableCell14.StylePriority.UseTextAlignment = False
        XrTableCell14.Text = "-"
        XrTableCell14.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleCenter
        XrTableCell14.Weight = 0.8854171083113748R
        ' 
        ' XrTableCell15
        ' 
        XrTableCell15.BackColor = Color.Silver
        XrTableCell15.Name = "XrTableCell15"
        XrTableCell15.StylePriority.UseBackColor = False
        XrTableCell15.StylePriority.UseTextAlignment = False
        XrTableCell15.Text = "-"
        XrTableCell15.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleCenter
        XrTableCell15.Weight = 0.8645830637478793R
        ' 
        ' XrTableCell16
        ' 
        XrTableCell16.BackColor = Color.Gainsboro
        XrTableCell16.Name = "XrTableCell16"
        XrTableCell16.StylePriority.UseBackColor = False
        XrTableCell16.StylePriority.UseTextAlignment = False
        XrTableCell16.Text = "-"
        XrTableCell16.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleCenter
        XrTableCell16.Weight = 0.8802086740993915R
        ' 
        ' XrTableCell17
        ' 
        XrTableCell17.BackColor = Color.Gainsboro
        XrTableCell17.Name = "XrTableCell17"
        XrTableCell17.StylePriority.UseBackColor = False
        XrTableCell17.StylePriority.UseTextAlignment = False
        XrTableCell17.Text = "-"
        XrTableCell17.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleCenter
        XrTableCell17.Weight = 0.8619786936306668R
        ' 
        ' XrTableCell18
        ' 
        XrTableCell18.Name = "XrTableCell18"
        XrTableCell18.Text = "m³/h"
        XrTableCell18.Weight = 0.5282289123535155R
        ' 
        ' XrTableRow4
        ' 
        XrTableRow4.Cells.AddRange(New DevExpress.XtraReports.UI.XRTableCell() {XrTableCell19, XrTableCell20, XrTableCell21, XrTableCell22, XrTableCell23, XrTableCell24})
        XrTableRow4.Name = "XrTableRow4"
        XrTableRow4.Weight = 1R
        ' 
        ' XrTableCell19
        ' 
        XrTableCell19.Name = "XrTableCell19"
        XrTableCell19.Text = "TEMPERATURE"
        XrTableCell19.Weight = 3.4895826323298538R
        ' 
        ' XrTableCell20
        ' 
        XrTableCell20.BackColor = Color.Silver
        XrTableCell20.Name = "XrTableCell20"
        XrTableCell20.StylePriority.UseBackColor = False
        XrTableCell20.StylePriority.UseTextAlignment = False
        XrTableCell20.Text = "-"
        XrTableCell20.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleCenter
        XrTableCell20.Weight = 0.8854180238386442R
        ' 
        ' XrTableCell21
        ' 
        XrTableCell21.BackColor = Color.Silver
        XrTableCell21.Name = "XrTableCell21"
        XrTableCell21.StylePriority.UseBackColor = False
        XrTableCell21.StylePriority.UseTextAlignment = False
        XrTableCell21.Text = "-"
        XrTableCell21.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleCenter
        XrTableCell21.Weight = 0.8645824533963664R
        ' 
        ' XrTableCell22
        ' 
        XrTableCell22.BackColor = Color.Gainsboro
        XrTableCell22.Name = "XrTableCell22"
        XrTableCell22.StylePriority.UseBackColor = False
        XrTableCell22.StylePriority.UseTextAlignment = False
        XrTableCell22.Text = "-"
        XrTableCell22.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleCenter
        XrTableCell22.Weight = 0.8802086740993915R
        ' 
        ' XrTableCell23
        ' 
        XrTableCell23.BackColor = Color.Gainsboro
        XrTableCell23.Name = "XrTableCell23"
        XrTableCell23.StylePriority.UseBackColor = False
        XrTableCell23.StylePriority.UseTextAlignment = False
        XrTableCell23.Text = "-"
        XrTableCell23.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleCenter
        XrTableCell23.Weight = 0.8619786936306668R
        ' 
        ' XrTableCell24
        ' 
        XrTableCell24.Name = "XrTableCell24"
        XrTableCell24.Text = "°C"
        XrTableCell24.Weight = 0.5282289123535155R
        ' 
        ' XrTableRow5
        ' 
        XrTableRow5.Cells.AddRange(New DevExpress.XtraReports.UI.XRTableCell() {XrTableCell25, XrTableCell26, XrTableCell27, XrTableCell28, XrTableCell29, XrTableCell30})
        XrTableRow5.Name = "XrTableRow5"
        XrTableRow5.Weight = 1R
        ' 
        ' XrTableCell25
        ' 
        XrTableCell25.Name = "XrTableCell25"
        XrTableCell25.Text = "ABSOLUTE HUMIDITY "
        XrTableCell25.Weight = 3.4895826323298538R
        ' 
        ' XrTableCell26
        ' 
        XrTableCell26.BackColor = Color.Silver
        XrTableCell26.Name = "XrTableCell26"
        XrTableCell26.StylePriority.UseBackColor = False
        XrTableCell26.StylePriority.UseTextAlignment = False
        XrTableCell26.Text = "-"
        XrTableCell26.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleCenter
        XrTableCell26.Weight = 0.8854180238386442R
        ' 
        ' XrTableCell27
        ' 
        XrTableCell27.BackColor = Color.Silver
        XrTableCell27.Name = "XrTableCell27"
        XrTableCell27.StylePriority.UseBackColor = False
        XrTableCell27.StylePriority.UseTextAlignment = False
        XrTableCell27.Text = "-"
        XrTableCell27.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleCenter
        XrTableCell27.Weight = 0.8645824533963664R
        ' 
        ' XrTableCell28
        ' 
        XrTableCell28.BackColor = Color.Gainsboro
        XrTableCell28.Name = "XrTableCell28"
        XrTableCell28.StylePriority.UseBackColor = False
        XrTableCell28.StylePriority.UseTextAlignment = False
        XrTableCell28.Text = "-"
        XrTableCell28.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleCenter
        XrTableCell28.Weight = 0.8802086740993915R
        ' 
        ' XrTableCell29
        ' 
        XrTableCell29.BackColor = Color.Gainsboro
        XrTableCell29.Name = "XrTableCell29"
        XrTableCell29.StylePriority.UseBackColor = False
        XrTableCell29.StylePriority.UseTextAlignment = False
        XrTableCell29.Text = "-"
        XrTableCell29.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleCenter
        XrTableCell29.Weight = 0.8619786936306668R
        ' 
        ' XrTableCell30
        ' 
        XrTableCell30.Name = "XrTableCell30"
        XrTableCell30.Text = "g/kg"
        XrTableCell30.Weight = 0.5282289123535155R
        ' 
        ' XrTableRow6
        ' 
        XrTableRow6.Cells.AddRange(New DevExpress.XtraReports.UI.XRTableCell() {XrTableCell31, XrTableCell32, XrTableCell33, XrTableCell34, XrTableCell35, XrTableCell36})
        XrTableRow6.Name = "XrTableRow6"
        XrTableRow6.Weight = 1R
        ' 
        ' XrTableCell31
        ' 
        XrTableCell31.Name = "XrTableCell31"
        XrTableCell31.Text = "RELATIVE HUMIDITY"
        XrTableCell31.Weight = 3.4895826323298538R
        ' 
        ' XrTableCell32
        ' 
        XrTableCell32.BackColor = Color.Silver
        XrTableCell32.Name = "XrTableCell32"
        XrTableCell32.StylePriority.UseBackColor = False
        XrTableCell32.StylePriority.UseTextAlignment = False
        XrTableCell32.Text = "-"
        XrTableCell32.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleCenter
        XrTableCell32.Weight = 0.8854180238386442R
        ' 
        ' XrTableCell33
        ' 
        XrTableCell33.BackColor = Color.Silver
        XrTableCell33.Name = "XrTableCell33"
        XrTableCell33.StylePriority.UseBackColor = False
        XrTableCell33.StylePriority.UseTextAlignment = False
        XrTableCell33.Text = "-"
        XrTableCell33.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleCenter
        XrTableCell33.Weight = 0.8645824533963664R
        ' 
        ' XrTableCell34
        ' 
        XrTableCell34.BackColor = Color.Gainsboro
        XrTableCell34.Name = "XrTableCell34"
        XrTableCell34.StylePriority.UseBackColor = False
        XrTableCell34.StylePriority.UseTextAlignment = False
        XrTableCell34.Text = "-"
        XrTableCell34.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleCenter
        XrTableCell34.Weight = 0.8802086740993915R
        ' 
        ' XrTableCell35
        ' 
        XrTableCell35.BackColor = Color.Gainsboro
        XrTableCell35.Name = "XrTableCell35"
        XrTableCell35.StylePriority.UseBackColor = False
        XrTableCell35.StylePriority.UseTextAlignment = False
        XrTableCell35.Text = "-"
        XrTableCell35.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleCenter
        XrTableCell35.Weight = 0.8619786936306668R
        ' 
        ' XrTableCell36
        ' 
        XrTableCell36.Name = "XrTableCell36"
        XrTableCell36.Text = "%"
        XrTableCell36.Weight = 0.5282289123535155R
        ' 
        ' XrTableRow7
        ' 
        XrTableRow7.Cells.AddRange(New DevExpress.XtraReports.UI.XRTableCell() {XrTableCell37, XrTableCell38, XrTableCell39, XrTableCell40, XrTableCell41, XrTableCell42})
        XrTableRow7.Name = "XrTableRow7"
        XrTableRow7.Weight = 1R
        ' 
        ' XrTableCell37
        ' 
        XrTableCell37.Name = "XrTableCell37"
        XrTableCell37.Text = "ENTHALPY"
        XrTableCell37.Weight = 3.4895826323298538R
        ' 
        ' XrTableCell38
        ' 
        XrTableCell38.BackColor = Color.Silver
        XrTableCell38.Name = "XrTableCell38"
        XrTableCell38.StylePriority.UseBackColor = False
        XrTableCell38.StylePriority.UseTextAlignment = False
        XrTableCell38.Text = "-"
        XrTableCell38.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleCenter
        XrTableCell38.Weight = 0.8854180238386442R
        ' 
        ' XrTableCell39
        ' 
        XrTableCell39.BackColor = Color.Silver
        XrTableCell39.Name = "XrTableCell39"
        XrTableCell39.StylePriority.UseBackColor = False
        XrTableCell39.StylePriority.UseTextAlignment = False
        XrTableCell39.Text = "-"
        XrTableCell39.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleCenter
        XrTableCell39.Weight = 0.8645824533963664R
        ' 
        ' XrTableCell40
        ' 
        XrTableCell40.BackColor = Color.Gainsboro
        XrTableCell40.Name = "XrTableCell40"
        XrTableCell40.StylePriority.UseBackColor = False
        XrTableCell40.StylePriority.UseTextAlignment = False
        XrTableCell40.Text = "-"
        XrTableCell40.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleCenter
        XrTableCell40.Weight = 0.8802086740993915R
        ' 
        ' XrTableCell41
        ' 
        XrTableCell41.BackColor = Color.Gainsboro
        XrTableCell41.Name = "XrTableCell41"
        XrTableCell41.StylePriority.UseBackColor = False
        XrTableCell41.StylePriority.UseTextAlignment = False
        XrTableCell41.Text = "-"
        XrTableCell41.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleCenter
        XrTableCell41.Weight = 0.8619786936306668R
        ' 
        ' XrTableCell42
        ' 
        XrTableCell42.Name = "XrTableCell42"
        XrTableCell42.Text = "kJ/kg"
        XrTableCell42.Weight = 0.5282289123535155R
        ' 
        ' TopMargin
        ' 
        TopMargin.HeightF = 51F
        TopMargin.Name = "TopMargin"
        TopMargin.Padding = New DevExpress.XtraPrinting.PaddingInfo(0, 0, 0, 0, 100F)
        TopMargin.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopLeft
        ' 
        ' BottomMargin
        ' 
        BottomMargin.HeightF = 26.04167F
        BottomMargin.Name = "BottomMargin"
        BottomMargin.Padding = New DevExpress.XtraPrinting.PaddingInfo(0, 0, 0, 0, 100F)
        BottomMargin.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopLeft
        ' 
        ' ReportHeader
        ' 
        ReportHeader.Controls.AddRange(New DevExpress.XtraReports.UI.XRControl() {XrPictureBox1, XrPictureBox2, XrLblExchanger_Type, XrLabel7, XrLabel6, XrLabel5, XrLabel4, XrLabel3, XrLabel1, XrLabel2})
        ReportHeader.HeightF = 182.1667F
        ReportHeader.Name = "ReportHeader"
        ' 
        ' XrPictureBox1
        ' 
        XrPictureBox1.Image = CType(resources.GetObject("XrPictureBox1.Image"), System.Drawing.Image)
        XrPictureBox1.LocationFloat = New DevExpress.Utils.PointFloat(0F, 0F)
        XrPictureBox1.Name = "XrPictureBox1"
        XrPictureBox1.SizeF = New System.Drawing.SizeF(95F, 84.79166F)
        XrPictureBox1.Sizing = DevExpress.XtraPrinting.ImageSizeMode.StretchImage
        ' 
        ' XrPictureBox2
        ' 
        XrPictureBox2.Image = CType(resources.GetObject("XrPictureBox2.Image"), System.Drawing.Image)
        XrPictureBox2.LocationFloat = New DevExpress.Utils.PointFloat(558.9163F, 0F)
        XrPictureBox2.Name = "XrPictureBox2"
        XrPictureBox2.SizeF = New System.Drawing.SizeF(192.0836F, 77.625F)
        ' 
        ' XrLblExchanger_Type
        ' 
        XrLblExchanger_Type.Font = New DevExpress.Drawing.DXFont("Arial", 12F)
        XrLblExchanger_Type.LocationFloat = New DevExpress.Utils.PointFloat(389.5833F, 150.7501F)
        XrLblExchanger_Type.Name = "XrLblExchanger_Type"
        XrLblExchanger_Type.NavigateUrl = "www.vendor.example"
        XrLblExchanger_Type.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100F)
        XrLblExchanger_Type.SizeF = New System.Drawing.SizeF(361.4166F, 23F)
        XrLblExchanger_Type.StylePriority.UseFont = False
        XrLblExchanger_Type.Text = "type"
        ' 
        ' XrLabel7
        ' 
        XrLabel7.Font = New DevExpress.Drawing.DXFont("Arial", 12F)
        XrLabel7.LocationFloat = New DevExpress.Utils.PointFloat(338.5417F, 150.7501F)
        XrLabel7.Name = "XrLabel7"
        XrLabel7.NavigateUrl = "www.vendor.example"
        XrLabel7.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100F)
        XrLabel7.SizeF = New System.Drawing.SizeF(51.04163F, 23F)
        XrLabel7.StylePriority.UseFont = False
        XrLabel7.Text = "Type:"
        ' 
        ' XrLabel6
        ' 
        XrLabel6.Font = New DevExpress.Drawing.DXFont("Arial", 11F)
        XrLabel6.LocationFloat = New DevExpress.Utils.PointFloat(0F, 155.9584F)
        XrLabel6.Name = "XrLabel6"
        XrLabel6.NavigateUrl = "www.vendor.example"
        XrLabel6.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100F)
        XrLabel6.SizeF = New System.Drawing.SizeF(291.6666F, 17.79167F)
        XrLabel6.StylePriority.UseFont = False
        XrLabel6.Text = "www.vendor.example"
        ' 
        ' XrLabel5
        ' 
        XrLabel5.Font = New DevExpress.Drawing.DXFont("Arial", 11F)
        XrLabel5.LocationFloat = New DevExpress.Utils.PointFloat(0F, 138.1667F)
        XrLabel5.Name = "XrLabel5"
        XrLabel5.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100F)
        XrLabel5.SizeF = New System.Drawing.SizeF(292.7083F, 17.79166F)
        XrLabel5.StylePriority.UseFont = False
        XrLabel5.Text = "Tel.: +00 000 000000"
        ' 
        ' XrLabel4
        ' 
        XrLabel4.Font = New DevExpress.Drawing.DXFont("Arial", 11F)
        XrLabel4.LocationFloat = New DevExpress.Utils.PointFloat(0F, 120.375F)
        XrLabel4.Name = "XrLabel4"
        XrLabel4.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100F)
        XrLabel4.SizeF = New System.Drawing.SizeF(291.6666F, 17.79167F)
        XrLabel4.StylePriority.UseFont = False
        XrLabel4.Text = "0000 AA Sampletown"
        ' 
        ' XrLabel3
        ' 
        XrLabel3.Font = New DevExpress.Drawing.DXFont("Arial", 11F)
        XrLabel3.LocationFloat = New DevExpress.Utils.PointFloat(0F, 102.5833F)
        XrLabel3.Name = "XrLabel3"
        XrLabel3.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100F)
        XrLabel3.SizeF = New System.Drawing.SizeF(292.7083F, 17.79168F)
        XrLabel3.StylePriority.UseFont = False
        XrLabel3.Text = "Examplestreet 1"
        ' 
        ' XrLabel1
        ' 
        XrLabel1.Font = New DevExpress.Drawing.DXFont("Arial", 12F, DevExpress.Drawing.DXFontStyle.Bold)
        XrLabel1.LocationFloat = New DevExpress.Utils.PointFloat(338.5417F, 127.7501F)
        XrLabel1.Name = "XrLabel1"
        XrLabel1.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100F)
        XrLabel1.SizeF = New System.Drawing.SizeF(412.4583F, 22.99998F)
        XrLabel1.StylePriority.UseFont = False
        XrLabel1.Text = "COUNTERFLOW HEAT EXCHANGER DATA SHEET"
        ' 
        ' XrLabel2
        ' 
        XrLabel2.Font = New DevExpress.Drawing.DXFont("Arial", 11F, DevExpress.Drawing.DXFontStyle.Bold)
        XrLabel2.LocationFloat = New DevExpress.Utils.PointFloat(0F, 84.79166F)
        XrLabel2.Name = "XrLabel2"
        XrLabel2.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100F)
        XrLabel2.SizeF = New System.Drawing.SizeF(291.6666F, 17.79167F)
        XrLabel2.StylePriority.UseFont = False
        XrLabel2.Text = "Symetia HeatX"
        ' 
        ' PageFooter
        ' 
        PageFooter.Controls.AddRange(New DevExpress.XtraReports.UI.XRControl() {XrLblDateTimeStamp, XrLblLicensedTo, XrLblSoftwareVersion, XrLblFileVersion, XrLblProgramName})
        PageFooter.HeightF = 111.4583F
        PageFooter.Name = "PageFooter"
        ' 
        ' XrLblDateTimeStamp
        ' 
        XrLblDateTimeStamp.Font = New DevExpress.Drawing.DXFont("Arial", 8F)
        XrLblDateTimeStamp.ForeColor = Color.DimGray
        XrLblDateTimeStamp.LocationFloat = New DevExpress.Utils.PointFloat(0.0001430511F, 52.08321F)
        XrLblDateTimeStamp.Name = "XrLblDateTimeStamp"
        XrLblDateTimeStamp.NavigateUrl = "www.vendor.example"
        XrLblDateTimeStamp.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100F)
        XrLblDateTimeStamp.SizeF = New System.Drawing.SizeF(523.9583F, 14.66662F)
        XrLblDateTimeStamp.StylePriority.UseFont = False
        XrLblDateTimeStamp.StylePriority.UseForeColor = False
        XrLblDateTimeStamp.Text = "date time stamp"
        ' 
        ' XrLblLicensedTo
        ' 
        XrLblLicensedTo.Font = New DevExpress.Drawing.DXFont("Arial", 8F)
        XrLblLicensedTo.ForeColor = Color.DimGray
        XrLblLicensedTo.LocationFloat = New DevExpress.Utils.PointFloat(0.000111262F, 37.41658F)
        XrLblLicensedTo.Name = "XrLblLicensedTo"
        XrLblLicensedTo.NavigateUrl = "www.vendor.example"
        XrLblLicensedTo.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100F)
        XrLblLicensedTo.SizeF = New System.Drawing.SizeF(523.9583F, 14.66662F)
        XrLblLicensedTo.StylePriority.UseFont = False
        XrLblLicensedTo.StylePriority.UseForeColor = False
        XrLblLicensedTo.Text = "Software licensed to"
        ' 
        ' XrLblSoftwareVersion
        ' 
        XrLblSoftwareVersion.Font = New DevExpress.Drawing.DXFont("Arial", 8F)
        XrLblSoftwareVersion.ForeColor = Color.DimGray
        XrLblSoftwareVersion.LocationFloat = New DevExpress.Utils.PointFloat(7.947286E-05F, 82.12496F)
        XrLblSoftwareVersion.Name = "XrLblSoftwareVersion"
        XrLblSoftwareVersion.NavigateUrl = "www.vendor.example"
        XrLblSoftwareVersion.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100F)
        XrLblSoftwareVersion.SizeF = New System.Drawing.SizeF(523.9583F, 14.66667F)
        XrLblSoftwareVersion.StylePriority.UseFont = False
        XrLblSoftwareVersion.StylePriority.UseForeColor = False
        XrLblSoftwareVersion.Text = "Software version"
        ' 
        ' XrLblFileVersion
        ' 
        XrLblFileVersion.Font = New DevExpress.Drawing.DXFont("Arial", 8F)
        XrLblFileVersion.ForeColor = Color.DimGray
        XrLblFileVersion.LocationFloat = New DevExpress.Utils.PointFloat(7.947286E-05F, 96.79159F)
        XrLblFileVersion.Name = "XrLblFileVersion"
        XrLblFileVersion.NavigateUrl = "www.vendor.example"
        XrLblFileVersion.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100F)
        XrLblFileVersion.SizeF = New System.Drawing.SizeF(523.9583F, 14.66667F)
        XrLblFileVersion.StylePriority.UseFont = False
        XrLblFileVersion.StylePriority.UseForeColor = False
        XrLblFileVersion.Text = "File version"
        ' 
        ' XrLblProgramName
        ' 
        XrLblProgramName.Font = New DevExpress.Drawing.DXFont("Arial", 8F)
        XrLblProgramName.ForeColor = Color.DimGray
        XrLblProgramName.LocationFloat = New DevExpress.Utils.PointFloat(0.000111262F, 67.45834F)
        XrLblProgramName.Name = "XrLblProgramName"
        XrLblProgramName.NavigateUrl = "www.vendor.example"
        XrLblProgramName.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100F)
        XrLblProgramName.SizeF = New System.Drawing.SizeF(523.9583F, 14.66667F)
        XrLblProgramName.StylePriority.UseFont = False
        XrLblProgramName.StylePriority.UseForeColor = False
        XrLblProgramName.Text = "Program name"
        ' 
        ' rptDataSheet_C_WinterSummer_BP
        ' 
        Bands.AddRange(New DevExpress.XtraReports.UI.Band() {Detail, TopMargin, BottomMargin, ReportHeader, PageFooter})
        Margins = New DevExpress.Drawing.DXMargins(49F, 27F, 51F, 26F)
        PageHeight = 1169
        PageWidth = 827
        PaperKind = DevExpress.Drawing.Printing.DXPaperKind.A4
        ScriptLanguage = DevExpress.XtraReports.ScriptLanguage.VisualBasic
        Version = "14.1"
        CType(XrTable2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(XrTable1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me, System.ComponentModel.ISupportInitialize).EndInit()

    End Sub

    Friend WithEvents Detail As DevExpress.XtraReports.UI.DetailBand
    Friend WithEvents XrLabel33 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrLblExchanger_Total_With As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrLabel36 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrLabel32 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrLblExchanger_OpeningHeight As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrLabel34 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrLabel31 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrLabel30 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrLabel29 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrLabel27 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrLabel25 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrLabel28 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrLabel26 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrLblNorm308_Capacity As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrLabel24 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrLblNorm308_Efficiency As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrLabel22 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrLabel20 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrLabel18 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrLabel9 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrLblExchanger_Bypass_With As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrLabel23 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrLblExchanger_Width As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrLabel21 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrLabel16 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrLabel17 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrLblExchanger_Length As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrLabel19 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrLblExchanger_Height As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrPictureBox4 As DevExpress.XtraReports.UI.XRPictureBox
    Friend WithEvents XrLabel12 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrLblExchanger_QuantityAndSizes As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrLblExchanger_Quantity As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrLabel10 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrLabel15 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrLabel14 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrLblTotalPrice As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrLabel13 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrLblTotalWeight As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrLabel11 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrLabel8 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrLblBarometricPressure As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrTable2 As DevExpress.XtraReports.UI.XRTable
    Friend WithEvents XrTableRow8 As DevExpress.XtraReports.UI.XRTableRow
    Friend WithEvents XrTableCell43 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents XrTableCell44 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents XrTableCell45 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents XrTableCell46 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents XrTableCell47 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents XrTableCell48 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents XrTableRow9 As DevExpress.XtraReports.UI.XRTableRow
    Friend WithEvents XrTableCell49 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents XrTableCell50 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents XrTableCell51 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents XrTableCell52 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents XrTableCell53 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents XrTableCell54 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents XrTableRow21 As DevExpress.XtraReports.UI.XRTableRow
    Friend WithEvents XrTableCell121 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents XrTableCell122 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents XrTableCell123 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents XrTableCell124 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents XrTableCell125 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents XrTableCell126 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents XrTableRow10 As DevExpress.XtraReports.UI.XRTableRow
    Friend WithEvents XrTableCell55 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents XrTableCell56 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents XrTableCell57 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents XrTableCell58 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents XrTableCell59 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents XrTableCell60 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents XrTableRow11 As DevExpress.XtraReports.UI.XRTableRow
    Friend WithEvents XrTableCell61 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents XrTableCell62 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents XrTableCell63 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents XrTableCell64 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents XrTableCell65 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents XrTableCell66 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents XrTableRow12 As DevExpress.XtraReports.UI.XRTableRow
    Friend WithEvents XrTableCell67 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents XrTableCell68 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents XrTableCell69 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents XrTableCell70 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents XrTableCell71 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents XrTableCell72 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents XrTableRow13 As DevExpress.XtraReports.UI.XRTableRow
    Friend WithEvents XrTableCell73 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents XrTableCell74 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents XrTableCell75 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents XrTableCell76 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents XrTableCell77 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents XrTableCell78 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents XrTableRow14 As DevExpress.XtraReports.UI.XRTableRow
    Friend WithEvents XrTableCell79 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents XrTableCell80 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents XrTableCell81 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents XrTableCell82 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents XrTableCell83 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents XrTableCell84 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents XrTableRow15 As DevExpress.XtraReports.UI.XRTableRow
    Friend WithEvents XrTableCell85 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents XrTableCell86 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents XrTableCell87 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents XrTableCell88 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents XrTableCell89 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents XrTableCell90 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents XrTableRow22 As DevExpress.XtraReports.UI.XRTableRow
    Friend WithEvents XrTableCell127 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents XrTableCell128 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents XrTableCell129 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents XrTableCell130 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents XrTableCell131 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents XrTableCell132 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents XrTableRow16 As DevExpress.XtraReports.UI.XRTableRow
    Friend WithEvents XrTableCell91 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents XrTableCell92 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents XrTableCell93 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents XrTableCell94 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents XrTableCell95 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents XrTableCell96 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents XrTableRow17 As DevExpress.XtraReports.UI.XRTableRow
    Friend WithEvents XrTableCell97 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents XrTableCell98 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents XrTableCell99 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents XrTableCell100 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents XrTableCell101 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents XrTableCell102 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents XrTableRow18 As DevExpress.XtraReports.UI.XRTableRow
    Friend WithEvents XrTableCell103 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents XrTableCell104 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents XrTableCell105 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents XrTableCell106 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents XrTableCell107 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents XrTableCell108 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents XrTableRow19 As DevExpress.XtraReports.UI.XRTableRow
    Friend WithEvents XrTableCell109 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents XrTableCell110 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents XrTableCell111 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents XrTableCell112 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents XrTableCell113 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents XrTableCell114 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents XrTableRow20 As DevExpress.XtraReports.UI.XRTableRow
    Friend WithEvents XrTableCell115 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents XrTableCell116 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents XrTableCell117 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents XrTableCell118 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents XrTableCell119 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents XrTableCell120 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents XrTableRow23 As DevExpress.XtraReports.UI.XRTableRow
    Friend WithEvents XrTableCell_PressDiffOnDP As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents XrTableCell134 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents XrTableCell135 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents XrTableCell136 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents XrTableCell137 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents XrTableCell138 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents XrTable1 As DevExpress.XtraReports.UI.XRTable
    Friend WithEvents XrTableRow1 As DevExpress.XtraReports.UI.XRTableRow
    Friend WithEvents XrTableCell1 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents XrTableCell2 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents XrTableCell3 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents XrTableCell4 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents XrTableCell5 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents XrTableCell6 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents XrTableRow2 As DevExpress.XtraReports.UI.XRTableRow
    Friend WithEvents XrTableCell7 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents XrTableCell8 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents XrTableCell9 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents XrTableCell10 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents XrTableCell11 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents XrTableCell12 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents XrTableRow3 As DevExpress.XtraReports.UI.XRTableRow
    Friend WithEvents XrTableCell13 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents XrTableCell14 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents XrTableCell15 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents XrTableCell16 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents XrTableCell17 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents XrTableCell18 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents XrTableRow4 As DevExpress.XtraReports.UI.XRTableRow
    Friend WithEvents XrTableCell19 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents XrTableCell20 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents XrTableCell21 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents XrTableCell22 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents XrTableCell23 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents XrTableCell24 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents XrTableRow5 As DevExpress.XtraReports.UI.XRTableRow
    Friend WithEvents XrTableCell25 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents XrTableCell26 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents XrTableCell27 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents XrTableCell28 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents XrTableCell29 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents XrTableCell30 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents XrTableRow6 As DevExpress.XtraReports.UI.XRTableRow
    Friend WithEvents XrTableCell31 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents XrTableCell32 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents XrTableCell33 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents XrTableCell34 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents XrTableCell35 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents XrTableCell36 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents XrTableRow7 As DevExpress.XtraReports.UI.XRTableRow
    Friend WithEvents XrTableCell37 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents XrTableCell38 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents XrTableCell39 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents XrTableCell40 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents XrTableCell41 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents XrTableCell42 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents TopMargin As DevExpress.XtraReports.UI.TopMarginBand
    Friend WithEvents BottomMargin As DevExpress.XtraReports.UI.BottomMarginBand
    Friend WithEvents ReportHeader As DevExpress.XtraReports.UI.ReportHeaderBand
    Friend WithEvents XrPictureBox2 As DevExpress.XtraReports.UI.XRPictureBox
    Friend WithEvents XrLblExchanger_Type As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrLabel7 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrLabel6 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrLabel5 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrLabel4 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrLabel3 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrLabel1 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrLabel2 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents PageFooter As DevExpress.XtraReports.UI.PageFooterBand
    Friend WithEvents XrLblDateTimeStamp As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrLblLicensedTo As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrLblSoftwareVersion As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrLblFileVersion As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrLblProgramName As DevExpress.XtraReports.UI.XRLabel
End Class
End Namespace
