Option Explicit On 
Friend Class TestInput
    ''' <summary>
    ''' Returns -1 if any element of oCmp equals oVal and 0 otherwise. oCmp is late-bound, so it
    ''' must support Length and indexing.
    ''' </summary>
    Public Shared Function Arr(ByVal oVal As Object, ByRef oCmp As Object) As Integer
        '----------------------------------------------------------------------
        ' Description: Compare an item to array
        Dim A As Integer
        For A = 0 To oCmp.Length - 1
            If oCmp(A) = oVal Then
                Return -1
            End If
        Next
        Return 0
    End Function
    ''' <summary>
    ''' Decrypts sSecurity and expects three ';'-separated fields: a rebate, a password (where
    ''' "NONE" means empty) and an expiry as yyyyMMdd digits. Returns 101 for empty or malformed
    ''' data or a past expiry, and 0 otherwise.
    ''' </summary>
    Public Shared Function GetSecurity(ByVal sSecurity As String, ByRef dRebate As Double, ByRef sPrsPwd As String) As Integer
        Dim sData As String = Helper.BraretiaCrypt("D", "TalrarioBraretia", sSecurity)
        If sData.Length = 0 Then Return 101

        Dim sSplit() As String = sData.Split(";")
        If sSplit.Length = 3 Then
            ' The output parameters are set before the expiry check, so a caller gets them even
            ' when 101 is returned.
            dRebate = Val(sSplit(0))
            sPrsPwd = sSplit(1)
            If sPrsPwd = "NONE" Then sPrsPwd = ""
            Dim dNow As Date = Now
            ' The year, then the month, then the day are compared, so a run on the expiry day
            ' itself still returns 0.
            If Year(dNow) > Val(sSplit(2).Substring(0, 4)) Then Return 101
            If Year(dNow) = Val(sSplit(2).Substring(0, 4)) Then
                If Month(dNow) > Val(sSplit(2).Substring(4, 2)) Then Return 101
                If Month(dNow) = Val(sSplit(2).Substring(4, 2)) Then
                    If Day(dNow) > Val(sSplit(2).Substring(6, 2)) Then Return 101
                End If
            End If
            Return 0
        Else
            Return 101
        End If
    End Function
    Public Shared Function ExchangerType(ByVal sType As String) As Integer
        Dim oCmp As Object
        Dim oVal As Object
        oVal = sType
        oCmp = {"TS", "GS", "TST", "GSK"}
        ' Returns 0 only for the four listed codes and 11 for any other value.
        If TestInput.Arr(oVal, oCmp) = 0 Then
            Return 11
        Else
            Return 0
        End If
    End Function
    Public Shared Function GetLimit(ByVal dUser As Double, ByVal dDef As Double) As Double
        ' A user value of zero counts as unset, so the default is used instead.
        If dUser = 0 Then dUser = dDef
        Return dUser
    End Function
End Class
