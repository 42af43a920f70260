Namespace ZalleNia
Partial Class frmMAIN
    Inherits System.Windows.Forms.Form

    Friend WithEvents txtiWT_Airflow As DevExpress.XtraEditors.TextEdit
    Friend WithEvents LabelControl19 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LabelControl18 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LabelControl17 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents panInputDataSummer As DevExpress.XtraEditors.PanelControl
    Friend WithEvents txtiZA_RH As DevExpress.XtraEditors.TextEdit
    Friend WithEvents txtiZT_RH As DevExpress.XtraEditors.TextEdit
    Friend WithEvents txtiZA_Temp As DevExpress.XtraEditors.TextEdit
    Friend WithEvents txtiZT_Temp As DevExpress.XtraEditors.TextEdit
    Friend WithEvents txtiZA_Airflow As DevExpress.XtraEditors.TextEdit
    Friend WithEvents txtiZT_Airflow As DevExpress.XtraEditors.TextEdit
    Friend WithEvents LabelControl20 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LabelControl21 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LabelControl22 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents btnDefaultWaarden As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents BarDockControl1 As DevExpress.XtraBars.BarDockControl
    Friend WithEvents btnShow_FlyPopUpWisselaars As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents FlyoutPanel1 As DevExpress.Utils.FlyoutPanel


    Friend WithEvents flypanAantalWisselaars As DevExpress.Utils.FlyoutPanelControl
    Friend WithEvents lbxWisselaars As DevExpress.XtraEditors.ListBoxControl
    Friend WithEvents btnClose_FlyPopUpWisselaars As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents lbl001 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents lbl002 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents panOutputData1 As DevExpress.XtraEditors.PanelControl
    Friend WithEvents LabelControl31 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LabelControl30 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LabelControl29 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LabelControl28 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LabelControl27 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LabelControl26 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LabelControl66 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LabelControl64 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LabelControl62 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LabelControl60 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LabelControl58 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LabelControl56 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LabelControl54 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LabelControl52 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LabelControl50 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LabelControl48 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LabelControl46 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LabelControl68 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents panOutputDataWinter As DevExpress.XtraEditors.PanelControl
    Friend WithEvents txto2WA_Condens As DevExpress.XtraEditors.TextEdit
    Friend WithEvents txto2WA_Heatrecowet As DevExpress.XtraEditors.TextEdit
    Friend WithEvents txto2WT_Heatrecowet As DevExpress.XtraEditors.TextEdit
    Friend WithEvents txto2WA_Heatrecodry As DevExpress.XtraEditors.TextEdit
    Friend WithEvents txto2WT_Heatrecodry As DevExpress.XtraEditors.TextEdit
    Friend WithEvents txto2WA_Efficiencywet As DevExpress.XtraEditors.TextEdit
    Friend WithEvents txto2WT_Efficiencywet As DevExpress.XtraEditors.TextEdit
    Friend WithEvents txto2WA_Efficiencydry As DevExpress.XtraEditors.TextEdit
    Friend WithEvents txto2WT_Efficiencydry As DevExpress.XtraEditors.TextEdit
    Friend WithEvents txto2WA_Pressdrop As DevExpress.XtraEditors.TextEdit
    Friend WithEvents txto2WT_Pressdrop As DevExpress.XtraEditors.TextEdit
    Friend WithEvents txto2WA_Airvelocity As DevExpress.XtraEditors.TextEdit
    Friend WithEvents txto2WT_Airvelocity As DevExpress.XtraEditors.TextEdit
    Friend WithEvents txto2WA_Enthalpy As DevExpress.XtraEditors.TextEdit
    Friend WithEvents txto2WT_Enthalpy As DevExpress.XtraEditors.TextEdit
End Class
End Namespace
