''' <summary>
''' Holds one string value in a public field.
''' </summary>
Friend Class SField
    Public Value As String
End Class
