Imports System.Drawing

''' <summary>
''' The input handlers of frmMAIN, reached by typing into its boxes (text changes
''' raise EditValueChanged), by OnLeave/OnClick and by the summer tile, on a form built as the
''' program's start builds it.
''' </summary>
Public Class InputHandlerTests

    ''' <summary>
    ''' Clicking the summer tile must set the season to Summer and move the summer input and output
    ''' panels and the units panel to fixed positions. It must also leave the summer input panel
    ''' shown and both winter panels hidden.
    ''' </summary>
    <Fact>
    Public Sub SummerTileLaysOutTheSummerPanelsAndSetsTheSeason()
        Using oForm As frmMAIN = NewMainForm()
            CallPrivate(oForm.TileSummer, "RaiseItemClick")

            Assert.Equal(frmMAIN.Season.Summer, oForm.CalculateForSeason)
            Assert.Equal(New Point(447, 335), oForm.panInputDataSummer.Location)
            Assert.Equal(New Point(162, 10), oForm.panOutputDataSummer.Location)
            Assert.Equal(New Point(296, 10), oForm.panOutputDataUnits.Location)
            ' The form is never shown, so Visible of its panels is False; Mono's own flag tells
            ' what Show and Hide set.
            Assert.True(GetPrivate(oForm.panInputDataSummer, "is_visible"))
            Assert.False(GetPrivate(oForm.panInputDataWinter, "is_visible"))
            Assert.False(GetPrivate(oForm.panOutputDataWinter, "is_visible"))
        End Using
    End Sub

    <Fact>
    Public Sub AirflowGivesMassFlowAndBackAtTheShownDensityWithoutLooping()
        Using oForm As frmMAIN = NewMainForm()
            oForm.txtBarometricPressure.Text = "1013"
            ' At 1013 hPa the form is expected to show a density of 1,2, written with a decimal
            ' comma. The conversions below use that shown value.
            Assert.Equal("1,2", oForm.txtAirDensity.Text)

            oForm.txtiWT_Airflow.Text = "1000"
            ' 1000 m³/h × 1,2 kg/m³ gives a mass flow of 1200 kg/h.
            Assert.Equal("1200", oForm.txtiWT_AirMassflow.Text)
            ' 1203 / 1,2 gives 1002, and 1002 * 1,2 would give 1202: the typed value stays.
            oForm.txtiZA_AirMassflow.Text = "1203"
            Assert.Equal("1002", oForm.txtiZA_Airflow.Text)
            Assert.Equal("1203", oForm.txtiZA_AirMassflow.Text)
            ' Typing into an input box must mark the form dirty.
            Assert.True(oForm.IsDirty)
        End Using
    End Sub

    ''' <summary>
    ''' 2500 mm splits into 2 × 833 + 1 × 834 = 2500, so the quantity is 3. A width of 150 mm is
    ''' below the 200 mm minimum, so the list holds the two-line message and the quantity stays
    ''' empty.
    ''' </summary>
    <Theory>
    <InlineData("2500", "2 x 833|1 x 834", "3")>
    <InlineData("150", "Minimal exchanger width = |200 mm", "")>
    Public Sub AvailableWidthGivesTheExchangerList(sWidth As String, sList As String, sQuantity As String)
        Using oForm As frmMAIN = NewMainForm()
            oForm.cmbExchanger_Type.Properties.Items.Add("TSK-600")
            ' The type is chosen before the width is typed, because the list is expected to follow
            ' the width's text change.
            oForm.cmbExchanger_Type.SelectedIndex = 0
            oForm.txtAvailableWidth.Text = sWidth

            ' With no bypass, the exchanger width takes the whole available width.
            Assert.Equal(sWidth, oForm.txtExchanger_Width.Text)
            ' Each list item is compared as text, in order, with the "|"-separated parts of the
            ' expected list.
            Assert.Equal(sList.Split("|"c), oForm.lbxWisselaars.Items.Cast(Of Object).Select(Function(o) CStr(o)))
            Assert.Equal(sQuantity, oForm.txtExchanger_Quantity.Text)
            ' The buttons only show and hide the flyout, read through the same Mono flag as in the
            ' summer test.
            CallPrivate(oForm.btnShow_FlyPopUpWisselaars, "OnClick", EventArgs.Empty)
            Assert.True(GetPrivate(oForm.FlyoutPanel1, "is_visible"))
            CallPrivate(oForm.btnClose_FlyPopUpWisselaars, "OnClick", EventArgs.Empty)
            Assert.False(GetPrivate(oForm.FlyoutPanel1, "is_visible"))
        End Using
    End Sub

    <Fact>
    Public Sub BypassHeightAndWinterAirflowGiveTheBypassWidth()
        Using oForm As frmMAIN = NewMainForm()
            ' The question whether to take the opening height is answered with Cancel.
            CloseDialogsWhile(Sub() oForm.chkBypass.Checked = True)
            oForm.txtAvailableWidth.Text = "2000"
            oForm.txtiWT_Airflow.Text = "3600"
            oForm.txtiZT_Airflow.Text = "3600"
            oForm.txtBypass_MaxAirVelocity.Text = "2"

            ' Both airflows are 3600 m³/h = 1 m³/s. At 2 m/s that needs 0,5 m², and over a height
            ' of 1 m that gives a bypass width of 500 mm. The remaining 2000 − 500 = 1500 mm goes
            ' to the exchanger.
            oForm.txtBypass_Height.Text = "1000"
            Assert.Equal("500", oForm.txtBypass_Width.Text)
            Assert.Equal("1500", oForm.txtExchanger_Width.Text)
            ' Working out the width leaves the typed maximum velocity as it is.
            Assert.Equal("2", oForm.txtBypass_MaxAirVelocity.Text)

            ' Doubling the winter airflow to 2 m³/s gives 2 / 2 / 1 = 1 m, so 1000 mm. The test
            ' expects this width once OnLeave of the airflow box has run.
            oForm.txtiWT_Airflow.Text = "7200"
            CallPrivate(oForm.txtiWT_Airflow, "OnLeave", EventArgs.Empty)
            Assert.Equal("1000", oForm.txtBypass_Width.Text)
        End Using
    End Sub

    <Fact>
    Public Sub CopyAndDefaultButtonsFillTheBoxes()
        Using oForm As frmMAIN = NewMainForm()
            oForm.txtBarometricPressure.Text = "1013"
            oForm.txtiWT_Airflow.Text = "500"
            ' Copying the winter airflow fills the other three airflow boxes. Each copied value
            ' then drives its own mass flow: 500 × 1,2 = 600.
            CallPrivate(oForm.btnCopyAirflowToAll, "OnClick", EventArgs.Empty)
            Assert.Equal({"500", "500", "500"}, {oForm.txtiWA_Airflow.Text, oForm.txtiZT_Airflow.Text, oForm.txtiZA_Airflow.Text})
            Assert.Equal("600", oForm.txtiZA_AirMassflow.Text)

            oForm.txtiWT_AirMassflow.Text = "1200"
            ' Going the other way, 1200 kg/h / 1,2 gives 1000 m³/h in each copied box.
            CallPrivate(oForm.btnCopyAirMassflowToAll, "OnClick", EventArgs.Empty)
            Assert.Equal({"1200", "1200", "1200"}, {oForm.txtiWA_AirMassflow.Text, oForm.txtiZT_AirMassflow.Text, oForm.txtiZA_AirMassflow.Text})
            Assert.Equal("1000", oForm.txtiZA_Airflow.Text)

            ' The defaults button puts the settings' temperatures and humidities back into the
            ' input boxes.
            CallPrivate(oForm.btnDefaultWaarden, "OnClick", EventArgs.Empty)
            Dim oSettings As Data_ProgramSettings = GetPrivate(oForm, "_ProgramSettings")
            Assert.Equal({CStr(oSettings.iWT_Temp), CStr(oSettings.iWT_RH), CStr(oSettings.iZA_Temp), CStr(oSettings.iZA_RH)},
                         {oForm.txtiWT_Temp.Text, oForm.txtiWT_RH.Text, oForm.txtiZA_Temp.Text, oForm.txtiZA_RH.Text})
        End Using
    End Sub

    <Fact>
    Public Sub UnreadableDensityWarnsAndConvertsNothing()
        Using oForm As frmMAIN = NewMainForm()
            oForm.txtAirDensity.Text = "x"

            ' An unreadable density must stop the conversion: exactly one dialog appears and the
            ' mass flow box stays empty.
            Dim lShown As List(Of String()) = CloseDialogsWhile(Sub() oForm.txtiWT_Airflow.Text = "1000")

            ' Element 0 of each captured dialog is its caption, as with "Preview - ..." in the
            ' report tests.
            Assert.Equal("Message", Assert.Single(lShown)(0))
            Assert.Equal("", oForm.txtiWT_AirMassflow.Text)
        End Using
    End Sub

End Class
