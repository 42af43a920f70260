Namespace ZalleNia
Public Class frmLogOn

    ''' <summary>
    ''' The password as typed; frmMAIN compares it after the dialog closed with OK.
    ''' </summary>
    Public ReadOnly Property EnteredPassword As String
        Get
            Return txtPassword.Text
        End Get
    End Property

End Class
End Namespace
