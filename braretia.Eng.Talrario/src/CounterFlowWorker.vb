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

        ' Each output goes to the dataset field of this name followed by the circuit number.
        Dim oOut(,) As Object = { _
            {"OAirflowZL", dVz}, {"OAirflowAL", dVa}, {"OAirmassZL", dMz}, {"OAirmassAL", dMa}, _
            {"OBaseSpwZL", rhoz}, {"OBaseSpwAL", rhoa}, _
            {"OAirTleZL", tz}, {"OAirRfeZL", rfz}, {"OAirXgeZL", xz}, {"OAirEneZL", Enthalpy(tz, xz)}, _
            {"OAirTleAL", ta}, {"OAirRfeAL", rfa}, {"OAirXgeAL", xa}, {"OAirEneAL", Enthalpy(ta, xa)}, _
            {"OAirTlaZL", tza}, {"OAirRfaZL", RelHum(tza, xza, airPress)}, {"OAirXgaZL", xza}, {"OAirEnaZL", Enthalpy(tza, xza)}, _
            {"OAirTlaAL", taa}, {"OAirRfaAL", RelHum(taa, xaa, airPress)}, {"OAirXgaAL", xaa}, {"OAirEnaAL", Enthalpy(taa, xaa)}, _
            {"OVeloZL", vz}, {"OVeloAL", va}, {"ODpatZL", dpz}, {"ODpatAL", dpa}, {"ODpafZL", dpzWet}, {"ODpafAL", dpaWet}, _
            {"OEtatZL", dEtatZ * 100}, {"OEtatAL", dEtatA * 100}, {"OEtafZL", dEtafZ * 100}, {"OEtafAL", dEtafA * 100}, _
            {"OPTotZL", dQz}, {"OPLatZL", dLatZ}, {"OPSenZL", dQz - dLatZ}, _
            {"OPTotAL", dQz}, {"OPLatAL", dLatA}, {"OPSenAL", dQz - dLatA}, _
            {"OWater", dWater}, {"OWaterM", dWater}, {"OBypVelZL", dBypVel}, {"OBypDpaZL", dBypDpa}}
        For i As Integer = 0 To oOut.GetUpperBound(0)
            GetType(IDataset).GetField(oOut(i, 0) & iCirc).SetValue(oData, CDbl(oOut(i, 1)))
        Next
        ' Supply inlet temperature at which the coldest plate (at the supply inlet, between supply
        ' inlet and exhaust outlet) reaches the freezing temperature, dry exchange.
        If iCirc = 1 Then oData.OAirTfrz1 = (2 * CDbl(mPAR("FRZWALLTEMP")) - ta * (1 - dEtatA)) / (1 + dEtatA)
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
