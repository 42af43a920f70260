Imports System.IO
Imports SpreadsheetGear

Friend Class GSExchanger
    Private mCol As Collection
    Private mResults As Integer
    Private mInp As SFields
    Private mSystemMessage As String

    Private mWB As IWorkbook = Nothing
    Private mPTB As SortedDictionary(Of String, PTBaseData)
    Private mPAR As Dictionary(Of String, Object)
    Private mPRS As Dictionary(Of String, Object)
    Private mData As IDataset

    Public Sub New()

    End Sub

    ''' <summary>
    ''' Returns 0 on success with each accepted variant added to the shared collection, 9999 if the
    ''' workbook cache fails, 4 if a specific size was asked for but no block type matched it, and 5
    ''' to 10 for rejected input.
    ''' </summary>
    Public Function Calculate() As Integer

        Dim iRet As Integer
        Dim mySingleton As Singleton = Singleton.GetInstance()

        Dim dLen, dByp As Double
        Dim h1 As Double
        Dim t1 As Double
        Dim rf1 As Double
        Dim F1 As Double
        Dim zeta1 As Double
        Dim phi1 As Double
        Dim h2 As Double
        Dim t2 As Double
        Dim rf2 As Double
        Dim F2 As Double
        Dim zeta2 As Double
        Dim phi2 As Double
        Dim airPress As Double

        Dim mainMaxDPAZL, mainMaxDPASTD As Double
        Dim oWork As CounterFlowWorker
        Dim iCount As Integer

        mCol = mySingleton.Col
        mResults = 0

        mInp = CType(mySingleton("INP"), SFields)

        mSystemMessage = ""
        mySingleton = Nothing

        'get input in the data class
        mData = DataGet.GSExchangerData(mInp)

        iRet = LoadCache()
        ' The detailed error code from LoadCache is replaced by 9999. The cause is left in the
        ' singleton's SystemMessage.
        If iRet <> 0 Then Return 9999

        'for the Exchanger only : the length can be greater than the 'max length' parameter, the length is the block len
        'if we clicked the MENU DB Query and the length is empty, we take all values of the parameter table
        dLen = mData.IPTLen
        dByp = mData.IBypWidth
        If mData.IBypass = 0 Then dByp = 0

        ' The block part (length minus bypass) must lie within MINBLOCKLEN..MAXBLOCKLEN. A length
        ' of 0 skips this check and scans all lengths below.
        If (dLen - dByp < CDbl(mPAR("MINBLOCKLEN")) Or dLen - dByp > CDbl(mPAR("MAXBLOCKLEN"))) And dLen <> 0 Then Return 8

        'air duct mat    : 0 = AUTOMODE , 1..5 MATERIALS
        If mData.IMatPlate <> 0 Then Return 6
        If mData.IMatFra <> 0 Then Return 7

        ' Bypass mode is 0 (none), 1 (position chosen by length), 2 or 3 (fixed position 1 or 2).
        If mData.IBypass <> 0 And mData.IBypass <> 1 And mData.IBypass <> 2 And mData.IBypass <> 3 Then Return 5
        If mData.IBypDmp <> 0 And mData.IBypDmp <> 1 Then Return 9
        If mData.IBaseMode = 3 And mData.IBaseDens <= 0.0 Then Return 10

        h1 = mData.IAirflowZL1
        t1 = mData.IAirTleZL1
        rf1 = mData.IAirRfeZL1
        F1 = mData.IAirflowAL1
        zeta1 = mData.IAirTleAL1
        phi1 = mData.IAirRfeAL1
        h2 = mData.IAirflowZL2
        t2 = mData.IAirTleZL2
        rf2 = mData.IAirRfeZL2
        F2 = mData.IAirflowAL2
        zeta2 = mData.IAirTleAL2
        phi2 = mData.IAirRfeAL2

        airPress = mData.IBaseBar * 100
        If airPress = 0 Then
            ' Standard-atmosphere formula, used only when no pressure is given. IBaseBar is taken
            ' as hPa, so 1013.25 gives 101325 Pa. Sea level 0 gives 101325 Pa, and 1000 m gives
            ' about 89875 Pa.
            airPress = Helper.RMe(101325 * (1 - mData.IBaseSea / 44329) ^ 5.255876, 0)
        End If

        Dim iQta As Integer = mData.IPTQta

        Dim oMode As CounterFlowWorker.CalcMode

        ' If neither side is active, oMode keeps the enum's default value.
        If mData.IActive1 = 1 And mData.IActive2 = 1 Then
            oMode = CounterFlowWorker.CalcMode.Both
        ElseIf mData.IActive1 = 1 Then
            oMode = CounterFlowWorker.CalcMode.Winter
        ElseIf mData.IActive2 = 1 Then
            oMode = CounterFlowWorker.CalcMode.Summer
        End If

        'limit the params to capture
        mainMaxDPAZL = CDbl(mPAR("MAXDPAMAX"))
        mainMaxDPASTD = CDbl(mPAR("MAXDPASTD"))

        'Create a new worker object
        oWork = New CounterFlowWorker

        iCount = 0

        'define the loop parameter
        Dim dLenStart As Double = dLen
        Dim dLenEnd As Double = dLen
        Dim dVeloStart As Double = 0
        Dim dVeloEnd As Double = 0

        'from START to END LEN
        If dLen = 0 Then
            ' Both ends include the bypass width, so the block part stays within MIN..MAX while
            ' scanning.
            dLenStart = CDbl(mPAR("MINBLOCKLEN")) + dByp
            dLenEnd = CDbl(mPAR("MAXBLOCKLEN")) + dByp
            dVeloStart = CDbl(mPAR("OPTSTEPMINVELO"))
            dVeloEnd = CDbl(mPAR("OPTSTEPMAXVELO"))
        End If

        ' OPTSTEPLEN must be positive. A zero step makes the Double For loop below never end.
        Dim dStep As Double = CDbl(mPAR("OPTSTEPLEN"))

        For dLen = dLenStart To dLenEnd Step dStep

            For Each p In mPTB.Values

                'select the data
                Dim bCalc As Boolean = False
                ' An empty series, "ALL" or "-" matches every family, and size 0 matches every
                ' type.
                If mData.ISerie = p.Family Or mData.ISerie = "" Or mData.ISerie = "ALL" Or mData.ISerie = "-" Then
                    If mData.IPTSize = p.Type Or mData.IPTSize = 0.0 Then bCalc = True
                End If

                'if yes, try to find the output
                If bCalc Then

                    iCount += 1

                    'clear all output data
                    Helper.ClearOutPut(mData)

                    'bypass VELO CALCULATION
                    Dim dBypMinSize As Double = CDbl(mPAR("BYPMINSIZE"))
                    Dim dBypStepSize As Double = CDbl(mPAR("BYPSTEPSIZE"))
                    ' The bypass may take at most half the length, rounded up to the step. For
                    ' example, length 1030 with step 50 gives 11 * 50 = 550.
                    Dim dBypMaxSize As Double = Math.Ceiling((dLen / 2) / dBypStepSize) * dBypStepSize
                    Dim optVeloMode As Boolean = False
                    Dim Winter As Boolean = True
                    'air flow press
                    If mData.IBypass <> 0 Then
                        Dim dVelowap As Double
                        If mData.IActive1 = 1 Then
                            Winter = True                   'winter OR both
                            dVelowap = mData.IAirflowZL1
                        Else
                            dVelowap = mData.IAirflowZL2
                            Winter = False                  'Summer
                        End If
                        If dByp <> 0 Then
                            'already defined bypass values
                            dBypStepSize = 1
                            dBypMinSize = dByp
                            dBypMaxSize = dByp
                        Else
                            'check if the we define a given bypass velocity
                            If mData.IBypVelo <> 0 Then
                                ' The width for a requested bypass velocity is rounded up to a
                                ' multiple of the step, then only that single width is tried.
                                dBypMinSize = Math.Ceiling((dVelowap / 3600) / mData.IBypVelo / (p.DimF / 1000) * 1000 / dBypStepSize) * dBypStepSize
                                dBypMaxSize = dBypMinSize
                                dBypStepSize = 1

                                ' A bypass wider than half the length skips this block type at
                                ' this length.
                                If dBypMinSize > dLen / 2 Then
                                    bCalc = False
                                End If

                            Else
                                'optimization
                                optVeloMode = True
                                ' For example, 3600 m3/h, BYPMAXOPTVELO 2 and DimF 500 give 0.5 /
                                ' 0.5 * 1000 = 1000, which is already a multiple of a step of 50.
                                dBypMinSize = Math.Ceiling((dVelowap / 3600) / CDbl(mPAR("BYPMAXOPTVELO")) / (p.DimF / 1000) * 1000 / dBypStepSize) * dBypStepSize
                                dBypMaxSize = Math.Ceiling((dLen / 2) / dBypStepSize) * dBypStepSize

                                If dBypMinSize > dLen / 2 Then
                                    bCalc = False
                                End If
                            End If
                        End If
                    Else
                        ' Width 1 is a placeholder so the loop runs once. It is reset to 0 before
                        ' the code is built.
                        dBypMinSize = 1
                        dBypMaxSize = 1
                        dBypStepSize = 1
                    End If
                    '**************************************************************************
                    If bCalc Then

                        ' Reset so that only a result that passes the checks below is kept.
                        bCalc = False
                        'Calculate dBypMinSize to dBypMaxSize
                        Dim dBypSize As Double
                        For dBypSize = dBypMinSize To dBypMaxSize Step dBypStepSize

                            'check if the bypass button is checked
                            If mData.IBypass <> 0 Then
                                'define the bypass size
                                'control the bypass position (by duct = 2)
                                If mData.IBypass = 1 Then
                                    'check smallest bypass size's length
                                    If dLen > CDbl(mPAR("MAXBYPONSIDE")) Then
                                        'move the bypass at the center
                                        mData.OBypPos = 2
                                    Else
                                        mData.OBypPos = 1
                                    End If
                                ElseIf mData.IBypass > 1 Then
                                    ' Mode 2 gives position 1 and mode 3 gives position 2.
                                    mData.OBypPos = mData.IBypass - 1
                                End If
                            End If
                            '**************************************************************************

                            'calc the output data
                            oWork.Work(p, mPAR, dLen, h1, t1, rf1, F1, zeta1, phi1, h2, t2, rf2, F2, zeta2, phi2, oMode, airPress, iQta, IIf(mData.IBypass = 0, 0, dBypSize), mData)

                            '**************************************************************************
                            bCalc = False
                            If mData.OCalc = 1 Then
                                'check Dp within aceptance limit
                                bCalc = True
                                'Side Asp/Esp
                                If mData.IActive1 = 1 Then
                                    ' And binds tighter than Or, so the absolute cap mainMaxDPAZL
                                    ' is tested even when bCalc is already False. Exceeding either
                                    ' limit rejects the result.
                                    If bCalc AndAlso mData.ODpafAL1 > TestInput.GetLimit(mData.IAirPaAL1, mainMaxDPASTD) Or mData.ODpafAL1 > mainMaxDPAZL Then bCalc = False
                                    If bCalc AndAlso mData.ODpafZL1 > TestInput.GetLimit(mData.IAirPaZL1, mainMaxDPASTD) Or mData.ODpafZL1 > mainMaxDPAZL Then bCalc = False
                                    'Side Asp/Esp total
                                    If bCalc AndAlso mData.ODpatAL1 > TestInput.GetLimit(mData.IAirPaAL1, mainMaxDPASTD) Or mData.ODpatAL1 > mainMaxDPAZL Then bCalc = False
                                    If bCalc AndAlso mData.ODpatZL1 > TestInput.GetLimit(mData.IAirPaZL1, mainMaxDPASTD) Or mData.ODpatZL1 > mainMaxDPAZL Then bCalc = False

                                    'velocity in/out
                                    If bCalc AndAlso (mData.OVeloAL1 > dVeloEnd Or mData.OVeloZL1 > dVeloEnd) And dVeloEnd <> 0.0 Then bCalc = False
                                    'efficiency verification
                                    If bCalc AndAlso mData.OEtafZL1 < mData.IEtaZL1 And mData.IEtaZL1 <> 0.0 Then bCalc = False

                                    ' Leaves the bypass loop for this block type and rejects the
                                    ' result, so nothing is stored below.
                                    If bCalc AndAlso (mData.OVeloAL1 < dVeloStart Or mData.OVeloZL1 < dVeloStart) And dVeloStart <> 0.0 Then
                                        bCalc = False
                                        'exit because we can not find any solution with this configuration
                                        'going to the next size
                                        Exit For
                                    End If
                                End If
                                If mData.IActive2 = 1 Then
                                    'Side Asp/Esp
                                    If bCalc AndAlso mData.ODpafAL2 > TestInput.GetLimit(mData.IAirPaAL2, mainMaxDPASTD) Or mData.ODpafAL2 > mainMaxDPAZL Then bCalc = False
                                    If bCalc AndAlso mData.ODpafZL2 > TestInput.GetLimit(mData.IAirPaZL2, mainMaxDPASTD) Or mData.ODpafZL2 > mainMaxDPAZL Then bCalc = False
                                    'Side Asp/Esp total
                                    If bCalc AndAlso mData.ODpatAL2 > TestInput.GetLimit(mData.IAirPaAL2, mainMaxDPASTD) Or mData.ODpatAL2 > mainMaxDPAZL Then bCalc = False
                                    If bCalc AndAlso mData.ODpatZL2 > TestInput.GetLimit(mData.IAirPaZL2, mainMaxDPASTD) Or mData.ODpatZL2 > mainMaxDPAZL Then bCalc = False

                                    'velocity in/out
                                    If bCalc AndAlso (mData.OVeloAL2 > dVeloEnd Or mData.OVeloZL2 > dVeloEnd) And dVeloEnd <> 0.0 Then bCalc = False
                                    'efficiency verification
                                    If bCalc AndAlso mData.OEtafZL2 < mData.IEtaZL2 And mData.IEtaZL2 <> 0.0 Then bCalc = False

                                    If bCalc AndAlso (mData.OVeloAL2 < dVeloStart Or mData.OVeloZL2 < dVeloStart) And dVeloStart <> 0.0 Then
                                        bCalc = False
                                        'exit because we can not find any solution with this configuration
                                        'going to the next size
                                        Exit For
                                    End If
                                End If
                                'if the bypass size is the default one, 
                                'we should try to optimize the air veloc.
                                If bCalc = False AndAlso dBypSize > dBypMinSize Then
                                    'recalculate the prev bypass size
                                    dBypSize -= dBypStepSize
                                    'calc the output data for the prev bypass size
                                    oWork.Work(p, mPAR, dLen, h1, t1, rf1, F1, zeta1, phi1, h2, t2, rf2, F2, zeta2, phi2, oMode, airPress, iQta, dBypSize, mData)
                                    ' Reruns the worker so mData holds the previous size, which
                                    ' passed on the earlier pass, then stops widening.
                                    bCalc = True
                                    Exit For
                                End If

                            End If

                            If bCalc AndAlso mData.IBypass <> 0 Then
                                If optVeloMode Then
                                    If Winter Then
                                        ' Optimisation stops once the bypass drop is within 5 % of
                                        ' the exchanger drop. For example, an exchanger drop of
                                        ' 100 Pa accepts a bypass drop of 105 Pa or less.
                                        If mData.OBypDpaZL1 <= mData.ODpafZL1 * 1.05 Then
                                            Exit For
                                        End If
                                    Else
                                        If mData.OBypDpaZL2 <= mData.ODpafZL2 * 1.05 Then
                                            Exit For
                                        End If
                                    End If
                                End If
                            Else
                                ' Any rejected width ends the width scan for this block type.
                                Exit For
                            End If

                        Next

                    End If

                    If bCalc Then

                        'Set the bypass to default
                        If mData.OBypWidth = 1 Then mData.OBypWidth = 0

                        'set the model name
                        Dim sCode As String
                        If mData.OBypWidth = 0 Then
                            ' Builds series + size + "-" + length, plus "-BY" + width when a
                            ' bypass is present.
                            sCode = String.Format("{0}{1}-{2}", mData.OSerie, mData.OPTSize, mData.OPTLen)
                        Else
                            sCode = String.Format("{0}{1}-{2}-BY{3}", mData.OSerie, mData.OPTSize, mData.OPTLen, mData.OBypWidth)
                        End If
                        mData.OCode = sCode

                        'read the price
                        mData.OPrice = PTBaseData.ReadPrice(mPRS, sCode.Split("-"c)(0), mData.OPTLen - mData.OBypWidth, CDbl(mPAR("MAXPRICELEN")), mData.OBypPos)

                        'limit price to rebate
                        mData.OPrice = Helper.RMe(Singleton.GetInstance().Rebate * mData.OPrice, 0)

                        ' Each accepted variant gets its own copy of the input record.
                        Dim oLoad As SFields = mInp.CloneMe()

                        'put work data into the Database
                        DataPut.GSExchangerData(mData, oLoad)

                        'Creating new dataset to avoid cross pollution of OUT
                        Dim oNewData As IDataset
                        ' The stored result is kept aside so the ERP run at standard conditions
                        ' does not overwrite it. It is restored further down.
                        oNewData = mData
                        mData = DataGet.GSExchangerData(mInp)

                        'Setting params to ERP standard
                        mData.IBaseMode = 2
                        mData.IBaseDens = 1.2
                        mData.IBaseBar = 1013.25
                        mData.IBaseSea = 0.0
                        mData.IBaseTmp = 20.0
                        mData.IBaseRf = 40.0

                        Dim dAfTleZL1 As Double
                        If oNewData.IActive1 = 0 Then
                            dAfTleZL1 = h2
                        Else
                            dAfTleZL1 = h1
                        End If
                        ' ERP reference run in winter mode at 101325 Pa with equal airflow on both
                        ' sides, 5 °C / 50 % and 25 °C / 15 %, and the bypass width already
                        ' chosen.
                        oWork.Work(p, mPAR, dLen, dAfTleZL1, 5.0, 50.0, dAfTleZL1, 25.0, 15.0, _
                                0, 0, 0, 0, 0, 0, _
                                CounterFlowWorker.CalcMode.Winter, 101325, iQta, oNewData.OBypWidth, mData)

                        'calculation of the TFA
                        Dim dDpat, dDpat2, dEtat, dAffRea, dAffNom As Double
                        'round data as TFA
                        dEtat = Math.Round(mData.OEtatZL1, 1)
                        ' Rounded to 0.1 % and whole Pa before classification, so the class
                        ' follows the rounded values.
                        dDpat = Math.Round(mData.ODpatZL1, 0)
                        dDpat2 = Math.Round(mData.ODpatAL1, 0)
                        dAffRea = Math.Round(Math.Abs(mData.OPTotZL1))
                        ' The nominal airflow is the active side's supply flow, or side 2 when
                        ' side 1 is inactive.
                        dAffNom = dAfTleZL1
                        CalculateERPData(dDpat, dDpat2, dEtat, dAffRea, dAffNom)
                        DataPut.FillErpData(mData, oLoad)

                        mData = oNewData
                        ' The key "K" + count stays unique only while nothing is removed from the
                        ' collection.
                        mCol.Add(oLoad, String.Concat("K", CStr(mCol.Count + 1)))

                    End If

                End If

            Next

        Next

        ' With a wildcard size, finding no match returns 0 and adds no results.
        If iCount = 0 And mData.IPTSize <> 0.0 Then Return 4

        Singleton.GetInstance().SystemMessage = mSystemMessage
        mCol = Nothing
        mInp = Nothing
        mSystemMessage = ""
        Return 0

    End Function

    Private Function LoadCache() As Integer

        Dim iError As Integer
        Dim ex As Exception
        Dim mySingleton As Singleton = Singleton.GetInstance()

        ' The workbook is read and re-cached on every call unless CacheTS holds "X". Otherwise the
        ' stored workbook, types, parameters and prices are reused.
        If mySingleton("CacheTS", "") <> "X" Then
            Try
                ' OpenWorkBook returns Nothing with 9008 for a missing file or 9100 for an open
                ' failure.
                mWB = OpenWorkBook(Path.Combine(mySingleton.DataPath, "TalrarioBase.xlsx"), mySingleton.PrsPwd, iError)
                If iError <> 0 Then Return iError
                mySingleton("WBookTS") = mWB
                mPTB = PTBaseData.LoadAllFromExcel(mWB)
                mySingleton("PTBaseTS") = mPTB
                mPAR = PTBaseData.ReadParameter(mWB)
                mySingleton("PTParTS") = mPAR
                mPRS = PTBaseData.ReadPrices(mWB)
                mySingleton("PTPrsTS") = mPRS
                mySingleton("CacheTS") = "LOADED"
                Return 0

            Catch ex
                mySingleton.SystemMessage = ex.Message
                ' Any failure while reading types, parameters or prices returns 9001, with the
                ' exception message in SystemMessage.
                Return 9001
            End Try
        Else
            mWB = CType(mySingleton("WBookTS"), IWorkbook)
            mPTB = CType(mySingleton("PTBaseTS"), SortedDictionary(Of String, PTBaseData))
            mPAR = CType(mySingleton("PTParTS"), Dictionary(Of String, Object))
            mPRS = CType(mySingleton("PTPrsTS"), Dictionary(Of String, Object))
        End If

        Return 0

    End Function

    ''' <summary>
    ''' Returns Nothing with iError 9008 when the file does not exist, or 9100 when opening throws.
    ''' An empty password opens without one.
    ''' </summary>
    Private Shared Function OpenWorkBook(ByVal sFileName As String, ByVal sPassword As String, ByRef iError As Integer) As IWorkbook

        Dim oExcel As IWorkbookSet = Nothing
        Dim oWorkBook As IWorkbook = Nothing
        Dim ex As Exception

        iError = 0

        If File.Exists(sFileName) Then

            Try
                oExcel = Factory.GetWorkbookSet()
                If sPassword = "" Then
                    oWorkBook = oExcel.Workbooks.Open(sFileName)
                Else
                    oWorkBook = oExcel.Workbooks.Open(sFileName, sPassword)
                End If
                Return oWorkBook

            Catch ex
                iError = 9100
                Singleton.GetInstance().SystemMessage = ex.ToString
                Return Nothing
            End Try

        End If

        iError = 9008
        Return Nothing

    End Function

    Private Sub CalculateERPData(ByVal dpa1 As Double, _
                                 ByVal dPa2 As Double, _
                                 ByVal dEta As Double, _
                                 ByVal dCap As Double, _
                                 ByVal dAirflow As Double)

        Dim dr As Double
        Dim htclass As Integer
        Dim erpvers As Integer

        Dim dErpCap As Double
        Dim dPaV As Double
        Dim iz As Integer

        'Calculation for ERP LAW effective heat recovery

        'v corresponds to the dimension of the flow volumn of the considered reference
        'air flow in the unit of [m3/h]
        'p getting in pa from Pa, corresponds to the available pressure of the considered reference air flow

        'P [Pa] = (dpa1 + dPa2) * v [m 3/h] * 1.6667 / 1000 = W [kW]
        dPaV = (dpa1 + dPa2) * dAirflow * 1.6666666666666667 / 1000

        'dPaV will be zero only if parameters are a mistake (not set) or if dpa2 = dpa1 = 0.. 
        '   in this case .. we can validate the assumption that dPaV =0 corresponds to dPaV =0.001
        'this assumption is correct !! it doesn't affect the result from our table of erp classes
        If dPaV = 0.0 Then dPaV = 0.001

        'dErpCap / erpCap -> in [w]
        Dim erpCap As Double = dCap * 1000 / (dPaV + dErpCap)

        ' For example, dEta 75 with erpCap 50 gives 75 * (1 - 0.02) = 73.5.
        dr = Math.Round(dEta * (1 - (1 / erpCap)), 1)

        htclass = 0
        erpvers = 0
        'b reflecting the Humidity Class
        Dim dClass() As Double = {71.0, 64.0, 55.0, 45.0, 36.0, 0.0}
        Dim dBonus16, dBonus18 As Double
        For iz = 0 To 5
            If dClass(iz) <= dr Then
                htclass = iz + 1
                Exit For
            End If
        Next

        dBonus16 = 0
        dBonus18 = 0
        ' Below 67 % there is no bonus. For example, 75 % gives bonus16 = 0.08 * 3000 = 240 and
        ' bonus18 = 0.02 * 3000 = 60.
        If dEta < 67.0 Then
            erpvers = 0
        ElseIf dEta < 73.0 Then
            erpvers = 2016
            dBonus16 = ((dEta / 100) - 0.67) * 3000.0
        Else
            erpvers = 2018
            dBonus18 = ((dEta / 100) - 0.73) * 3000.0
            dBonus16 = ((dEta / 100) - 0.67) * 3000.0
        End If


        mData.OEnEff = CDec(dr)
        mData.OEnEta = CDec(dEta)
        mData.OEnHClass = htclass
        mData.OErP = erpvers
        'Copy bonus value, avoids negative values
        mData.OBonus16 = CDec(IIf(dBonus16 < 0, 0, Math.Round(dBonus16, 0)))
        mData.OBonus18 = CDec(IIf(dBonus18 < 0, 0, Math.Round(dBonus18, 0)))
        mData.ODPNom = CDec(Math.Round(dpa1, 0))
        mData.OLClass = 0       'No length classification for H-Exchangers

        Return

    End Sub

End Class
