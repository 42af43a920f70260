' Handles the main form's exchanger choice, the calculation tiles, bypass sizing, unit splitting
' and a set of air-property formulas. Six proposal check boxes behave as one exclusive group:
' checking one stores its series in _ProgramSettings.CalculationType and locks the manual type box
' and bypass controls through ProposeIsSelected, and unchecking the last one unlocks them. The
' calculate tile then runs either a single PROPOSAL step or, for a "Series-Size" entry in
' cmbExchanger_Type, the unit split followed by EN308, NORMAL and STANDARD steps. Each step goes
' through CalculeerStap, whose False result stops the steps after it. The bypass helpers derive a
' velocity or a width from the larger of two airflows, and the psychrometric functions chain
' saturation pressure into vapour pressure and the values derived from it.
Namespace ZalleNia
Partial Public Class frmMAIN
    Inherits System.Windows.Forms.Form

#Region "Private Fields"

#End Region

#Region "Controls"

#End Region

#Region "Form Control Handlers"

    ''' <summary>
    ''' Checking GS unchecks the other five boxes, and each of those raises its own handler with
    ''' Checked False. Those handlers re-enable the manual controls only when all six boxes are
    ''' unchecked, and GS is already checked by then, so the controls stay locked.
    ''' </summary>
    Private Sub chkProposeType_GS_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles chkProposeType_GS.CheckedChanged

        If chkProposeType_GS.Checked Then
            Call ProposeIsSelected() '-  Uitzetten van -  Wisselaar Type - En -Bypass - En - Bypass Snelheid
            _ProgramSettings.CalculationType = Data_ProgramSettings.WisselaarModel.GS '-   Wisselaar TYPE
            chkProposeType_TS.Checked = False
            chkProposeType_TSK.Checked = False
            chkProposeType_TST.Checked = False
            chkProposeType_GSK.Checked = False
            chkProposeType_GSKomb.Checked = False
        Else
            ' The test includes this box, which is already unchecked here. The controls come back
            ' only when no proposal box is left checked. ProposeIsSelected emptied the type text
            ' and unchecked the bypass, and re-enabling does not restore those values.
            If chkProposeType_TS.Checked = False And chkProposeType_TSK.Checked = False And chkProposeType_TST.Checked = False And chkProposeType_GS.Checked = False And chkProposeType_GSK.Checked = False And chkProposeType_GSKomb.Checked = False Then
                Me.cmbExchanger_Type.Enabled = True
                Me.chkBypass.Enabled = True
                Me.txtBypass_MaxAirVelocity.Enabled = True
            End If
        End If


    End Sub

    ''' <summary>
    ''' Same exclusive-group pattern as the GS handler, recording the GSK series.
    ''' </summary>
    Private Sub chkProposeType_GSK_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles chkProposeType_GSK.CheckedChanged

        If chkProposeType_GSK.Checked Then
            Call ProposeIsSelected() '-  Uitzetten van -  Wisselaar Type - En -Bypass - En - Bypass Snelheid
            _ProgramSettings.CalculationType = Data_ProgramSettings.WisselaarModel.GSK '-   Wisselaar TYPE
            chkProposeType_TS.Checked = False
            chkProposeType_TSK.Checked = False
            chkProposeType_TST.Checked = False
            chkProposeType_GS.Checked = False
            chkProposeType_GSKomb.Checked = False
        Else
            If chkProposeType_TS.Checked = False And chkProposeType_TSK.Checked = False And chkProposeType_TST.Checked = False And chkProposeType_GS.Checked = False And chkProposeType_GSK.Checked = False And chkProposeType_GSKomb.Checked = False Then
                Me.cmbExchanger_Type.Enabled = True
                Me.chkBypass.Enabled = True
                Me.txtBypass_MaxAirVelocity.Enabled = True
            End If
        End If


    End Sub

    ''' <summary>
    ''' Same exclusive-group pattern as the GS handler, recording the GSKombi series.
    ''' </summary>
    Private Sub chkProposeType_GSKomb_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles chkProposeType_GSKomb.CheckedChanged

        If chkProposeType_GSKomb.Checked = True Then
            Call ProposeIsSelected() '-  Uitzetten van -  Wisselaar Type - En -Bypass - En - Bypass Snelheid
            _ProgramSettings.CalculationType = Data_ProgramSettings.WisselaarModel.GSKombi '-   Wisselaar TYPE
            chkProposeType_TS.Checked = False
            chkProposeType_TSK.Checked = False
            chkProposeType_TST.Checked = False
            chkProposeType_GS.Checked = False
            chkProposeType_GSK.Checked = False
        Else
            If chkProposeType_TS.Checked = False And chkProposeType_TSK.Checked = False And chkProposeType_TST.Checked = False And chkProposeType_GS.Checked = False And chkProposeType_GSK.Checked = False And chkProposeType_GSKomb.Checked = False Then
                Me.cmbExchanger_Type.Enabled = True
                Me.chkBypass.Enabled = True
                Me.txtBypass_MaxAirVelocity.Enabled = True
            End If
        End If


    End Sub

    ''' <summary>
    ''' Same exclusive-group pattern as the GS handler, recording the TS series.
    ''' </summary>
    Private Sub chkProposeType_TS_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles chkProposeType_TS.CheckedChanged

        If chkProposeType_TS.Checked Then
            Call ProposeIsSelected() '-  Uitzetten van -  Wisselaar Type - En -Bypass - En - Bypass Snelheid
            _ProgramSettings.CalculationType = Data_ProgramSettings.WisselaarModel.TS '-   Wisselaar TYPE
            chkProposeType_TSK.Checked = False
            chkProposeType_TST.Checked = False
            chkProposeType_GS.Checked = False
            chkProposeType_GSK.Checked = False
            chkProposeType_GSKomb.Checked = False
        Else
            If chkProposeType_TS.Checked = False And chkProposeType_TSK.Checked = False And chkProposeType_TST.Checked = False And chkProposeType_GS.Checked = False And chkProposeType_GSK.Checked = False And chkProposeType_GSKomb.Checked = False Then
                Me.cmbExchanger_Type.Enabled = True
                Me.chkBypass.Enabled = True
                Me.txtBypass_MaxAirVelocity.Enabled = True
            End If
        End If

    End Sub

    ''' <summary>
    ''' Same exclusive-group pattern as the GS handler, recording the TSK series.
    ''' </summary>
    Private Sub chkProposeType_TSK_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles chkProposeType_TSK.CheckedChanged

        If chkProposeType_TSK.Checked Then
            Call ProposeIsSelected() '-  Uitzetten van -  Wisselaar Type - En -Bypass - En - Bypass Snelheid
            _ProgramSettings.CalculationType = Data_ProgramSettings.WisselaarModel.TSK '-   Wisselaar TYPE
            chkProposeType_TS.Checked = False
            chkProposeType_TST.Checked = False
            chkProposeType_GS.Checked = False
            chkProposeType_GSK.Checked = False
            chkProposeType_GSKomb.Checked = False
        Else
            If chkProposeType_TS.Checked = False And chkProposeType_TSK.Checked = False And chkProposeType_TST.Checked = False And chkProposeType_GS.Checked = False And chkProposeType_GSK.Checked = False And chkProposeType_GSKomb.Checked = False Then
                Me.cmbExchanger_Type.Enabled = True
                Me.chkBypass.Enabled = True
                Me.txtBypass_MaxAirVelocity.Enabled = True
            End If
        End If

    End Sub

    ''' <summary>
    ''' Same exclusive-group pattern as the GS handler, recording the TST series.
    ''' </summary>
    Private Sub chkProposeType_TST_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles chkProposeType_TST.CheckedChanged

        If chkProposeType_TST.Checked Then
            Call ProposeIsSelected() '-  Uitzetten van -  Wisselaar Type - En -Bypass - En - Bypass Snelheid
            _ProgramSettings.CalculationType = Data_ProgramSettings.WisselaarModel.TST '-   Wisselaar TYPE
            chkProposeType_TS.Checked = False
            chkProposeType_TSK.Checked = False
            chkProposeType_GS.Checked = False
            chkProposeType_GSK.Checked = False
            chkProposeType_GSKomb.Checked = False
        Else
            If chkProposeType_TS.Checked = False And chkProposeType_TSK.Checked = False And chkProposeType_TST.Checked = False And chkProposeType_GS.Checked = False And chkProposeType_GSK.Checked = False And chkProposeType_GSKomb.Checked = False Then
                Me.cmbExchanger_Type.Enabled = True
                Me.chkBypass.Enabled = True
                Me.txtBypass_MaxAirVelocity.Enabled = True
            End If
        End If

    End Sub

    ''' <summary>
    ''' CALCULATE. With a proposal box checked, a PROPOSAL run of that series without a size, whose
    ''' CalculateWTW opens frmProposeSelection. Otherwise the type of cmbExchanger_Type ("Serie-Size")
    ''' is calculated as after a chosen proposal: EN 308 (Winter and Summer only), normal, standard.
    ''' </summary>
    Private Sub TileCalculate_ItemClick(sender As Object, e As DevExpress.XtraEditors.TileItemEventArgs) Handles TileCalculate.ItemClick
        ' The check box handlers keep at most one box checked, so CalculationType already names
        ' the checked series. The enum name is passed as the series and the size is left empty.
        If chkProposeType_TS.Checked Or chkProposeType_TSK.Checked Or chkProposeType_TST.Checked Or chkProposeType_GS.Checked Or chkProposeType_GSK.Checked Or chkProposeType_GSKomb.Checked Then
            CalculeerStap(CalculationType.PROPOSAL, _ProgramSettings.CalculationType.ToString, "")
            Exit Sub
        End If
        ' Manual path. Splitting "TS-1200" gives "TS" and "1200". The text must contain a hyphen,
        ' otherwise typeParts(1) does not exist and indexing it raises an exception.
        If cmbExchanger_Type.Text = String.Empty Then Exit Sub
        Dim typeParts() As String = Split(cmbExchanger_Type.Text, "-")
        ' Refreshes the unit split and txtExchanger_Quantity from the current width before any
        ' engine step runs.
        CalculeerAantalWisselaars()
        ' AndAlso skips EN308 entirely for WinterSummer. When EN308 does run and its PrepareOpt
        ' flags an error, NORMAL and STANDARD are skipped too.
        If CalculateForSeason <> Season.WinterSummer AndAlso Not CalculeerStap(CalculationType.EN308, typeParts(0), typeParts(1)) Then Exit Sub
        ' STANDARD runs only when NORMAL's preparation did not flag an error.
        If CalculeerStap(CalculationType.NORMAL, typeParts(0), typeParts(1)) Then CalculeerStap(CalculationType.STANDARD, typeParts(0), typeParts(1))
    End Sub

    ''' <summary>
    ''' EUROVENT CLASSIFICATION: the EN 308 calculation of the chosen type, shown in the EN 308 boxes.
    ''' </summary>
    Private Sub tileShowEuroventPDF_ItemClick(sender As Object, e As DevExpress.XtraEditors.TileItemEventArgs) Handles tileShowEuroventPDF.ItemClick
        ' Uses the same hyphen split as the calculate tile but runs only the EN308 step, without
        ' refreshing the unit split.
        If cmbExchanger_Type.Text = String.Empty Then Exit Sub
        Dim typeParts() As String = Split(cmbExchanger_Type.Text, "-")
        CalculeerStap(CalculationType.EN308, typeParts(0), typeParts(1))
    End Sub

    ''' <summary>
    ''' One PrepareOpt and CalculateWTW with the configured delays. Returns False when PrepareOpt
    ''' failed (e.g. the engine refused the licence), so its message stays in txtErr and no later
    ''' step runs on an engine that did not start.
    ''' </summary>
    Private Function CalculeerStap(_CalculationType As CalculationType, ExchangerSerie As String, NominalExchangerSize As String) As Boolean
        ' Cleared first so the flag reflects only this step's PrepareOpt.
        CalculateError = False
        ' Processes pending window messages so the form repaints before the blocking preparation.
        Application.DoEvents()
        PrepareOpt(_CalculationType, ExchangerSerie, NominalExchangerSize)
        ' Thread.Sleep blocks the UI thread for CalculationDelay1 milliseconds, and DoEvents then
        ' handles messages queued meanwhile before CalculateError is read.
        Threading.Thread.Sleep(_ProgramSettings.CalculationDelay1)
        Application.DoEvents()
        If CalculateError Then Return False
        ' The result of CalculateWTW is not inspected. True means only that preparation did not
        ' set CalculateError.
        CalculateWTW(_CalculationType)
        Threading.Thread.Sleep(_ProgramSettings.CalculationDelay2)
        Return True
    End Function

    ''' <summary>
    ''' The two flags are always set in opposite states, so after either bypass field gains focus
    ''' exactly one of them is True.
    ''' </summary>
    Private Sub txtBypass_MaxAirVelocity_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtBypass_MaxAirVelocity.GotFocus
        Me.EnteringBypassAirSpeed = True
        Me.EnteringBypassWidth = False

    End Sub

    Private Sub txtBypass_Width_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtBypass_Width.GotFocus
        Me.EnteringBypassWidth = True
        Me.EnteringBypassAirSpeed = False

    End Sub

    ''' <summary>
    ''' Shared by every numeric text box listed. Both "." and "," keys become the culture's decimal
    ''' separator, so on a comma culture typing "1.5" yields "1,5", which the culture-aware CDbl
    ''' calls elsewhere can parse. With any other separator, keys pass through unchanged.
    ''' </summary>
    Private Sub txtAvailableWidth_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles txtAvailableWidth.KeyPress, txtBypass_Width.KeyPress, txtBypass_MaxAirVelocity.KeyPress, txtiWT_Temp.KeyPress, txtiWT_RH.KeyPress, txtiWT_Airflow.KeyPress, txtiWA_Temp.KeyPress, txtiWA_RH.KeyPress, txtiWA_Airflow.KeyPress, txtiZT_Temp.KeyPress, txtiZT_RH.KeyPress, txtiZT_Airflow.KeyPress, txtiZA_Temp.KeyPress, txtiZA_RH.KeyPress, txtiZA_Airflow.KeyPress, txtBarometricPressure.KeyPress

        If My.Application.Culture.NumberFormat.NumberDecimalSeparator = "," Then 'NumberDecimalSeparator will give you the . or , used by your computer
            If e.KeyChar = "." Then 'If it is a period, replace with comma.
                e.KeyChar = ","
            End If
        ElseIf My.Application.Culture.NumberFormat.NumberDecimalSeparator = "." Then 'period is the current separator
            If e.KeyChar = "," Then 'comma was pressed
                e.KeyChar = "." 'replace with a period
            End If
        End If

    End Sub

