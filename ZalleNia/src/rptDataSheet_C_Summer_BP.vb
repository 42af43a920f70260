' Fills a printed datasheet for one exchanger from the object stored in the exchanger property,
' just before the report prints. The BeforePrint handler does all the work: it copies values from
' that object into labels and table cells, then adds a stamp with licence text, time and version.
' Because exchanger is typed as Object, every member read is late-bound and resolved at run time.
' A missing member or a Nothing exchanger therefore fails only when printing starts. The property
' must be assigned before the report is printed or previewed.
Imports System.ComponentModel
Imports System.Reflection

Namespace ZalleNia
Partial Public Class rptDataSheet_C_Summer_BP
    Inherits DevExpress.XtraReports.UI.XtraReport

    ''' <summary>
    ''' Table cells come in pairs: the lower-numbered cell of each pair receives the oZT or o2ZT
    ''' value and the next number receives the matching oZA or o2ZA value.
    ''' </summary>
    Friend WithEvents XrTableCell10 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents XrTableCell11 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents XrTableCell16 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents XrTableCell17 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents XrTableCell22 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents XrTableCell23 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents XrTableCell28 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents XrTableCell29 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents XrTableCell34 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents XrTableCell35 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents XrTableCell40 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents XrTableCell41 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents XrTableCell52 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents XrTableCell53 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents XrTableCell58 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents XrTableCell59 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents XrTableCell64 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents XrTableCell65 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents XrTableCell70 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents XrTableCell71 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents XrTableCell76 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents XrTableCell77 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents XrTableCell82 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents XrTableCell83 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents XrTableCell88 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents XrTableCell89 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents XrTableCell94 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents XrTableCell95 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents XrTableCell100 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents XrTableCell101 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents XrTableCell106 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents XrTableCell107 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents XrTableCell112 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents XrTableCell113 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents XrTableCell118 As DevExpress.XtraReports.UI.XRTableCell
    ''' <summary>
    ''' These labels show single exchanger figures, such as sizes, weight, price and the Norm308
    ''' results, and have no left/right pairing.
    ''' </summary>
    Friend WithEvents XrLblExchanger_Type As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrLblTotalPrice As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrLblTotalWeight As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrLblBarometricPressure As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrLblExchanger_QuantityAndSizes As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrLblExchanger_Quantity As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrLblNorm308_Capacity As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrLblNorm308_Efficiency As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrLblExchanger_OpeningHeight As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrLblExchanger_Total_With As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrLblExchanger_Width As DevExpress.XtraReports.UI.XRLabel

    ' PUBLIC
    Public Property exchanger As Object

    ' PRIVATE
    Private Sub rptDataSheet_BeforePrint(sender As Object, e As CancelEventArgs) Handles Me.BeforePrint

        ' Joins type, width and bypass width. For example, type "A", width 600 and bypass 200 give
        ' "A - 600 - Bypass 200"; this is the first late-bound read, so a Nothing exchanger fails
        ' here.
        XrLblExchanger_Type.Text = exchanger.Exchanger_Type & " - " & exchanger.Exchanger_Width.ToString & " - Bypass " & exchanger.Bypass_Width.ToString
        ' This value comes from application settings rather than from the exchanger, so it is the
        ' same on every datasheet.
        XrTableCell_PressDiffOnDP.Text = "Influence of pressure difference on DP = " & My.Settings.InfluenceOfPressureDifferenceOnDP_TSK.ToString & " Pa"

        ' These assignments convert whatever each member returns to text at run time, so a member
        ' returning a type that cannot convert to String fails here.
        XrLblExchanger_Quantity.Text = exchanger.Exchanger_Quantity
        XrLblExchanger_QuantityAndSizes.Text = exchanger.Exchanger_QuantityAndSizes
        XrLblBarometricPressure.Text = exchanger.BarometricPressure
        XrLblTotalWeight.Text = exchanger.TotalWeight
        ' Only a price exactly equal to zero is replaced by the word "request"; any other value,
        ' including a negative one, is printed as it is.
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
        ' The total is computed here instead of read from the object. It assumes both widths are
        ' numeric: 600 and 200 give "800", while two string values would be joined by the
        ' late-bound + instead of summed.
        XrLblExchanger_Total_With.Text = (exchanger.Exchanger_Width + exchanger.Bypass_Width)
        XrLblExchanger_Height.Text = exchanger.Exchanger_height
        XrLblExchanger_OpeningHeight.Text = exchanger.Exchanger_OpeningHeight

        ' SUMMER CONDITION
        XrTableCell10.Text = exchanger.oZT_Airflow
        ' The first block of rows, cells 10 to 41, uses the oZ values; the block starting at cell
        ' 52 uses the o2Z values.
        XrTableCell11.Text = exchanger.oZA_Airflow
        XrTableCell16.Text = exchanger.oZT_Actualairflow
        XrTableCell17.Text = exchanger.oZA_Actualairflow
        XrTableCell22.Text = exchanger.oZT_Temp
        XrTableCell23.Text = exchanger.oZA_Temp
        XrTableCell28.Text = exchanger.oZT_Watercontent
        XrTableCell29.Text = exchanger.oZA_Watercontent
        XrTableCell34.Text = exchanger.oZT_RH
        XrTableCell35.Text = exchanger.oZA_RH
        XrTableCell40.Text = exchanger.oZT_Enthalpy
        XrTableCell41.Text = exchanger.oZA_Enthalpy
        XrTableCell52.Text = exchanger.o2ZT_Actualairflow
        XrTableCell53.Text = exchanger.o2ZA_Actualairflow
        XrTableCell58.Text = exchanger.o2ZT_Temp
        XrTableCell59.Text = exchanger.o2ZA_Temp
        XrTableCell64.Text = exchanger.o2ZT_Watercontent
        XrTableCell65.Text = exchanger.o2ZA_Watercontent
        XrTableCell70.Text = exchanger.o2ZT_RH
        XrTableCell71.Text = exchanger.o2ZA_RH
        XrTableCell76.Text = exchanger.o2ZT_Enthalpy
        XrTableCell77.Text = exchanger.o2ZA_Enthalpy
        XrTableCell82.Text = exchanger.o2ZT_Airvelocity
        XrTableCell83.Text = exchanger.o2ZA_Airvelocity
        XrTableCell88.Text = exchanger.o2ZT_Pressdrop
        XrTableCell89.Text = exchanger.o2ZA_Pressdrop

        ' Mass flow and standard-condition pressure drop go to cells numbered outside the 10 to
        ' 118 run, but keep the same left/right pairing.
        XrTableCell124.Text = exchanger.o2ZT_ActualairMassflow
        XrTableCell125.Text = exchanger.o2ZA_ActualairMassflow

        XrTableCell130.Text = exchanger.o2ZT_PressdropStandardCondition
        XrTableCell131.Text = exchanger.o2ZA_PressdropStandardCondition

        ' The dry and wet efficiency rows have only an oZT value, so their right-hand cells get a
        ' fixed dash; the condensate row further down fills a single cell.
        XrTableCell94.Text = exchanger.o2ZT_Efficiencydry
        XrTableCell95.Text = "-"
        XrTableCell100.Text = exchanger.o2ZT_Efficiencywet
        XrTableCell101.Text = "-"
        XrTableCell106.Text = exchanger.o2ZT_Heatrecodry
        XrTableCell107.Text = exchanger.o2ZA_Heatrecodry
        XrTableCell112.Text = exchanger.o2ZT_Heatrecowet
        XrTableCell113.Text = exchanger.o2ZA_Heatrecowet
        XrTableCell118.Text = exchanger.o2ZT_Condens

        ' The licence label is fixed text and is not read from the exchanger or from settings.
        XrLblLicensedTo.Text = "NO LICENSE"
        ' Now is local time at the moment of printing, formatted as two-digit day-month-four-digit
        ' year followed by 24-hour hours and minutes.
        XrLblDateTimeStamp.Text = "Datasheet generated on " & Format(Now, "dd-MM-yyyy - HH:mm")

        ' Reads version data from the running executable's file on disk, which may be a different
        ' file from the assembly that contains this report.
        Dim version As FileVersionInfo = FileVersionInfo.GetVersionInfo(Application.ExecutablePath)
        ' Shows the assembly version. The next line shows the executable's file version, which is
        ' taken from a separate version attribute and need not match this one.
        XrLblSoftwareVersion.Text = "Program version " & Assembly.GetExecutingAssembly().GetName().Version.ToString()
        XrLblFileVersion.Text = "File version " & version.FileVersion

        ' ProductName is taken from the running application's product information, not from the
        ' exchanger data.
        XrLblProgramName.Text = "Program name " & Application.ProductName

    End Sub

End Class
End Namespace
