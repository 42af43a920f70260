Friend Class CounterFlowWorker

    Public Enum CalcMode
        Both = 0
        Winter = 1
        Summer = 2
    End Enum

    Public Sub Work(ByVal p As PTBaseData, ByVal mPAR As Dictionary(Of String, Object), ByVal dLen As Double, _
                    ByVal h1 As Double, ByVal t1 As Double, ByVal rf1 As Double, ByVal F1 As Double, ByVal zeta1 As Double, ByVal phi1 As Double, _
                    ByVal h2 As Double, ByVal t2 As Double, ByVal rf2 As Double, ByVal F2 As Double, ByVal zeta2 As Double, ByVal phi2 As Double, _
                    ByVal oMode As CalcMode, ByVal airPress As Double, ByVal iQta As Integer, ByVal dBypSize As Double, ByVal oData As IDataset)

    End Sub

End Class