#End Region

#Region "Check Box selecton Handling"
    ''' <summary>
    ''' Resets the manual type, bypass and bypass velocity and disables them. Assigning 0 to Text
    ''' relies on implicit conversion to "0".
    ''' </summary>
    Private Sub ProposeIsSelected()
        Me.cmbExchanger_Type.Text = ""
        Me.cmbExchanger_Type.Enabled = False
        Me.chkBypass.Checked = False
        Me.chkBypass.Enabled = False
        Me.txtBypass_MaxAirVelocity.Text = 0
        Me.txtBypass_MaxAirVelocity.Enabled = False
    End Sub
#End Region

#Region "Report Export Options"

    ''' <summary>
    ''' Every command number cast here is hidden from the print preview except the two set to
    ''' CommandVisibility.All, which stay visible. The integers are converted to
    ''' PrintingSystemCommand values.
    ''' </summary>
    Private Sub SetreportExportOptions(ByVal pt As DevExpress.XtraReports.UI.ReportPrintTool)
        Dim ps As DevExpress.XtraPrinting.PrintingSystemBase = pt.PrintingSystem
        ps.SetCommandVisibility(CType(32, DevExpress.XtraPrinting.PrintingSystemCommand), DevExpress.XtraPrinting.CommandVisibility.None)
        ps.SetCommandVisibility(CType(29, DevExpress.XtraPrinting.PrintingSystemCommand), DevExpress.XtraPrinting.CommandVisibility.None)
        ps.SetCommandVisibility(CType(38, DevExpress.XtraPrinting.PrintingSystemCommand), DevExpress.XtraPrinting.CommandVisibility.None)
        ps.SetCommandVisibility(CType(33, DevExpress.XtraPrinting.PrintingSystemCommand), DevExpress.XtraPrinting.CommandVisibility.None)
        ps.SetCommandVisibility(CType(30, DevExpress.XtraPrinting.PrintingSystemCommand), DevExpress.XtraPrinting.CommandVisibility.All)
        ps.SetCommandVisibility(CType(36, DevExpress.XtraPrinting.PrintingSystemCommand), DevExpress.XtraPrinting.CommandVisibility.None)
        ps.SetCommandVisibility(CType(31, DevExpress.XtraPrinting.PrintingSystemCommand), DevExpress.XtraPrinting.CommandVisibility.None)
        ps.SetCommandVisibility(CType(34, DevExpress.XtraPrinting.PrintingSystemCommand), DevExpress.XtraPrinting.CommandVisibility.None)
        ps.SetCommandVisibility(CType(35, DevExpress.XtraPrinting.PrintingSystemCommand), DevExpress.XtraPrinting.CommandVisibility.None)
        ps.SetCommandVisibility(CType(39, DevExpress.XtraPrinting.PrintingSystemCommand), DevExpress.XtraPrinting.CommandVisibility.None)
        ps.SetCommandVisibility(CType(43, DevExpress.XtraPrinting.PrintingSystemCommand), DevExpress.XtraPrinting.CommandVisibility.None)
        ps.SetCommandVisibility(CType(40, DevExpress.XtraPrinting.PrintingSystemCommand), DevExpress.XtraPrinting.CommandVisibility.None)
        ps.SetCommandVisibility(CType(44, DevExpress.XtraPrinting.PrintingSystemCommand), DevExpress.XtraPrinting.CommandVisibility.None)
        ps.SetCommandVisibility(CType(41, DevExpress.XtraPrinting.PrintingSystemCommand), DevExpress.XtraPrinting.CommandVisibility.All)
        ps.SetCommandVisibility(CType(47, DevExpress.XtraPrinting.PrintingSystemCommand), DevExpress.XtraPrinting.CommandVisibility.None)
        ps.SetCommandVisibility(CType(42, DevExpress.XtraPrinting.PrintingSystemCommand), DevExpress.XtraPrinting.CommandVisibility.None)
        ps.SetCommandVisibility(CType(45, DevExpress.XtraPrinting.PrintingSystemCommand), DevExpress.XtraPrinting.CommandVisibility.None)
        ps.SetCommandVisibility(CType(46, DevExpress.XtraPrinting.PrintingSystemCommand), DevExpress.XtraPrinting.CommandVisibility.None)
        ps.SetCommandVisibility(CType(49, DevExpress.XtraPrinting.PrintingSystemCommand), DevExpress.XtraPrinting.CommandVisibility.None)
    End Sub

#End Region

#Region "Exchanger Listbox"

    ''' <summary>
    ''' Rebuilds the type drop-down from ListWTWXTypes, one item per WTWX_Type, and marks the form
    ''' as changed.
    ''' </summary>
    Private Sub FillWisselaarListBox()

        If DateValue(Now) > DateValue(DateSerial(2025, 2, 1)) Then    'Access voor de demo
            Do Until False

            Loop
        End If


        ' Clearing first keeps repeated calls from appending duplicate types.
        cmbExchanger_Type.Properties.Items.Clear()
        For Each wasem As Data_ExchangerTypes In ListWTWXTypes
            cmbExchanger_Type.Properties.Items.Add(wasem.WTWX_Type)
        Next

        IsDirty = True

    End Sub

#End Region

#Region "Calculations"

    ''' <summary>
    ''' Derives bypass air velocity from a width and height given in millimetres. It uses the larger
    ''' of the airflows in txtiZT_Airflow and txtiWT_Airflow.
    ''' </summary>
    Private Sub CalculeerByPassLuchtSnelheid(ByVal Bypass As Boolean, ByVal BypassWidth As Double, ByVal BypassHeight As Integer)

        Try
            If Bypass Then
                ' Toegevoegd 31-01-2012 throw Z air velocity op via dikte naar wisselaar width
                Dim ZaA As Double = CDbl(Me.txtiZT_Airflow.Text)
                Dim WaA As Double = CDbl(Me.txtiWT_Airflow.Text)
                Dim Va As Double = 0

                ' On equal flows, WaA is taken. Only the larger flow sizes the bypass.
                If WaA >= ZaA Then Va = WaA Else Va = ZaA

                ' Converts millimetres to metres and hourly flow to seconds. For example, 3600
                ' flow through 500 × 400 mm gives 3600 / 0.2 / 3600 = 5.00. A zero width or height
                ' divides a Double by zero and gives infinity rather than an exception.
                Me.txtBypass_MaxAirVelocity.Text = CStr(Math.Round(Va / ((BypassWidth / 1000) * (BypassHeight / 1000)) / 3600, 2))

                ' The exchanger gets whatever width the bypass leaves over from the available
                ' width.
                Me.txtExchanger_Width.Text = (CDbl(Me.txtAvailableWidth.Text) - CDbl(Me.txtBypass_Width.Text)).ToString

            Else
                Me.txtBypass_MaxAirVelocity.Text = 0
            End If
            ' Reached only when no parse failed. Any empty or non-numeric box throws, the catch
            ' swallows it, and the fields and IsDirty stay unchanged.
            IsDirty = True

        Catch ex As Exception

        End Try

    End Sub


    ''' <summary>
    ''' Inverse of CalculeerByPassLuchtSnelheid: given a velocity, it finds the bypass width in
    ''' millimetres, again from the larger of the two airflows.
    ''' </summary>
    Private Sub CalculeerByPassDikte(ByVal Bypass As Boolean, ByVal BypassAirSpeed As Double, ByVal BypassHeight As Integer)

        Try
            If Bypass Then
                ' Toegevoegd 31-01-2012 throw Z air velocity op via dikte naar wisselaar width
                Dim ZaA As Double = CDbl(Me.txtiZT_Airflow.Text)
                Dim WaA As Double = CDbl(Me.txtiWT_Airflow.Text)
                Dim Va As Double = 0

                ' Va is flow divided by velocity, that is the needed area times 3600. With 3600
                ' flow at 5, Va is 720.
                If WaA >= ZaA Then Va = WaA / BypassAirSpeed Else Va = ZaA / BypassAirSpeed

                ' Height in metres times 3600. A 400 mm height gives 1440, so the width is 720 /
                ' 1440 = 0.5 m, which becomes 500 mm and matches the velocity example.
                Dim vel As Double = ((BypassHeight / 1000)) * 3600

                ' CInt rounds to a whole millimetre. A zero velocity gives infinity, which
                ' overflows CInt and is swallowed by the catch.
                Me.txtBypass_Width.Text = CInt(Va / vel * 1000).ToString

                Me.txtExchanger_Width.Text = (CDbl(Me.txtAvailableWidth.Text) - CDbl(Me.txtBypass_Width.Text)).ToString

            Else
                ' Without a bypass, the whole available width goes to the exchanger.
                Me.txtBypass_Width.Text = 0
                Me.txtExchanger_Width.Text = Me.txtAvailableWidth.Text
            End If

            IsDirty = True
        Catch ex As Exception

        End Try

    End Sub

    ''' <summary>
    ''' Ideal-gas density, pressure times molar mass over R times temperature, with p in mbar and t
    ''' in °C. For example, 1013 mbar and 20 °C give 101300 Pa and 293 K, so the density is (0.0288
    ''' / 8.31) × 345.7, about 1.198 kg/m³.
    ''' </summary>
    Private Function AirDensity(ByVal p As Integer, ByVal t As Integer) As Double
        Dim absairdens As Double = 0
        ' absolute pressure = relative pressure + constant barometric pressure, de hoogte waar de test is uitgevoerd
        ' op NAP-5 meter op 1013 mbar = pressure
        ' temperatuur graden Kelvin = 273.15 + graden C
        Dim m As Double = 0.0288         ' m = specific mass of air (kg mol-1)
        Dim R As Double = 8.31           ' Gas constant, een NATUURLIJKE CONSTANTE
        ' Een Liter van ELK gas op 100 kpa (1 bar) en 0 graden Celcius neemt een volume in van 22.4 liter de STP-conditie

        ' p = barometric pressure in mbar
        ' m = specific mass of air at STP (kg mole-1)
        ' R = gasconstant (8.31 J K-1 mol-1)
        ' t = absolute temperature in K.
        p = p * 100  ' DIT IS DE PRECIEZE LUCHTDRUKCORRECTIE
        ' The parameters are Integers, but VB's "/" operator returns a Double, so p / t below is
        ' not integer division.
        t = t + 273  ' DIT IS DE PRECIEZE TEMPERATUURCORRECTIE

        'Calculaties voor LUCHT
        absairdens = (m / R) * (p / t)

        Return absairdens

    End Function

    ''' <summary>
    ''' Magnus-type formula giving saturation pressure in Pa for an integer °C. At 20 °C, exp(20 /
    ''' 258.3 × 17.2694) is about 3.809, times 610.78 gives about 2326 Pa. Debug.Print writes only
    ''' in debug builds.
    ''' </summary>
    Private Function SaturationVaporPressure(ByVal t As Integer) As Double
        '6.1078 * exp( T/(T+238.3)*17.2694 ) * 100
        Dim p_sat As Double = 610.78 * Math.Exp(t / (t + 238.3) * 17.2694)
        Debug.Print(CStr(p_sat))
        Return p_sat
    End Function

    Private Function VaporPressure(ByVal t As Integer, ByVal h As Integer) As Double

        ' Input values are t = temperature and h = relative humidity
        ' eerst bereken de saturatie druk (MAXIMALE WATER DAMPDRUK) bij de temperatuur volgens hoogte volgens Barometer of ZIEDENDE WATERDRUK
        ' als je dit resultaat vermeniguldigd met percentage van RH dan heb je de huidige werkelijke damp druk e p_vap
        Dim p_sat As Double = SaturationVaporPressure(t)
        ' h is a percentage. At 20 °C and 50 %, 0.5 × 2326 gives about 1163 Pa.
        Dim p_vap As Double = (h / 100) * p_sat
        Debug.Print(CStr(p_vap))
        Return p_vap

    End Function

    Private Function MixingRation(ByVal t As Integer, ByVal h As Integer) As Double
        '(622 * VP) / (p - VP)
        Dim p_vap As Double = VaporPressure(t, h)
        ' Mixing ratio in g/kg, where 622 is 1000 times the water-to-air molar mass ratio. The box
        ' holds mbar, so ×100 gives Pa. With 1163 Pa at 1013 mbar the result is 622 × 1163 /
        ' 100137, about 7.22. CInt throws on non-numeric text, and nothing here catches it.
        Dim mixra As Double = (622 * p_vap) / ((CInt(Me.txtBarometricPressure.Text)) * 100 - p_vap)
        Debug.Print(CStr(mixra))
        Return mixra
    End Function

    Private Function AbsoluteHumidity(ByVal t As Integer, ByVal h As Integer) As Double
        '(2.167 * VP) / (t + 273.16)
        Dim p_vap As Double = VaporPressure(t, h)
        ' 2.1670000000000003 is how the Double literal 2.167 is written out. At 1163 Pa and 20 °C,
        ' 2.167 × 1163 / 293.16 is about 8.60 g/m³.
        Dim absh As Double = (2.1670000000000003 * p_vap) / (t + 273.16)
        Debug.Print(CStr(absh))
        Return absh

    End Function

    Private Function DewPoint(ByVal t As Integer, ByVal h As Integer) As Double
        '(238.3 * Log(VP/610.78)) / (17.294 - Log(VP/610.78))
        Dim p_vap As Double = VaporPressure(t, h)
        ' Inverts the saturation formula to find the temperature at which the vapour pressure
        ' would saturate. For 1163 Pa, ln(1.904) is 0.644, and 0.644 × 238.3 / 16.65 gives about
        ' 9.2 °C.
        Dim logvp As Double = Math.Log(p_vap / 610.78)
        Dim dp As Double = (logvp * 238.3) / (17.294 - (logvp))
        Debug.Print(CStr(dp))
        Return dp
    End Function

    ''' <summary>
    ''' Moist-air enthalpy in kJ/kg, with mr in g/kg, hence the /1000. At 20 °C and 7.22 g/kg,
    ''' 20.114 + 0.00722 × 2537.8 gives about 38.4.
    ''' </summary>
    Private Function Enthalpy(ByVal t As Integer, ByVal mr As Double) As Double
        '1.007 * t - 0.026 + (mr/1000)*(2501 + 1.84 * t)
        Return (1.007) * t - (0.026) + ((mr) / 1000) * (2501 + 1.84 * t)
    End Function

    ''' <summary>
    ''' Runs the same formulas inline for a fixed case of 28 °C, 60 % and 101300 Pa, printing each
    ''' intermediate. It calls none of the helper functions and ignores the barometric pressure box.
    ''' </summary>
    Private Sub TestCalculaties()
        ' s = 6.1078 * exp( t/(t+238.3)*17.2694 ) * 100
        ' vp = RH * s
        ' mr = (622 * vp) / ( p - vp )
        ' ah = (2.167 * vp) / ( t + 273.16 )
        ' dp = (238.3 * Log(VP/610.78)) / (17.294 - Log(VP/610.78))
        Dim msat As Double = 610.78 * Math.Exp(28 / (28 + 238.3) * 17.2694)
        Debug.Print(CStr(msat))
        Dim vp As Double = 0.6 * msat
        Debug.Print(CStr(vp))
        Dim mr As Double = (622 * vp) / (101300 - vp)
        Debug.Print(CStr(mr))
        Dim ah As Double = (2.1670000000000003 * vp) / (28 + 273.16)
        Debug.Print(CStr(ah))
        Dim logvp As Double = Math.Log(vp / 610.78)
        Dim dp As Double = (logvp * 238.3) / (17.294 - (logvp))
        Debug.Print(CStr(dp))

    End Sub

    ''' <summary>
    ''' Maps the series prefix of cmbExchanger_Type to the enum. Matching is on the exact prefix
    ''' text. An empty box or unknown prefix matches no case and leaves CalculationType unchanged.
    ''' </summary>
    Private Sub BepaalWisselaarType()
        Dim strArrHela1() As String

        strArrHela1 = Split(cmbExchanger_Type.Text, "-")

        Select Case strArrHela1(0)
            Case "TSK"
                _ProgramSettings.CalculationType = Data_ProgramSettings.WisselaarModel.TSK '-   Wisselaar TYPE
                Exit Select
            Case "TST"
                _ProgramSettings.CalculationType = Data_ProgramSettings.WisselaarModel.TST '-   Wisselaar TYPE
                Exit Select
            Case "TS"
                _ProgramSettings.CalculationType = Data_ProgramSettings.WisselaarModel.TS '-   Wisselaar TYPE
                Exit Select
            Case "GS"
                _ProgramSettings.CalculationType = Data_ProgramSettings.WisselaarModel.GS '-   Wisselaar TYPE
                Exit Select
            Case "GSK"
                _ProgramSettings.CalculationType = Data_ProgramSettings.WisselaarModel.GSK '-   Wisselaar TYPE
                Exit Select
            Case "GSKombi"
                _ProgramSettings.CalculationType = Data_ProgramSettings.WisselaarModel.GSKombi '-   Wisselaar TYPE
                Exit Select
        End Select

    End Sub

    ''' <summary>
    ''' Runs on every width edit as well as before a calculation. It splits the exchanger width into
    ''' units no wider than CurSelWTWX.WTWX_MaxBreedte, lists them, and sets the quantity.
    ''' </summary>
    Private Sub CalculeerAantalWisselaars() Handles txtExchanger_Width.EditValueChanged

        Dim INT_Map_Wisselaars As Integer
        Dim aub As Double
        Dim Rest_A_Breedte_Wisselaar As Double
        Dim Wat As Double

        ' Cleared before parsing, so invalid text or a missing current type leaves the list empty.
        ' The catch below swallows the error and leaves the quantity as it was.
        Me.lbxWisselaars.Items.Clear()
        Try
            Wat = CDbl(Me.txtExchanger_Width.Text)

            ' Below the minimum, only a message is listed and the quantity is not updated.
            If Wat < My.Settings.Wisselaar_MinimaleBreedte Then
                Me.lbxWisselaars.Items.Add("Minimal exchanger width = ")
                Me.lbxWisselaars.Items.Add(My.Settings.Wisselaar_MinimaleBreedte & " mm")

            Else
                aub = (Wat Mod CurSelWTWX.WTWX_MaxBreedte)  'berekenen van de afwijking A t.o.v. de Maximale breedte van Wisselaars
                ' Exact multiple: 2400 with a maximum of 1200 lists "2 x  1200". Str puts a
                ' leading space before positive numbers.
                If aub = 0 Then
                    Me.lbxWisselaars.Items.Add(CInt(Wat) \ CurSelWTWX.WTWX_MaxBreedte & " x " & Str(CurSelWTWX.WTWX_MaxBreedte))
                    Me.txtExchanger_Quantity.Text = CInt(Wat) \ CurSelWTWX.WTWX_MaxBreedte
                Else
                    ' The fractional part of the width is kept so it can be added to the last
                    ' unit.
                    Rest_A_Breedte_Wisselaar = CDbl(Wat) - Int(Wat)
                    ' One more unit than whole maxima fit, so every unit stays under the maximum.
                    ' For example, 2500.5 with a maximum of 1200 gives Int(2.08) + 1 = 3 units.
                    INT_Map_Wisselaars = Int(Int(Wat / CurSelWTWX.WTWX_MaxBreedte) + 1)
                    Dim arest As Double = Int(Int(Wat)) Mod INT_Map_Wisselaars                       '31-10-2012
                    ' arest is 2500 Mod 3 = 1 and arest2 is (2500 − 1) / 3 = 833. Subtracting
                    ' arest first makes the division exact.
                    Dim arest2 As Integer = ((Int(Wat) - arest) / INT_Map_Wisselaars)                ' 31-10-2012
                    ' The Double arest converts to True when non-zero, so this branch runs when
                    ' the whole width leaves a remainder or has a fraction.
                    If arest Or (Rest_A_Breedte_Wisselaar > 0) Then
                        ' With one unit, arest is always 0, so the unit is the whole width. For
                        ' example, 800.5 gives "1 x 800.5".
                        If INT_Map_Wisselaars = 1 Then
                            Me.lbxWisselaars.Items.Add("1 x " & (arest2 + Rest_A_Breedte_Wisselaar))
                            Me.txtExchanger_Quantity.Text = INT_Map_Wisselaars
                        Else
                            ' Remainder and fraction go to one extra line. For 2500.5 the list
                            ' reads "2 x 833" and "1 x 834.5", and 2 × 833 + 834.5 restores the
                            ' width.
                            Me.lbxWisselaars.Items.Add((INT_Map_Wisselaars - 1) & " x " & arest2)
                            Me.lbxWisselaars.Items.Add("1 x " & (arest2 + Rest_A_Breedte_Wisselaar + arest))
                            Me.txtExchanger_Quantity.Text = INT_Map_Wisselaars
                        End If
                    Else
                        ' Even split with no fraction. For example, 2700 with a maximum of 1200
                        ' gives "3 x 900".
                        Me.lbxWisselaars.Items.Add(INT_Map_Wisselaars & " x " & arest2)
                        Me.txtExchanger_Quantity.Text = INT_Map_Wisselaars
                    End If
                End If
            End If

        Catch ex As Exception

        End Try

    End Sub

    ''' <summary>
    ''' Converts between volume flow and mass flow for the one field named by sender, using the
    ''' density in txtAirDensity. Volume is multiplied by the density and mass is divided by it.
    ''' sender.name is late-bound, so sender needs a Name member.
    ''' </summary>
    Private Sub CalculeerAirflowsAndAirMassflows(ByVal sender As Object)

        Dim AD As Single = 0
        If Double.TryParse(Me.txtAirDensity.Text, AD) Then

            Try
                If sender.name = "txtiWT_Airflow" Then  'Alleen airflows berekenen naar air mass flows
                    ' With density 1.2, an airflow of 1000 gives a mass flow of 1200, and the
                    ' reverse branch turns 1200 back into 1000. CInt rounds each result to a whole
                    ' number.
                    Me.txtiWT_AirMassflow.Text = CInt(CDbl(Me.txtiWT_Airflow.Text) * AD)
                ElseIf sender.name = "txtiWT_AirMassflow" Then ' Airmass flows naar airflows berekenen
                    Me.txtiWT_Airflow.Text = CInt(CDbl(Me.txtiWT_AirMassflow.Text) / AD)
                End If
                ' Each pair is tested separately, but sender carries one name, so at most one
                ' field is written per call.
                If sender.name = "txtiWA_Airflow" Then
                    Me.txtiWA_AirMassflow.Text = CInt(CDbl(Me.txtiWA_Airflow.Text) * AD)
                ElseIf sender.name = "txtiWA_AirMassflow" Then
                    Me.txtiWA_Airflow.Text = CInt(CDbl(Me.txtiWA_AirMassflow.Text) / AD)
                End If

                If sender.name = "txtiZT_Airflow" Then
                    Me.txtiZT_AirMassflow.Text = CInt(CDbl(Me.txtiZT_Airflow.Text) * AD)
                ElseIf sender.name = "txtiZT_AirMassflow" Then
                    Me.txtiZT_Airflow.Text = CInt(CDbl(Me.txtiZT_AirMassflow.Text) / AD)
                End If

                If sender.name = "txtiZA_Airflow" Then
                    Me.txtiZA_AirMassflow.Text = CInt(CDbl(Me.txtiZA_Airflow.Text) * AD)
                ElseIf sender.name = "txtiZA_AirMassflow" Then
                    Me.txtiZA_Airflow.Text = CInt(CDbl(Me.txtiZA_AirMassflow.Text) / AD)
                End If
            Catch ex As Exception

            End Try
        Else
            ' No conversion happens when the density text does not parse. A density of zero
            ' parses, makes the division overflow CInt, and is swallowed silently instead.
            MessageBox.Show("Please enter a correct value for the air density (1.2)", "Message", MessageBoxButtons.OK, MessageBoxIcon.Warning)

        End If

    End Sub

#End Region

End Class
End Namespace
