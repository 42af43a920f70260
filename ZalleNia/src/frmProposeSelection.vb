Namespace ZalleNia
Public Class frmProposeSelection

    ''' <summary>
    ''' The proposal table of ShowResult_ProposeSelection: column "Type" holds the parameter texts,
    ''' every further column is one proposal named by its exchanger code, e.g. "TS600-1200".
    ''' </summary>
    Public Property Data As DataTable

    Public Property ProgramSettings As Data_ProgramSettings

    ''' <summary>
    ''' The chosen proposal's type as ListWTWXTypes holds it (Family-Type, e.g. "TS-600"); set when
    ''' the dialog closes with OK.
    ''' </summary>
    Public gS_CurSeltype As String = String.Empty

    Private Sub frmProposeSelection_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        If ProgramSettings IsNot Nothing Then
            Me.Text = "Proposals " & ProgramSettings.CalculationType.ToString
        End If
        grdProposals.DataSource = Data
        ' Without a proposal column there is nothing to choose.
        btnOK.Enabled = Data IsNot Nothing AndAlso Data.Columns.Count > 1
    End Sub

    Private Sub btnOK_Click(sender As Object, e As EventArgs) Handles btnOK.Click
        ' The proposal is the column of the selected cell; on the first (parameter) column the
        ' first proposal is taken.
        Dim iCol As Integer = 1
        If grdProposals.CurrentCell IsNot Nothing AndAlso grdProposals.CurrentCell.ColumnIndex > 0 Then
            iCol = grdProposals.CurrentCell.ColumnIndex
        End If
        gS_CurSeltype = CodeToType(grdProposals.Columns(iCol).Name)
        Me.DialogResult = DialogResult.OK
    End Sub

    ''' <summary>
    ''' Letters and digits before the first "-" of the code, joined by a hyphen, as
    ''' ShowResult_ProposeSelection matches the code against ListWTWXTypes: "TS600-1200" gives
    ''' "TS-600".
    ''' </summary>
    Friend Shared Function CodeToType(ByVal sCode As String) As String
        Dim sPart As String = Split(sCode, "-")(0)
        Dim sLetters As String = String.Empty
        Dim sNumber As String = String.Empty
        For Each c As Char In sPart
            If Char.IsLetter(c) Then sLetters += c
            If Char.IsNumber(c) Then sNumber += c
        Next
        Return sLetters & "-" & sNumber
    End Function

End Class
End Namespace
