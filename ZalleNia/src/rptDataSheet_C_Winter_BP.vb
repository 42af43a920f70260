' Fills a printed data sheet for an exchanger when the report's BeforePrint event fires, copying
' values from the `exchanger` object and application settings into labels and table cells. The
' partial class declares the controls it writes to, and the single handler sets every text in one
' pass. Most values are copied straight across. The price falls back to a fixed word when it is
' zero, the total width is computed from two properties, and the footer gets a timestamp and two
' version strings. System.Reflection is imported for the assembly version in the footer.
Imports System.Reflection

Namespace ZalleNia
Partial Public Class rptDataSheet_C_Winter_BP
    Inherits DevExpress.XtraReports.UI.XtraReport

    ''' <summary>
    ''' Most cells come in consecutive pairs such as 8/9 and 14/15. In BeforePrint the lower number
    ''' takes a oWT_ or o2WT_ value and the higher one the matching oWA_ or o2WA_ value.
    ''' XrTableCell117 has no partner.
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
    ''' <summary>
    ''' Shows type, width and bypass width joined into one line, not the type alone.
    ''' </summary>
    Friend WithEvents XrLblExchanger_Type As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrLblTotalPrice As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrLblTotalWeight As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrLblBarometricPressure As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrLblExchanger_QuantityAndSizes As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrLblExchanger_Quantity As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrLblNorm308_Capacity As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrLblNorm308_Efficiency As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrLblExchanger_Height As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrLblExchanger_OpeningHeight As DevExpress.XtraReports.UI.XRLabel
    ''' <summary>
    ''' Shows the exchanger width plus the bypass width, computed in BeforePrint rather than read
    ''' from a single property.
    ''' </summary>
    Friend WithEvents XrLblExchanger_Total_With As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrLblExchanger_Width As DevExpress.XtraReports.UI.XRLabel

    ''' <summary>
    ''' Just prints the general datasheet
    ''' </summary>
    Private Sub rptDataSheet_BeforePrint(ByVal sender As Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles Me.BeforePrint

        ' Joins three values with fixed separators. For example, type X with width 600 and bypass
        ' 200 prints "X - 600 - Bypass 200".
        XrLblExchanger_Type.Text = exchanger.Exchanger_Type & " - " & exchanger.Exchanger_Width.ToString & " - Bypass " & exchanger.Bypass_Width.ToString
        ' The setting is read each time the report prints, so a changed setting shows on the next
        ' print without rebuilding the report.
        XrTableCell_PressDiffOnDP.Text = "Influence of pressure difference on DP = " & My.Settings.InfluenceOfPressureDifferenceOnDP_TSK.ToString & " Pa"

        ' Text is a string, so any non-string property value here and below is converted
        ' implicitly when assigned.
        XrLblExchanger_Quantity.Text = exchanger.Exchanger_Quantity 'Quantity
        XrLblExchanger_QuantityAndSizes.Text = exchanger.Exchanger_QuantityAndSizes 'Quantity and Sizes pre filled
        XrLblBarometricPressure.Text = exchanger.BarometricPressure 'Barometric Pressure
        XrLblTotalWeight.Text = exchanger.TotalWeight 'Total Weight
        ' Only an exact zero is replaced by "request". Any other value, including a negative one,
        ' prints as it is.
        If exchanger.TotalPrice = 0 Then
            XrLblTotalPrice.Text = "request"
        Else
            XrLblTotalPrice.Text = exchanger.TotalPrice
        End If
        XrLblNorm308_Capacity.Text = exchanger.Norm308_Capacity
        XrLblNorm308_Efficiency.Text = exchanger.Norm308_Efficiency
        ' XrLblExchanger_Length and XrLblExchanger_Bypass_With are set here like the declared
        ' labels.
        XrLblExchanger_Length.Text = exchanger.Exchanger_Length
        XrLblExchanger_Width.Text = exchanger.Exchanger_Width
        XrLblExchanger_Bypass_With.Text = exchanger.Bypass_Width
        ' When both properties are numeric, they are added before the result becomes text, so 600
        ' and 200 give "800", not "600200".
        XrLblExchanger_Total_With.Text = exchanger.Exchanger_Width + exchanger.Bypass_Width
        XrLblExchanger_Height.Text = exchanger.Exchanger_height
        XrLblExchanger_OpeningHeight.Text = exchanger.Exchanger_OpeningHeight


        'AirflowMAX
        XrTableCell8.Text = exchanger.oWT_Airflow
        ' These six rows use the oWT_/oWA_ values. The rows from XrTableCell50 onward use the
        ' o2WT_/o2WA_ set instead.
        XrTableCell9.Text = exchanger.oWA_Airflow

        'Actual Airflow
        XrTableCell14.Text = exchanger.oWT_Actualairflow
        XrTableCell15.Text = exchanger.oWA_Actualairflow

        'Temp
        XrTableCell20.Text = exchanger.oWT_Temp
        XrTableCell21.Text = exchanger.oWA_Temp

        'Water content
        XrTableCell26.Text = exchanger.oWT_Watercontent
        XrTableCell27.Text = exchanger.oWA_Watercontent

        'RH
        XrTableCell32.Text = exchanger.oWT_RH
        XrTableCell33.Text = exchanger.oWA_RH

        'Enthalpy
        XrTableCell38.Text = exchanger.oWT_Enthalpy
        XrTableCell39.Text = exchanger.oWA_Enthalpy

        'Actual Airflow
        XrTableCell50.Text = exchanger.o2WT_Actualairflow
        ' This second block repeats the airflow, temperature, water content, RH and enthalpy rows
        ' from the o2WT_/o2WA_ values. It then adds velocity, pressure drop, mass flow and
        ' efficiency rows.
        XrTableCell51.Text = exchanger.o2WA_Actualairflow

        'Temp
        XrTableCell56.Text = exchanger.o2WT_Temp
        XrTableCell57.Text = exchanger.o2WA_Temp

        'Water content
        XrTableCell62.Text = exchanger.o2WT_Watercontent
        XrTableCell63.Text = exchanger.o2WA_Watercontent

        'RH
        XrTableCell68.Text = exchanger.o2WT_RH
        XrTableCell69.Text = exchanger.o2WA_RH

        'Enthalpy
        XrTableCell74.Text = exchanger.o2WT_Enthalpy
        XrTableCell75.Text = exchanger.o2WA_Enthalpy

        'Air velocity
        XrTableCell80.Text = exchanger.o2WT_Airvelocity
        XrTableCell81.Text = exchanger.o2WA_Airvelocity

        'Pressure drop
        XrTableCell86.Text = exchanger.o2WT_Pressdrop
        XrTableCell87.Text = exchanger.o2WA_Pressdrop

        'actual airflow mass
        XrTableCell122.Text = exchanger.o2WT_ActualairMassflow
        ' Cells 122/123 and 128/129 follow the same tube/air pairing as the rest, even though they
        ' sit outside the numeric order of the other rows.
        XrTableCell123.Text = exchanger.o2WA_ActualairMassflow

        'Pressure drop at standard condition
        XrTableCell128.Text = exchanger.o2WT_PressdropStandardCondition
        XrTableCell129.Text = exchanger.o2WA_PressdropStandardCondition

        'Efficiency Sensible
        XrTableCell92.Text = exchanger.o2WT_Efficiencydry
        ' Sensible efficiency is taken only from the o2WT_ side, so the paired cell always shows a
        ' dash.
        XrTableCell93.Text = "-"


        ' Wet efficiency uses the same layout: a value from o2WT_ and a fixed dash in the paired
        ' cell.
        XrTableCell98.Text = exchanger.o2WT_Efficiencywet
        XrTableCell99.Text = "-"

        'Heat recovery dry
        XrTableCell104.Text = exchanger.o2WT_Heatrecodry
        ' Heat recovery rows, unlike the efficiency rows, fill both cells of each pair.
        XrTableCell105.Text = exchanger.o2WA_Heatrecodry

        'Heat recovery Wet
        XrTableCell110.Text = exchanger.o2WT_Heatrecowet
        XrTableCell111.Text = exchanger.o2WA_Heatrecowet

        'Condensate
        XrTableCell117.Text = exchanger.o2WA_Condens


        ' The license label always gets this fixed text, whatever the exchanger data.
        XrLblLicensedTo.Text = "NO LICENSE"
        ' Now gives local time, formatted as two-digit day, month and four-digit year, followed by
        ' 24-hour hours and minutes.
        XrLblDateTimeStamp.Text = "Datasheet generated on " & Format(Now(), "dd-MM-yyyy - HH:mm")

        'Show versions
        Dim myVersionInfo As FileVersionInfo = FileVersionInfo.GetVersionInfo(Application.ExecutablePath)

        ' This is the version of the assembly containing this report. The next line takes the
        ' file version of the executable, and the two can differ.
        XrLblSoftwareVersion.Text = "Program version " & Assembly.GetExecutingAssembly.GetName.Version.ToString
        ' FileVersion comes from the running executable's version resource. If that resource has
        ' no file version, concatenation with Nothing leaves just "File version ".
        XrLblFileVersion.Text = "File version " & myVersionInfo.FileVersion
        ' ProductName is the Windows Forms application's product name, not the report's name.
        XrLblProgramName.Text = "Program name " & Application.ProductName


    End Sub
End Class
End Namespace
