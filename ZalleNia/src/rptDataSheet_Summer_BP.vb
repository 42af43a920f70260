' Fills a DevExpress datasheet report for one heat exchanger with a bypass, just before it prints.
' A caller sets the late-bound `exchanger` object, and the BeforePrint handler then reads its
' members and copies them into labels and table cells. The handler also picks a diagram image from
' the exchanger type, and adds a pressure-influence note taken from application settings. It ends
' with a generation timestamp and version details about the running program. Every value is read
' again on each print, so changes to `exchanger` appear the next time the report is generated.
Imports DevExpress.XtraReports.UI
Imports System.Drawing.Printing
Imports System.Reflection
Imports System.IO
Imports System.ComponentModel
Namespace ZalleNia
Partial Public Class rptDataSheet_Summer_BP
    Inherits DevExpress.XtraReports.UI.XtraReport

    ''' <summary>
    ''' The numbered cells are filled in pairs, such as 10 and 11 or 16 and 17, where the lower
    ''' number gets the ZT value and the higher gets the ZA value of the same row.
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
    Friend WithEvents XrLblExchanger_Type As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrLblTotalPrice As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrLblTotalWeight As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrLblBarometricPressure As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrLblExchanger_QuantityAndSizes As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrLblExchanger_Quantity As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrPictureBox4 As DevExpress.XtraReports.UI.XRPictureBox
    Friend WithEvents XrLblNorm308_Capacity As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrLblNorm308_Efficiency As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrLblExchanger_OpeningHeight As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrLblExchanger_Total_With As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrLblExchanger_Width As DevExpress.XtraReports.UI.XRLabel

#Region "Variables"
    ''' <summary>
    ''' This must be set before the report prints, because the handler uses its members without
    ''' checking for Nothing. Being typed Object, each member is resolved at run time, so a member
    ''' the object lacks fails only when printing.
    ''' </summary>
    Public Property exchanger As Object
#End Region

