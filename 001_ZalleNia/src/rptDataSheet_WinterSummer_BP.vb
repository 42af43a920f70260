Imports braretia.Eng.Talrario
Imports DevExpress.XtraReports.UI
Namespace ZalleNia
Partial Public Class rptDataSheet_WinterSummer_BP
    Inherits DevExpress.XtraReports.UI.XtraReport

    Friend WithEvents XrPictureBox1 As DevExpress.XtraReports.UI.XRPictureBox

    ''' <summary>
    ''' Typed as Object, so member access is resolved only at run time.
    ''' </summary>
    Public Property exchanger As Object
End Class
End Namespace
