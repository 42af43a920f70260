Imports System.Net
Imports System.IO
Namespace ZalleNia
Class Web_update

    Dim version As String

    Public Shared Downuri As String


    ''' <summary>
    ''' Downuri is set before any request, so it holds the package address even when the check below
    ''' fails.
    ''' </summary>
    Shared Sub Main()


        Try

            Dim VersionFile As String = "http://updates.example/version.html"
            Downuri = "http://updates.example/Setup_TS.zip"
            Dim MyWebRequest As HttpWebRequest
            Dim MyWebResponse As HttpWebResponse
            Dim myFileStream As FileStream


            MyWebRequest = DirectCast(WebRequest.Create(VersionFile), HttpWebRequest)
            MyWebResponse = DirectCast(MyWebRequest.GetResponse(), HttpWebResponse)
            Dim MyStream As Stream = Nothing
            myFileStream = Nothing
            Try
                MyStream = MyWebResponse.GetResponseStream()
                ' VB array bounds are inclusive, so this buffer holds 100001 bytes; anything
                ' longer is cut off.
                Dim data(100000) As Byte
                Dim bytesRead As Integer = data.Length
                Dim offset As Integer = 0
                While bytesRead > 0
                    ' Each read continues at offset and asks only for the space left, so the loop
                    ' ends at end of stream or when the buffer is full.
                    Dim read As Integer = MyStream.Read(data, offset, bytesRead)
                    If read = 0 Then Exit While
                    offset += read
                    bytesRead -= read
                End While

                myFileStream = New FileStream("version.txt", FileMode.Create, FileAccess.Write)
                myFileStream.Write(data, 0, offset)
            Finally
                If MyStream IsNot Nothing Then MyStream.Close()
                If myFileStream IsNot Nothing Then myFileStream.Close()
                MyWebResponse.Close()
            End Try

            ' The text is read back from the file just written, relative to the current directory.
            Dim file As New StreamReader("version.txt")
            Dim newversion As Version = Nothing
            Try
                ' The text must parse as a Version such as "1.3"; other text throws into the outer
                ' Catch, which shows the connection message.
                newversion = New Version(file.ReadToEnd().Trim())
            Finally
                file.Close()
            End Try

            If newversion > New Version(Application.ProductVersion) Then


                frmWebUpdate.ShowDialog()


            Else

                MessageBox.Show("Your program is up to date.", "Update", MessageBoxButtons.OK)

            End If
        Catch ex As Exception
            MessageBox.Show("Please check your internet connection.", "ERROR", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try

    End Sub

End Class
End Namespace
