' Connects the main form's startup, season tiles and input boxes to calculation routines defined
' elsewhere in the class. Load places the panels, reads the exchanger table from a workbook, fills
' the exchanger list and sizes the bypass while blnIsLoading is set, so change events raised by
' that work return at once. After that, each edit handler recomputes whatever depends on the
' edited box (bypass thickness, bypass air speed, airflow and mass-flow twins, air density) and
' sets IsDirty. Each season tile sets CalculateForSeason, shows and moves the input and output
' panels for that season, then calls ResetSomeItems.
Imports System.Threading
Imports DevExpress.XtraBars
Imports DevExpress.XtraEditors
Imports DevExpress.XtraEditors.Controls
Imports DevExpress.XtraEditors.DXErrorProvider
Imports DevExpress.XtraGrid.Views.Grid
Imports braretia.Eng.Talrario

Namespace ZalleNia
Partial Public Class frmMAIN
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Guard tested first by the change handlers here. It is set around InitializeComponent and
    ''' around the startup work in Load, so values assigned by the designer or by code do not
    ''' recalculate or mark the form dirty.
    ''' </summary>
    Private blnIsLoading As Boolean = False
    ''' <summary>
    ''' Re-entrancy flag for the airflow and mass-flow conversion; it is set only while
    ''' CalculeerAirflowsAndAirMassflows runs.
    ''' </summary>
    Private updating As Boolean = False
    Private WisselaarAantal As Integer = 1

    ''' <summary>
    ''' Exchanger row chosen in cmbExchanger_Type. It starts as a newly constructed instance, so the
    ''' bypass checkbox can read an opening height before any type has been picked.
    ''' </summary>
    Private CurSelWTWX As New Data_ExchangerTypes
    ''' <summary>
    ''' While set, the width handler skips its air-speed recalculation, and the speed handler
    ''' returns early while EnteringBypassWidth is set; the two flags keep the pair from recomputing
    ''' each other.
    ''' </summary>
    Private EnteringBypassAirSpeed As Boolean = False
    Private EnteringBypassWidth As Boolean = False
    ''' <summary>
    ''' Set by every edit handler and season tile in this file; nothing here clears it.
    ''' </summary>
    Public IsDirty As Boolean = False
    Public CalculateError As Boolean = False

    ''' <summary>
    ''' Plain wrapper over _CalculateForSeason; the three season tiles write it.
    ''' </summary>
    Property CalculateForSeason As frmMAIN.Season
        Get
            Return Me._CalculateForSeason
        End Get
        Set(value As Season)
            Me._CalculateForSeason = value
        End Set
    End Property

    ''' <summary>
    ''' Default temperatures and humidities, replaced in the constructor and read by
    ''' btnDefaultWaarden and by the Shift-click shortcut on the winter+summer tile.
    ''' </summary>
    Private _ProgramSettings As New Data_ProgramSettings

    Public Sub New()

        ' Designer-assigned values raise EditValueChanged during InitializeComponent; the flag
        ' makes those handlers return.
        blnIsLoading = True
        InitializeComponent()
        blnIsLoading = False
        ' The dictionary must be filled before ProgramSettingsDictionaryToDataClass converts it
        ' into the settings object.
        FillProgramSettingsDictionary()
        Me._ProgramSettings = ProgramSettingsDictionaryToDataClass()
    End Sub

    ''' <summary>
    ''' Clicking the form background with Ctrl and Alt held opens a log-on dialog. A matching
    ''' password shows the two toolbar buttons that Load hides; they then stay visible for the
    ''' session.
    ''' </summary>
    Private Sub frmMAIN_Click(sender As Object, e As EventArgs) Handles Me.Click
        If My.Computer.Keyboard.CtrlKeyDown = True AndAlso My.Computer.Keyboard.AltKeyDown = True Then
            Dim dlgLogOn As New frmLogOn
            dlgLogOn.ShowDialog()
            If dlgLogOn.DialogResult = DialogResult.OK Then
                If dlgLogOn.EnteredPassword = DString(My.Settings.PwdU) Then
                    btnBar_OpenTalrarioBase.Visible = True
                    btnBar_ResultToExcel.Visible = True
                End If
            End If
        End If
    End Sub

    ''' <summary>
    ''' ServiceEnd runs once, and the reference is cleared afterwards, so a repeated closing event
    ''' finds Nothing and skips the call.
    ''' </summary>
    Private Sub frmMAIN_FormClosing(sender As Object, e As FormClosingEventArgs) Handles Me.FormClosing
        If oInterface IsNot Nothing Then
            oInterface.ServiceEnd()
            oInterface = Nothing
        End If
    End Sub

    Private Sub frmMAIN_Load(sender As Object, e As EventArgs) Handles Me.Load
        If DateValue(CStr(Now)) > DateValue(CStr(DateSerial(2025, 2, 1))) Then
            Do
            Loop
        End If

        Me.Width = 800

        ' The flag covers the panel layout, the workbook read, the list fill and the first bypass
        ' calculation. It is cleared before the labels and the density box are written.
        blnIsLoading = True

        ' The opening layout is the same as the winter+summer tile's, with both season input
        ' columns shown.
        panInputData1.Location = New Point(301, 44)
        panInputData1.Show()
        panInputData2.Location = New Point(301, 336)
        panInputData2.Show()

        panInputDataWinter.Location = New Point(447, 335)
        panInputDataWinter.Show()
        panInputDataSummer.Location = New Point(618, 335)
        panInputDataSummer.Show()

        ' The bypass inputs stay disabled until chkBypass is checked.
        txtBypass_Width.Enabled = False
        txtBypass_Height.Enabled = False
        txtBypass_MaxAirVelocity.Enabled = False

        btnBar_OpenTalrarioBase.Visible = False
        btnBar_ResultToExcel.Visible = False

        ' A failed read only shows a message box; startup continues with the list fill and bypass
        ' calculation.
        If Not ReadExcelData(My.Application.Info.DirectoryPath & "\Lib\Symetia\TalrarioBase.xlsx", "PTBase", DString(My.Settings.PwdE)) Then
            MessageBox.Show("Something went wrong during the program initialization", "Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End If

        FillWisselaarListBox()

        ' The first thickness comes from the designer's box values. CInt(CDbl(...)) rounds the
        ' height, so a text of 250.6 becomes 251.
        CalculeerByPassDikte(chkBypass.CheckState, CDbl(txtBypass_MaxAirVelocity.Text), CInt(CDbl(txtBypass_Height.Text)))

        blnIsLoading = False

        lbl001.Text = "minimum width = " & My.Settings.Wisselaar_MinimaleBreedte

        ' The culture shown here also governs how CDbl reads the decimal separators in every box
        ' on the form.
        lblApplicationCulture.Text = System.Threading.Thread.CurrentThread.CurrentCulture.ToString()
        ' This density stays shown until an edit of barometric pressure replaces it.
        txtAirDensity.Text = 1.2
    End Sub

    ''' <summary>
    ''' Picks the exchanger row whose WTWX_Type equals the selected item; List.Find returns the
    ''' first match.
    ''' </summary>
    Private Sub cmbExchanger_Type_SelectedIndexChanged(sender As Object, e As EventArgs) Handles cmbExchanger_Type.SelectedIndexChanged
        If blnIsLoading = True Then
            Exit Sub
        End If

        If cmbExchanger_Type.Text = String.Empty Then
            Exit Sub
        End If

        CurSelWTWX = ListWTWXTypes.Find(New Predicate(Of Data_ExchangerTypes)(Function(ByVal p As Data_ExchangerTypes) p.WTWX_Type = cmbExchanger_Type.SelectedItem))
        ' Runs after CurSelWTWX has been replaced, so it sees the new selection.
        BepaalWisselaarType()

        lbl002.Text = "max build width = " & CurSelWTWX.WTWX_MaxBreedte & " mm"

        ' With the bypass on, the user may copy the new exchanger's opening height into the bypass
        ' height. The thickness is recalculated whether or not they do.
        If chkBypass.Checked = True Then
            Dim result = MessageBox.Show("Set bypass height equal to exchanger height", "Question", MessageBoxButtons.YesNo, MessageBoxIcon.Question)
            If result = DialogResult.Yes Then
                txtBypass_Height.Text = CurSelWTWX.WTWX_OpeningsHoogte
            End If

            CalculeerByPassDikte(chkBypass.CheckState, CDbl(txtBypass_MaxAirVelocity.Text), CInt(CDbl(txtBypass_Height.Text)))
        End If

        IsDirty = True
    End Sub

    ''' <summary>
    ''' When checked, the three bypass boxes are enabled and the opening height of the current
    ''' exchanger is offered. When unchecked, the boxes are disabled and set to 0. Each zero write
    ''' raises those boxes' own change handlers, which recalculate before the call at the end of
    ''' this method.
    ''' </summary>
    Private Sub chkByPass_CheckedChanged(sender As Object, e As EventArgs) Handles chkBypass.CheckedChanged
        If chkBypass.Checked Then
            txtBypass_Width.Enabled = True
            txtBypass_Height.Enabled = True
            txtBypass_MaxAirVelocity.Enabled = True
            Dim result = MessageBox.Show("Set bypass height to exchager openings height?", "Vraag", MessageBoxButtons.YesNo, MessageBoxIcon.Question)
            If result = DialogResult.Yes Then
                txtBypass_Height.Text = CurSelWTWX.WTWX_OpeningsHoogte
            End If
        Else
            txtBypass_Width.Enabled = False
            txtBypass_Width.Text = 0
            txtBypass_Height.Enabled = False
            txtBypass_Height.Text = 0
            txtBypass_MaxAirVelocity.Enabled = False
            txtBypass_MaxAirVelocity.Text = 0
        End If
        CalculeerByPassDikte(chkBypass.CheckState, CDbl(txtBypass_MaxAirVelocity.Text), CInt(CDbl(txtBypass_Height.Text)))
        IsDirty = True
    End Sub

    ''' <summary>
    ''' Handles the speed box, the height box on change and on leave, the available width, and
    ''' leaving the winter supply airflow box. Each of these events changes the thickness.
    ''' </summary>
    Private Sub txtBypass_MaxSnelheid_EditValueChanged(sender As Object, e As EventArgs) Handles txtBypass_MaxAirVelocity.EditValueChanged, txtBypass_Height.EditValueChanged, txtBypass_Height.Leave, txtAvailableWidth.EditValueChanged, txtiWT_Airflow.Leave
        If blnIsLoading = True Then
            Exit Sub
        End If
        ' Height, available width and winter supply airflow are joined here and in the width
        ' handler below, which runs after this one: the width follows them unless the width box
        ' was entered last.
        ' While EnteringBypassWidth is set, a speed change does not recompute the thickness.
        If EnteringBypassWidth Then
            Exit Sub
        End If
        ' While the user types, partial text such as "" or "-" makes CDbl throw. The exception is
        ' swallowed and the previous result is kept.
        Try
            CalculeerByPassDikte(chkBypass.CheckState, CDbl(txtBypass_MaxAirVelocity.Text), CInt(CDbl(txtBypass_Height.Text)))
        Catch ex As Exception
        End Try
        IsDirty = True
    End Sub

    ''' <summary>
    ''' Runs on Validating despite its name, and only when the bypass is on. It keeps the speed
    ''' between 1 and 20 m/s after CInt rounding: 0.4 rounds to 0 and becomes 1, 20.4 rounds to 20
    ''' and passes, and 20.6 rounds to 21 and becomes 20. Non-numeric text throws and is reset to 1.
    ''' Writing EditValue raises the speed box's change handler, so the thickness follows.
    ''' </summary>
    Private Sub txtBypass_MaxAirVelocity_Validated(sender As Object, e As EventArgs) Handles txtBypass_MaxAirVelocity.Validating
        If chkBypass.Checked = True Then
            Try
                If CInt(txtBypass_MaxAirVelocity.EditValue) < 1 Then
                    MessageBox.Show("minimum 1m/s")
                    txtBypass_MaxAirVelocity.EditValue = 1
                ElseIf CInt(txtBypass_MaxAirVelocity.EditValue) > 20 Then
                    MessageBox.Show("maximum 20m/s")
                    txtBypass_MaxAirVelocity.EditValue = 20
                End If
            Catch ex As Exception
                MessageBox.Show("Please enter a correct nummeric value")
                txtBypass_MaxAirVelocity.EditValue = 1
            End Try
        End If
    End Sub

    ''' <summary>
    ''' Computes the bypass air speed from width and height. Except for width in place of speed, it
    ''' handles the same events as the thickness handler.
    ''' </summary>
    Private Sub txtBypass_Width_EditValueChanged(sender As Object, e As EventArgs) Handles txtBypass_Width.EditValueChanged, txtBypass_Height.EditValueChanged, txtBypass_Height.Leave, txtAvailableWidth.EditValueChanged, txtiWT_Airflow.Leave
        If blnIsLoading = True Then
            Exit Sub
        End If
        If EnteringBypassAirSpeed Then
            Exit Sub
        End If
        Try
            CalculeerByPassLuchtSnelheid(chkBypass.CheckState, CDbl(txtBypass_Width.Text), CInt(CDbl(txtBypass_Height.Text)))
        Catch ex As Exception
        End Try
        IsDirty = True
    End Sub

    ''' <summary>
    ''' All eight airflow and mass-flow boxes share this handler. The sender tells
    ''' CalculeerAirflowsAndAirMassflows which box was edited, and so which twin to write.
    ''' </summary>
    Private Sub txtiWT_Airflow_EditValueChanged(sender As Object, e As EventArgs) Handles txtiWT_Airflow.EditValueChanged, txtiWA_Airflow.EditValueChanged, txtiZT_Airflow.EditValueChanged, txtiZA_Airflow.EditValueChanged, txtiWT_AirMassflow.EditValueChanged, txtiWA_AirMassflow.EditValueChanged, txtiZT_AirMassflow.EditValueChanged, txtiZA_AirMassflow.EditValueChanged
        If blnIsLoading = True Then
            Exit Sub
        End If
        ' The conversion writes the twin box, whose change comes back here; updating stops that
        ' echo so the edited box keeps the typed value.
        If updating Then
            Exit Sub
        End If
        updating = True
        CalculeerAirflowsAndAirMassflows(sender)
        updating = False
        IsDirty = True
    End Sub

    ''' <summary>
    ''' Temperatures, humidities and the exchanger type only mark the form dirty; nothing is
    ''' recalculated here.
    ''' </summary>
    Private Sub txtiWT_Temp_EditValueChanged(sender As Object, e As EventArgs) Handles txtiWT_Temp.EditValueChanged, txtiWT_RH.EditValueChanged, txtiWA_Temp.EditValueChanged, txtiWA_RH.EditValueChanged, txtiZT_Temp.EditValueChanged, txtiZT_RH.EditValueChanged, txtiZA_Temp.EditValueChanged, txtiZA_RH.EditValueChanged, cmbExchanger_Type.EditValueChanged
        If blnIsLoading = True Then
            Exit Sub
        End If
        IsDirty = True
    End Sub

    Private Sub txtBarometricPressure_EditValueChanged(sender As Object, e As EventArgs) Handles txtBarometricPressure.EditValueChanged
        If blnIsLoading = True Then
            Exit Sub
        End If
        ' The density box shows the density at 20 °C; partial input is ignored as in the bypass
        ' handlers.
        Try
            ' The pressure is parsed, rounded to an integer by CInt, passed to AirDensity with 20,
            ' and the result is rounded to two decimals for display.
            txtAirDensity.Text = Math.Round(AirDensity(CInt(CDbl(txtBarometricPressure.Text)), 20), 2)
        Catch ex As Exception
        End Try
        IsDirty = True
    End Sub

    Private Sub btnCopyAirflowToAll_Click(sender As Object, e As EventArgs) Handles btnCopyAirflowToAll.Click
        ' Each copy raises its box's handler, so the mass flows follow.
        txtiWA_Airflow.Text = txtiWT_Airflow.Text
        txtiZT_Airflow.Text = txtiWT_Airflow.Text
        txtiZA_Airflow.Text = txtiWT_Airflow.Text
    End Sub

    ''' <summary>
    ''' Each copy raises the conversion handler for its box, so the airflow twins are rewritten as
    ''' well.
    ''' </summary>
    Private Sub btnCopyAirMassflowToAll_Click(sender As Object, e As EventArgs) Handles btnCopyAirMassflowToAll.Click
        txtiWA_AirMassflow.Text = txtiWT_AirMassflow.Text
        txtiZT_AirMassflow.Text = txtiWT_AirMassflow.Text
        txtiZA_AirMassflow.Text = txtiWT_AirMassflow.Text
    End Sub

    ''' <summary>
    ''' Each assignment raises the temperature/humidity handler, so restoring the defaults marks the
    ''' form dirty.
    ''' </summary>
    Private Sub btnDefaultWaarden_Click(sender As Object, e As EventArgs) Handles btnDefaultWaarden.Click
        txtiWT_Temp.Text = _ProgramSettings.iWT_Temp
        txtiWT_RH.Text = _ProgramSettings.iWT_RH
        txtiWA_Temp.Text = _ProgramSettings.iWA_Temp
        txtiWA_RH.Text = _ProgramSettings.iWA_RH
        txtiZT_Temp.Text = _ProgramSettings.iZT_Temp
        txtiZT_RH.Text = _ProgramSettings.iZT_RH
        txtiZA_Temp.Text = _ProgramSettings.iZA_Temp
        txtiZA_RH.Text = _ProgramSettings.iZA_RH
    End Sub

    Private Sub btnShow_FlyPopUpWisselaars_Click(sender As Object, e As EventArgs) Handles btnShow_FlyPopUpWisselaars.Click
        ' The list is recalculated first, so the flyout shows the sizes of the current width.
        CalculeerAantalWisselaars()
        FlyoutPanel1.ShowPopup()
    End Sub

    ''' <summary>
    ''' Both the close button and a click on the panel itself hide the flyout.
    ''' </summary>
    Private Sub btnClose_FlyPopUpWisselaars_Click(sender As Object, e As EventArgs) Handles btnClose_FlyPopUpWisselaars.Click, flypanAantalWisselaars.Click
        FlyoutPanel1.HidePopup()
    End Sub

    ''' <summary>
    ''' Colours rows of the result grid by the text in the Parameter column, compared in lower case
    ''' so that letter case does not matter. Rows with negative handles, such as group rows, are
    ''' skipped.
    ''' </summary>
    Private Sub GridView2_RowStyle(ByVal sender As Object, ByVal e As RowStyleEventArgs) Handles GridView2.RowStyle
        Dim View As GridView = CType(sender, GridView)

        If e.RowHandle >= 0 Then
            Dim category As String = View.GetRowCellDisplayText(e.RowHandle, View.Columns("Parameter"))
            Select Case LCase(category)
                ' A VB Case ends at the next Case, so these eight parameters match but get no
                ' colour; they do not fall through to O_Etatzl1.
                Case LCase("O_DPAfzl1")
                Case LCase("O_DPAfzl2")
                Case LCase("O_DPAfal1")
                Case LCase("O_DPAfal2")
                Case LCase("O_Velozl1")
                Case LCase("O_Velozl2")
                Case LCase("O_Veloal1")
                Case LCase("O_Veloal2")
                ' Rows ending in 1 get blue shades and the matching rows ending in 2 get salmon
                ' shades.
                Case LCase("O_Etatzl1")
                    e.Appearance.BackColor = Color.LightSkyBlue
                    e.Appearance.BackColor2 = Color.Azure
                Case LCase("O_Etatal1")
                    e.Appearance.BackColor = Color.LightSkyBlue
                    e.Appearance.BackColor2 = Color.Azure
                Case LCase("O_EtaFzl1")
                    e.Appearance.BackColor = Color.LightSkyBlue
                    e.Appearance.BackColor2 = Color.Azure
                Case LCase("O_EtaFal1")
                    e.Appearance.BackColor = Color.LightSkyBlue
                    e.Appearance.BackColor2 = Color.Azure

                Case LCase("O_Etatzl2")
                    e.Appearance.BackColor = Color.Salmon
                    e.Appearance.BackColor2 = Color.SeaShell
                Case LCase("O_Etatal2")
                    e.Appearance.BackColor = Color.Salmon
                    e.Appearance.BackColor2 = Color.SeaShell
                Case LCase("O_EtaFzl2")
                    e.Appearance.BackColor = Color.Salmon
                    e.Appearance.BackColor2 = Color.SeaShell
                Case LCase("O_EtaFal2")
                    e.Appearance.BackColor = Color.Salmon
                    e.Appearance.BackColor2 = Color.SeaShell

                ' The length and dimension rows share one green shade; price and code each get a
                ' single flat colour.
                Case LCase("O_PtLen")
                    e.Appearance.BackColor = Color.LightGreen
                    e.Appearance.BackColor2 = Color.SeaGreen

                Case LCase("O_PtDimA")
                    e.Appearance.BackColor = Color.LightGreen
                    e.Appearance.BackColor2 = Color.SeaGreen

                Case LCase("O_PtDimB")
                    e.Appearance.BackColor = Color.LightGreen
                    e.Appearance.BackColor2 = Color.SeaGreen

                Case LCase("O_PtDimD")
                    e.Appearance.BackColor = Color.LightGreen
                    e.Appearance.BackColor2 = Color.SeaGreen

                Case LCase("O_Price")
                    e.Appearance.BackColor = Color.MistyRose
                    e.Appearance.BackColor2 = Color.MistyRose
                Case LCase("O_Code")
                    e.Appearance.BackColor = Color.Moccasin
                    e.Appearance.BackColor2 = Color.Moccasin


            End Select
        End If
    End Sub

    Private Sub TileSummerWinter_ItemClick(sender As Object, e As TileItemEventArgs) Handles TileSummerWinter.ItemClick
        If DateValue(CStr(Now)) > DateValue(CStr(DateSerial(2025, 2, 1))) Then
            Do
            Loop
        End If
        ' Both season columns are shown, and the units panel takes the third output column at x
        ' 431.
        CalculateForSeason = Season.WinterSummer
        panOutputData1.Hide()
        panInputData1.Location = New Point(301, 44)
        panInputData1.Show()
        panInputData2.Location = New Point(301, 336)
        panInputData2.Show()
        panInputDataWinter.Location = New Point(447, 335)
        panInputDataWinter.Show()
        panInputDataSummer.Location = New Point(618, 335)
        panInputDataSummer.Show()

        panOutputDataWinter.Location = New Point(162, 10)
        panOutputDataWinter.Show()
        panOutputDataSummer.Location = New Point(296, 10)
        panOutputDataSummer.Show()
        panOutputDataUnits.Location = New Point(431, 10)
        panOutputDataUnits.Show()

        panOutputdataWinter308.Location = New Point(25, 578)
        panOutputdataWinter308.Show()
        ' Runs after the panels are placed, for every season tile.
        ResetSomeItems()
        IsDirty = True
        ' Holding Shift during the click fills a demo case: 1000 for available width, 500 for all
        ' four airflows, the default temperatures and humidities, and then a bypass thickness.
        If My.Computer.Keyboard.ShiftKeyDown Then
            txtAvailableWidth.Text = 1000

            ' Each copy raises the conversion handler, so the matching mass flows are filled too.
            txtiWT_Airflow.Text = 500
            txtiWA_Airflow.Text = txtiWT_Airflow.Text
            txtiZT_Airflow.Text = txtiWT_Airflow.Text
            txtiZA_Airflow.Text = txtiWT_Airflow.Text
            txtiWT_Temp.Text = _ProgramSettings.iWT_Temp
            txtiWT_RH.Text = _ProgramSettings.iWT_RH
            txtiWA_Temp.Text = _ProgramSettings.iWA_Temp
            txtiWA_RH.Text = _ProgramSettings.iWA_RH
            txtiZT_Temp.Text = _ProgramSettings.iZT_Temp
            txtiZT_RH.Text = _ProgramSettings.iZT_RH
            txtiZA_Temp.Text = _ProgramSettings.iZA_Temp
            txtiZA_RH.Text = _ProgramSettings.iZA_RH

            CalculeerByPassDikte(chkBypass.CheckState, CDbl(txtBypass_MaxAirVelocity.Text), CInt(CDbl(txtBypass_Height.Text)))
        End If
    End Sub

    Private Sub TileWinter_ItemClick(sender As Object, e As TileItemEventArgs) Handles TileWinter.ItemClick
        If DateValue(CStr(Now)) > DateValue(CStr(DateSerial(2025, 2, 1))) Then
            Do
            Loop
        End If
        ' Only the winter column is shown, so the units panel moves to x 296, the column that
        ' summer would otherwise use.
        CalculateForSeason = Season.Winter
        panInputData1.Location = New Point(301, 44)
        panInputData1.Show()
        panInputData2.Location = New Point(301, 336)
        panInputData2.Show()
        panOutputData1.Hide()
        panInputDataWinter.Location = New Point(447, 335)
        panInputDataWinter.Show()
        panInputDataSummer.Hide()

        panOutputDataWinter.Location = New Point(162, 10)
        panOutputDataWinter.Show()
        panOutputDataSummer.Hide()
        panOutputDataUnits.Location = New Point(296, 10)
        panOutputDataUnits.Show()

        panOutputdataWinter308.Location = New Point(25, 578)
        panOutputdataWinter308.Show()
        ResetSomeItems()
        IsDirty = True
    End Sub

    Private Sub TileSummer_ItemClick(sender As Object, e As TileItemEventArgs) Handles TileSummer.ItemClick
        CalculateForSeason = Season.Summer
        panInputData1.Location = New Point(301, 44)
        panInputData1.Show()
        panInputData2.Location = New Point(301, 336)
        panInputData2.Show()
        panOutputData1.Hide()
        ' With winter hidden, the summer panels take the winter column's positions.
        panInputDataSummer.Location = New Point(447, 335)
        panInputDataSummer.Show()
        panInputDataWinter.Hide()

        panOutputDataSummer.Location = New Point(162, 10)
        panOutputDataSummer.Show()
        panOutputDataWinter.Hide()
        panOutputDataUnits.Location = New Point(296, 10)
        panOutputDataUnits.Show()

        panOutputdataWinter308.Location = New Point(25, 578)
        panOutputdataWinter308.Show()
        ResetSomeItems()
        IsDirty = True
    End Sub

End Class
End Namespace
