Namespace ZalleNia
Public Class frmWebUpdateOLD
	''' <summary>
	''' One WebClient serves both download buttons, and its DownloadFile call blocks the UI thread
	''' until the whole file has arrived.
	''' </summary>
	Dim Client As New System.Net.WebClient

	Private Sub btnCancel_Click(sender As Object, e As EventArgs) Handles btnCancel.Click
		Me.DialogResult = DialogResult.Cancel
		Me.Close()
	End Sub

	Private Sub btnDownload_Click(sender As Object, e As EventArgs) Handles btnDownload.Click
		Try
			Dim Dr As DialogResult = FolderBrowserDialog1.ShowDialog

			If Dr = DialogResult.OK Then
				Me.Cursor = Cursors.WaitCursor
				' DoEvents lets the wait cursor repaint before the blocking download starts.
				Application.DoEvents()
				' Slashes in the short date become dashes so the date can sit inside the file
				' name.
				Client.DownloadFile(Web_update.Downuri, FolderBrowserDialog1.SelectedPath & "\" & "Setup_TS_update_" & Date.Today.ToShortDateString.Replace("/", "-") & ".zip")

			End If
		Catch ex As Exception
			MessageBox.Show("Download error, please try again later.")

		Finally
			' Finally runs after success, failure or a cancelled folder choice, so the form closes
			' in every case.
			Me.Cursor = Cursors.Default
			Application.DoEvents()
			Me.Close()

		End Try
	End Sub

	Private Sub btnAutoDownloadAndInstall_Click(sender As Object, e As EventArgs) Handles btnAutoDownloadAndInstall.Click
		Try
			Client.DownloadFile(Web_update.Downuri, My.Computer.FileSystem.SpecialDirectories.Temp & "\" & "Setup_TS_update.zip")
			' The zip is opened with its default shell handler, and then the application exits.
			Process.Start(My.Computer.FileSystem.SpecialDirectories.Temp & "\" & "Setup_TS_update.zip")
			Application.DoEvents()
			Application.Exit()
		Catch ex As Exception
			MessageBox.Show("Download error, please try again later.")
		End Try

	End Sub
End Class
End Namespace
