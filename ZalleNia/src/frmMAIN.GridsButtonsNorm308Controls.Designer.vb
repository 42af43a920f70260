Namespace ZalleNia
Partial Class frmMAIN
    Inherits System.Windows.Forms.Form

    Friend WithEvents LabelControl49 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LabelControl45 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LabelControl37 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LabelControl36 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LabelControl35 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LabelControl34 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LabelControl33 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LabelControl32 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LabelControl72 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents txtTotalPrice As DevExpress.XtraEditors.TextEdit
    Friend WithEvents LabelControl71 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents txtTotalWeight As DevExpress.XtraEditors.TextEdit
    Friend WithEvents LabelControl70 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LabelControl69 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents lstKeys As DevExpress.XtraEditors.ListBoxControl
    Friend WithEvents txtErr As DevExpress.XtraEditors.TextEdit
    Friend WithEvents grdInput As DevExpress.XtraGrid.GridControl
    Friend WithEvents GridView1 As DevExpress.XtraGrid.Views.Grid.GridView
    Friend WithEvents grdOutput As DevExpress.XtraGrid.GridControl
    Friend WithEvents GridView2 As DevExpress.XtraGrid.Views.Grid.GridView
    Friend WithEvents panBarButtons As DevExpress.XtraEditors.PanelControl
    Friend WithEvents btnBar_ProgramUpdate As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents btnBar_ProgrammaInfo As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents btnBar_WebSite As DevExpress.XtraEditors.SimpleButton

    Friend WithEvents panOutputdataWinter308 As DevExpress.XtraEditors.PanelControl
    Friend WithEvents txtNorm308_Efficiency As DevExpress.XtraEditors.TextEdit
    Friend WithEvents Label51 As Label
    Friend WithEvents txtNorm308_Capacity As DevExpress.XtraEditors.TextEdit
    Friend WithEvents Label52 As Label

    Friend WithEvents LabelControl75 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents chkProposeType_TS As DevExpress.XtraEditors.CheckEdit
    Friend WithEvents LabelControl76 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents txtType As DevExpress.XtraEditors.TextEdit
    Friend WithEvents lblApplicationCulture As DevExpress.XtraEditors.LabelControl
    Friend WithEvents btnCopyAirflowToAll As DevExpress.XtraEditors.SimpleButton

    Friend WithEvents LabelControl79 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LabelControl78 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LabelControl77 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LabelControl80 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LabelControl81 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LabelControl82 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LabelControl83 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LabelControl86 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LabelControl85 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents txtAirDensity As DevExpress.XtraEditors.TextEdit
    Friend WithEvents LabelControl84 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents txtiWA_AirMassflow As DevExpress.XtraEditors.TextEdit
    Friend WithEvents txtiWT_AirMassflow As DevExpress.XtraEditors.TextEdit
    Friend WithEvents btnCopyAirMassflowToAll As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents LabelControl87 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents txtiZA_AirMassflow As DevExpress.XtraEditors.TextEdit
    Friend WithEvents txtiZT_AirMassflow As DevExpress.XtraEditors.TextEdit
    Friend WithEvents LabelControl88 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LabelControl91 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LabelControl89 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents txto2WA_PressdropStandardCondition As DevExpress.XtraEditors.TextEdit
    Friend WithEvents txto2WT_PressdropStandardCondition As DevExpress.XtraEditors.TextEdit
    Friend WithEvents txto2WA_ActualairMassflow As DevExpress.XtraEditors.TextEdit
    Friend WithEvents txto2WT_ActualairMassflow As DevExpress.XtraEditors.TextEdit
    Friend WithEvents txto2ZA_PressdropStandardCondition As DevExpress.XtraEditors.TextEdit
    Friend WithEvents txto2ZT_PressdropStandardCondition As DevExpress.XtraEditors.TextEdit
    Friend WithEvents txto2ZA_ActualairMassflow As DevExpress.XtraEditors.TextEdit
    Friend WithEvents txto2ZT_ActualairMassflow As DevExpress.XtraEditors.TextEdit
    Friend WithEvents LabelControl93 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LabelControl90 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LabelControl47 As DevExpress.XtraEditors.LabelControl
End Class
End Namespace
