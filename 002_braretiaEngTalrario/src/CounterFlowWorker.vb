''' <summary>
''' Thermal and pressure-drop calculation of a counter-flow plate heat exchanger. Circuit 1 is the
''' winter case and circuit 2 the summer case; in each, ZL is the supply air (h, t, rf) and AL the
''' exhaust air (F, zeta, phi). Heat transfer follows the NTU-effectiveness method of a counter-flow
''' exchanger; where the warm air is cooled below its dew point the condensing side is taken with
''' its effective heat capacity (enthalpy over temperature change) until heat flow and outlet state
''' agree. Product constants come from the parameter sheet (mPAR), dimensions from the PTBase row.
''' </summary>
Friend Class CounterFlowWorker

    Public Enum CalcMode
        Both = 0
        Winter = 1
        Summer = 2
    End Enum

    ' Physical constants of moist air (as in the psychrometric formulas of the front end)
    Private Const LAMBDA_AIR As Double = 0.026      ' W/mK heat conductivity of air
    Private Const R0 As Double = 2501.0             ' kJ/kg evaporation heat at 0 °C

    ''' <summary>
    ''' Fills the output of oData for the active circuits of oMode. dLen is the exchanger length (the
    ''' stack width in the duct) in mm including the bypass width dBypSize; iQta exchangers are in
    ''' series. Airflows are m3/h, temperatures °C, humidities %, airPress Pa.
    ''' </summary>
    Public Sub Work(ByVal p As PTBaseData, ByVal mPAR As Dictionary(Of String, Object), ByVal dLen As Double, _
                    ByVal h1 As Double, ByVal t1 As Double, ByVal rf1 As Double, ByVal F1 As Double, ByVal zeta1 As Double, ByVal phi1 As Double, _
                    ByVal h2 As Double, ByVal t2 As Double, ByVal rf2 As Double, ByVal F2 As Double, ByVal zeta2 As Double, ByVal phi2 As Double, _
                    ByVal oMode As CalcMode, ByVal airPress As Double, ByVal iQta As Integer, ByVal dBypSize As Double, ByVal oData As IDataset)

        oData.OCalc = 0
        oData.OError = 0
        oData.OErrText = ""
        If iQta < 1 Then iQta = 1

        'product data
        Dim dBlock As Double = dLen - dBypSize                 'mm stack width without bypass
        oData.OSerie = p.Family
        oData.OPTSize = p.Type
        oData.OPTLen = dLen
        oData.OBypWidth = dBypSize
        oData.OPTLamMM = p.FoilSize / 1000
        oData.OPTLam = CStr(p.FoilSize)
        oData.OPTDimA = p.DimA
        oData.OPTDimB = p.DimB
        oData.OPTDimC = p.DimC
        oData.OPTDimD = p.DimM
        oData.OPTDimE = p.DimE
        oData.OPTDiag = p.DiagBlock
        ' Weight is linear in the width through the values at 100 and 200 mm.
        oData.OWeight = Helper.RMe(iQta * (p.KgAt100 + (p.KgAt200 - p.KgAt100) * (dBlock - 100) / 100), 1)

        If dBlock <= 0 Or p.DimF <= 0 Or p.PlateDistNom <= 0 Or p.PlateDistCor <= 0 Then
            oData.OError = 8
            oData.OErrText = TalrarioEngine.MessageText(8)
            Return
        End If

        'heat transfer: laminar plate channel, hydraulic diameter twice the gap, both sides alike
        Dim dAlpha As Double = CDbl(mPAR("NUSSELT")) * LAMBDA_AIR / (2 * p.PlateDistCor / 1000)       'W/m2K
        Dim dRWall As Double = (p.FoilSize / 1000000.0) / CDbl(mPAR("LAMBDAPLATE" & p.PlateType))    'm2K/W
        ' One plate between each supply and exhaust channel; EtaCor is the counter-flow share.
        Dim dArea As Double = dBlock / p.PlateDistNom * (p.DimA / 1000) * (p.DimB / 1000) * p.EtaCor * iQta   'm2
        Dim dFace As Double = (dBlock / 1000) * (p.DimF / 1000)                                     'm2

        If oMode = CalcMode.Both Or oMode = CalcMode.Winter Then
            If Not Circuit(p, mPAR, h1, t1, rf1, F1, zeta1, phi1, airPress, iQta, dBypSize, dAlpha, dRWall, dArea, dFace, oData, 1) Then Return
        End If
        If oMode = CalcMode.Both Or oMode = CalcMode.Summer Then
            If Not Circuit(p, mPAR, h2, t2, rf2, F2, zeta2, phi2, airPress, iQta, dBypSize, dAlpha, dRWall, dArea, dFace, oData, 2) Then Return
        End If

        oData.OCalc = 1

    End Sub

    ''' <summary>
    ''' One operating state. Returns False with OError set when it cannot be computed.
    ''' </summary>
    Private Function Circuit(ByVal p As PTBaseData, ByVal mPAR As Dictionary(Of String, Object), _
                             ByVal dVz As Double, ByVal tz As Double, ByVal rfz As Double, _
                             ByVal dVa As Double, ByVal ta As Double, ByVal rfa As Double, _
                             ByVal airPress As Double, ByVal iQta As Integer, ByVal dBypSize As Double, _
                             ByVal dAlpha As Double, ByVal dRWall As Double, ByVal dArea As Double, ByVal dFace As Double, _
                             ByVal oData As IDataset, ByVal iCirc As Integer) As Boolean

        If dVz <= 0 Or dVa <= 0 Or airPress <= 0 Then
            oData.OError = 2
            oData.OErrText = String.Format("Airflow missing in circuit {0}", iCirc)
            oData.OErrArg1 = CStr(iCirc)
            Return False
        End If

        'inlet states
        Dim xz As Double = XAbs(tz, rfz, airPress)         'g/kg
        Dim xa As Double = XAbs(ta, rfa, airPress)
        Dim rhoz As Double = Density(tz, xz, airPress)     'kg/m3
        Dim rhoa As Double = Density(ta, xa, airPress)
        ' Density mode 3: the airflows are given at the fixed density I_BaseDens.
        Dim dMz As Double = dVz * IIf(oData.IBaseMode = 3, oData.IBaseDens, rhoz)    'kg/h
        Dim dMa As Double = dVa * IIf(oData.IBaseMode = 3, oData.IBaseDens, rhoa)
        Dim dMdz As Double = dMz / (1 + xz / 1000) / 3600                              'kg/s dry air
        Dim dMda As Double = dMa / (1 + xa / 1000) / 3600
        Dim cpz As Double = 1.007 + 0.00184 * xz           'kJ/kgK per kg dry air
        Dim cpa As Double = 1.007 + 0.00184 * xa
        Dim dCz As Double = dMdz * cpz                     'kW/K
        Dim dCa As Double = dMda * cpa

        'face velocities at inlet state
        Dim vz As Double = dMz / rhoz / 3600 / dFace
        Dim va As Double = dMa / rhoa / 3600 / dFace

        'dry: NTU-effectiveness
        Dim dUA As Double = dArea / (2 / dAlpha + dRWall) / 1000     'kW/K
        Dim dCmin As Double = Math.Min(dCz, dCa)
        Dim dEps As Double = Effectiveness(dUA / dCmin, dCmin / Math.Max(dCz, dCa))
        Dim dEtatZ As Double = dEps * dCmin / dCz
        Dim dEtatA As Double = dEps * dCmin / dCa

        'wet: the warm side may condense
        Dim bZWarm As Boolean = tz > ta
        Dim tw As Double = IIf(bZWarm, tz, ta)
        Dim tc As Double = IIf(bZWarm, ta, tz)
        Dim xw As Double = IIf(bZWarm, xz, xa)
        Dim dMdw As Double = IIf(bZWarm, dMdz, dMda)
        Dim cpw As Double = IIf(bZWarm, cpz, cpa)
        Dim dCc As Double = IIf(bZWarm, dCa, dCz)
        Dim hw As Double = Enthalpy(tw, xw)

        Dim dQ As Double = dEps * dCmin * (tw - tc)          'kW from warm to cold
        Dim twa, xwa As Double
        For i As Integer = 1 To 100
            twa = TempFromEnthalpy(hw - dQ / dMdw, xw, tc, tw, airPress)
            xwa = Math.Min(xw, XSat(twa, airPress))
            Dim cpEff As Double = cpw
            If tw - twa > 0.000001 Then cpEff = Math.Max(cpw, (hw - Enthalpy(twa, xwa)) / (tw - twa))
            ' On a wet surface the enthalpy difference drives the heat flow, so the warm side's
            ' transfer coefficient counts cpEff / cp times (Lewis number 1).
            Dim dUAw As Double = dArea / (1 / (dAlpha * cpEff / cpw) + 1 / dAlpha + dRWall) / 1000
            Dim dCw As Double = dMdw * cpEff
            Dim dCminW As Double = Math.Min(dCw, dCc)
            Dim dQn As Double = Effectiveness(dUAw / dCminW, dCminW / Math.Max(dCw, dCc)) * dCminW * (tw - tc)
            If Math.Abs(dQn - dQ) < 0.000001 Then Exit For
            dQ = (dQ + dQn) / 2
        Next
        twa = TempFromEnthalpy(hw - dQ / dMdw, xw, tc, tw, airPress)
        xwa = Math.Min(xw, XSat(twa, airPress))
        Dim dWater As Double = dMdw * 3600 * (xw - xwa) / 1000          'kg/h
        Dim tca As Double = tc + dQ / dCc

        'outlet states, heat gained by the supply air and released by the exhaust air (kW)
        Dim tza, xza, taa, xaa As Double
        Dim dQz As Double = IIf(bZWarm, -dQ, dQ)
        If bZWarm Then
            tza = twa : xza = xwa : taa = tca : xaa = xa
        Else
            tza = tca : xza = xz : taa = twa : xaa = xwa
        End If
        Dim dEtafZ As Double = dEtatZ
        Dim dEtafA As Double = dEtatA
        If ta <> tz Then
            dEtafZ = (tza - tz) / (ta - tz)
            dEtafA = (ta - taa) / (ta - tz)
        End If
        Dim dLatZ As Double = -dMdz * (xz - xza) / 1000 * R0
        Dim dLatA As Double = dMda * (xa - xaa) / 1000 * R0

        'pressure drops from the face velocity, scaled by the row's FactorDP
        Dim dExp As Double = CDbl(mPAR("DPEXP"))
        Dim dRef As Double = CDbl(mPAR("DPREFDENS"))
        Dim dWet As Double = CDbl(mPAR("DPWETFACTOR"))
        Dim dpz As Double = p.FactorDP * vz ^ dExp * rhoz / dRef * iQta
        Dim dpa As Double = p.FactorDP * va ^ dExp * rhoa / dRef * iQta
        Dim dpzWet As Double = dpz * IIf(bZWarm And dWater > 0, 1 + dWet, 1)
        Dim dpaWet As Double = dpa * IIf(Not bZWarm And dWater > 0, 1 + dWet, 1)

        'bypass with the full supply airflow
        Dim dBypVel As Double = 0
        Dim dBypDpa As Double = 0
        If dBypSize > 0 Then
            dBypVel = dMz / rhoz / 3600 / ((dBypSize / 1000) * (p.DimF / 1000))
            dBypDpa = CDbl(mPAR("BYPZETA")) * rhoz / 2 * dBypVel ^ 2
        End If

        If iCirc = 1 Then
            oData.OAirflowZL1 = dVz : oData.OAirflowAL1 = dVa
            oData.OAirmassZL1 = dMz : oData.OAirmassAL1 = dMa
            oData.OBaseSpwZL1 = rhoz : oData.OBaseSpwAL1 = rhoa
            oData.OAirTleZL1 = tz : oData.OAirRfeZL1 = rfz : oData.OAirXgeZL1 = xz : oData.OAirEneZL1 = Enthalpy(tz, xz)
            oData.OAirTleAL1 = ta : oData.OAirRfeAL1 = rfa : oData.OAirXgeAL1 = xa : oData.OAirEneAL1 = Enthalpy(ta, xa)
            oData.OAirTlaZL1 = tza : oData.OAirRfaZL1 = RelHum(tza, xza, airPress) : oData.OAirXgaZL1 = xza : oData.OAirEnaZL1 = Enthalpy(tza, xza)
            oData.OAirTlaAL1 = taa : oData.OAirRfaAL1 = RelHum(taa, xaa, airPress) : oData.OAirXgaAL1 = xaa : oData.OAirEnaAL1 = Enthalpy(taa, xaa)
            oData.OVeloZL1 = vz : oData.OVeloAL1 = va
            oData.ODpatZL1 = dpz : oData.ODpatAL1 = dpa
            oData.ODpafZL1 = dpzWet : oData.ODpafAL1 = dpaWet
            oData.OEtatZL1 = dEtatZ * 100 : oData.OEtatAL1 = dEtatA * 100
            oData.OEtafZL1 = dEtafZ * 100 : oData.OEtafAL1 = dEtafA * 100
            oData.OPTotZL1 = dQz : oData.OPLatZL1 = dLatZ : oData.OPSenZL1 = dQz - dLatZ
            oData.OPTotAL1 = dQz : oData.OPLatAL1 = dLatA : oData.OPSenAL1 = dQz - dLatA
            oData.OWater1 = dWater : oData.OWaterM1 = dWater
            ' Supply inlet temperature at which the coldest plate (at the supply inlet, between
            ' supply inlet and exhaust outlet) reaches the freezing temperature, dry exchange.
            oData.OAirTfrz1 = (2 * CDbl(mPAR("FRZWALLTEMP")) - ta * (1 - dEtatA)) / (1 + dEtatA)
            oData.OBypVelZL1 = dBypVel : oData.OBypDpaZL1 = dBypDpa
        Else
            oData.OAirflowZL2 = dVz : oData.OAirflowAL2 = dVa
            oData.OAirmassZL2 = dMz : oData.OAirmassAL2 = dMa
            oData.OBaseSpwZL2 = rhoz : oData.OBaseSpwAL2 = rhoa
            oData.OAirTleZL2 = tz : oData.OAirRfeZL2 = rfz : oData.OAirXgeZL2 = xz : oData.OAirEneZL2 = Enthalpy(tz, xz)
            oData.OAirTleAL2 = ta : oData.OAirRfeAL2 = rfa : oData.OAirXgeAL2 = xa : oData.OAirEneAL2 = Enthalpy(ta, xa)
            oData.OAirTlaZL2 = tza : oData.OAirRfaZL2 = RelHum(tza, xza, airPress) : oData.OAirXgaZL2 = xza : oData.OAirEnaZL2 = Enthalpy(tza, xza)
            oData.OAirTlaAL2 = taa : oData.OAirRfaAL2 = RelHum(taa, xaa, airPress) : oData.OAirXgaAL2 = xaa : oData.OAirEnaAL2 = Enthalpy(taa, xaa)
            oData.OVeloZL2 = vz : oData.OVeloAL2 = va
            oData.ODpatZL2 = dpz : oData.ODpatAL2 = dpa
            oData.ODpafZL2 = dpzWet : oData.ODpafAL2 = dpaWet
            oData.OEtatZL2 = dEtatZ * 100 : oData.OEtatAL2 = dEtatA * 100
            oData.OEtafZL2 = dEtafZ * 100 : oData.OEtafAL2 = dEtafA * 100
            oData.OPTotZL2 = dQz : oData.OPLatZL2 = dLatZ : oData.OPSenZL2 = dQz - dLatZ
            oData.OPTotAL2 = dQz : oData.OPLatAL2 = dLatA : oData.OPSenAL2 = dQz - dLatA
            oData.OWater2 = dWater : oData.OWaterM2 = dWater
            oData.OBypVelZL2 = dBypVel : oData.OBypDpaZL2 = dBypDpa
        End If
        Return True

    End Function

    ''' <summary>
    ''' Counter-flow effectiveness from NTU and the capacity ratio Cr = Cmin / Cmax.
    ''' </summary>
    Friend Shared Function Effectiveness(ByVal dNtu As Double, ByVal dCr As Double) As Double
        If Math.Abs(1 - dCr) < 0.000001 Then Return dNtu / (1 + dNtu)
        Dim dE As Double = Math.Exp(-dNtu * (1 - dCr))
        Return (1 - dE) / (1 - dCr * dE)
    End Function

    ' Saturation vapour pressure in Pa (Magnus form)
    Private Shared Function PSat(ByVal t As Double) As Double
        Return 610.78 * Math.Exp(t / (t + 238.3) * 17.2694)
    End Function

    ' Absolute humidity in g/kg dry air
    Private Shared Function XAbs(ByVal t As Double, ByVal rf As Double, ByVal dP As Double) As Double
        Dim pv As Double = rf / 100 * PSat(t)
        Return 622 * pv / (dP - pv)
    End Function

    Private Shared Function XSat(ByVal t As Double, ByVal dP As Double) As Double
        Return XAbs(t, 100, dP)
    End Function

    ' Relative humidity in %
    Private Shared Function RelHum(ByVal t As Double, ByVal x As Double, ByVal dP As Double) As Double
        Return Math.Min(100, x * dP / (622 + x) / PSat(t) * 100)
    End Function

    ' Enthalpy in kJ/kg dry air
    Private Shared Function Enthalpy(ByVal t As Double, ByVal x As Double) As Double
        Return 1.007 * t - 0.026 + x / 1000 * (R0 + 1.84 * t)
    End Function

    ' Density of moist air in kg/m3 (dry air 0.34847 * hPa / K as in Helper.GetBaseData)
    Private Shared Function Density(ByVal t As Double, ByVal x As Double, ByVal dP As Double) As Double
        Return 0.34847 * (dP / 100) / (273.15 + t) * (1 + x / 1000) / (1 + 1.6078 * x / 1000)
    End Function

    ''' <summary>
    ''' Temperature between tLow and tHigh of air with enthalpy h whose water content is x or, below
    ''' its dew point, saturation (bisection; the enthalpy rises with the temperature).
    ''' </summary>
    Private Shared Function TempFromEnthalpy(ByVal h As Double, ByVal x As Double, ByVal tLow As Double, ByVal tHigh As Double, ByVal dP As Double) As Double
        For i As Integer = 1 To 60
            Dim tm As Double = (tLow + tHigh) / 2
            If Enthalpy(tm, Math.Min(x, XSat(tm, dP))) > h Then tHigh = tm Else tLow = tm
        Next
        Return (tLow + tHigh) / 2
    End Function

End Class
