' Fills a DevExpress report data sheet from a late-bound exchanger object just before the report
' prints. The single BeforePrint handler copies the object's properties into labels and table
' cells, chooses a picture and a pressure-difference note depending on whether the type text
' contains "TST", shows "request" in place of a zero price, and finally stamps the generation
' time, a fixed license text and the program and version details. The exchanger property must be
' assigned before printing, because every step of the handler reads from it. Because the object is
' typed as Object, each property name is resolved only at run time, which needs Option Strict Off.
Namespace ZalleNia
Partial Public Class rptDataSheet_Summer
    Inherits DevExpress.XtraReports.UI.XtraReport

    ''' <summary>
    ''' Table cells are filled mostly in pairs: the first cell of a pair takes an oZT_ or o2ZT_
    ''' value and the next cell takes the matching oZA_ or o2ZA_ value.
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
    Friend WithEvents XrLblExchanger_OpeningHeight As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrLblExchanger_Width As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrLblExchanger_Length As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrLblExchanger_Height As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrLblNorm308_Capacity As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrLblNorm308_Efficiency As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrLblProgramName As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrLblFileVersion As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrLblSoftwareVersion As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrLblLicensedTo As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrLblDateTimeStamp As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrTableCell124 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents XrTableCell125 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents XrTableCell130 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents XrTableCell131 As DevExpress.XtraReports.UI.XRTableCell
    ''' <summary>
    ''' Its text is set in both branches of the TST check, so it always reflects the exchanger
    ''' currently being printed.
    ''' </summary>
    Friend WithEvents XrTableCell_PressDiffOnDP As DevExpress.XtraReports.UI.XRTableCell

    ''' <summary>
    ''' A missing or misspelled member on this object fails only when the report prints, not at
    ''' compile time, and a Nothing value fails at the first access in the handler.
    ''' </summary>
    Public Property exchanger As Object

    ''' <summary>
    ''' Every label and cell text is reassigned on each print, so printing again after changing
    ''' exchanger shows the new values.
    ''' </summary>
    Private Sub rptDataSheet_BeforePrint(sender As Object, e As System.ComponentModel.CancelEventArgs) Handles Me.BeforePrint
        ' The & operator converts the late-bound type to text, so a type "X" with width 600 shows
        ' "X - 600".
        XrLblExchanger_Type.Text = exchanger.Exchanger_Type & " - " & exchanger.Exchanger_Width.ToString
        ' Image.FromFile keeps its file open until the image is disposed, so the previous picture
        ' is released before a new one replaces it on a repeated print.
        If XrPictureBox4.Image IsNot Nothing Then XrPictureBox4.Image.Dispose()
        ' InStr returns the 1-based position of "TST" or 0, and any nonzero result counts as True;
        ' "AB-TST" gives 4 and takes this branch, while "AB-TS" gives 0 and falls to the TS
        ' branch.
        If InStr(exchanger.Exchanger_Type, "TST") Then
            ' The file name is relative, so it is looked up in the current working directory, and
            ' a missing file makes Image.FromFile throw FileNotFoundException.
            XrPictureBox4.Image = Drawing.Image.FromFile("TST.PNG")
            ' The pressure figure comes from the TST-specific application setting and is shown in
            ' pascals.
            XrTableCell_PressDiffOnDP.Text = "Influence of pressure difference on DP = " & My.Settings.InfluenceOfPressureDifferenceOnDP_TST.ToString & " Pa"
        Else
            XrPictureBox4.Image = Drawing.Image.FromFile("TS.PNG")
            XrTableCell_PressDiffOnDP.Text = "Influence of pressure difference on DP = " & My.Settings.InfluenceOfPressureDifferenceOnDP_TS.ToString & " Pa"
        End If
        ' Each late-bound value is converted implicitly to String on assignment, so numbers appear
        ' in their default text form.
        XrLblExchanger_Quantity.Text = exchanger.Exchanger_Quantity
        XrLblExchanger_QuantityAndSizes.Text = exchanger.Exchanger_QuantityAndSizes
        XrLblBarometricPressure.Text = exchanger.BarometricPressure
        XrLblTotalWeight.Text = exchanger.TotalWeight
        ' A price of zero is treated as "no price available": 0 prints "request", while 1250
        ' prints "1250".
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

        ' The first block of rows uses the o-prefixed members and the later block uses the
        ' o2-prefixed ones, each with a ZT column followed by a ZA column.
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

        ' Only a ZT value exists for the dry and wet efficiency rows, so the ZA cell is filled
        ' with a dash.
        XrTableCell94.Text = exchanger.o2ZT_Efficiencydry
        XrTableCell95.Text = "-"

        XrTableCell100.Text = exchanger.o2ZT_Efficiencywet
        XrTableCell101.Text = "-"

        XrTableCell106.Text = exchanger.o2ZT_Heatrecodry
        XrTableCell107.Text = exchanger.o2ZA_Heatrecodry

        XrTableCell112.Text = exchanger.o2ZT_Heatrecowet
        XrTableCell113.Text = exchanger.o2ZA_Heatrecowet

        ' The condensate row has a single cell, filled only from the ZT side.
        XrTableCell118.Text = exchanger.o2ZT_Condens

        ' This text is fixed and not read from the exchanger or from settings.
        XrLblLicensedTo.Text = "NO LICENSE"
        ' Now is local time; the pattern gives a two-digit day and month, a four-digit year and a
        ' 24-hour clock, such as "07-11-" followed by the year and " - 09:05".
        XrLblDateTimeStamp.Text = "Datasheet generated on " & Format(Now, "dd-MM-yyyy - HH:mm")

        ' Reads the version resource embedded in the running executable file, which is separate
        ' from the assembly version read by reflection.
        Dim versionInfo As FileVersionInfo = FileVersionInfo.GetVersionInfo(Application.ExecutablePath)
        ' Shows the assembly version, while the next line shows the file version read above, so
        ' the two lines can differ.
        XrLblSoftwareVersion.Text = "Program version " & System.Reflection.Assembly.GetExecutingAssembly().GetName().Version.ToString()
        ' If the executable carries no file version, FileVersion is Nothing, and & treats it as
        ' empty text, so the label shows just "File version ".
        XrLblFileVersion.Text = "File version " & versionInfo.FileVersion
        ' Application.ProductName comes from the entry assembly's product attribute, so it stays
        ' the same whichever exchanger is being printed.
        XrLblProgramName.Text = "Program name " & Application.ProductName

    End Sub

End Class
End Namespace
