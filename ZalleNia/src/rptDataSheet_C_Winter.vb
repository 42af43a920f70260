' Fills a printable datasheet for one heat exchanger, using the DevExpress report's BeforePrint
' event. The caller assigns the exchanger property first. The handler then copies its values into
' labels and table cells and adds a settings value, a generation timestamp and version details of
' the running executable. Because exchanger is untyped, every member read in the handler is
' resolved only at run time.
Imports System.ComponentModel
Imports System.IO
Imports System.Reflection

Namespace ZalleNia
Partial Public Class rptDataSheet_C_Winter
    Inherits DevExpress.XtraReports.UI.XtraReport

    ''' <summary>
    ''' These controls belong to the report layout; WithEvents allows handlers in this class to
    ''' attach to them with Handles clauses.
    ''' </summary>
    Friend WithEvents XrPictureBox2 As DevExpress.XtraReports.UI.XRPictureBox
    Friend WithEvents XrTableRow21 As DevExpress.XtraReports.UI.XRTableRow
    Friend WithEvents XrTableCell4 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents XrTableCell122 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents XrTableCell123 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents XrTableCell11 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents XrTableRow22 As DevExpress.XtraReports.UI.XRTableRow
    Friend WithEvents XrTableCell16 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents XrTableCell128 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents XrTableCell129 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents XrTableCell23 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents XrLblProgramName As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrLblFileVersion As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrLblSoftwareVersion As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrLblLicensedTo As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrLblDateTimeStamp As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrTableRow23 As DevExpress.XtraReports.UI.XRTableRow
    Friend WithEvents XrTableCell_PressDiffOnDP As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents XrTableCell10 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents XrTableCell17 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents XrTableCell22 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents XrPictureBox1 As DevExpress.XtraReports.UI.XRPictureBox

    ''' <summary>
    ''' Declared without a type, so it is Object and every member access below is late bound; it
    ''' must be assigned before the report prints.
    ''' </summary>
    Public Property exchanger
    ''' <summary>
    ''' Runs each time the report is about to render, so changing the exchanger and printing again
    ''' refreshes every field.
    ''' </summary>
    Private Sub rptDataSheet_BeforePrint(sender As Object, e As CancelEventArgs) Handles Me.BeforePrint

        With Me
            ' Joins type and width with a dash; for a type "X" and width 600 the label reads "X -
            ' 600".
            XrLblExchanger_Type.Text = exchanger.Exchanger_Type & " - " & exchanger.Exchanger_Width.ToString
            ' This value comes from the application settings rather than from the exchanger, so it
            ' is the same on every sheet.
            XrTableCell_PressDiffOnDP.Text = "Influence of pressure difference on DP = " & My.Settings.InfluenceOfPressureDifferenceOnDP_TSK.ToString & " Pa"
        End With

        XrLblExchanger_Quantity.Text = exchanger.Exchanger_Quantity
        XrLblExchanger_QuantityAndSizes.Text = exchanger.Exchanger_QuantityAndSizes

        XrLblBarometricPressure.Text = exchanger.BarometricPressure
        XrLblTotalWeight.Text = exchanger.TotalWeight

        ' A zero price prints as the word "request" instead of a number; for example 0 gives
        ' "request" and 1250 gives "1250".
        If exchanger.TotalPrice = 0 Then
            XrLblTotalPrice.Text = "request"
        Else
            XrLblTotalPrice.Text = exchanger.TotalPrice
        End If

        XrLblNorm308_Capacity.Text = exchanger.Norm308_Capacity
        XrLblNorm308_Efficiency.Text = exchanger.Norm308_Efficiency
        XrLblExchanger_Length.Text = exchanger.Exchanger_Length
        XrLblExchanger_Width.Text = exchanger.Exchanger_Width
        XrLblExchanger_Height.Text = exchanger.Exchanger_height
        XrLblExchanger_OpeningHeight.Text = exchanger.Exchanger_OpeningHeight
        ' Each row pairs an oWT_ value with the matching oWA_ value, placed in adjacent cells of
        ' the same row.
        XrTableCell8.Text = exchanger.oWT_Airflow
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


        ' The o2-prefixed values fill a second block of rows with the same oWT/oWA column pairing.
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

        ' Mass flow and the standard-condition pressure drop go into the rows that are declared as
        ' fields at the top of this class.
        XrTableCell122.Text = exchanger.o2WT_ActualairMassflow
        XrTableCell123.Text = exchanger.o2WA_ActualairMassflow
        XrTableCell128.Text = exchanger.o2WT_PressdropStandardCondition
        XrTableCell129.Text = exchanger.o2WA_PressdropStandardCondition


        ' Only oWT efficiencies are printed; the oWA cells of both efficiency rows get a fixed
        ' dash.
        XrTableCell92.Text = exchanger.o2WT_Efficiencydry
        XrTableCell93.Text = "-"
        XrTableCell98.Text = exchanger.o2WT_Efficiencywet
        XrTableCell99.Text = "-"

        XrTableCell104.Text = exchanger.o2WT_Heatrecodry
        XrTableCell105.Text = exchanger.o2WA_Heatrecodry
        XrTableCell110.Text = exchanger.o2WT_Heatrecowet
        XrTableCell111.Text = exchanger.o2WA_Heatrecowet
        ' Condensation has a single cell, filled from the oWA value only.
        XrTableCell117.Text = exchanger.o2WA_Condens


        ' The licence label always shows this fixed text and is never read from anything.
        XrLblLicensedTo.Text = "NO LICENSE"
        ' Uses day-month-year order and a 24-hour clock taken at the moment the report prints.
        XrLblDateTimeStamp.Text = "Datasheet generated on " & Format(Now, "dd-MM-yyyy - HH:mm")

        ' Reads version resources from the file of the running executable.
        Dim myFileVersionInfo As FileVersionInfo = FileVersionInfo.GetVersionInfo(Application.ExecutablePath)
        ' The assembly version and the executable's file version are read from different sources, so
        ' the two version labels can differ.
        XrLblSoftwareVersion.Text = "Program version " & Assembly.GetExecutingAssembly.GetName().Version.ToString
        XrLblFileVersion.Text = "File version " & myFileVersionInfo.FileVersion
        ' Application.ProductName comes from the entry assembly's product information.
        XrLblProgramName.Text = "Program name " & Application.ProductName
    End Sub

End Class
End Namespace
