Imports System.IO

''' <summary>
''' Engine start and end, and a calculation read back as the front end does.
''' </summary>
Public Class EngineServiceTests

    ''' <summary>
    ''' An empty path gives 9007, a folder that does not exist gives 9006, and the existing temp
    ''' folder gives 101.
    ''' </summary>
    <Theory>
    <InlineData("", 9007)>
    <InlineData("missing", 9006)>
    <InlineData("temp", 101)>
    Public Sub ServiceStart_RefusesPathOrKey_AndStaysUnstarted(ByVal sPath As String, ByVal iCode As Integer)
        If sPath = "missing" Then sPath = Path.Combine(Path.GetTempPath(), "no_such_talrario_folder")
        If sPath = "temp" Then sPath = Path.GetTempPath()
        Dim oEng As New TalrarioEngine
        Assert.Equal(iCode, oEng.ServiceStart(sPath, "0000"))
        ' 9014 is the code for calculating on an engine that is not started, so a refused start
        ' must leave the engine in that state.
        Assert.Equal(9014, oEng.Calculate(Winter))
    End Sub

    <Fact>
    Public Sub ServiceEnd_StopsAStartedEngine()
        Dim oEng As TalrarioEngine = StartedEngine()
        ' StartedEngine has already set mbStarted, so an empty path returns 0 here, whereas a
        ' fresh engine answers 9007.
        Assert.Equal(0, oEng.ServiceStart("", ""))
        oEng.ServiceEnd()
        Assert.Equal(9014, oEng.Calculate(Winter))
        ' After ServiceEnd the earlier results are also gone.
        Assert.Equal(0, oEng.NumberOfResults())
    End Sub

    <Fact>
    Public Sub Calculate_WinterCase_GivesTheWorkbookTypeWithPriceEfficiencyAndPressureDrop()
        Dim oRes As List(Of Dictionary(Of String, String)) = Nothing
        Assert.Equal(0, Calc("", oRes))
        Dim r As Dictionary(Of String, String) = Assert.Single(oRes)
        Assert.Equal("TS600-1000", r("O_Code"))
        Assert.Equal(786.0, Num(r, "O_Price"))                  ' Prices sheet: TS600 at step 1000
        Assert.Equal({600.0, 300.0}, {Num(r, "O_PTDimB"), Num(r, "O_PTDimC")})  ' PTBase: DimB, DimC of TS-600
        Assert.InRange(Num(r, "O_EtatZL1"), 50.0, 90.0)
        Assert.True(Num(r, "O_EtafZL1") > Num(r, "O_EtatZL1"))  ' the exhaust condenses
        Assert.True(Num(r, "O_Waterm1") > 0)
        Assert.InRange(Num(r, "O_DpatZL1"), 1.0, 250.0)         ' MAXDPASTD
        Assert.InRange(Num(r, "O_DpafAL1"), Num(r, "O_DpatAL1") + 0.001, 250.0)
        Dim sFields As String = ""
        ' The field list must have ';' on both sides of each name, so the check with separators
        ' matches whole names only.
        Assert.Equal(0, StartedEngine().GetFields(sFields))
        Assert.Contains(";I_AirflowZL1;", sFields)
        ' Code 4 is the one the rule tests expect for I_PTSize=650.
        Assert.Equal("Wrong exchanger size given", TalrarioEngine.MessageText(4))
    End Sub

End Class
