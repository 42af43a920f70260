' Fills a datasheet report with the results of one exchanger object just before the report prints.
' The BeforePrint handler copies each value into a label or table cell, so the exchanger property
' must be set before the report is previewed or printed. Every read goes through an Object-typed
' reference, so each member is resolved at run time, and a misspelled or missing member only fails
' when the report is generated. Besides the calculated values, the handler stamps the generation
' time, the assembly and file versions and the product name into footer labels.
Imports Microsoft.VisualBasic
Imports System
Imports System.ComponentModel
Imports System.Windows.Forms
Imports DevExpress.XtraReports.Parameters
Imports DevExpress.XtraReports.UI
Imports DevExpress.XtraReports.Configuration
Imports Microsoft.Win32
Imports System.Reflection
Imports System.Drawing.Printing
Imports System.IO

Namespace ZalleNia
Partial Public Class rptDataSheet_C_Summer
    Inherits DevExpress.XtraReports.UI.XtraReport

    ''' <summary>
    ''' These picture boxes, footer labels and extra table rows are used by the designer layout; of
    ''' them, only the labels and the cells in rows 21 to 23 get text in the handler below.
    ''' </summary>
    Friend WithEvents XrPictureBox2 As DevExpress.XtraReports.UI.XRPictureBox
    Friend WithEvents XrLblProgramName As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrLblFileVersion As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrLblSoftwareVersion As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrLblLicensedTo As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrLblDateTimeStamp As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrTableRow21 As DevExpress.XtraReports.UI.XRTableRow
    Friend WithEvents XrTableCell2 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents XrTableCell124 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents XrTableCell125 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents XrTableCell9 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents XrTableRow22 As DevExpress.XtraReports.UI.XRTableRow
    Friend WithEvents XrTableCell14 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents XrTableCell130 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents XrTableCell131 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents XrTableCell21 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents XrTableRow23 As DevExpress.XtraReports.UI.XRTableRow
    Friend WithEvents XrTableCell_PressDiffOnDP As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents XrTableCell8 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents XrTableCell15 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents XrTableCell20 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents XrPictureBox1 As DevExpress.XtraReports.UI.XRPictureBox

    ''' <summary>
    ''' Because it is typed Object, member reads on it are late bound, and each assignment to Text
    ''' relies on implicit conversion to String; if it is left Nothing, the first read in the
    ''' handler throws.
    ''' </summary>
    Public Property exchanger As Object

    ''' <summary>
    ''' Runs before layout on each print or preview, so the values shown are those the exchanger
    ''' holds at that moment; the cancel argument is never set.
    ''' </summary>
    Private Sub rptDataSheet_BeforePrint(sender As Object, e As System.ComponentModel.CancelEventArgs) Handles Me.BeforePrint

        ' Type and width are joined with a spaced dash, so a type "A" with width 1200 gives "A -
        ' 1200".
        XrLblExchanger_Type.Text = exchanger.Exchanger_Type & " - " & exchanger.Exchanger_Width.ToString
        ' This value comes from application settings rather than the exchanger, so changing the
        ' setting changes every datasheet generated afterwards.
        XrTableCell_PressDiffOnDP.Text = "Influence of pressure difference on DP = " & My.Settings.InfluenceOfPressureDifferenceOnDP_TSK.ToString & " Pa"

        XrLblExchanger_Quantity.Text = exchanger.Exchanger_Quantity
        XrLblExchanger_QuantityAndSizes.Text = exchanger.Exchanger_QuantityAndSizes
        XrLblBarometricPressure.Text = exchanger.BarometricPressure
        XrLblTotalWeight.Text = exchanger.TotalWeight

        ' A price of exactly zero is printed as the word "request" instead of 0; any other value
        ' is printed as it stands.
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

        ' Each oZT/oZA pair fills two adjacent cells of one row, with the ZT value in the first
        ' column and the ZA value in the second.
        XrTableCell10.Text = exchanger.oZT_Airflow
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

        ' The o2-prefixed values fill the lower block of rows in the same two-column pattern.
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

        XrTableCell124.Text = exchanger.o2ZT_ActualairMassflow
        XrTableCell125.Text = exchanger.o2ZA_ActualairMassflow

        XrTableCell130.Text = exchanger.o2ZT_PressdropStandardCondition
        XrTableCell131.Text = exchanger.o2ZA_PressdropStandardCondition

        XrTableCell94.Text = exchanger.o2ZT_Efficiencydry
        ' Dry and wet efficiency are shown only for ZT, and the second column gets a fixed dash.
        XrTableCell95.Text = "-"

        XrTableCell100.Text = exchanger.o2ZT_Efficiencywet
        XrTableCell101.Text = "-"

        XrTableCell106.Text = exchanger.o2ZT_Heatrecodry
        XrTableCell107.Text = exchanger.o2ZA_Heatrecodry

        XrTableCell112.Text = exchanger.o2ZT_Heatrecowet
        XrTableCell113.Text = exchanger.o2ZA_Heatrecowet

        ' Only a ZT value exists for this row, so no second cell is written.
        XrTableCell118.Text = exchanger.o2ZT_Condens

        ' The text is fixed and does not depend on any licence state.
        XrLblLicensedTo.Text = "NO LICENSE"

        ' Uses local time, formatted as two-digit day, month and four-digit year, followed by
        ' 24-hour hours and minutes.
        XrLblDateTimeStamp.Text = "Datasheet generated on " & Format(Now(), "dd-MM-yyyy - HH:mm")

        ' Reads the version resource embedded in the running executable file; this supplies the
        ' file version shown in the footer.
        Dim myAppVersion = System.Diagnostics.FileVersionInfo.GetVersionInfo(Application.ExecutablePath)

        ' The assembly version is shown here. The next label uses the executable's file version,
        ' which can differ from it.
        XrLblSoftwareVersion.Text = "Program version " & [Assembly].GetExecutingAssembly().GetName().Version.ToString
        XrLblFileVersion.Text = "File version " & myAppVersion.FileVersion
        ' The product name comes from the entry assembly's product attribute.
        XrLblProgramName.Text = "Program name " & Application.ProductName

    End Sub

End Class
End Namespace
