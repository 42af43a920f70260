Imports System.Reflection

''' <summary>
''' The rules of GSExchanger (refusals, bypass, length scan, price, ERP class) and the physics of
''' CounterFlowWorker.
''' </summary>
Public Class EngineRuleTests

    ''' <summary>
    ''' sExtra is appended after the winter fields, so a row such as I_PTSize=650 follows the
    ''' helper's I_PTSize=600. Each row must make Calculate return its refusal code.
    ''' </summary>
    <Theory>
    <InlineData("I_Product=XYZ", 1)>
    <InlineData("I_PTSize=650", 4)>
    <InlineData("I_Bypass=4", 5)>
    <InlineData("I_MatPlate=1", 6)>
    <InlineData("I_MatFra=2", 7)>
    <InlineData("I_PTLen=150", 8)>
    <InlineData("I_BypDmp=2", 9)>
    <InlineData("I_BaseDens=0", 10)>
    <InlineData("I_AirflowAL1=0", 102)>
    <InlineData("I_AirPaZL1=100", 102)>
    <InlineData("I_EtaZL1=95", 102)>
    Public Sub Calculate_RefusesInput(ByVal sExtra As String, ByVal iCode As Integer)
        Dim oRes As List(Of Dictionary(Of String, String)) = Nothing
        ' Calc still builds oRes from NumberOfResults whatever the code, so the next assertion
        ' checks that a refusal leaves no result behind.
        Assert.Equal(iCode, Calc(sExtra, oRes))
        Assert.Empty(oRes)
    End Sub

    ''' <summary>
    ''' Each row gives bypass input with the expected type code, O_BypPos and price. The last two
    ''' rows differ only in I_BypVelo=5 and share all three expectations.
    ''' </summary>
    <Theory>
    <InlineData("I_Bypass=0;I_BypWidth=200", "TS600-1000", 0, 786)>
    <InlineData("I_Bypass=1;I_BypWidth=200", "TS600-1000-BY200", 1, 695)>
    <InlineData("I_Bypass=1;I_BypWidth=200;I_PTLen=1800", "TS600-1800-BY200", 2, 1390)>
    <InlineData("I_Bypass=3;I_BypWidth=200", "TS600-1000-BY200", 2, 1024)>
    <InlineData("I_Bypass=1;I_PTLen=1400", "TS600-1400-BY600", 1, 695)>
    <InlineData("I_Bypass=1;I_BypVelo=5;I_PTLen=1400", "TS600-1400-BY600", 1, 695)>
    Public Sub Calculate_BypassModes(ByVal sExtra As String, ByVal sCode As String, ByVal iPos As Integer, ByVal dPrice As Double)
        Dim oRes As List(Of Dictionary(Of String, String)) = Nothing
        Assert.Equal(0, Calc(sExtra, oRes))
        Dim r As Dictionary(Of String, String) = Assert.Single(oRes)
        Assert.Equal(sCode, r("O_Code"))
        ' Num reads with Val, which stops at the first character it cannot parse and takes only
        ' '.' as the decimal point, regardless of the nl-NL culture that StartedEngine sets.
        Assert.Equal(iPos, Num(r, "O_BypPos"))
        Assert.Equal(dPrice, Num(r, "O_Price"))
        ' A non-zero bypass position must come with a positive bypass pressure drop, and position
        ' 0 with none above zero.
        Assert.Equal(iPos <> 0, Num(r, "O_BypDpa1") > 0)
    End Sub

    <Fact>
    Public Sub Calculate_LengthZero_ScansTheLengthsWithinVelocityAndPressureLimits()
        Dim oRes As List(Of Dictionary(Of String, String)) = Nothing
        Assert.Equal(0, Calc("I_PTLen=0", oRes))
        ' oLens keeps the lengths in result order and must equal Range(8, 17) × 100, which is 17
        ' results rising from 800 to 2400 mm.
        Dim oLens As New List(Of Double)
        For Each r As Dictionary(Of String, String) In oRes
            oLens.Add(Num(r, "O_PTLen"))
            Assert.InRange(Num(r, "O_VeloAL1"), 1.0, 4.0)       ' OPTSTEPMINVELO to OPTSTEPMAXVELO
            Assert.InRange(Num(r, "O_VeloZL1"), 1.0, 4.0)
            ' Every scanned length must also keep this pressure drop within 0 to 250 Pa.
            Assert.InRange(Num(r, "O_DpafAL1"), 0.0, 250.0)
        Next
        ' 200 to 700 mm are too small (velocity or pressure drop); then OPTSTEPLEN steps until the
        ' velocity falls below OPTSTEPMINVELO at MAXBLOCKLEN.
        Assert.Equal(Linq.Enumerable.Range(8, 17).Select(Function(i) i * 100.0), oLens)
    End Sub

    ''' <summary>
    ''' BASE holds the length steps 500, 1000 and 1500, and X holds one price per step. The rows
    ''' expect 60 for 2500 mm at position 1 and 80 at position 2. They expect 0 for the code Y,
    ''' which has no entry, and 0 for a 2000 mm length allowed in one piece but beyond the last
    ''' step.
    ''' </summary>
    <Theory>
    <InlineData("X", 2500, 1000, 1, 60)>
    <InlineData("X", 2500, 1000, 2, 80)>
    <InlineData("Y", 800, 1000, 1, 0)>
    <InlineData("X", 2000, 2000, 1, 0)>
    Public Sub ReadPrice_SplitsTheLengthAndTakesTheFirstFittingStep(ByVal sCode As String, ByVal dLen As Double, ByVal dMaxL As Double, ByVal iPos As Integer, ByVal dPrice As Double)
        Dim oPrs As New Dictionary(Of String, Object) From {{"BASE", New Double() {500, 1000, 1500}}, {"X", New Double() {10, 20, 30}}}
        Assert.Equal(dPrice, PTBaseData.ReadPrice(oPrs, sCode, dLen, dMaxL, iPos))
    End Sub

    ''' <summary>
    ''' The expectations fall with efficiency. At 75 % the result is class 1 with ErP 2018 and both
    ''' bonuses, at 70 % class 2 with 2016 and no 2018 bonus, and at 50 % class 4 with no ErP year
    ''' or bonus.
    ''' </summary>
    <Theory>
    <InlineData(75.0, 1, 2018, 240, 60)>
    <InlineData(70.0, 2, 2016, 90, 0)>
    <InlineData(50.0, 4, 0, 0, 0)>
    Public Sub CalculateERPData_GivesClassVersionAndBonus(ByVal dEta As Double, ByVal iClass As Integer, ByVal iErp As Integer, ByVal iBonus16 As Integer, ByVal iBonus18 As Integer)
        Dim oEx As New GSExchanger
        Dim oData As New IDataset
        Dim iFlags As BindingFlags = BindingFlags.NonPublic Or BindingFlags.Instance
        ' CalculateERPData is private and writes into the private mData, so the test injects its
        ' own IDataset and reads the class and bonuses from it afterwards.
        GetType(GSExchanger).GetField("mData", iFlags).SetValue(oEx, oData)
        ' 100 + 100 Pa at 3000 m3/h is 1 kW of fan power against 20 kW recovered.
        GetType(GSExchanger).GetMethod("CalculateERPData", iFlags).Invoke(oEx, New Object() {100.0, 100.0, dEta, 20.0, 3000.0})
        Assert.Equal(iClass, oData.OEnHClass)
        Assert.Equal(iErp, oData.OErP)
        Assert.Equal(CDec(iBonus16), oData.OBonus16)
        Assert.Equal(CDec(iBonus18), oData.OBonus18)
    End Sub

    <Theory>
    <InlineData(-10.0, 90.0, 22.0, 50.0)>
    <InlineData(30.0, 80.0, 24.0, 50.0)>
    Public Sub Work_SupplyHeatGainedEqualsExhaustHeatLost(ByVal tz As Double, ByVal rfz As Double, ByVal ta As Double, ByVal rfa As Double)
        Dim oPar As Dictionary(Of String, Object) = Nothing
        Dim p As PTBaseData = LoadRow("TS-0600", oPar)
        Dim d As New IDataset
        ' The 1000 block length and the two 3000 flows match the engine's winter case, and 101325
        ' is standard atmospheric pressure in Pa.
        Call New CounterFlowWorker().Work(p, oPar, 1000, 3000, tz, rfz, 3000, ta, rfa, 0, 0, 0, 0, 0, 0, CounterFlowWorker.CalcMode.Winter, 101325, 1, 0, d)
        Assert.Equal(1, d.OCalc)
        ' Each side's mass flow is divided by (1 + its Xge value / 1000) and by 3600, then
        ' multiplied by the difference of its Ena and Ene fields. The supply side takes Ena minus
        ' Ene and the exhaust side Ene minus Ena, so both come out positive when heat passes to
        ' the supply.
        Dim dGain As Double = d.OAirmassZL1 / (1 + d.OAirXgeZL1 / 1000) / 3600 * (d.OAirEnaZL1 - d.OAirEneZL1)
        Dim dLoss As Double = d.OAirmassAL1 / (1 + d.OAirXgeAL1 / 1000) / 3600 * (d.OAirEneAL1 - d.OAirEnaAL1)
        ' The precision of 6 rounds both values to six decimals before comparing them.
        Assert.Equal(dGain, dLoss, 6)
        ' The power the worker reports must equal the same balance.
        Assert.Equal(dGain, d.OPTotZL1, 6)
        Assert.True(d.OWaterM1 > 0)                            ' the warm side condenses
    End Sub

    <Fact>
    Public Sub Work_EffectivenessRisesWithBlockLength()
        Dim oPar As Dictionary(Of String, Object) = Nothing
        Dim p As PTBaseData = LoadRow("TS-0600", oPar)
        Dim dLast As Double = 0
        ' Each length gets a fresh IDataset. Efficiency must rise strictly from 400 to 800 to
        ' 1600, and dLast starts at 0, so the first length only has to give a positive value.
        For Each dLen As Double In {400, 800, 1600}
            Dim d As New IDataset
            Call New CounterFlowWorker().Work(p, oPar, dLen, 3000, 5, 50, 3000, 25, 15, 0, 0, 0, 0, 0, 0, CounterFlowWorker.CalcMode.Winter, 101325, 1, 0, d)
            Assert.True(d.OEtatZL1 > dLast)
            dLast = d.OEtatZL1
        Next
    End Sub

End Class
