Namespace ZalleNia
Partial Class frmMAIN
    Inherits System.Windows.Forms.Form

    Friend WithEvents TileControl1 As DevExpress.XtraEditors.TileControl
    Friend WithEvents TileGroup1 As DevExpress.XtraEditors.TileGroup
    Friend WithEvents TileSummerWinter As DevExpress.XtraEditors.TileItem
    Friend WithEvents TileCalculate As DevExpress.XtraEditors.TileItem
    Friend WithEvents tileShowOutput As DevExpress.XtraEditors.TileItem
    Friend WithEvents TileWinter As DevExpress.XtraEditors.TileItem
    Friend WithEvents TileSummer As DevExpress.XtraEditors.TileItem
    Friend WithEvents tileShowEuroventPDF As DevExpress.XtraEditors.TileItem
    Friend WithEvents panInputData1 As DevExpress.XtraEditors.PanelControl
    Friend WithEvents LabelControl14 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents txtExchanger_Width As DevExpress.XtraEditors.TextEdit
    Friend WithEvents LabelControl15 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LabelControl12 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents txtBypass_Width As DevExpress.XtraEditors.TextEdit
    Friend WithEvents LabelControl13 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LabelControl11 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents txtBypass_Height As DevExpress.XtraEditors.TextEdit
    Friend WithEvents LabelControl10 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LabelControl8 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents txtBypass_MaxAirVelocity As DevExpress.XtraEditors.TextEdit
    Friend WithEvents LabelControl9 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LabelControl7 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents chkBypass As DevExpress.XtraEditors.CheckEdit
    Friend WithEvents LabelControl5 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents txtExchanger_Quantity As DevExpress.XtraEditors.TextEdit
    Friend WithEvents LabelControl6 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LabelControl4 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents txtAvailableWidth As DevExpress.XtraEditors.TextEdit
    Friend WithEvents LabelControl3 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LabelControl2 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents cmbExchanger_Type As DevExpress.XtraEditors.ComboBoxEdit
    Friend WithEvents LabelControl25 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LabelControl1 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents txtBarometricPressure As DevExpress.XtraEditors.TextEdit
    Friend WithEvents panInputData2 As DevExpress.XtraEditors.PanelControl
    Friend WithEvents LabelControl24 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LabelControl23 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LabelControl16 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents panInputDataWinter As DevExpress.XtraEditors.PanelControl
    Friend WithEvents txtiWA_RH As DevExpress.XtraEditors.TextEdit
    Friend WithEvents txtiWT_RH As DevExpress.XtraEditors.TextEdit
    Friend WithEvents txtiWA_Temp As DevExpress.XtraEditors.TextEdit
    Friend WithEvents txtiWT_Temp As DevExpress.XtraEditors.TextEdit
    Friend WithEvents txtiWA_Airflow As DevExpress.XtraEditors.TextEdit
End Class
End Namespace
