Imports DevExpress.LookAndFeel
Imports DevExpress.Utils.Text
Imports DevExpress.XtraReports.Parameters

Namespace ZalleNia
''' <summary>
''' Declares no members, so an instance carries no values.
''' </summary>
Public Class Data_ExchangerInputValues

End Class
End Namespace
