Imports System.Windows.Forms
Imports System.Linq
Imports braretia.Eng.Talrario

''' <summary>
''' The type proposal, CALCULATE and the EN 308 classification. The engine
''' refuses every start without a key, so the calculations begin behind its licence check: an
''' engine started by TestSupport sits in oInterface and the input table is built as PrepareOpt
''' builds it after its licence step.
''' </summary>
Public Class CalculationTests

    ''' <summary>
    ''' A main form with entered input: TS-600 of 1200 mm, 3000 m³/h (3600 kg/h) on every side and
    ''' the settings' temperatures and humidities.
    ''' </summary>
    Private Shared Function NewInputForm() As frmMAIN
        Dim oForm As frmMAIN = NewMainForm()
        Dim oSettings As Data_ProgramSettings = GetPrivate(oForm, "_ProgramSettings")
        oSettings.CalculationDelay1 = 0
        oSettings.CalculationDelay2 = 0
        ' As frmMAIN_Load sets it behind the expiry guard.
        oForm.txtAirDensity.Text = 1.2
        For Each sSide As String In {"WT", "WA", "ZT", "ZA"}
            GetPrivate(oForm, "txti" & sSide & "_Airflow").Text = "3000"
            GetPrivate(oForm, "txti" & sSide & "_AirMassflow").Text = "3600"
            GetPrivate(oForm, "txti" & sSide & "_Temp").Text = CallByName(oSettings, "i" & sSide & "_Temp", CallType.Get)
            GetPrivate(oForm, "txti" & sSide & "_RH").Text = CallByName(oSettings, "i" & sSide & "_RH", CallType.Get)
        Next
        oForm.txtAvailableWidth.Text = "1200"
        oForm.txtExchanger_Width.Text = "1200"
        oForm.cmbExchanger_Type.Text = "TS-600"
        Return oForm
    End Function

    ''' <summary>
    ''' What PrepareOpt does after its licence step, with an engine started behind the check: the
    ''' input rows of GetFields filled by the SetDataExchanger routine of the calculation type.
    ''' </summary>
    Private Shared Sub PrepareBehindLicence(oForm As frmMAIN, eType As frmMAIN.CalculationType, sSerie As String, sSize As String)
        Dim oEngine As TalrarioEngine = StartEngineBehindLicence(DataPath)
        SetPrivate(oForm, "oInterface", oEngine)
        Dim sFields As String = ""
        Assert.Equal(0, oEngine.GetFields(sFields))
        Dim oTable As New DataTable("Input")
        oTable.PrimaryKey = {oTable.Columns.Add("Parameter", GetType(String))}
        oTable.Columns.Add("Waarde", GetType(String))
        oTable.Columns.Add("Omschrijving", GetType(String))
        For Each sField As String In sFields.Split(";"c)
            If sField.StartsWith("i_", StringComparison.OrdinalIgnoreCase) Then oTable.Rows.Add(sField, "", "")
        Next
        Dim sRoutine As String = If(eType = frmMAIN.CalculationType.EN308, "Norm308", If(eType = frmMAIN.CalculationType.STANDARD, "StandardCondition", "NormalCondition"))
        CallPrivate(oForm, "SetDataExchanger_" & sRoutine, oTable, sSerie, sSize)
        oForm.grdInput.DataSource = oTable
    End Sub

    Private Shared Sub Calculate(oForm As frmMAIN, eType As frmMAIN.CalculationType, Optional sSerie As String = "TS", Optional sSize As String = "600")
        PrepareBehindLicence(oForm, eType, sSerie, sSize)
        CallPrivate(oForm, "CalculateWTW", eType)
    End Sub

    Private Shared Function Num(oBox As Control) As Double
        Return Double.Parse(oBox.Text)
    End Function

    Private Shared Function OutputValue(oForm As frmMAIN, sParameter As String) As Double
        Dim oTable As DataTable = oForm.grdOutput.DataSource
        Return Double.Parse(oTable.Rows.Find(sParameter)("Waarde1"), Globalization.CultureInfo.InvariantCulture)
    End Function

    <Fact>
    Public Sub CalculateFillsResultBoxesAndColouredOutputGrid()
        Using oForm As frmMAIN = NewInputForm()
            Calculate(oForm, frmMAIN.CalculationType.NORMAL)

            Assert.False(oForm.CalculateError, oForm.txtErr.Text)
            Assert.Equal(3000.0, Num(oForm.txtoWT_Airflow))
            ' Winter: supply air -10 °C is warmed towards the exhaust air of 22 °C.
            Assert.InRange(Num(oForm.txto2WT_Temp), -10.0, 22.0)
            Assert.InRange(Num(oForm.txto2WT_Efficiencydry), 40.0, 100.0)
            Assert.InRange(Num(oForm.txto2WT_Pressdrop), 1.0, 1000.0)
            Assert.InRange(Num(oForm.txto2ZA_Pressdrop), 1.0, 1000.0)
            Assert.StartsWith("TS600-1200", oForm.txtType.Text)

            ' The output grid: one row per result parameter; the O_Code row is drawn in Moccasin.
            Dim oTable As DataTable = oForm.grdOutput.DataSource
            Dim iCode As Integer = oTable.Rows.IndexOf(oTable.Rows.Find("O_Code"))
            Assert.Equal(oForm.txtType.Text, oTable.Rows(iCode)("Waarde1"))
            Dim oGrid As DataGridView = GetPrivate(oForm.grdOutput, "Grid")
            oGrid.CreateControl()
            CallPrivate(oForm.GridView2, "ApplyRowStyle", iCode)
            Assert.Equal(Drawing.Color.Moccasin, oGrid.Rows(iCode).DefaultCellStyle.BackColor)
        End Using
    End Sub

    ''' <summary>
    ''' Saving to a file that exists already: the file is replaced by the input fields as
    ''' "field=value" pairs.
    ''' </summary>
    <Fact>
    Public Sub SaveToFileReplacesTheFileWithTheInputFields()
        Using oForm As frmMAIN = NewInputForm()
            Calculate(oForm, frmMAIN.CalculationType.NORMAL)
            Dim sFile As String = IO.Path.GetTempFileName()
            Dim lShown As List(Of String()) = CloseDialogsWhile(Sub() CallPrivate(oForm, "SaveToFile", sFile))
            Dim sSaved As String = IO.File.ReadAllText(sFile)
            IO.File.Delete(sFile)

            Assert.Empty(lShown)
            Assert.Contains("I_Serie=TS;", sSaved)
            Assert.Contains("I_PTLen=1200", sSaved)
        End Using
    End Sub

    <Fact>
    Public Sub En308FillsTheNormBoxes()
        Using oForm As frmMAIN = NewInputForm()
            Calculate(oForm, frmMAIN.CalculationType.EN308)

            Assert.InRange(Num(oForm.txtNorm308_Efficiency), 40.0, 100.0)
            Assert.InRange(Num(oForm.txtNorm308_Capacity), 1.0, 100000.0)
        End Using
    End Sub

    ''' <summary>
    ''' A proposal run of the TS series without a size; TS-600 is taken out of our range, so its
    ''' result gets no column. The dialog is closed from a timer once its table is read.
    ''' </summary>
    <Fact>
    Public Sub ProposalRunShowsOneColumnPerProposalOfOurRange()
        Using oForm As frmMAIN = NewInputForm(), oTimer As New Timer With {.Interval = 50}
            modCommon.ListWTWXTypes.RemoveAll(Function(p) p.WTWX_Type = "TS-600")
            Dim oProposals As DataTable = Nothing
            AddHandler oTimer.Tick, Sub()
                                        Dim oDialog As frmProposeSelection = Application.OpenForms.OfType(Of frmProposeSelection).FirstOrDefault()
                                        If oDialog Is Nothing Then Return
                                        oProposals = oDialog.Data
                                        oDialog.Close()
                                    End Sub
            oTimer.Start()
            Calculate(oForm, frmMAIN.CalculationType.PROPOSAL, "TS", "")

            Assert.NotNull(oProposals)
            Dim sCodes As List(Of String) = (From c As DataColumn In oProposals.Columns Skip 1 Select c.ColumnName).ToList()
            Assert.True(sCodes.Count >= 2, String.Join(" ", sCodes))
            Assert.All(sCodes, Sub(s) Assert.Contains(frmProposeSelection.CodeToType(s), modCommon.ListWTWXTypes.Select(Function(p) p.WTWX_Type)))
            Assert.Equal("Type", oProposals.Columns(0).ColumnName)
        End Using
    End Sub

    ''' <summary>
    ''' With a wrong key the engine refuses the start: its licence message and "NC" are shown, and
    ''' no step runs on the engine that did not start.
    ''' </summary>
    <Theory>
    <InlineData("TileCalculate", False)>
    <InlineData("TileCalculate", True)>
    <InlineData("tileShowEuroventPDF", False)>
    Public Sub RefusedStartShowsLicenceMessageAndNC(sTile As String, bPropose As Boolean)
        Using oForm As frmMAIN = NewInputForm()
            oForm.SecurityKey = "0123456789ABCDEF"
            oForm.chkProposeType_TS.Checked = bPropose
            oForm.txtNorm308_Capacity.Text = "12"

            CallPrivate(GetPrivate(oForm, sTile), "RaiseItemClick")

            Assert.Equal("101: " & TalrarioEngine.MessageText(101), oForm.txtErr.Text)
            Assert.Equal("NC", oForm.txtNorm308_Capacity.Text)
            Assert.Equal("NC", oForm.txtNorm308_Efficiency.Text)
        End Using
    End Sub

    <Fact>
    Public Sub EngineErrorCodeIsShownWithNC()
        Using oForm As frmMAIN = NewInputForm()
            oForm.txtExchanger_Width.Text = "50"

            Calculate(oForm, frmMAIN.CalculationType.NORMAL)

            Assert.Equal("8: " & TalrarioEngine.MessageText(8), oForm.txtErr.Text)
            Assert.Equal("NC", oForm.txtNorm308_Efficiency.Text)
            Assert.True(oForm.CalculateError)
        End Using
    End Sub

    <Theory>
    <InlineData("ShowResult_NormalCondition")>
    <InlineData("ShowResult_Norm308")>
    <InlineData("ShowResult_StandardCondition")>
    <InlineData("ShowResult_ProposeSelection")>
    Public Sub EngineWithoutResultsShowsNoResults(sRoutine As String)
        Using oForm As frmMAIN = NewInputForm()
            SetPrivate(oForm, "oInterface", StartEngineBehindLicence(DataPath))

            CallPrivate(oForm, sRoutine)

            Assert.Equal("No results", oForm.txtErr.Text)
            Assert.Equal("NC", oForm.txtNorm308_Capacity.Text)
        End Using
    End Sub

    ''' <summary>
    ''' For TSK the shown pressure drop adds air velocity times WisselaarCombi_ExtraWeerstand to the
    ''' engine's drop, rounded to whole Pa.
    ''' </summary>
    <Fact>
    Public Sub TskAddsTheExtraResistanceToThePressureDrops()
        Using oForm As frmMAIN = NewInputForm()
            CType(GetPrivate(oForm, "_ProgramSettings"), Data_ProgramSettings).CalculationType = Data_ProgramSettings.WisselaarModel.TSK
            oForm.txtExchanger_Width.Text = "1000"

            Calculate(oForm, frmMAIN.CalculationType.NORMAL, "TSK", "600")

            Dim dExpected As Double = Math.Round(Math.Round(OutputValue(oForm, "O_DpatZL1"), 2) + Math.Round(OutputValue(oForm, "O_VeloZL1"), 2) * Global.My.MySettings.Default.WisselaarCombi_ExtraWeerstand, 0)
            Assert.Equal(dExpected, Num(oForm.txto2WT_Pressdrop))
        End Using
    End Sub

    <Theory>
    <InlineData("TS", Data_ProgramSettings.WisselaarModel.TS)>
    <InlineData("TSK", Data_ProgramSettings.WisselaarModel.TSK)>
    <InlineData("TST", Data_ProgramSettings.WisselaarModel.TST)>
    <InlineData("GS", Data_ProgramSettings.WisselaarModel.GS)>
    <InlineData("GSK", Data_ProgramSettings.WisselaarModel.GSK)>
    <InlineData("GSKomb", Data_ProgramSettings.WisselaarModel.GSKombi)>
    Public Sub ProposalBoxUnchecksTheOthersAndLocksTheManualInputs(sBox As String, eModel As Data_ProgramSettings.WisselaarModel)
        Using oForm As frmMAIN = NewMainForm()
            Dim oBoxes As CheckBox() = (From s In {"TS", "TSK", "TST", "GS", "GSK", "GSKomb"} Select CType(GetPrivate(oForm, "chkProposeType_" & s), CheckBox)).ToArray()
            Dim oBox As CheckBox = GetPrivate(oForm, "chkProposeType_" & sBox)
            oBoxes.First(Function(b) b IsNot oBox).Checked = True

            oBox.Checked = True

            Assert.Equal({oBox}, oBoxes.Where(Function(b) b.Checked))
            Assert.Equal(eModel, CType(GetPrivate(oForm, "_ProgramSettings"), Data_ProgramSettings).CalculationType)
            Assert.False(oForm.cmbExchanger_Type.Enabled Or oForm.chkBypass.Enabled Or oForm.txtBypass_MaxAirVelocity.Enabled)

            oBox.Checked = False

            Assert.True(oForm.cmbExchanger_Type.Enabled And oForm.chkBypass.Enabled And oForm.txtBypass_MaxAirVelocity.Enabled)
        End Using
    End Sub

End Class
