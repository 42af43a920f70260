Namespace ZalleNia
Partial Public Class rptDataSheet_C_WinterSummer_BP
    Inherits DevExpress.XtraReports.UI.XtraReport

    Friend WithEvents XrPictureBox1 As DevExpress.XtraReports.UI.XRPictureBox
    Public Property exchanger As Object
End Class
End Namespace
