' Fills the information labels with fixed contact text, the assembly version and the executable's
' file version when the form is shown, and lets the user replace a stored security key: the
' current key goes to the clipboard, then a prompt pre-filled with it saves any non-empty answer
' to user settings.
Namespace ZalleNia
Public Class frmProgramInfo
   Private Sub Form1_Shown(sender As Object, e As EventArgs) Handles MyBase.Shown

        lblProgramInfo.Text = "This program is developed for SYMETIA HeatX" & vbNewLine &
            "If you have any questions please contact Symetia." & vbNewLine &
            "Tel. +31 (0)555-010101"

        lblProgramInfo2.Text = "This program is developed by Northwind Software in the Netherlands" & vbNewLine &
            "(c)2015, 2024 Northwind Software Sampletown, Netherlands"

        Dim ver As Version = Reflection.Assembly.GetExecutingAssembly().GetName().Version
        lblProgramVersion.Text = "Program version " & ver.ToString
        ' Version.Parse throws if the executable in the startup folder has no parseable file
        ' version.
        lblFileVersion.Text = "File version " & GetFileVersionInfo(Application.StartupPath & "\ZalleNia.exe").ToString

    End Sub

    Private Sub btnClose_Form_Click(sender As Object, e As EventArgs) Handles btnClose_Form.Click
        Me.Close()
    End Sub


    Private Sub btnEnterProgramKey_Click(sender As Object, e As EventArgs) Handles btnEnterProgramKey.Click
        MessageBox.Show("Your current (old) key is temporarily available via the clip board!")
        With My.Settings
            ' Up to ten tries, 100 ms apart, because setting the clipboard can throw just after
            ' the click; the prompt opens even if all of them fail.
            For x As Integer = 0 To 9
                Try
                    Clipboard.SetText(.SymetiaSecurityKey)
                Catch ex As Exception
                    ' wait and retry, due to some unexpected exceptions after pressing the button shortly after
                    Threading.Thread.Sleep(100)
                    Continue For
                End Try
                Exit For
            Next x

            Dim result = InputBox("Please enter key", "new program key", My.Settings.SymetiaSecurityKey)

            ' InputBox also returns an empty string on Cancel, so cancelling keeps the old key
            ' unsaved.
            If result = String.Empty Then
                Return
            End If

            .SymetiaSecurityKey = result
            .Save()

        End With
    End Sub

    Private Function GetFileVersionInfo(filename As String) As System.Version
        Return Version.Parse(FileVersionInfo.GetVersionInfo(filename).FileVersion)

    End Function

End Class
End Namespace
