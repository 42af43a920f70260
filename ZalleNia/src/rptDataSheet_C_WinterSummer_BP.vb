Namespace ZalleNia
Partial Public Class rptDataSheet_C_WinterSummer_BP
    Inherits DevExpress.XtraReports.UI.XtraReport

    ''' <summary>
    ''' Fills the sheet from exchanger just before the report renders, the winter (WT/WA) columns
    ''' as rptDataSheet_C_Winter_BP does and the summer (ZT/ZA) columns as rptDataSheet_C_Summer_BP does.
    ''' </summary>
    Private Sub rptDataSheet_BeforePrint(sender As Object, e As System.ComponentModel.CancelEventArgs) Handles Me.BeforePrint
        ' Builds the heading from type, core width and bypass width, so a 600 core with a 200
        ' bypass reads as the type followed by " - 600 - Bypass 200".
        XrLblExchanger_Type.Text = exchanger.Exchanger_Type & " - " & exchanger.Exchanger_Width.ToString & " - Bypass " & exchanger.Bypass_Width.ToString
        ' The pressure note always uses the TSK setting. Nothing here branches on the exchanger
        ' type or swaps a picture, unlike the single-season sheets that choose between the TST and
        ' TS settings.
        XrTableCell_PressDiffOnDP.Text = "Influence of pressure difference on DP = " & My.Settings.InfluenceOfPressureDifferenceOnDP_TSK.ToString & " Pa"

        ' These labels take the exchanger values through implicit conversion to text, so number
        ' formatting follows the machine's culture.
        XrLblExchanger_Quantity.Text = exchanger.Exchanger_Quantity
        XrLblExchanger_QuantityAndSizes.Text = exchanger.Exchanger_QuantityAndSizes
        XrLblBarometricPressure.Text = exchanger.BarometricPressure
        XrLblTotalWeight.Text = exchanger.TotalWeight
        ' Only an exact zero switches to the "request" text. Any other value, negative included,
        ' is printed unchanged.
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
        ' The two widths are added before the result becomes text. With numeric widths of 600 and
        ' 200 this label shows 800, while the heading above shows the two parts separately.
        XrLblExchanger_Total_With.Text = exchanger.Exchanger_Width + exchanger.Bypass_Width
        XrLblExchanger_Height.Text = exchanger.Exchanger_height
        XrLblExchanger_OpeningHeight.Text = exchanger.Exchanger_OpeningHeight

        'Winter conditions
        XrTableCell8.Text = exchanger.oWT_Airflow
        ' Each winter row fills a WT cell and the WA cell numbered one higher, such as 8 and 9
        ' here. The summer pair of the same row sits two numbers above, at 10 and 11.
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

        ' From this row down, the o2-prefixed members supply the values. The o-prefixed members
        ' fill only the six rows above.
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
        ' The WA column has no efficiency figure, so it gets a dash to keep the row filled. The
        ' same holds for wet efficiency below.
        XrTableCell93.Text = "-"

        XrTableCell98.Text = exchanger.o2WT_Efficiencywet
        XrTableCell99.Text = "-"

        XrTableCell104.Text = exchanger.o2WT_Heatrecodry
        XrTableCell105.Text = exchanger.o2WA_Heatrecodry

        XrTableCell110.Text = exchanger.o2WT_Heatrecowet
        XrTableCell111.Text = exchanger.o2WA_Heatrecowet

        ' In winter the single condensate cell takes the WA value, whereas the summer row further
        ' down takes the ZT value.
        XrTableCell117.Text = exchanger.o2WA_Condens

        'Summer conditions
        XrTableCell10.Text = exchanger.oZT_Airflow
        ' Same row layout as winter, offset by two: 10/11 pairs with 8/9, 16/17 with 14/15, and so
        ' on up to 130/131 with 128/129.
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

        XrTableCell94.Text = exchanger.o2ZT_Efficiencydry
        ' The summer efficiency rows mirror winter: the ZT figure is printed and the ZA cell shows
        ' a dash.
        XrTableCell95.Text = "-"
        XrTableCell100.Text = exchanger.o2ZT_Efficiencywet
        XrTableCell101.Text = "-"
        XrTableCell106.Text = exchanger.o2ZT_Heatrecodry
        XrTableCell107.Text = exchanger.o2ZA_Heatrecodry
        XrTableCell112.Text = exchanger.o2ZT_Heatrecowet
        XrTableCell113.Text = exchanger.o2ZA_Heatrecowet
        XrTableCell118.Text = exchanger.o2ZT_Condens

        ' This text is fixed and does not depend on the exchanger or any setting.
        XrLblLicensedTo.Text = "NO LICENSE"
        ' Local time, day first, 24-hour clock, no seconds.
        XrLblDateTimeStamp.Text = "Datasheet generated on " & Format(Now(), "dd-MM-yyyy - HH:mm")

        XrLblSoftwareVersion.Text = "Program version " & System.Reflection.Assembly.GetExecutingAssembly.GetName.Version.ToString
        ' Reads the executable's file version on every print without keeping it in a local.
        XrLblFileVersion.Text = "File version " & System.Diagnostics.FileVersionInfo.GetVersionInfo(Application.ExecutablePath).FileVersion
        ' Taken from the running application, so it shows the host program's product name
        ' whichever assembly contains this report.
        XrLblProgramName.Text = "Program name " & Application.ProductName

    End Sub
End Class
End Namespace
