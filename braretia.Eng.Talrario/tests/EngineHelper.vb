Imports System.IO
Imports System.Reflection
Imports SpreadsheetGear

' The engine keeps its state in one Singleton, so the tests run one at a time.
<Assembly: CollectionBehavior(DisableTestParallelization:=True)>

''' <summary>
''' Shared helper: an engine started behind its licence check (mbStarted set by reflection, the
''' Singleton given what a good start leaves), the workbook next to the tests, and input strings
''' built on a typical winter case (3000 m3/h, -10 °C / 90 % supply, 22 °C / 50 % exhaust, TS-600).
''' </summary>
Friend Module EngineHelper

    Friend ReadOnly DataDir As String = Path.GetDirectoryName(New Uri(GetType(EngineHelper).Assembly.CodeBase).LocalPath)

    Friend Const Winter As String = "I_Family=SYMETIA;I_Product=CFE;I_BaseBar=1013.25;I_BaseMode=3;I_BaseDens=1.2;" &
        "I_Active1=1;I_AirflowZL1=3000;I_AirflowAL1=3000;I_AirTleZL1=-10;I_AirRfeZL1=90;I_AirTleAL1=22;I_AirRfeAL1=50;" &
        "I_Serie=TS;I_PTSize=600;I_PTLen=1000;I_PTQta=1"

    Friend Function StartedEngine() As TalrarioEngine
        Threading.Thread.CurrentThread.CurrentCulture = New Globalization.CultureInfo("nl-NL")
        Dim oEng As New TalrarioEngine
        GetType(TalrarioEngine).GetField("mbStarted", BindingFlags.NonPublic Or BindingFlags.Instance).SetValue(oEng, True)
        Dim oMain As Singleton = Singleton.GetInstance()
        oMain.DataPath = DataDir : oMain.PrsPwd = "" : oMain.Rebate = 1
        oMain("CacheTS") = ""
        Return oEng
    End Function

    ''' <summary>
    ''' Calculates the winter case with the extra fields (later fields replace earlier ones) and
    ''' returns the code; oRes gets each result as field -> text.
    ''' </summary>
    Friend Function Calc(ByVal sExtra As String, ByRef oRes As List(Of Dictionary(Of String, String))) As Integer
        Dim oEng As TalrarioEngine = StartedEngine()
        Dim iRet As Integer = oEng.Calculate(Winter & ";" & sExtra)
        oRes = New List(Of Dictionary(Of String, String))
        For i As Integer = 1 To oEng.NumberOfResults()
            Dim sRes As String = ""
            Assert.Equal(0, oEng.GetResult(i, sRes))
            Dim oDict As New Dictionary(Of String, String)(StringComparer.OrdinalIgnoreCase)
            For Each sPair As String In sRes.Split(";"c)
                oDict(sPair.Split("="c)(0)) = sPair.Split("="c)(1)
            Next
            oRes.Add(oDict)
        Next
        Return iRet
    End Function

    Friend Function Num(ByVal oRes As Dictionary(Of String, String), ByVal sKey As String) As Double
        Return Val(oRes(sKey))
    End Function

    ''' <summary>
    ''' A PTBase row and the parameters as the engine loads them from the workbook.
    ''' </summary>
    Friend Function LoadRow(ByVal sSort As String, ByRef oPar As Dictionary(Of String, Object)) As PTBaseData
        Dim oWB As IWorkbook = Factory.GetWorkbookSet().Workbooks.Open(Path.Combine(DataDir, "TalrarioBase.xlsx"))
        oPar = PTBaseData.ReadParameter(oWB)
        Return PTBaseData.LoadAllFromExcel(oWB)(sSort)
    End Function

End Module
