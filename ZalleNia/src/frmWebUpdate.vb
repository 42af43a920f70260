Namespace ZalleNia
Public Class frmWebUpdate

    ''' <summary>
    ''' One WebClient serves both download tiles, and its DownloadFile call is synchronous, so the
    ''' form is unresponsive until the transfer ends.
    ''' </summary>
    Private Client As New Net.WebClient

    Private Sub btnBar_ToHomePage_Click(sender As Object, e As EventArgs) Handles btnBar_ToHomePage.Click
        ' A Cancel result lets the caller tell that the user left without updating.
        Me.DialogResult = DialogResult.Cancel
        Me.Close()
    End Sub

    Private Sub tileDownload_ItemClick(sender As Object, e As DevExpress.XtraEditors.TileItemEventArgs) Handles tileDownload.ItemClick

        Try

            FolderBrowserDialog1.Description = "Select a location where to store the update file."
            ' Browsing is limited to the user's profile folder tree.
            FolderBrowserDialog1.RootFolder = Environment.SpecialFolder.UserProfile
            Dim res As DialogResult = FolderBrowserDialog1.ShowDialog()
            If res = Windows.Forms.DialogResult.OK Then
                DevExpress.XtraSplashScreen.SplashScreenManager.ShowForm(Me, GetType(frmWait), True, True, False)
                ' Slashes in the short date become dashes so the date can go in a file name; other
                ' separators stay unchanged.
                Client.DownloadFile(Web_update.Downuri, FolderBrowserDialog1.SelectedPath & "\Setup_TS_update_" & Date.Today.ToShortDateString.Replace("/", "-") & ".zip")
            End If

        Catch ex As Exception
            MessageBox.Show("Download error, please try again later.")
        Finally
            ' This runs even when the folder dialog was cancelled, so the form always closes and
            ' the splash is closed whether or not it was shown.
            DevExpress.XtraSplashScreen.SplashScreenManager.CloseForm(False)
            Me.Close()
        End Try

    End Sub

    Private Sub tileDownloadAndInstall_ItemClick(sender As Object, e As DevExpress.XtraEditors.TileItemEventArgs) Handles tileDownloadAndInstall.ItemClick

        Try
            DevExpress.XtraSplashScreen.SplashScreenManager.ShowForm(Me, GetType(frmWait), True, True, False)
            ' The fixed temp name overwrites any earlier download.
            Client.DownloadFile(Web_update.Downuri, My.Computer.FileSystem.SpecialDirectories.Temp & "\Setup_TS_update.zip")
            Process.Start(My.Computer.FileSystem.SpecialDirectories.Temp & "\Setup_TS_update.zip")
            Application.DoEvents()
            DevExpress.XtraSplashScreen.SplashScreenManager.CloseForm(False)
            Application.Exit()
        Catch ex As Exception
            ' With no Finally block, the form stays open after a failure so the user can retry.
            DevExpress.XtraSplashScreen.SplashScreenManager.CloseForm(False)
            MessageBox.Show("Download error, please try again later.")
        End Try

    End Sub

    Private Sub btnBar_NeedHelp_Click(sender As Object, e As EventArgs) Handles btnBar_NeedHelp.Click
        ' The help PDF is expected beside the executable.
        Process.Start(Application.StartupPath & "\ZalleNia.pdf")
    End Sub

End Class
End Namespace
