Imports System.ComponentModel
Imports System.Configuration
Imports DevExpress.XtraEditors
Imports DevExpress.XtraReports.UI

''' <summary>
''' CREATE REPORT (tileShowOutput) previews the datasheet chosen by exchanger type, season
''' and bypass, filled from the result boxes. The modal windows it opens (the preview, message
''' boxes) are read and closed from the test by a timer.
''' </summary>
Public Class ReportTests

    ''' <summary>
    ''' In these rows, TSK selects the C_ sheets, the season picks the sheet's season part, and a
    ''' bypass appends _BP.
    ''' </summary>
    <Theory>
    <InlineData("TS-600", frmMAIN.Season.Winter, False, "rptDataSheet_Winter")>
    <InlineData("TS-600", frmMAIN.Season.Winter, True, "rptDataSheet_Winter_BP")>
    <InlineData("TS-600", frmMAIN.Season.Summer, False, "rptDataSheet_Summer")>
    <InlineData("TS-600", frmMAIN.Season.Summer, True, "rptDataSheet_Summer_BP")>
    <InlineData("TST-600", frmMAIN.Season.WinterSummer, False, "rptDataSheet_WinterSummer")>
    <InlineData("TST-600", frmMAIN.Season.WinterSummer, True, "rptDataSheet_WinterSummer_BP")>
    <InlineData("TSK-600", frmMAIN.Season.Winter, False, "rptDataSheet_C_Winter")>
    <InlineData("TSK-600", frmMAIN.Season.Winter, True, "rptDataSheet_C_Winter_BP")>
    <InlineData("TSK-600", frmMAIN.Season.Summer, False, "rptDataSheet_C_Summer")>
    <InlineData("TSK-600", frmMAIN.Season.Summer, True, "rptDataSheet_C_Summer_BP")>
    <InlineData("TSK-600", frmMAIN.Season.WinterSummer, False, "rptDataSheet_C_WinterSummer")>
    <InlineData("TSK-600", frmMAIN.Season.WinterSummer, True, "rptDataSheet_C_WinterSummer_BP")>
    Public Sub CreateReportPreviewsTheDatasheetOfTypeSeasonAndBypass(sType As String, eSeason As frmMAIN.Season, bBypass As Boolean, sReport As String)
        Using oForm As frmMAIN = NewResultsForm(sType, eSeason, bBypass)
            ' For example, "TS-600" gives "TS - 600". With the bypass width of 200 from
            ' NewResultsForm, this becomes "TS - 600 - Bypass 200".
            Dim sTypeLabel As String = Split(sType, "-")(0) & " - 600"
            If bBypass Then sTypeLabel &= " - Bypass " & CDbl(oForm.txtBypass_Width.Text)

            ' The click runs with no event args; the only window expected is the preview, read and
            ' closed by CloseDialogsWhile.
            Dim lShown As List(Of String()) = CloseDialogsWhile(Sub() CallPrivate(oForm, "tileShowOutput_ItemClick", oForm.tileShowOutput, Nothing))

            Dim sPreview() As String = Assert.Single(lShown)
            Assert.Equal("Preview - " & sReport, sPreview(0))
            ' The captured preview text is split on tabs into single cells, so a value matches
            ' only as a whole cell.
            Dim lCells As List(Of String) = sPreview.SelectMany(Function(s) s.Split(ControlChars.Tab)).ToList()
            Assert.Contains(sTypeLabel, lCells)
            ' Winter values must appear unless the season is Summer, and summer values unless it
            ' is Winter. WinterSummer therefore shows both pairs.
            Assert.Equal(eSeason <> frmMAIN.Season.Summer, lCells.Contains("4711"))      ' oWT_Airflow
            Assert.Equal(eSeason <> frmMAIN.Season.Summer, lCells.Contains("81,3"))      ' o2WT_Efficiencydry
            Assert.Equal(eSeason <> frmMAIN.Season.Winter, lCells.Contains("4822"))      ' oZT_Airflow
            Assert.Equal(eSeason <> frmMAIN.Season.Winter, lCells.Contains("79,4"))      ' o2ZT_Efficiencydry
        End Using
    End Sub

    <Theory>
    <InlineData("TS-600", "TS.PNG", "InfluenceOfPressureDifferenceOnDP_TS")>
    <InlineData("TST-600", "TST.PNG", "InfluenceOfPressureDifferenceOnDP_TST")>
    Public Sub BeforePrintTakesPictureAndPressureNoteOfTheTypeAndRequestForZeroPrice(sType As String, sPicture As String, sSetting As String)
        ' The settings class is looked up by name in the program's assembly and read through its
        ' shared Default instance.
        Dim oSettings As ApplicationSettingsBase = GetType(frmMAIN).Assembly.GetType("My.MySettings").GetProperty("Default").GetValue(Nothing)
        Dim iOld As Integer = oSettings(sSetting)
        ' The setting is set to 17 so the note text is predictable. The Finally block restores it,
        ' since Default is shared by every test.
        oSettings(sSetting) = 17
        Try
            Using oForm As frmMAIN = NewResultsForm(sType, frmMAIN.Season.Winter, False)
                ' BeforePrint is called directly on the created report, so nothing is printed or
                ' previewed.
                Dim oReport As XtraReport = CallPrivate(oForm, "CreateDataSheetReport")
                CallPrivate(oReport, "rptDataSheet_BeforePrint", oReport, New CancelEventArgs)

                Assert.Equal("Influence of pressure difference on DP = 17 Pa", GetPrivate(oReport, "XrTableCell_PressDiffOnDP").Text)
                ' The price label is hidden on the sheets; a zero price still reads "request".
                Assert.Equal("request", GetPrivate(oReport, "XrLblTotalPrice").Text)
                ' The picture is matched only by size, against the file loaded from the working
                ' directory that NewResultsForm sets.
                Using oPicture As Drawing.Image = Drawing.Image.FromFile(sPicture)
                    Assert.Equal(oPicture.Size, GetPrivate(oReport, "XrPictureBox4").Image.Size)
                End Using
            End Using
        Finally
            oSettings(sSetting) = iOld
        End Try
    End Sub

    <Fact>
    Public Sub CreateReportWithoutExchangerListShowsTheErrorAndNoPreview()
        Using oForm As frmMAIN = NewResultsForm("TS-600", frmMAIN.Season.Winter, False)
            ' With the exchanger list emptied, the click must show one "Error" dialog and open no
            ' preview.
            oForm.lbxWisselaars.Items.Clear()

            Dim lShown As List(Of String()) = CloseDialogsWhile(Sub() CallPrivate(oForm, "tileShowOutput_ItemClick", oForm.tileShowOutput, Nothing))

            Assert.Equal("Error", Assert.Single(lShown)(0))
        End Using
    End Sub

    ''' <summary>
    ''' A main form with its result boxes filled as a calculation leaves them: every output box a
    ''' number, a few with values the tests look for, one exchanger in the list.
    ''' </summary>
    Private Function NewResultsForm(sType As String, eSeason As frmMAIN.Season, bBypass As Boolean) As frmMAIN
        Dim oForm As frmMAIN = NewMainForm()
        ' BeforePrint loads TS.PNG / TST.PNG from the working directory, the program folder.
        Environment.CurrentDirectory = AppDomain.CurrentDomain.BaseDirectory
        ' Every TextEdit property whose name starts with "txto" is set to "1". This way each
        ' output box holds a number before a few are given the values the tests look for.
        For Each oProperty As Reflection.PropertyInfo In GetType(frmMAIN).GetProperties(Reflection.BindingFlags.Instance Or Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Public)
            If oProperty.PropertyType Is GetType(TextEdit) AndAlso oProperty.Name.StartsWith("txto") Then
                DirectCast(oProperty.GetValue(oForm), TextEdit).Text = "1"
            End If
        Next
        oForm.txtoWT_Airflow.Text = "4711"
        oForm.txtoZT_Airflow.Text = "4822"
        oForm.txto2WT_Efficiencydry.Text = "81,3"
        oForm.txto2ZT_Efficiencydry.Text = "79,4"
        oForm.txtAvailableWidth.Text = "1000"
        oForm.txtType.Text = sType
        oForm.txtExchanger_Quantity.Text = "1"
        oForm.txtExchanger_Width.Text = "600"
        oForm.lbxWisselaars.Items.Add("1x 600")
        ' The current type is set to TS-600 whatever sType is.
        SetPrivate(oForm, "CurSelWTWX", modCommon.ListWTWXTypes.Find(Function(p) p.WTWX_Type = "TS-600"))
        oForm.txtBarometricPressure.Text = "1013"
        ' The EN 308 boxes hold "NC", as after a run without that classification.
        oForm.txtNorm308_Capacity.Text = "NC"
        oForm.txtNorm308_Efficiency.Text = "NC"
        oForm.txtTotalWeight.Text = "250"
        oForm.CalculateForSeason = eSeason
        If bBypass Then
            ' Switching the bypass on asks whether to take the opening height; the closer says no.
            CloseDialogsWhile(Sub() oForm.chkBypass.Checked = True)
            oForm.txtBypass_Width.Text = "200"
        End If
        Return oForm
    End Function

End Class
