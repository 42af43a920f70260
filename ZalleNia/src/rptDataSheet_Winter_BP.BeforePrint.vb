' Fills a one-page data sheet for a heat exchanger with bypass just before the report renders,
' copying values from the `exchanger` object into labels and table cells. The BeforePrint handler
' first sets the type caption and chooses a picture and a pressure-difference note by testing the
' type string for "TST". It then writes sizes, norm figures and two blocks of air-state values,
' each block holding paired WT and WA columns. Last come the fixed licence text, the generation
' time, and the program and file version lines.
Imports System.Reflection
Imports DevExpress.XtraPrinting
Imports DevExpress.XtraReports.UI

Namespace ZalleNia
Partial Public Class rptDataSheet_Winter_BP
    Inherits DevExpress.XtraReports.UI.XtraReport

    ''' <summary>
    ''' Cells are paired by number (8/9, 14/15 and so on): in the handler the even cell gets the WT
    ''' value and the odd cell the matching WA value of one row.
    ''' </summary>
    Friend WithEvents XrTableCell8 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents XrTableCell9 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents XrTableCell14 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents XrTableCell15 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents XrTableCell20 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents XrTableCell21 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents XrTableCell26 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents XrTableCell27 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents XrTableCell32 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents XrTableCell33 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents XrTableCell38 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents XrTableCell39 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents XrTableCell50 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents XrTableCell51 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents XrTableCell56 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents XrTableCell57 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents XrTableCell62 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents XrTableCell63 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents XrTableCell68 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents XrTableCell69 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents XrTableCell74 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents XrTableCell75 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents XrTableCell80 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents XrTableCell81 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents XrTableCell86 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents XrTableCell87 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents XrTableCell92 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents XrTableCell93 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents XrTableCell98 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents XrTableCell99 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents XrTableCell104 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents XrTableCell105 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents XrTableCell110 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents XrTableCell111 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents XrTableCell117 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents XrLblExchanger_Type As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrLblTotalPrice As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrLblTotalWeight As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrLblBarometricPressure As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrLblExchanger_QuantityAndSizes As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrLblExchanger_Quantity As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrPictureBox4 As DevExpress.XtraReports.UI.XRPictureBox
    Friend WithEvents XrLblNorm308_Capacity As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrLblNorm308_Efficiency As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrLblExchanger_Height As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrLblExchanger_OpeningHeight As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrLblExchanger_Total_With As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrLblExchanger_Width As DevExpress.XtraReports.UI.XRLabel

    ''' <summary>
    ''' Runs on every print or preview, so each text is rebuilt from the current state of
    ''' `exchanger` rather than kept from an earlier run.
    ''' </summary>
    Private Sub rptDataSheet_BeforePrint(sender As Object, e As ComponentModel.CancelEventArgs) Handles Me.BeforePrint

        ' Joins the type, width and bypass width into one caption; for example type "TS", width
        ' 600 and bypass 200 give "TS - 600 - Bypass 200".
        XrLblExchanger_Type.Text = exchanger.Exchanger_Type & " - " & exchanger.Exchanger_Width.ToString & " - Bypass " & exchanger.Bypass_Width.ToString

        ' Frees the image from a previous run before it is replaced, because an image from
        ' Image.FromFile holds its file and graphics resources open until disposed.
        If XrPictureBox4.Image IsNot Nothing Then XrPictureBox4.Image.Dispose()

        ' InStr returns the 1-based position of "TST" or 0, and a nonzero value counts as True
        ' here, so any type containing "TST" takes the first branch. Testing "TST" rather than
        ' "TS" matters, since "TS" would also match TST types.
        If InStr(exchanger.Exchanger_Type, "TST") Then
            ' picture of TST
            XrPictureBox4.Image = Image.FromFile("TST_BP.PNG")
            ' The pressure-difference value comes from a per-type application setting, so TST and
            ' TS sheets can show different figures without code changes.
            XrTableCell_PressDiffOnDP.Text = "Influence of pressure difference on DP = " + (My.Settings.InfluenceOfPressureDifferenceOnDP_TST).ToString + " Pa"
        Else
            ' picture of TS
            XrPictureBox4.Image = Image.FromFile("TS_BP.PNG")
            XrTableCell_PressDiffOnDP.Text = "Influence of pressure difference on DP = " + (My.Settings.InfluenceOfPressureDifferenceOnDP_TS).ToString + " Pa"
        End If

        ' Non-string values are turned into text by implicit conversion on assignment, so the
        ' printed format is whatever the default ToString gives for the current culture.
        XrLblExchanger_Quantity.Text = exchanger.Exchanger_Quantity
        XrLblExchanger_QuantityAndSizes.Text = exchanger.Exchanger_QuantityAndSizes
        XrLblBarometricPressure.Text = exchanger.BarometricPressure
        XrLblTotalWeight.Text = exchanger.TotalWeight
        ' A price of exactly 0 prints the word "request" in place of a number; any other value,
        ' negative included, is printed as it is.
        If exchanger.TotalPrice = 0 Then
            XrLblTotalPrice.Text = "request"
        Else
            XrLblTotalPrice.Text = exchanger.TotalPrice
        End If

        XrLblNorm308_Capacity.Text = exchanger.Norm308_Capacity
        XrLblNorm308_Efficiency.Text = exchanger.Norm308_Efficiency

        XrLblExchanger_Length.Text = exchanger.Exchanger_Length
        XrLblExchanger_Width.Text = exchanger.Exchanger_Width
        XrLblExchanger_Bypass_With.Text = exchanger.Bypass_Width
        ' The two widths are added before conversion to text, so a width of 600 and a bypass of
        ' 200 print as "800" for the total.
        XrLblExchanger_Total_With.Text = exchanger.Exchanger_Width + exchanger.Bypass_Width
        XrLblExchanger_Height.Text = exchanger.Exchanger_height
        XrLblExchanger_OpeningHeight.Text = exchanger.Exchanger_OpeningHeight


        ' SIDE WINTER (WT) air
        XrTableCell8.Text = exchanger.oWT_Airflow
        ' First block (o prefix): airflow, actual airflow, temperature, water content, relative
        ' humidity and enthalpy for the WT and WA sides.
        XrTableCell9.Text = exchanger.oWA_Airflow
        XrTableCell14.Text = exchanger.oWT_Actualairflow
        XrTableCell15.Text = exchanger.oWA_Actualairflow
        XrTableCell20.Text = exchanger.oWT_Temp
        XrTableCell21.Text = exchanger.oWA_Temp
        XrTableCell26.Text = exchanger.oWT_Watercontent
        XrTableCell27.Text = exchanger.oWA_Watercontent
        XrTableCell32.Text = exchanger.oWT_RH
        XrTableCell33.Text = exchanger.oWA_RH
        XrTableCell38.Text = exchanger.oWT_Enthalpy
        XrTableCell39.Text = exchanger.oWA_Enthalpy

        ' Second block (o2 prefix) repeats the state rows and adds air velocity, pressure drop,
        ' mass flow and pressure drop at standard conditions.
        XrTableCell50.Text = exchanger.o2WT_Actualairflow
        XrTableCell51.Text = exchanger.o2WA_Actualairflow
        XrTableCell56.Text = exchanger.o2WT_Temp
        XrTableCell57.Text = exchanger.o2WA_Temp
        XrTableCell62.Text = exchanger.o2WT_Watercontent
        XrTableCell63.Text = exchanger.o2WA_Watercontent
        XrTableCell68.Text = exchanger.o2WT_RH
        XrTableCell69.Text = exchanger.o2WA_RH
        XrTableCell74.Text = exchanger.o2WT_Enthalpy
        XrTableCell75.Text = exchanger.o2WA_Enthalpy
        XrTableCell80.Text = exchanger.o2WT_Airvelocity
        XrTableCell81.Text = exchanger.o2WA_Airvelocity
        XrTableCell86.Text = exchanger.o2WT_Pressdrop
        XrTableCell87.Text = exchanger.o2WA_Pressdrop
        XrTableCell122.Text = exchanger.o2WT_ActualairMassflow
        XrTableCell123.Text = exchanger.o2WA_ActualairMassflow
        XrTableCell128.Text = exchanger.o2WT_PressdropStandardCondition
        XrTableCell129.Text = exchanger.o2WA_PressdropStandardCondition
        XrTableCell92.Text = exchanger.o2WT_Efficiencydry
        ' Efficiency is reported for the WT side only; the WA cell of each efficiency row gets a
        ' fixed dash.
        XrTableCell93.Text = "-"
        XrTableCell98.Text = exchanger.o2WT_Efficiencywet
        XrTableCell99.Text = "-"

        XrTableCell104.Text = exchanger.o2WT_Heatrecodry
        XrTableCell105.Text = exchanger.o2WA_Heatrecodry
        XrTableCell110.Text = exchanger.o2WT_Heatrecowet
        XrTableCell111.Text = exchanger.o2WA_Heatrecowet
        ' Condensation has a single cell, filled from the WA value only.
        XrTableCell117.Text = exchanger.o2WA_Condens

        ' The licence line is always this fixed text, whatever the settings or exchanger hold.
        XrLblLicensedTo.Text = "NO LICENSE"
        ' Uses local time from Now with a day-month-year, 24-hour pattern, so the stamp reflects
        ' the machine's clock at print time.
        XrLblDateTimeStamp.Text = "Datasheet generated on " + Format(Now, "dd-MM-yyyy - HH:mm")

        ' Reads the version resource of the running executable file; it feeds only the
        ' file-version line below.
        Dim myVersionInfo As FileVersionInfo = FileVersionInfo.GetVersionInfo(Application.ExecutablePath)

        ' GetExecutingAssembly is the assembly holding this report, which need not be the
        ' executable, so this can differ from the file version printed below.
        XrLblSoftwareVersion.Text = "Program version " + Assembly.GetExecutingAssembly().GetName().Version.ToString

        ' FileVersion is read from the executable's version resource, not from the assembly
        ' identity used above.
        XrLblFileVersion.Text = "File version " + myVersionInfo.FileVersion

        ' ProductName comes from the running application's product information, not from the
        ' report assembly.
        XrLblProgramName.Text = "Program name " + Application.ProductName

    End Sub


End Class
End Namespace
