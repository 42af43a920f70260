Namespace ZalleNia
Partial Class frmMAIN
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
<System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponent()
        Dim TileItemElement2 As DevExpress.XtraEditors.TileItemElement = New DevExpress.XtraEditors.TileItemElement()
        Dim SuperToolTip2 As DevExpress.Utils.SuperToolTip = New DevExpress.Utils.SuperToolTip()
        Dim ToolTipTitleItem2 As DevExpress.Utils.ToolTipTitleItem = New DevExpress.Utils.ToolTipTitleItem()
        Dim ToolTipItem2 As DevExpress.Utils.ToolTipItem = New DevExpress.Utils.ToolTipItem()
        Dim TileItemElement3 As DevExpress.XtraEditors.TileItemElement = New DevExpress.XtraEditors.TileItemElement()
        Dim SuperToolTip3 As DevExpress.Utils.SuperToolTip = New DevExpress.Utils.SuperToolTip()
        Dim ToolTipTitleItem3 As DevExpress.Utils.ToolTipTitleItem = New DevExpress.Utils.ToolTipTitleItem()
        Dim ToolTipItem3 As DevExpress.Utils.ToolTipItem = New DevExpress.Utils.ToolTipItem()
        Dim TileItemElement4 As DevExpress.XtraEditors.TileItemElement = New DevExpress.XtraEditors.TileItemElement()
        Dim SuperToolTip4 As DevExpress.Utils.SuperToolTip = New DevExpress.Utils.SuperToolTip()
        Dim ToolTipTitleItem4 As DevExpress.Utils.ToolTipTitleItem = New DevExpress.Utils.ToolTipTitleItem()
        Dim ToolTipItem4 As DevExpress.Utils.ToolTipItem = New DevExpress.Utils.ToolTipItem()
        Dim TileItemElement5 As DevExpress.XtraEditors.TileItemElement = New DevExpress.XtraEditors.TileItemElement()
        Dim SuperToolTip5 As DevExpress.Utils.SuperToolTip = New DevExpress.Utils.SuperToolTip()
        Dim ToolTipTitleItem5 As DevExpress.Utils.ToolTipTitleItem = New DevExpress.Utils.ToolTipTitleItem()
        Dim ToolTipItem5 As DevExpress.Utils.ToolTipItem = New DevExpress.Utils.ToolTipItem()
        Dim TileItemElement6 As DevExpress.XtraEditors.TileItemElement = New DevExpress.XtraEditors.TileItemElement()
        Dim SuperToolTip6 As DevExpress.Utils.SuperToolTip = New DevExpress.Utils.SuperToolTip()
        Dim ToolTipTitleItem6 As DevExpress.Utils.ToolTipTitleItem = New DevExpress.Utils.ToolTipTitleItem()
        Dim ToolTipItem6 As DevExpress.Utils.ToolTipItem = New DevExpress.Utils.ToolTipItem()
        Dim TileItemElement7 As DevExpress.XtraEditors.TileItemElement = New DevExpress.XtraEditors.TileItemElement()
        Dim SuperToolTip7 As DevExpress.Utils.SuperToolTip = New DevExpress.Utils.SuperToolTip()
        Dim ToolTipTitleItem7 As DevExpress.Utils.ToolTipTitleItem = New DevExpress.Utils.ToolTipTitleItem()
        Dim ToolTipItem7 As DevExpress.Utils.ToolTipItem = New DevExpress.Utils.ToolTipItem()
        TileControl1 = New DevExpress.XtraEditors.TileControl()
        TileGroup1 = New DevExpress.XtraEditors.TileGroup()
        TileSummerWinter = New DevExpress.XtraEditors.TileItem()
        TileWinter = New DevExpress.XtraEditors.TileItem()
        TileSummer = New DevExpress.XtraEditors.TileItem()
        TileCalculate = New DevExpress.XtraEditors.TileItem()
        tileShowOutput = New DevExpress.XtraEditors.TileItem()
        tileShowEuroventPDF = New DevExpress.XtraEditors.TileItem()
        panInputData1 = New DevExpress.XtraEditors.PanelControl()
        chkProposeType_GSKomb = New DevExpress.XtraEditors.CheckEdit()
        chkProposeType_GSK = New DevExpress.XtraEditors.CheckEdit()
        chkProposeType_GS = New DevExpress.XtraEditors.CheckEdit()
        chkProposeType_TST = New DevExpress.XtraEditors.CheckEdit()
        LabelControl73 = New DevExpress.XtraEditors.LabelControl()
        chkProposeType_TSK = New DevExpress.XtraEditors.CheckEdit()
        LabelControl83 = New DevExpress.XtraEditors.LabelControl()
        LabelControl75 = New DevExpress.XtraEditors.LabelControl()
        chkProposeType_TS = New DevExpress.XtraEditors.CheckEdit()
        lbl002 = New DevExpress.XtraEditors.LabelControl()
        lbl001 = New DevExpress.XtraEditors.LabelControl()
        FlyoutPanel1 = New DevExpress.Utils.FlyoutPanel()
        flypanAantalWisselaars = New DevExpress.Utils.FlyoutPanelControl()
        btnClose_FlyPopUpWisselaars = New DevExpress.XtraEditors.SimpleButton()
        lbxWisselaars = New DevExpress.XtraEditors.ListBoxControl()
        btnShow_FlyPopUpWisselaars = New DevExpress.XtraEditors.SimpleButton()
        LabelControl25 = New DevExpress.XtraEditors.LabelControl()
        LabelControl1 = New DevExpress.XtraEditors.LabelControl()
        txtBarometricPressure = New DevExpress.XtraEditors.TextEdit()
        LabelControl14 = New DevExpress.XtraEditors.LabelControl()
        txtExchanger_Width = New DevExpress.XtraEditors.TextEdit()
        LabelControl15 = New DevExpress.XtraEditors.LabelControl()
        LabelControl12 = New DevExpress.XtraEditors.LabelControl()
        txtBypass_Width = New DevExpress.XtraEditors.TextEdit()
        LabelControl13 = New DevExpress.XtraEditors.LabelControl()
        LabelControl11 = New DevExpress.XtraEditors.LabelControl()
        txtBypass_Height = New DevExpress.XtraEditors.TextEdit()
        LabelControl10 = New DevExpress.XtraEditors.LabelControl()
        LabelControl8 = New DevExpress.XtraEditors.LabelControl()
        txtBypass_MaxAirVelocity = New DevExpress.XtraEditors.TextEdit()
        LabelControl9 = New DevExpress.XtraEditors.LabelControl()
        LabelControl7 = New DevExpress.XtraEditors.LabelControl()
        chkBypass = New DevExpress.XtraEditors.CheckEdit()
        LabelControl5 = New DevExpress.XtraEditors.LabelControl()
        txtExchanger_Quantity = New DevExpress.XtraEditors.TextEdit()
        LabelControl6 = New DevExpress.XtraEditors.LabelControl()
        LabelControl4 = New DevExpress.XtraEditors.LabelControl()
        txtAvailableWidth = New DevExpress.XtraEditors.TextEdit()
        LabelControl3 = New DevExpress.XtraEditors.LabelControl()
        LabelControl2 = New DevExpress.XtraEditors.LabelControl()
        cmbExchanger_Type = New DevExpress.XtraEditors.ComboBoxEdit()
        panInputData2 = New DevExpress.XtraEditors.PanelControl()
        LabelControl88 = New DevExpress.XtraEditors.LabelControl()
        btnCopyAirMassflowToAll = New DevExpress.XtraEditors.SimpleButton()
        LabelControl86 = New DevExpress.XtraEditors.LabelControl()
        LabelControl85 = New DevExpress.XtraEditors.LabelControl()
        txtAirDensity = New DevExpress.XtraEditors.TextEdit()
        btnCopyAirflowToAll = New DevExpress.XtraEditors.SimpleButton()
        btnDefaultWaarden = New DevExpress.XtraEditors.SimpleButton()
        LabelControl24 = New DevExpress.XtraEditors.LabelControl()
        LabelControl23 = New DevExpress.XtraEditors.LabelControl()
        LabelControl16 = New DevExpress.XtraEditors.LabelControl()
        panInputDataWinter = New DevExpress.XtraEditors.PanelControl()
        LabelControl84 = New DevExpress.XtraEditors.LabelControl()
        txtiWA_AirMassflow = New DevExpress.XtraEditors.TextEdit()
        txtiWT_AirMassflow = New DevExpress.XtraEditors.TextEdit()
        LabelControl79 = New DevExpress.XtraEditors.LabelControl()
        LabelControl78 = New DevExpress.XtraEditors.LabelControl()
        LabelControl77 = New DevExpress.XtraEditors.LabelControl()
        txtiWA_RH = New DevExpress.XtraEditors.TextEdit()
        txtiWT_RH = New DevExpress.XtraEditors.TextEdit()
        txtiWA_Temp = New DevExpress.XtraEditors.TextEdit()
        txtiWT_Temp = New DevExpress.XtraEditors.TextEdit()
        txtiWA_Airflow = New DevExpress.XtraEditors.TextEdit()
        txtiWT_Airflow = New DevExpress.XtraEditors.TextEdit()
        LabelControl19 = New DevExpress.XtraEditors.LabelControl()
        LabelControl18 = New DevExpress.XtraEditors.LabelControl()
        LabelControl17 = New DevExpress.XtraEditors.LabelControl()
        panInputDataSummer = New DevExpress.XtraEditors.PanelControl()
        LabelControl87 = New DevExpress.XtraEditors.LabelControl()
        txtiZA_AirMassflow = New DevExpress.XtraEditors.TextEdit()
        txtiZT_AirMassflow = New DevExpress.XtraEditors.TextEdit()
        LabelControl80 = New DevExpress.XtraEditors.LabelControl()
        LabelControl81 = New DevExpress.XtraEditors.LabelControl()
        LabelControl82 = New DevExpress.XtraEditors.LabelControl()
        txtiZA_RH = New DevExpress.XtraEditors.TextEdit()
        txtiZT_RH = New DevExpress.XtraEditors.TextEdit()
        txtiZA_Temp = New DevExpress.XtraEditors.TextEdit()
        txtiZT_Temp = New DevExpress.XtraEditors.TextEdit()
        txtiZA_Airflow = New DevExpress.XtraEditors.TextEdit()
        txtiZT_Airflow = New DevExpress.XtraEditors.TextEdit()
        LabelControl20 = New DevExpress.XtraEditors.LabelControl()
        LabelControl21 = New DevExpress.XtraEditors.LabelControl()
        LabelControl22 = New DevExpress.XtraEditors.LabelControl()
        BarDockControl1 = New DevExpress.XtraBars.BarDockControl()
        panOutputData1 = New DevExpress.XtraEditors.PanelControl()
        LabelControl91 = New DevExpress.XtraEditors.LabelControl()
        LabelControl89 = New DevExpress.XtraEditors.LabelControl()
        LabelControl76 = New DevExpress.XtraEditors.LabelControl()
        txtType = New DevExpress.XtraEditors.TextEdit()
        lstKeys = New DevExpress.XtraEditors.ListBoxControl()
        LabelControl72 = New DevExpress.XtraEditors.LabelControl()
        txtTotalPrice = New DevExpress.XtraEditors.TextEdit()
        LabelControl71 = New DevExpress.XtraEditors.LabelControl()
        txtTotalWeight = New DevExpress.XtraEditors.TextEdit()
        LabelControl70 = New DevExpress.XtraEditors.LabelControl()
        LabelControl69 = New DevExpress.XtraEditors.LabelControl()
        panOutputDataWinter = New DevExpress.XtraEditors.PanelControl()
        txto2WA_PressdropStandardCondition = New DevExpress.XtraEditors.TextEdit()
        txto2WT_PressdropStandardCondition = New DevExpress.XtraEditors.TextEdit()
        txto2WA_ActualairMassflow = New DevExpress.XtraEditors.TextEdit()
        txto2WT_ActualairMassflow = New DevExpress.XtraEditors.TextEdit()
        txto2WA_Condens = New DevExpress.XtraEditors.TextEdit()
        txto2WA_Heatrecowet = New DevExpress.XtraEditors.TextEdit()
        txto2WT_Heatrecowet = New DevExpress.XtraEditors.TextEdit()
        txto2WA_Heatrecodry = New DevExpress.XtraEditors.TextEdit()
        txto2WT_Heatrecodry = New DevExpress.XtraEditors.TextEdit()
        txto2WA_Efficiencywet = New DevExpress.XtraEditors.TextEdit()
        txto2WT_Efficiencywet = New DevExpress.XtraEditors.TextEdit()
        txto2WA_Efficiencydry = New DevExpress.XtraEditors.TextEdit()
        txto2WT_Efficiencydry = New DevExpress.XtraEditors.TextEdit()
        txto2WA_Pressdrop = New DevExpress.XtraEditors.TextEdit()
        txto2WT_Pressdrop = New DevExpress.XtraEditors.TextEdit()
        txto2WA_Airvelocity = New DevExpress.XtraEditors.TextEdit()
        txto2WT_Airvelocity = New DevExpress.XtraEditors.TextEdit()
        txto2WA_Enthalpy = New DevExpress.XtraEditors.TextEdit()
        txto2WT_Enthalpy = New DevExpress.XtraEditors.TextEdit()
        txto2WA_RH = New DevExpress.XtraEditors.TextEdit()
        txto2WT_RH = New DevExpress.XtraEditors.TextEdit()
        txto2WA_Watercontent = New DevExpress.XtraEditors.TextEdit()
        txto2WT_Watercontent = New DevExpress.XtraEditors.TextEdit()
        txto2WA_Temp = New DevExpress.XtraEditors.TextEdit()
        txto2WT_Temp = New DevExpress.XtraEditors.TextEdit()
        txto2WA_Actualairflow = New DevExpress.XtraEditors.TextEdit()
        txto2WT_Actualairflow = New DevExpress.XtraEditors.TextEdit()
        LabelControl44 = New DevExpress.XtraEditors.LabelControl()
        LabelControl41 = New DevExpress.XtraEditors.LabelControl()
        LabelControl39 = New DevExpress.XtraEditors.LabelControl()
        txtoWA_Enthalpy = New DevExpress.XtraEditors.TextEdit()
        txtoWT_Enthalpy = New DevExpress.XtraEditors.TextEdit()
        txtoWA_RH = New DevExpress.XtraEditors.TextEdit()
        txtoWT_RH = New DevExpress.XtraEditors.TextEdit()
        txtoWA_Watercontent = New DevExpress.XtraEditors.TextEdit()
        txtoWT_Watercontent = New DevExpress.XtraEditors.TextEdit()
        txtoWA_Temp = New DevExpress.XtraEditors.TextEdit()
        txtoWT_Temp = New DevExpress.XtraEditors.TextEdit()
        txtoWA_Actualairflow = New DevExpress.XtraEditors.TextEdit()
        txtoWT_Actualairflow = New DevExpress.XtraEditors.TextEdit()
        txtoWA_Airflow = New DevExpress.XtraEditors.TextEdit()
        txtoWT_Airflow = New DevExpress.XtraEditors.TextEdit()
        panOutputDataSummer = New DevExpress.XtraEditors.PanelControl()
        txto2ZA_PressdropStandardCondition = New DevExpress.XtraEditors.TextEdit()
        txto2ZT_PressdropStandardCondition = New DevExpress.XtraEditors.TextEdit()
        txto2ZA_ActualairMassflow = New DevExpress.XtraEditors.TextEdit()
        txto2ZT_ActualairMassflow = New DevExpress.XtraEditors.TextEdit()
        txto2ZT_Condens = New DevExpress.XtraEditors.TextEdit()
        txto2ZA_Heatrecowet = New DevExpress.XtraEditors.TextEdit()
        txto2ZT_Heatrecowet = New DevExpress.XtraEditors.TextEdit()
        txto2ZA_Heatrecodry = New DevExpress.XtraEditors.TextEdit()
        txto2ZT_Heatrecodry = New DevExpress.XtraEditors.TextEdit()
        txto2ZA_Efficiencywet = New DevExpress.XtraEditors.TextEdit()
        txto2ZT_Efficiencywet = New DevExpress.XtraEditors.TextEdit()
        txto2ZA_Efficiencydry = New DevExpress.XtraEditors.TextEdit()
        txto2ZT_Efficiencydry = New DevExpress.XtraEditors.TextEdit()
        txto2ZA_Pressdrop = New DevExpress.XtraEditors.TextEdit()
        txto2ZT_Pressdrop = New DevExpress.XtraEditors.TextEdit()
        txto2ZA_Airvelocity = New DevExpress.XtraEditors.TextEdit()
        txto2ZT_Airvelocity = New DevExpress.XtraEditors.TextEdit()
        txto2ZA_Enthalpy = New DevExpress.XtraEditors.TextEdit()
        txto2ZT_Enthalpy = New DevExpress.XtraEditors.TextEdit()
        txto2ZA_RH = New DevExpress.XtraEditors.TextEdit()
        txto2ZT_RH = New DevExpress.XtraEditors.TextEdit()
        txto2ZA_Watercontent = New DevExpress.XtraEditors.TextEdit()
        txto2ZT_Watercontent = New DevExpress.XtraEditors.TextEdit()
        txto2ZA_Temp = New DevExpress.XtraEditors.TextEdit()
        txto2ZT_Temp = New DevExpress.XtraEditors.TextEdit()
        txto2ZA_Actualairflow = New DevExpress.XtraEditors.TextEdit()
        txto2ZT_Actualairflow = New DevExpress.XtraEditors.TextEdit()
        LabelControl42 = New DevExpress.XtraEditors.LabelControl()
        LabelControl43 = New DevExpress.XtraEditors.LabelControl()
        LabelControl40 = New DevExpress.XtraEditors.LabelControl()
        LabelControl38 = New DevExpress.XtraEditors.LabelControl()
        txtoZA_Enthalpy = New DevExpress.XtraEditors.TextEdit()
        txtoZT_Enthalpy = New DevExpress.XtraEditors.TextEdit()
        txtoZA_RH = New DevExpress.XtraEditors.TextEdit()
        txtoZT_RH = New DevExpress.XtraEditors.TextEdit()
        txtoZA_Watercontent = New DevExpress.XtraEditors.TextEdit()
        txtoZT_Watercontent = New DevExpress.XtraEditors.TextEdit()
        txtoZA_Temp = New DevExpress.XtraEditors.TextEdit()
        txtoZT_Temp = New DevExpress.XtraEditors.TextEdit()
        txtoZA_Actualairflow = New DevExpress.XtraEditors.TextEdit()
        txtoZT_Actualairflow = New DevExpress.XtraEditors.TextEdit()
        txtoZA_Airflow = New DevExpress.XtraEditors.TextEdit()
        txtoZT_Airflow = New DevExpress.XtraEditors.TextEdit()
        panOutputDataUnits = New DevExpress.XtraEditors.PanelControl()
        LabelControl93 = New DevExpress.XtraEditors.LabelControl()
        LabelControl90 = New DevExpress.XtraEditors.LabelControl()
        LabelControl67 = New DevExpress.XtraEditors.LabelControl()
        LabelControl65 = New DevExpress.XtraEditors.LabelControl()
        LabelControl63 = New DevExpress.XtraEditors.LabelControl()
        LabelControl61 = New DevExpress.XtraEditors.LabelControl()
        LabelControl59 = New DevExpress.XtraEditors.LabelControl()
        LabelControl57 = New DevExpress.XtraEditors.LabelControl()
        LabelControl55 = New DevExpress.XtraEditors.LabelControl()
        LabelControl53 = New DevExpress.XtraEditors.LabelControl()
        LabelControl51 = New DevExpress.XtraEditors.LabelControl()
        LabelControl49 = New DevExpress.XtraEditors.LabelControl()
        LabelControl47 = New DevExpress.XtraEditors.LabelControl()
        LabelControl45 = New DevExpress.XtraEditors.LabelControl()
        LabelControl37 = New DevExpress.XtraEditors.LabelControl()
        LabelControl36 = New DevExpress.XtraEditors.LabelControl()
        LabelControl35 = New DevExpress.XtraEditors.LabelControl()
        LabelControl34 = New DevExpress.XtraEditors.LabelControl()
        LabelControl33 = New DevExpress.XtraEditors.LabelControl()
        LabelControl32 = New DevExpress.XtraEditors.LabelControl()
        LabelControl68 = New DevExpress.XtraEditors.LabelControl()
        LabelControl66 = New DevExpress.XtraEditors.LabelControl()
        LabelControl64 = New DevExpress.XtraEditors.LabelControl()
        LabelControl62 = New DevExpress.XtraEditors.LabelControl()
        LabelControl60 = New DevExpress.XtraEditors.LabelControl()
        LabelControl58 = New DevExpress.XtraEditors.LabelControl()
        LabelControl56 = New DevExpress.XtraEditors.LabelControl()
        LabelControl54 = New DevExpress.XtraEditors.LabelControl()
        LabelControl52 = New DevExpress.XtraEditors.LabelControl()
        LabelControl50 = New DevExpress.XtraEditors.LabelControl()
        LabelControl48 = New DevExpress.XtraEditors.LabelControl()
        LabelControl46 = New DevExpress.XtraEditors.LabelControl()
        LabelControl31 = New DevExpress.XtraEditors.LabelControl()
        LabelControl30 = New DevExpress.XtraEditors.LabelControl()
        LabelControl29 = New DevExpress.XtraEditors.LabelControl()
        LabelControl28 = New DevExpress.XtraEditors.LabelControl()
        LabelControl27 = New DevExpress.XtraEditors.LabelControl()
        LabelControl26 = New DevExpress.XtraEditors.LabelControl()
        txtErr = New DevExpress.XtraEditors.TextEdit()
        grdInput = New DevExpress.XtraGrid.GridControl()
        GridView1 = New DevExpress.XtraGrid.Views.Grid.GridView()
        grdOutput = New DevExpress.XtraGrid.GridControl()
        GridView2 = New DevExpress.XtraGrid.Views.Grid.GridView()
        panBarButtons = New DevExpress.XtraEditors.PanelControl()
        btnBar_ResultToExcel = New DevExpress.XtraEditors.SimpleButton()
        btnBar_OpenTalrarioBase = New DevExpress.XtraEditors.SimpleButton()
        lblApplicationCulture = New DevExpress.XtraEditors.LabelControl()
        btnBar_WebSite = New DevExpress.XtraEditors.SimpleButton()
        btnBar_ProgrammaInfo = New DevExpress.XtraEditors.SimpleButton()
        btnBar_ProgramUpdate = New DevExpress.XtraEditors.SimpleButton()
        panOutputdataWinter308 = New DevExpress.XtraEditors.PanelControl()
        txtNorm308_Efficiency = New DevExpress.XtraEditors.TextEdit()
        Label51 = New Label()
        txtNorm308_Capacity = New DevExpress.XtraEditors.TextEdit()
        Label52 = New Label()
        CType(panInputData1, System.ComponentModel.ISupportInitialize).BeginInit()
        panInputData1.SuspendLayout()
        CType(chkProposeType_GSKomb.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(chkProposeType_GSK.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(chkProposeType_GS.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(chkProposeType_TST.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(chkProposeType_TSK.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(chkProposeType_TS.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(FlyoutPanel1, System.ComponentModel.ISupportInitialize).BeginInit()
        FlyoutPanel1.SuspendLayout()
        CType(flypanAantalWisselaars, System.ComponentModel.ISupportInitialize).BeginInit()
        flypanAantalWisselaars.SuspendLayout()
        CType(lbxWisselaars, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(txtBarometricPressure.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(txtExchanger_Width.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(txtBypass_Width.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(txtBypass_Height.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(txtBypass_MaxAirVelocity.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(chkBypass.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(txtExchanger_Quantity.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(txtAvailableWidth.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(cmbExchanger_Type.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(panInputData2, System.ComponentModel.ISupportInitialize).BeginInit()
        panInputData2.SuspendLayout()
        CType(txtAirDensity.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(panInputDataWinter, System.ComponentModel.ISupportInitialize).BeginInit()
        panInputDataWinter.SuspendLayout()
        CType(txtiWA_AirMassflow.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(txtiWT_AirMassflow.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(txtiWA_RH.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(txtiWT_RH.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(txtiWA_Temp.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(txtiWT_Temp.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(txtiWA_Airflow.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(txtiWT_Airflow.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(panInputDataSummer, System.ComponentModel.ISupportInitialize).BeginInit()
        panInputDataSummer.SuspendLayout()
        CType(txtiZA_AirMassflow.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(txtiZT_AirMassflow.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(txtiZA_RH.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(txtiZT_RH.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(txtiZA_Temp.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(txtiZT_Temp.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(txtiZA_Airflow.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(txtiZT_Airflow.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(panOutputData1, System.ComponentModel.ISupportInitialize).BeginInit()
        panOutputData1.SuspendLayout()
        CType(txtType.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(lstKeys, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(txtTotalPrice.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(txtTotalWeight.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(panOutputDataWinter, System.ComponentModel.ISupportInitialize).BeginInit()
        panOutputDataWinter.SuspendLayout()
        CType(txto2WA_PressdropStandardCondition.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(txto2WT_PressdropStandardCondition.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(txto2WA_ActualairMassflow.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(txto2WT_ActualairMassflow.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(txto2WA_Condens.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(txto2WA_Heatrecowet.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(txto2WT_Heatrecowet.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(txto2WA_Heatrecodry.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(txto2WT_Heatrecodry.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(txto2WA_Efficiencywet.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(txto2WT_Efficiencywet.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(txto2WA_Efficiencydry.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(txto2WT_Efficiencydry.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(txto2WA_Pressdrop.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(txto2WT_Pressdrop.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(txto2WA_Airvelocity.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(txto2WT_Airvelocity.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(txto2WA_Enthalpy.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(txto2WT_Enthalpy.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(txto2WA_RH.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(txto2WT_RH.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(txto2WA_Watercontent.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(txto2WT_Watercontent.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(txto2WA_Temp.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(txto2WT_Temp.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(txto2WA_Actualairflow.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(txto2WT_Actualairflow.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(txtoWA_Enthalpy.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(txtoWT_Enthalpy.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(txtoWA_RH.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(txtoWT_RH.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(txtoWA_Watercontent.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(txtoWT_Watercontent.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(txtoWA_Temp.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(txtoWT_Temp.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(txtoWA_Actualairflow.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(txtoWT_Actualairflow.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(txtoWA_Airflow.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(txtoWT_Airflow.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(panOutputDataSummer, System.ComponentModel.ISupportInitialize).BeginInit()
        panOutputDataSummer.SuspendLayout()
        CType(txto2ZA_PressdropStandardCondition.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(txto2ZT_PressdropStandardCondition.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(txto2ZA_ActualairMassflow.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(txto2ZT_ActualairMassflow.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(txto2ZT_Condens.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(txto2ZA_Heatrecowet.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(txto2ZT_Heatrecowet.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(txto2ZA_Heatrecodry.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(txto2ZT_Heatrecodry.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(txto2ZA_Efficiencywet.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(txto2ZT_Efficiencywet.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(txto2ZA_Efficiencydry.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(txto2ZT_Efficiencydry.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(txto2ZA_Pressdrop.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(txto2ZT_Pressdrop.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(txto2ZA_Airvelocity.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(txto2ZT_Airvelocity.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(txto2ZA_Enthalpy.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(txto2ZT_Enthalpy.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(txto2ZA_RH.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(txto2ZT_RH.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(txto2ZA_Watercontent.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(txto2ZT_Watercontent.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(txto2ZA_Temp.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(txto2ZT_Temp.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(txto2ZA_Actualairflow.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(txto2ZT_Actualairflow.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(txtoZA_Enthalpy.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(txtoZT_Enthalpy.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(txtoZA_RH.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(txtoZT_RH.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(txtoZA_Watercontent.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(txtoZT_Watercontent.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(txtoZA_Temp.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(txtoZT_Temp.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(txtoZA_Actualairflow.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(txtoZT_Actualairflow.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(txtoZA_Airflow.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(txtoZT_Airflow.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(panOutputDataUnits, System.ComponentModel.ISupportInitialize).BeginInit()
        panOutputDataUnits.SuspendLayout()
        CType(txtErr.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(grdInput, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(GridView1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(grdOutput, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(GridView2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(panBarButtons, System.ComponentModel.ISupportInitialize).BeginInit()
        panBarButtons.SuspendLayout()
        CType(panOutputdataWinter308, System.ComponentModel.ISupportInitialize).BeginInit()
        panOutputdataWinter308.SuspendLayout()
        CType(txtNorm308_Efficiency.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(txtNorm308_Capacity.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        SuspendLayout()
        ' 
        ' TileControl1
        ' 
        TileControl1.AllowDrag = False
        TileControl1.AllowItemHover = True
        TileControl1.AllowSelectedItem = True
        TileControl1.AppearanceItem.Normal.BackColor = Color.Gray
        TileControl1.AppearanceItem.Normal.BackColor2 = Color.FromArgb(CByte(64), CByte(64), CByte(64))
        TileControl1.AppearanceItem.Normal.BorderColor = Color.Black
        TileControl1.AppearanceItem.Normal.Options.UseBackColor = True
        TileControl1.AppearanceItem.Normal.Options.UseBorderColor = True
        TileControl1.AppearanceText.Font = New Font("Tahoma", 9.75F, FontStyle.Bold, GraphicsUnit.Point, CByte(0))
        TileControl1.AppearanceText.Options.UseFont = True
        TileControl1.DragSize = New Size(0, 0)
        TileControl1.Groups.Add(TileGroup1)
        TileControl1.Location = New Point(12, 40)
        TileControl1.MaxId = 9
        TileControl1.Name = "TileControl1"
        TileControl1.SelectedItem = tileShowOutput
        TileControl1.Size = New Size(290, 556)
        TileControl1.TabIndex = 2
        TileControl1.Text = "TileControl1"
        ' 
        ' TileGroup1
        ' 
        TileGroup1.Items.Add(TileSummerWinter)
        TileGroup1.Items.Add(TileWinter)
        TileGroup1.Items.Add(TileSummer)
        TileGroup1.Items.Add(TileCalculate)
        TileGroup1.Items.Add(tileShowOutput)
        TileGroup1.Items.Add(tileShowEuroventPDF)
        TileGroup1.Name = "TileGroup1"
        TileGroup1.Text = "TileGroup1"
        ' 
        ' TileSummerWinter
        ' 
        TileItemElement2.Image = My.Resources.Resources.Data_Information_48_WHITE
        TileItemElement2.Text = "INPUT DATA<br>SUMMER & WINTER"
        TileSummerWinter.Elements.Add(TileItemElement2)
        TileSummerWinter.Id = 0
        TileSummerWinter.ItemSize = DevExpress.XtraEditors.TileItemSize.Medium
        TileSummerWinter.Name = "TileSummerWinter"
        ToolTipTitleItem2.Text = "Symetia HeatX"
        ToolTipItem2.LeftIndent = 6
        ToolTipItem2.Text = "Summer & Winter calculation"
        SuperToolTip2.Items.Add(ToolTipTitleItem2)
        SuperToolTip2.Items.Add(ToolTipItem2)
        TileSummerWinter.SuperTip = SuperToolTip2
        ' 
        ' TileWinter
        ' 
        TileItemElement3.Image = My.Resources.Resources.Data_Information_48_BLUE
        TileItemElement3.Text = "INPUT DATA<br>WINTER"
        TileWinter.Elements.Add(TileItemElement3)
        TileWinter.Id = 1
        TileWinter.ItemSize = DevExpress.XtraEditors.TileItemSize.Medium
        TileWinter.Name = "TileWinter"
        ToolTipTitleItem3.Text = "Symetia HeatX"
        ToolTipItem3.LeftIndent = 6
        ToolTipItem3.Text = "Winter calculation"
        SuperToolTip3.Items.Add(ToolTipTitleItem3)
        SuperToolTip3.Items.Add(ToolTipItem3)
        TileWinter.SuperTip = SuperToolTip3
        ' 
        ' TileSummer
        ' 
        TileItemElement4.Image = My.Resources.Resources.Data_Information_48_LRED
        TileItemElement4.Text = "INPUT DATA<br>SUMMER"
        TileSummer.Elements.Add(TileItemElement4)
        TileSummer.Id = 5
        TileSummer.ItemSize = DevExpress.XtraEditors.TileItemSize.Medium
        TileSummer.Name = "TileSummer"
        ToolTipTitleItem4.Text = "Symetia HeatX"
        ToolTipItem4.LeftIndent = 6
        ToolTipItem4.Text = "Summer calculation"
        SuperToolTip4.Items.Add(ToolTipTitleItem4)
        SuperToolTip4.Items.Add(ToolTipItem4)
        TileSummer.SuperTip = SuperToolTip4
        ' 
        ' TileCalculate
        ' 
        TileItemElement5.Image = My.Resources.Resources.Calculation_48_WHITE
        TileItemElement5.Text = "CALCULATE"
        TileCalculate.Elements.Add(TileItemElement5)
        TileCalculate.Id = 1
        TileCalculate.ItemSize = DevExpress.XtraEditors.TileItemSize.Medium
        TileCalculate.Name = "TileCalculate"
        ToolTipTitleItem5.Text = "Symetia HeatX"
        ToolTipItem5.LeftIndent = 6
        ToolTipItem5.Text = "Start the calculation"
        SuperToolTip5.Items.Add(ToolTipTitleItem5)
        SuperToolTip5.Items.Add(ToolTipItem5)
        TileCalculate.SuperTip = SuperToolTip5
        ' 
        ' tileShowOutput
        ' 
        TileItemElement6.Image = My.Resources.Resources.Adobe_PDF_Export_48_WHITE
        TileItemElement6.Text = "CREATE REPORT"
        tileShowOutput.Elements.Add(TileItemElement6)
        tileShowOutput.Id = 2
        tileShowOutput.ItemSize = DevExpress.XtraEditors.TileItemSize.Wide
        tileShowOutput.Name = "tileShowOutput"
        ToolTipTitleItem6.Text = "Symetia HeatX"
        ToolTipItem6.LeftIndent = 6
        ToolTipItem6.Text = "Results to PDF"
        SuperToolTip6.Items.Add(ToolTipTitleItem6)
        SuperToolTip6.Items.Add(ToolTipItem6)
        tileShowOutput.SuperTip = SuperToolTip6
        ' 
        ' tileShowEuroventPDF
        ' 
        TileItemElement7.Image = My.Resources.Resources.Data_Analysis_48
        TileItemElement7.Text = "EUROVENT CLASSIFICATION"
        tileShowEuroventPDF.Elements.Add(TileItemElement7)
        tileShowEuroventPDF.Id = 8
        tileShowEuroventPDF.ItemSize = DevExpress.XtraEditors.TileItemSize.Wide
        tileShowEuroventPDF.Name = "tileShowEuroventPDF"
        ToolTipTitleItem7.Text = "Symetia HeatX"
        ToolTipItem7.LeftIndent = 6
        ToolTipItem7.Text = "Calcalution according to N308 NORM"
        SuperToolTip7.Items.Add(ToolTipTitleItem7)
        SuperToolTip7.Items.Add(ToolTipItem7)
        tileShowEuroventPDF.SuperTip = SuperToolTip7
        ' 
        ' panInputData1
        ' 
        panInputData1.Appearance.BackColor = Color.DimGray
        panInputData1.Appearance.Options.UseBackColor = True
        panInputData1.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        panInputData1.Controls.Add(chkProposeType_GSKomb)
        panInputData1.Controls.Add(chkProposeType_GSK)
        panInputData1.Controls.Add(chkProposeType_GS)
        panInputData1.Controls.Add(chkProposeType_TST)
        panInputData1.Controls.Add(LabelControl73)
        panInputData1.Controls.Add(chkProposeType_TSK)
        panInputData1.Controls.Add(LabelControl83)
        panInputData1.Controls.Add(LabelControl75)
        panInputData1.Controls.Add(chkProposeType_TS)
        panInputData1.Controls.Add(lbl002)
        panInputData1.Controls.Add(lbl001)
        panInputData1.Controls.Add(FlyoutPanel1)
        panInputData1.Controls.Add(btnShow_FlyPopUpWisselaars)
        panInputData1.Controls.Add(LabelControl25)
        panInputData1.Controls.Add(LabelControl1)
        panInputData1.Controls.Add(txtBarometricPressure)
        panInputData1.Controls.Add(LabelControl14)
        panInputData1.Controls.Add(txtExchanger_Width)
        panInputData1.Controls.Add(LabelControl15)
        panInputData1.Controls.Add(LabelControl12)
        panInputData1.Controls.Add(txtBypass_Width)
        panInputData1.Controls.Add(LabelControl13)
        panInputData1.Controls.Add(LabelControl11)
        panInputData1.Controls.Add(txtBypass_Height)
        panInputData1.Controls.Add(LabelControl10)
        panInputData1.Controls.Add(LabelControl8)
        panInputData1.Controls.Add(txtBypass_MaxAirVelocity)
        panInputData1.Controls.Add(LabelControl9)
        panInputData1.Controls.Add(LabelControl7)
        panInputData1.Controls.Add(chkBypass)
        panInputData1.Controls.Add(LabelControl5)
        panInputData1.Controls.Add(txtExchanger_Quantity)
        panInputData1.Controls.Add(LabelControl6)
        panInputData1.Controls.Add(LabelControl4)
        panInputData1.Controls.Add(txtAvailableWidth)
        panInputData1.Controls.Add(LabelControl3)
        panInputData1.Controls.Add(LabelControl2)
        panInputData1.Controls.Add(cmbExchanger_Type)
        panInputData1.Location = New Point(308, 44)
        panInputData1.LookAndFeel.SkinName = "Visual Studio 2013 Dark"
        panInputData1.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.UltraFlat
        panInputData1.LookAndFeel.UseDefaultLookAndFeel = False
        panInputData1.Name = "panInputData1"
        panInputData1.Size = New Size(483, 288)
        panInputData1.TabIndex = 32
        ' 
        ' chkProposeType_GSKomb
        ' 
        chkProposeType_GSKomb.Location = New Point(238, 21)
        chkProposeType_GSKomb.Name = "chkProposeType_GSKomb"
        chkProposeType_GSKomb.Properties.Caption = ""
        chkProposeType_GSKomb.Size = New Size(22, 19)
        chkProposeType_GSKomb.TabIndex = 77
        chkProposeType_GSKomb.ToolTip = "GSK type (single pet)"
        ' 
        ' chkProposeType_GSK
        ' 
        chkProposeType_GSK.Location = New Point(211, 21)
        chkProposeType_GSK.Name = "chkProposeType_GSK"
        chkProposeType_GSK.Properties.Caption = ""
        chkProposeType_GSK.Size = New Size(22, 19)
        chkProposeType_GSK.TabIndex = 76
        chkProposeType_GSK.ToolTip = "GSK type (single pet)"
        ' 
        ' chkProposeType_GS
        ' 
        chkProposeType_GS.Location = New Point(184, 21)
        chkProposeType_GS.Name = "chkProposeType_GS"
        chkProposeType_GS.Properties.Caption = ""
        chkProposeType_GS.Size = New Size(22, 19)
        chkProposeType_GS.TabIndex = 75
        chkProposeType_GS.ToolTip = "GS type (single metal)"
        ' 
        ' chkProposeType_TST
        ' 
        chkProposeType_TST.Location = New Point(157, 21)
        chkProposeType_TST.Name = "chkProposeType_TST"
        chkProposeType_TST.Properties.Caption = ""
        chkProposeType_TST.Size = New Size(22, 19)
        chkProposeType_TST.TabIndex = 74
        chkProposeType_TST.ToolTip = "TST type (single pet)"
        ' 
        ' LabelControl73
        ' 
        LabelControl73.Appearance.Font = New Font("Tahoma", 8.25F, FontStyle.Bold)
        LabelControl73.Appearance.ForeColor = Color.White
        LabelControl73.Location = New Point(156, 7)
        LabelControl73.Name = "LabelControl73"
        LabelControl73.Size = New Size(132, 13)
        LabelControl73.TabIndex = 73
        LabelControl73.Text = "TST   GS    GSK  GSKomb"
        ' 
        ' chkProposeType_TSK
        ' 
        chkProposeType_TSK.Location = New Point(438, 15)
        chkProposeType_TSK.Name = "chkProposeType_TSK"
        chkProposeType_TSK.Properties.Caption = ""
        chkProposeType_TSK.Size = New Size(22, 19)
        chkProposeType_TSK.TabIndex = 72
        chkProposeType_TSK.ToolTip = "TSK type (double metal)"
        chkProposeType_TSK.Visible = False
        ' 
        ' LabelControl83
        ' 
        LabelControl83.Appearance.Font = New Font("Tahoma", 8.25F, FontStyle.Bold)
        LabelControl83.Appearance.ForeColor = Color.White
        LabelControl83.Location = New Point(264, 101)
        LabelControl83.Name = "LabelControl83"
        LabelControl83.Size = New Size(44, 13)
        LabelControl83.TabIndex = 71
        LabelControl83.Text = "------->"
        ' 
        ' LabelControl75
        ' 
        LabelControl75.Appearance.Font = New Font("Tahoma", 8.25F, FontStyle.Bold)
        LabelControl75.Appearance.ForeColor = Color.White
        LabelControl75.Location = New Point(63, 24)
        LabelControl75.Name = "LabelControl75"
        LabelControl75.Size = New Size(75, 13)
        LabelControl75.TabIndex = 70
        LabelControl75.Text = "Propose type"
        ' 
        ' chkProposeType_TS
        ' 
        chkProposeType_TS.Location = New Point(411, 15)
        chkProposeType_TS.Name = "chkProposeType_TS"
        chkProposeType_TS.Properties.Caption = ""
        chkProposeType_TS.Size = New Size(22, 19)
        chkProposeType_TS.TabIndex = 0
        chkProposeType_TS.ToolTip = "TS type (single metal)"
        chkProposeType_TS.Visible = False
        ' 
        ' lbl002
        ' 
        lbl002.Appearance.ForeColor = Color.DarkGray
        lbl002.Location = New Point(328, 41)
        lbl002.Name = "lbl002"
        lbl002.Size = New Size(77, 13)
        lbl002.TabIndex = 63
        lbl002.Text = "max build witdh "
        ' 
        ' lbl001
        ' 
        lbl001.Appearance.ForeColor = Color.DarkGray
        lbl001.Location = New Point(328, 53)
        lbl001.Name = "lbl001"
        lbl001.Size = New Size(69, 13)
        lbl001.TabIndex = 37
        lbl001.Text = "minimum witdh"
        ' 
        ' FlyoutPanel1
        ' 
        FlyoutPanel1.Controls.Add(flypanAantalWisselaars)
        FlyoutPanel1.Location = New Point(328, 124)
        FlyoutPanel1.Name = "FlyoutPanel1"
        FlyoutPanel1.OwnerControl = btnShow_FlyPopUpWisselaars
        FlyoutPanel1.Size = New Size(115, 150)
        FlyoutPanel1.TabIndex = 62
        ' 
        ' flypanAantalWisselaars
        ' 
        flypanAantalWisselaars.Controls.Add(btnClose_FlyPopUpWisselaars)
        flypanAantalWisselaars.Controls.Add(lbxWisselaars)
        flypanAantalWisselaars.Dock = DockStyle.Fill
        flypanAantalWisselaars.FlyoutPanel = FlyoutPanel1
        flypanAantalWisselaars.Location = New Point(0, 0)
        flypanAantalWisselaars.Name = "flypanAantalWisselaars"
        flypanAantalWisselaars.Size = New Size(115, 150)
        flypanAantalWisselaars.TabIndex = 0
        ' 
        ' btnClose_FlyPopUpWisselaars
        ' 
        btnClose_FlyPopUpWisselaars.Appearance.BackColor = Color.LightPink
        btnClose_FlyPopUpWisselaars.Appearance.Options.UseBackColor = True
        btnClose_FlyPopUpWisselaars.Location = New Point(5, 124)
        btnClose_FlyPopUpWisselaars.LookAndFeel.SkinName = "Visual Studio 2013 Dark"
        btnClose_FlyPopUpWisselaars.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.UltraFlat
        btnClose_FlyPopUpWisselaars.LookAndFeel.UseDefaultLookAndFeel = False
        btnClose_FlyPopUpWisselaars.Name = "btnClose_FlyPopUpWisselaars"
        btnClose_FlyPopUpWisselaars.Size = New Size(105, 23)
        btnClose_FlyPopUpWisselaars.TabIndex = 22
        btnClose_FlyPopUpWisselaars.TabStop = False
        btnClose_FlyPopUpWisselaars.Text = "close"
        ' 
        ' lbxWisselaars
        ' 
        lbxWisselaars.Location = New Point(5, 5)
        lbxWisselaars.Name = "lbxWisselaars"
        lbxWisselaars.Size = New Size(105, 115)
        lbxWisselaars.TabIndex = 0
        lbxWisselaars.TabStop = False
        ' 
        ' btnShow_FlyPopUpWisselaars
        ' 
        btnShow_FlyPopUpWisselaars.Appearance.BackColor = Color.LightSlateGray
        btnShow_FlyPopUpWisselaars.Appearance.Font = New Font("Tahoma", 8.25F, FontStyle.Bold Or FontStyle.Underline)
        btnShow_FlyPopUpWisselaars.Appearance.ForeColor = Color.White
        btnShow_FlyPopUpWisselaars.Appearance.Options.UseBackColor = True
        btnShow_FlyPopUpWisselaars.Appearance.Options.UseFont = True
        btnShow_FlyPopUpWisselaars.Appearance.Options.UseForeColor = True
        btnShow_FlyPopUpWisselaars.Location = New Point(328, 98)
        btnShow_FlyPopUpWisselaars.LookAndFeel.SkinName = "Visual Studio 2013 Dark"
        btnShow_FlyPopUpWisselaars.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.UltraFlat
        btnShow_FlyPopUpWisselaars.LookAndFeel.UseDefaultLookAndFeel = False
        btnShow_FlyPopUpWisselaars.Name = "btnShow_FlyPopUpWisselaars"
        btnShow_FlyPopUpWisselaars.Size = New Size(115, 20)
        btnShow_FlyPopUpWisselaars.TabIndex = 61
        btnShow_FlyPopUpWisselaars.TabStop = False
        btnShow_FlyPopUpWisselaars.Text = "check #"
        btnShow_FlyPopUpWisselaars.ToolTip = "check the number of exchangers and their sizes"
        ' 
        ' LabelControl25
        ' 
        LabelControl25.Appearance.Font = New Font("Tahoma", 8.25F, FontStyle.Bold)
        LabelControl25.Appearance.ForeColor = Color.White
        LabelControl25.Location = New Point(229, 257)
        LabelControl25.Name = "LabelControl25"
        LabelControl25.Size = New Size(57, 13)
        LabelControl25.TabIndex = 60
        LabelControl25.Text = "mBar/hPa"
        ' 
        ' LabelControl1
        ' 
        LabelControl1.Appearance.Font = New Font("Tahoma", 8.25F, FontStyle.Bold)
        LabelControl1.Appearance.ForeColor = Color.White
        LabelControl1.Location = New Point(22, 257)
        LabelControl1.Name = "LabelControl1"
        LabelControl1.Size = New Size(116, 13)
        LabelControl1.TabIndex = 59
        LabelControl1.Text = "Barometric pressure"
        ' 
        ' txtBarometricPressure
        ' 
        txtBarometricPressure.EditValue = "1013,25"
        txtBarometricPressure.EnterMoveNextControl = True
        txtBarometricPressure.Location = New Point(157, 254)
        txtBarometricPressure.Name = "txtBarometricPressure"
        txtBarometricPressure.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.UltraFlat
        txtBarometricPressure.Size = New Size(66, 20)
        txtBarometricPressure.TabIndex = 9
        txtBarometricPressure.ToolTip = "barometric pressure"
        ' 
        ' LabelControl14
        ' 
        LabelControl14.Appearance.Font = New Font("Tahoma", 8.25F, FontStyle.Bold)
        LabelControl14.Appearance.ForeColor = Color.White
        LabelControl14.Location = New Point(226, 228)
        InitializeComponentPart2()
        InitializeComponentPart3()
        InitializeComponentPart4()
        InitializeComponentPart5()
        InitializeComponentPart6()
    End Sub

End Class
End Namespace
