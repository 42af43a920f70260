' Stand-in for DevExpress.XtraBars (DevExpress WinForms): the bar dock control that frmMAIN's
' designer places. The form has no bars, so the dock area is an empty control.
Namespace DevExpress.XtraBars

    Public Class BarDockControl
        Inherits Control
    End Class

End Namespace
