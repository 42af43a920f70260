' Runs the heat-exchanger calculation through a TalrarioEngine instance and turns the results into
' DevExpress datasheet reports. PrepareOpt starts a fresh engine with DataPath and SecurityKey,
' asks it for its input field names and binds them to grdInput; CalculateWTW then reads the grid
' back, sends it to the engine, shows the results for the chosen calculation type and ends the
' engine service, so the two must be called in that order. In proposal mode CalculateWTW calls
' both again for the picked type. CreateDataSheetReport reads the result text boxes through
' TextToExchangerClass, and errors are reported through txtErr, CalculateError and the "NC" marker
' in both Norm308 boxes.
Option Explicit On
Imports DevExpress.XtraGrid.Views.Grid
Imports braretia.Eng.Talrario
Imports System.Text

Namespace ZalleNia
Partial Public Class frmMAIN
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Copies the current inputs and result text boxes into a Data_ExchangerForReport. If any
    ''' assignment or conversion throws, the catch shows a message and the function ends without a
    ''' Return, so the caller gets Nothing; CreateDataSheetReport relies on that to skip the report.
    ''' </summary>
    Private Function TextToExchangerClass() As Data_ExchangerForReport
        Try
            Dim tmpExhanger As Data_ExchangerForReport = New Data_ExchangerForReport
            tmpExhanger.AvailableWidth = txtAvailableWidth.Text
            ' Only the part before the first dash is kept as the type, e.g. "TSK-1200" gives
            ' "TSK", which CreateDataSheetReport compares against "TSK".
            Dim typeParts() As String = Split(txtType.Text, "-")
            tmpExhanger.Exchanger_Type = typeParts(0)
            tmpExhanger.Exchanger_Quantity = txtExchanger_Quantity.Text
            Dim dtest As Double
            ' Joins every list entry with " - " after it, e.g. "2x A" and "1x B" give "2x A - 1x B
            ' - ".
            For x As Integer = 0 To lbxWisselaars.ItemCount - 1
                tmpExhanger.Exchanger_QuantityAndSizes += lbxWisselaars.Items(x) & " - "
            Next
            ' Cuts the trailing " - " (three characters) added by the loop above, so the example
            ' becomes "2x A - 1x B".
            tmpExhanger.Exchanger_QuantityAndSizes = tmpExhanger.Exchanger_QuantityAndSizes.Substring(0, Len(tmpExhanger.Exchanger_QuantityAndSizes) - 3)
            tmpExhanger.Exchanger_Width = txtExchanger_Width.Text
            tmpExhanger.Exchanger_Length = CurSelWTWX.WTWX_Lengte
            tmpExhanger.Exchanger_Height = CurSelWTWX.WTWX_Hoogte
            tmpExhanger.Exchanger_OpeningHeight = CurSelWTWX.WTWX_OpeningsHoogte
            ' The bypass fields are only filled when the box is checked; otherwise they keep
            ' whatever the new object holds by default.
            If chkBypass.Checked Then
                tmpExhanger.Bypass = chkBypass.CheckState
                tmpExhanger.Bypass_MaxAirVelocity = txtBypass_MaxAirVelocity.Text
                tmpExhanger.Bypass_Height = txtBypass_Height.Text
                tmpExhanger.Bypass_Width = txtBypass_Width.Text
            End If
            tmpExhanger.BarometricPressure = txtBarometricPressure.Text
            ' The Norm308 boxes can hold the "NC" marker written on failed calculations and by
            ' ResetSomeItems; TryParse turns such non-numeric text into 0.0 instead of an
            ' exception. The parsed value in dtest is not used, only the success flag.
            dtest = 0.0
            If Double.TryParse(txtNorm308_Capacity.Text, dtest) Then
                tmpExhanger.Norm308_Capacity = txtNorm308_Capacity.Text
            Else
                tmpExhanger.Norm308_Capacity = 0.0
            End If
            If Double.TryParse(txtNorm308_Efficiency.Text, dtest) Then
                tmpExhanger.Norm308_Efficiency = txtNorm308_Efficiency.Text
            Else
                tmpExhanger.Norm308_Efficiency = 0.0
            End If
            'Normal condition
            tmpExhanger.oWT_Airflow = txtoWT_Airflow.Text
            tmpExhanger.oWA_Airflow = txtoWA_Airflow.Text
            tmpExhanger.oZT_Airflow = txtoZT_Airflow.Text
            tmpExhanger.oZA_Airflow = txtoZA_Airflow.Text

            tmpExhanger.oWT_Actualairflow = txtoWT_Actualairflow.Text
            tmpExhanger.oWA_Actualairflow = txtoWA_Actualairflow.Text
            tmpExhanger.oZT_Actualairflow = txtoZT_Actualairflow.Text
            tmpExhanger.oZA_Actualairflow = txtoZA_Actualairflow.Text

            tmpExhanger.oWT_Temp = txtoWT_Temp.Text
            tmpExhanger.oWA_Temp = txtoWA_Temp.Text
            tmpExhanger.oZT_Temp = txtoZT_Temp.Text
            tmpExhanger.oZA_Temp = txtoZA_Temp.Text

            tmpExhanger.oWT_Watercontent = txtoWT_Watercontent.Text
            tmpExhanger.oWA_Watercontent = txtoWA_Watercontent.Text
            tmpExhanger.oZT_Watercontent = txtoZT_Watercontent.Text
            tmpExhanger.oZA_Watercontent = txtoZA_Watercontent.Text

            tmpExhanger.oWT_RH = txtoWT_RH.Text
            tmpExhanger.oWA_RH = txtoWA_RH.Text
            tmpExhanger.oZT_RH = txtoZT_RH.Text
            tmpExhanger.oZA_RH = txtoZA_RH.Text

            tmpExhanger.oWT_Enthalpy = txtoWT_Enthalpy.Text
            tmpExhanger.oWA_Enthalpy = txtoWA_Enthalpy.Text
            tmpExhanger.oZT_Enthalpy = txtoZT_Enthalpy.Text
            tmpExhanger.oZA_Enthalpy = txtoZA_Enthalpy.Text

            'Standard condition
            tmpExhanger.o2WT_Actualairflow = txto2WT_Actualairflow.Text
            tmpExhanger.o2WA_Actualairflow = txto2WA_Actualairflow.Text
            tmpExhanger.o2ZT_Actualairflow = txto2ZT_Actualairflow.Text
            tmpExhanger.o2ZA_Actualairflow = txto2ZA_Actualairflow.Text

            tmpExhanger.o2WT_ActualairMassflow = txto2WT_ActualairMassflow.Text
            tmpExhanger.o2WA_ActualairMassflow = txto2WA_ActualairMassflow.Text
            tmpExhanger.o2ZT_ActualairMassflow = txto2ZT_ActualairMassflow.Text
            tmpExhanger.o2ZA_ActualairMassflow = txto2ZA_ActualairMassflow.Text

            tmpExhanger.o2WT_Temp = txto2WT_Temp.Text
            tmpExhanger.o2WA_Temp = txto2WA_Temp.Text
            tmpExhanger.o2ZT_Temp = txto2ZT_Temp.Text
            tmpExhanger.o2ZA_Temp = txto2ZA_Temp.Text

            tmpExhanger.o2WT_Watercontent = txto2WT_Watercontent.Text
            tmpExhanger.o2WA_Watercontent = txto2WA_Watercontent.Text
            tmpExhanger.o2ZT_Watercontent = txto2ZT_Watercontent.Text
            tmpExhanger.o2ZA_Watercontent = txto2ZA_Watercontent.Text

            tmpExhanger.o2WT_RH = txto2WT_RH.Text
            tmpExhanger.o2WA_RH = txto2WA_RH.Text
            tmpExhanger.o2ZT_RH = txto2ZT_RH.Text
            tmpExhanger.o2ZA_RH = txto2ZA_RH.Text

            tmpExhanger.o2WT_Enthalpy = txto2WT_Enthalpy.Text
            tmpExhanger.o2WA_Enthalpy = txto2WA_Enthalpy.Text
            tmpExhanger.o2ZT_Enthalpy = txto2ZT_Enthalpy.Text
            tmpExhanger.o2ZA_Enthalpy = txto2ZA_Enthalpy.Text

            tmpExhanger.o2WT_Airvelocity = txto2WT_Airvelocity.Text
            tmpExhanger.o2WA_Airvelocity = txto2WA_Airvelocity.Text
            tmpExhanger.o2ZT_Airvelocity = txto2ZT_Airvelocity.Text
            tmpExhanger.o2ZA_Airvelocity = txto2ZA_Airvelocity.Text

            tmpExhanger.o2WT_Pressdrop = txto2WT_Pressdrop.Text
            tmpExhanger.o2WA_Pressdrop = txto2WA_Pressdrop.Text
            tmpExhanger.o2ZT_Pressdrop = txto2ZT_Pressdrop.Text
            tmpExhanger.o2ZA_Pressdrop = txto2ZA_Pressdrop.Text

            tmpExhanger.o2WT_PressdropStandardCondition = txto2WT_PressdropStandardCondition.Text
            tmpExhanger.o2WA_PressdropStandardCondition = txto2WA_PressdropStandardCondition.Text
            tmpExhanger.o2ZT_PressdropStandardCondition = txto2ZT_PressdropStandardCondition.Text
            tmpExhanger.o2ZA_PressdropStandardCondition = txto2ZA_PressdropStandardCondition.Text

            tmpExhanger.o2WT_Efficiencydry = txto2WT_Efficiencydry.Text
            tmpExhanger.o2ZT_Efficiencydry = txto2ZT_Efficiencydry.Text
            tmpExhanger.o2WT_Efficiencywet = txto2WT_Efficiencywet.Text
            tmpExhanger.o2ZT_Efficiencywet = txto2ZT_Efficiencywet.Text

            tmpExhanger.o2WT_Heatrecodry = txto2WT_Heatrecodry.Text
            tmpExhanger.o2WA_Heatrecodry = txto2WA_Heatrecodry.Text
            tmpExhanger.o2ZT_Heatrecodry = txto2ZT_Heatrecodry.Text
            tmpExhanger.o2ZA_Heatrecodry = txto2ZA_Heatrecodry.Text

            tmpExhanger.o2WT_Heatrecowet = txto2WT_Heatrecowet.Text
            tmpExhanger.o2WA_Heatrecowet = txto2WA_Heatrecowet.Text
            tmpExhanger.o2ZT_Heatrecowet = txto2ZT_Heatrecowet.Text
            tmpExhanger.o2ZA_Heatrecowet = txto2ZA_Heatrecowet.Text

            tmpExhanger.o2WA_Condens = txto2WA_Condens.Text
            tmpExhanger.o2ZT_Condens = txto2ZT_Condens.Text
            ' CDbl parses with the current culture, and Math.Round with zero digits rounds halves
            ' to even, so "1234.6" gives 1235 and "1234.5" gives 1234.
            tmpExhanger.TotalWeight = Math.Round(CDbl(txtTotalWeight.Text), 0)
            tmpExhanger.TotalPrice = 0
            Return tmpExhanger
        Catch ex As Exception
            ' No exception detail is shown; the user is only told to check the input fields.
            MessageBox.Show("Something went wrong creating the report, check all input fields.", "Error",
                                    MessageBoxButtons.OK, MessageBoxIcon.Asterisk)
        End Try
    End Function

    ''' <summary>
    ''' CREATE REPORT: previews the datasheet of the current results. Nothing is shown when
    ''' TextToExchangerClass failed (it has shown its message then).
    ''' </summary>
    Private Sub tileShowOutput_ItemClick(sender As Object, e As DevExpress.XtraEditors.TileItemEventArgs) Handles tileShowOutput.ItemClick
        Dim rpt As DevExpress.XtraReports.UI.XtraReport = CreateDataSheetReport()
        If rpt Is Nothing Then Exit Sub
        Dim pt As New DevExpress.XtraReports.UI.ReportPrintTool(rpt)
        ' Export options are set on the print tool before the preview opens, so they apply to
        ' exports started from that preview.
        SetreportExportOptions(pt)
        pt.ShowPreviewDialog()
    End Sub

    ''' <summary>
    ''' Picks the datasheet by exchanger type (the C_ sheets for TSK), season and bypass and hands
    ''' it the report data from the result boxes. Returns Nothing when that data could not be made.
    ''' </summary>
    Private Function CreateDataSheetReport() As DevExpress.XtraReports.UI.XtraReport
        Dim tmpExchanger As Data_ExchangerForReport = TextToExchangerClass()
        If tmpExchanger Is Nothing Then Return Nothing

        ' Declared as Object because the twelve datasheet classes share no declared exchanger
        ' property here.
        Dim rpt As Object
        If tmpExchanger.Exchanger_Type = "TSK" Then
            Select Case CalculateForSeason
                Case Season.Winter
                    If chkBypass.Checked Then rpt = New rptDataSheet_C_Winter_BP Else rpt = New rptDataSheet_C_Winter
                Case Season.Summer
                    If chkBypass.Checked Then rpt = New rptDataSheet_C_Summer_BP Else rpt = New rptDataSheet_C_Summer
                ' Any season other than Winter or Summer gets the combined winter/summer sheet,
                ' with or without bypass.
                Case Else
                    If chkBypass.Checked Then rpt = New rptDataSheet_C_WinterSummer_BP Else rpt = New rptDataSheet_C_WinterSummer
            End Select
        Else
            Select Case CalculateForSeason
                Case Season.Winter
                    If chkBypass.Checked Then rpt = New rptDataSheet_Winter_BP Else rpt = New rptDataSheet_Winter
                Case Season.Summer
                    If chkBypass.Checked Then rpt = New rptDataSheet_Summer_BP Else rpt = New rptDataSheet_Summer
                Case Else
                    If chkBypass.Checked Then rpt = New rptDataSheet_WinterSummer_BP Else rpt = New rptDataSheet_WinterSummer
            End Select
        End If
        ' Every datasheet declares its own exchanger property, so it is set late-bound.
        rpt.exchanger = tmpExchanger
        Return rpt
    End Function

    ''' <summary>
    ''' Puts both Norm308 boxes back to the "NC" marker, which TextToExchangerClass reports as 0.
    ''' </summary>
    Private Sub ResetSomeItems()
        FlyoutPanel1.HidePopup()
        txtNorm308_Capacity.Text = "NC"
        txtNorm308_Efficiency.Text = "NC"

    End Sub

    ''' <summary>
    ''' Passed to ServiceStart in PrepareOpt, so it must be set before the first calculation.
    ''' </summary>
    Public Property SecurityKey() As String
        Get
            Return _SecurityKey
        End Get
        Set(value As String)
            _SecurityKey = value
        End Set
    End Property

    ''' <summary>
    ''' Also passed to ServiceStart in PrepareOpt; the engine is started with whatever value is set
    ''' here at that moment.
    ''' </summary>
    Public Property DataPath() As String
        Get
            Return _DataPath
        End Get
        Set(value As String)
            _DataPath = value
        End Set
    End Property

    ''' <summary>
    ''' Builds the engine input table for one calculation type and binds it to grdInput. Each call
    ''' creates a new engine in oInterface, so CalculateWTW must run after it and before the next
    ''' call. On any failure it writes to txtErr, sets both Norm308 boxes to "NC" and sets
    ''' CalculateError.
    ''' </summary>
    Private Sub PrepareOpt(_Calculationtype As CalculationType, ExchangerSerie As String,
                           NominalExchangerSize As String)
        Dim ErrorState As Integer
        Try
            Try
                Dim tmpDatatable As New DataTable("Input")
                ' Parameter is the primary key, so a field name reported twice by the engine makes
                ' Rows.Add throw, which lands in the inner catch below.
                Dim pk(1) As DataColumn

                pk(0) = tmpDatatable.Columns.Add("Parameter", GetType(String))
                pk(0).ReadOnly = True

                tmpDatatable.PrimaryKey = pk
                tmpDatatable.Columns.Add("Waarde", GetType(String))

                Dim col As DataColumn = tmpDatatable.Columns.Add("Omschrijving", GetType(String))
                col.ReadOnly = True
                col = Nothing

                ' The previous engine instance in oInterface is replaced here, whatever state it
                ' was in.
                oInterface = New TalrarioEngine
                ErrorState = oInterface.ServiceStart(DataPath, SecurityKey)

                ' Lets the form repaint and handle queued messages while the engine starts.
                Application.DoEvents()

                ' Any nonzero code from ServiceStart stops the preparation and shows the code with
                ' the engine's text for it; the grid keeps its previous data source.
                If ErrorState <> 0 Then
                    txtErr.BackColor = Color.LightSalmon
                    txtErr.Text = String.Format("{0}: {1}", ErrorState, TalrarioEngine.MessageText(ErrorState))
                    Call Beep()
                    txtNorm308_Capacity.Text = "NC"
                    txtNorm308_Efficiency.Text = "NC"
                    CalculateError = True
                    Exit Sub
                Else
                    txtErr.BackColor = Color.DimGray
                End If

                Dim sFields As String = ""
                ' The engine fills sFields with all its field names as one semicolon-separated
                ' string.
                ErrorState = oInterface.GetFields(sFields)

                If ErrorState <> 0 Then
                    txtErr.BackColor = Color.LightSalmon
                    txtErr.Text = String.Format("{0}: {1}", ErrorState, TalrarioEngine.MessageText(ErrorState))
                    Call Beep()
                    txtNorm308_Capacity.Text = "NC"
                    txtNorm308_Efficiency.Text = "NC"
                    CalculateError = True
                    Exit Sub
                Else
                    txtErr.BackColor = Color.DimGray
                End If

                Dim aFields() As String = sFields.Split(";"c)

                For i As Integer = 0 To aFields.Length - 1

                    ' Only input fields are offered for editing, e.g. "i_Temp;o_Temp" yields one
                    ' row, "i_Temp". The prefix test ignores case, and each row starts with an
                    ' empty value and the note from GetNote.
                    If aFields(i).StartsWith("i_", StringComparison.OrdinalIgnoreCase) Then

                        Dim rj As DataRow = tmpDatatable.Rows.Add(New Object() {aFields(i), "",
                                                                                GetNote(aFields(i))})
                    End If
                Next

                ' PROPOSAL fills the table the same way as NORMAL; the two types differ only after
                ' calculation, in CalculateWTW.
                Select Case _Calculationtype
                    Case CalculationType.NORMAL
                        SetDataExchanger_NormalCondition(tmpDatatable, ExchangerSerie, NominalExchangerSize)
                    Case CalculationType.EN308
                        SetDataExchanger_Norm308(tmpDatatable, ExchangerSerie, NominalExchangerSize)
                    Case CalculationType.STANDARD
                        SetDataExchanger_StandardCondition(tmpDatatable, ExchangerSerie, NominalExchangerSize)
                    Case CalculationType.PROPOSAL
                        SetDataExchanger_NormalCondition(tmpDatatable, ExchangerSerie, NominalExchangerSize)
                End Select

                ' The grid's data source is the table CalculateWTW later reads back, including the
                ' values typed by the user.
                grdInput.DataSource = tmpDatatable
                CType(grdInput.FocusedView, GridView).BestFitColumns()

                'Bewerken van inputdata niet toestaan. Laatste kolom is info kolom
                GridView1.Columns("Parameter").OptionsColumn.AllowEdit = False
                GridView1.Columns("Omschrijving").OptionsColumn.AllowEdit = False
                tmpDatatable.Dispose()
            Catch ex As Exception
                txtErr.BackColor = Color.LightSalmon
                txtErr.Text = "Error calculating exchanger, please try again!"
                txtNorm308_Capacity.Text = "NC"
                txtNorm308_Efficiency.Text = "NC"
                CalculateError = True
            End Try
        Finally

        End Try

    End Sub

    ''' <summary>
    ''' Sends the grid's non-empty values to the engine prepared by PrepareOpt and shows the results
    ''' for the given type. On engine errors it ends the service, marks "NC" and sets
    ''' CalculateError; for PROPOSAL it opens the selection dialog and can recalculate the picked
    ''' type.
    ''' </summary>
    Private Sub CalculateWTW(_CalculationType As CalculationType)
        Dim ErrorState As Integer
        Try
            txtErr.Text = "Calculate..."
            Application.DoEvents()
            ' Assumes PrepareOpt has bound a DataTable to the grid; column 0 holds the field name
            ' and column 1 the value.
            Dim datatable As DataTable = grdInput.DataSource
            Dim sInput As New StringBuilder
            Dim row As DataRow
            Try
                For Each row In datatable.Rows
                    Dim o As Object
                    o = row(1)
                    'lege cellen niet toevoegen
                    If Not IsDBNull(o) Then
                        If o.Length > 0 Then
                            AddField(sInput, row(0).ToString, o)
                        End If
                    End If
                Next
            Catch ex As Exception
                CalculateError = True
                Debug.Print(ex.Message)
            End Try
            Application.DoEvents()
            ' Decimal commas typed in a comma-decimal culture become points, e.g. "i_Temp=21,5"
            ' becomes "i_Temp=21.5". Fields are joined by ";", so no separators are changed by
            ' this.
            ErrorState = oInterface.Calculate(Replace(sInput.ToString, ",", "."))
            ' Codes 0, 2 and 3 are all treated as success and the results are loaded.
            If ErrorState = 2 Or ErrorState = 3 Or ErrorState = 0 Then
                txtErr.BackColor = Color.DimGray
                txtErr.Text = "Load Results"
            ElseIf ErrorState = 9999 And oInterface.SystemMessage.Length > 0 Then
                txtErr.BackColor = Color.LightSalmon
                txtErr.Text = String.Format("{0}: {1}", ErrorState, oInterface.SystemMessage)
                Call Beep()
                txtNorm308_Capacity.Text = "NC"
                txtNorm308_Efficiency.Text = "NC"
                oInterface.ServiceEnd()
                CalculateError = True
                Exit Sub
            Else
                txtErr.BackColor = Color.LightSalmon
                txtErr.Text = String.Format("{0}: {1}", ErrorState, TalrarioEngine.MessageText(ErrorState))
                Call Beep()
                txtNorm308_Capacity.Text = "NC"
                txtNorm308_Efficiency.Text = "NC"
                oInterface.ServiceEnd()
                CalculateError = True
                Exit Sub
            End If

            ' The first three types show the output panel at a fixed position and load their
            ' results into it.
            Select Case _CalculationType
                Case CalculationType.NORMAL
                    panOutputData1.Location = New Point(308, 44)
                    panOutputData1.Show()
                    ShowResult_NormalCondition()
                Case CalculationType.EN308
                    panOutputData1.Location = New Point(308, 44)
                    panOutputData1.Show()
                    ShowResult_Norm308()
                Case CalculationType.STANDARD
                    panOutputData1.Location = New Point(308, 44)
                    panOutputData1.Show()
                    ShowResult_StandardCondition()
                Case CalculationType.PROPOSAL
                    ShowResult_ProposeSelection()
                    ' The dialog gets the proposal list and the program settings and reports the
                    ' user's pick in gS_CurSeltype.
                    Dim frmProposal As frmProposeSelection = New frmProposeSelection
                    frmProposal.Data = ShowResult_ProposeSelection()
                    frmProposal.ProgramSettings = _ProgramSettings
                    Dim res As DialogResult = frmProposal.ShowDialog(Me)
                    If res = DialogResult.OK Then
                        ' The proposal engine is ended here because each recalculation below
                        ' starts its own engine in PrepareOpt.
                        oInterface.ServiceEnd()
                        ' The picked type is looked up in ListWTWXTypes and becomes CurSelWTWX,
                        ' which TextToExchangerClass later reads for length and heights.
                        CurSelWTWX = ListWTWXTypes.Find(
                            Function(p) p.WTWX_Type = frmProposal.gS_CurSeltype)
                        CalculeerAantalWisselaars()
                        Dim tmpSerieProposal As String = String.Empty
                        Dim tmpSizeProposal As String = String.Empty

                        ' The type is split into series and size, e.g. "TSK-1200" gives "TSK" and
                        ' "1200".
                        Dim typeParts() As String = Split(CurSelWTWX.WTWX_Type, "-")
                        tmpSerieProposal = typeParts(0)
                        tmpSizeProposal = typeParts(1)

                        ' The EN308 run is only made for a single season; NORMAL and STANDARD
                        ' below run in every case.
                        Select Case CalculateForSeason
                            Case Season.Winter, Season.Summer
                                Application.DoEvents()
                                ' Each PrepareOpt is followed by its own CalculateWTW, because the
                                ' next PrepareOpt replaces oInterface and the grid. The pauses
                                ' come from CalculationDelay1 and CalculationDelay2 in the program
                                ' settings.
                                PrepareOpt(CalculationType.EN308, tmpSerieProposal, tmpSizeProposal)
                                Threading.Thread.Sleep(_ProgramSettings.CalculationDelay1)
                                Application.DoEvents()
                                CalculateWTW(CalculationType.EN308)
                                Threading.Thread.Sleep(_ProgramSettings.CalculationDelay2)
                            Case Else
                        End Select

                        'Prepport normal condition
                        Application.DoEvents()
                        PrepareOpt(CalculationType.NORMAL, tmpSerieProposal, tmpSizeProposal)
                        Threading.Thread.Sleep(_ProgramSettings.CalculationDelay1)
                        Application.DoEvents()
                        CalculateWTW(CalculationType.NORMAL)
                        Threading.Thread.Sleep(_ProgramSettings.CalculationDelay2)

                        'Prepport Standaard condition
                        Application.DoEvents()
                        PrepareOpt(CalculationType.STANDARD, tmpSerieProposal, tmpSizeProposal)
                        Threading.Thread.Sleep(_ProgramSettings.CalculationDelay1)
                        Application.DoEvents()
                        CalculateWTW(CalculationType.STANDARD)
                        Threading.Thread.Sleep(_ProgramSettings.CalculationDelay2)
                        ' Leaves here because each nested CalculateWTW has already ended its own
                        ' engine service.
                        Exit Sub
                    Else
                        ' A cancelled dialog marks the form as changed and hides the output panel,
                        ' then falls through to end the service.
                        IsDirty = True
                        panOutputData1.Hide()
                    End If
            End Select
            ' Reached after the first three types and after a cancelled proposal; it ends the
            ' engine started by the matching PrepareOpt.
            oInterface.ServiceEnd()
        Catch ex As Exception
            ' Any exception here hides the output panel and marks the run as failed with "NC" and
            ' CalculateError, like the engine error paths.
            txtNorm308_Capacity.Text = "NC"
            txtNorm308_Efficiency.Text = "NC"
            txtErr.BackColor = Color.LightSalmon
            txtErr.Text = "Error calculating exchanger, please try again!"
            panOutputData1.Hide()
            CalculateError = True
        Finally

        End Try
    End Sub

    ''' <summary>
    ''' Appends one "name=value" pair to the engine input string, with ";" only before the second
    ''' and later pairs. E.g. ("i_A", "5") on an empty builder and then ("i_B", 2.5) give
    ''' "i_A=5;i_B=2.5".
    ''' </summary>
    Private Shared Sub AddField(sData As StringBuilder, sField As String, oValue As Object)

        Dim sValue As String

        'alle getallen decimalen punt kengetal
        If VarType(oValue) = VariantType.String Then
            ' String values are passed as typed; any decimal commas in them are replaced in
            ' CalculateWTW.
            sValue = oValue.ToString
        Else
            ' Str always writes a decimal point and puts a leading space before positive numbers,
            ' e.g. 2.5 becomes " 2.5"; the Trim below removes that space.
            sValue = Str(oValue)
        End If


        If sData.Length > 0 Then
            sData.Append(";")
        End If


        sData.Append(sField)
        sData.Append("=")
        sData.Append(sValue.Trim)
    End Sub
End Class
End Namespace