#Region "Exchanger Datasheet (Engineering)"
    ''' <summary>
    ''' Runs each time the report is about to render, so the output always shows the current state
    ''' of `exchanger`.
    ''' </summary>
    Private Sub rptDataSheet_BeforePrint(sender As Object, e As CancelEventArgs) Handles Me.BeforePrint
        '============================================================
        'Refresh datasheet with datas
        '============================================================
        'Exc
        XrLblExchanger_Type.Text = exchanger.Exchanger_Type & " - " & exchanger.Exchanger_Width.ToString & " - Bypass " & _
                                    exchanger.Bypass_Width.ToString

        'Norm308 Label
        Dim oldImage As Image = XrPictureBox4.Image
        ' InStr returns the 1-based position of "TST", or 0 if it is absent, and the If treats any
        ' nonzero result as True. For example, a type containing "TST" at position 2 takes the TST
        ' branch, while one containing only "TS" returns 0 and falls to the TS branch.
        If InStr(exchanger.Exchanger_Type, "TST") Then
            ' Image.FromFile resolves the relative name against the current working directory, and
            ' it keeps the file open until the image is disposed.
            XrPictureBox4.Image = Image.FromFile("TST_BP.PNG")
            XrTableCell_PressDiffOnDP.Text = "Influence of pressure difference on DP = " & My.Settings.InfluenceOfPressureDifferenceOnDP_TST.ToString & " Pa"
        Else
            XrPictureBox4.Image = Image.FromFile("TS_BP.PNG")
            XrTableCell_PressDiffOnDP.Text = "Influence of pressure difference on DP = " & My.Settings.InfluenceOfPressureDifferenceOnDP_TS.ToString & " Pa"
        End If
        ' The previous image is disposed only after the new one is assigned, so the picture box
        ' never holds a disposed image. On a first print, oldImage is Nothing and nothing is
        ' released.
        If oldImage IsNot Nothing Then oldImage.Dispose()

        ' Each assignment relies on run-time conversion of the exchanger member to String.
        XrLblExchanger_Quantity.Text = exchanger.Exchanger_Quantity
        XrLblExchanger_QuantityAndSizes.Text = exchanger.Exchanger_QuantityAndSizes
        XrLblBarometricPressure.Text = exchanger.BarometricPressure
        XrLblTotalWeight.Text = exchanger.TotalWeight
        ' A price of zero is shown as the word "request" instead of 0.
        If exchanger.TotalPrice = 0 Then
            XrLblTotalPrice.Text = "request"
        Else
            XrLblTotalPrice.Text = exchanger.TotalPrice
        End If

        'Norm308
        XrLblNorm308_Capacity.Text = exchanger.Norm308_Capacity
        XrLblNorm308_Efficiency.Text = exchanger.Norm308_Efficiency

        'Exc size
        XrLblExchanger_Length.Text = exchanger.Exchanger_Length
        XrLblExchanger_Width.Text = exchanger.Exchanger_Width
        XrLblExchanger_Bypass_With.Text = exchanger.Bypass_Width
        ' The operator is chosen at run time from the operand types; with numeric widths of 600
        ' and 200, the label shows 800.
        XrLblExchanger_Total_With.Text = exchanger.Exchanger_Width + exchanger.Bypass_Width
        XrLblExchanger_Height.Text = exchanger.Exchanger_height
        XrLblExchanger_OpeningHeight.Text = exchanger.Exchanger_OpeningHeight


        'Summer
        XrTableCell10.Text = exchanger.oZT_Airflow
        ' Summer rows run in the order airflow, actual airflow, temperature, water content, RH and
        ' enthalpy, each with a ZT/ZA pair.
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


        'Winter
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

        ' These mass-flow and standard-condition pressure-drop cells sit outside the even-numbered
        ' sequence but follow the same ZT/ZA pairing.
        XrTableCell124.Text = exchanger.o2ZT_ActualairMassflow
        XrTableCell125.Text = exchanger.o2ZA_ActualairMassflow
        XrTableCell130.Text = exchanger.o2ZT_PressdropStandardCondition
        XrTableCell131.Text = exchanger.o2ZA_PressdropStandardCondition
        XrTableCell94.Text = exchanger.o2ZT_Efficiencydry
        ' Efficiency rows show only the ZT value, and the ZA column gets a dash.
        XrTableCell95.Text = "-"
        XrTableCell100.Text = exchanger.o2ZT_Efficiencywet
        XrTableCell101.Text = "-"
        XrTableCell106.Text = exchanger.o2ZT_Heatrecodry
        XrTableCell107.Text = exchanger.o2ZA_Heatrecodry
        XrTableCell112.Text = exchanger.o2ZT_Heatrecowet
        XrTableCell113.Text = exchanger.o2ZA_Heatrecowet
        ' Condensation has a single value, taken from the ZT side.
        XrTableCell118.Text = exchanger.o2ZT_Condens

        'Licence date
        XrLblLicensedTo.Text = "NO LICENSE"
        ' The timestamp is day-month-year followed by 24-hour time, in the order given by the
        ' format string.
        XrLblDateTimeStamp.Text = "Datasheet generated on " & Format(Now, "dd-MM-yyyy - HH:mm")

        ' The file version is read from the executable on disk, while the program version below
        ' comes from the assembly containing this report, so the two can differ.
        Dim myVersionInfo As System.Diagnostics.FileVersionInfo = System.Diagnostics.FileVersionInfo.GetVersionInfo(Application.ExecutablePath)
        XrLblSoftwareVersion.Text = "Program version " & System.Reflection.Assembly.GetExecutingAssembly().GetName().Version.ToString
        XrLblFileVersion.Text = "File version " & myVersionInfo.FileVersion
        ' ProductName comes from the product attribute of the running application.
        XrLblProgramName.Text = "Program name " & Application.ProductName

    End Sub
#End Region

End Class
End Namespace
