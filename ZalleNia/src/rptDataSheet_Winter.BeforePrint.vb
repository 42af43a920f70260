' Fills a winter-conditions datasheet from one late-bound object just before the report prints.
' The BeforePrint handler reads members of the exchanger property and copies them into labels and
' table cells. It picks a picture and a pressure-difference note by whether the type text contains
' "TST". A zero price prints as "request", and the handler finishes with license text, a timestamp
' and version details from the running executable. The exchanger property must be set before
' printing, because late-bound member access fails on Nothing.
Imports DevExpress.XtraPrinting
Imports DevExpress.XtraReports.UI
Imports System.IO
Imports System.ComponentModel
Namespace ZalleNia
Partial Public Class rptDataSheet_Winter
    Inherits DevExpress.XtraReports.UI.XtraReport

    ''' <summary>
    ''' Climatic table cells come in pairs: the lower number of each pair takes an oWT or o2WT
    ''' member, and the higher one takes the matching oWA or o2WA member, so the two columns line up
    ''' row by row.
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
    ''' Header labels each receive one exchanger member as text, with no formatting applied, so
    ''' numbers appear in whatever default string form the object's values convert to.
    ''' </summary>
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

    ''' <summary>
    ''' Declared as Object, so every member read below is resolved at runtime; a misspelled or
    ''' absent member fails only when the report prints, not at compile time.
    ''' </summary>
    Public Property exchanger As Object

    ''' <summary>
    ''' Reassigns the text of every control it touches on each run, so no value set here carries
    ''' over from an earlier print or preview.
    ''' </summary>
    Private Sub rptDataSheet_BeforePrint(sender As Object, e As CancelEventArgs) Handles Me.BeforePrint

        'Label 'Main details about Heat Recovery Unit"
        XrLblExchanger_Type.Text = exchanger.Exchanger_Type & " - " & exchanger.Exchanger_Width.ToString

        ' Keeps the current picture so it is released only after the new one is assigned; the
        ' picture box never points at a disposed image.
        Dim previousImage As Image = XrPictureBox4.Image
        ' InStr returns a 1-based position or 0, and any nonzero result counts as True; for a type
        ' of "AB-TST" it returns 4, so the TST picture and setting are used, while a type without
        ' "TST" returns 0 and takes the TS branch.
        If InStr(exchanger.Exchanger_Type, "TST") Then
            ' The relative file name is resolved against the process's current working directory;
            ' Image.FromFile throws if the file is absent and keeps the file locked while the
            ' image lives.
            XrPictureBox4.Image = Image.FromFile("TST.PNG") 'Set Picture box4 image
            ' The Pa value comes from the user setting matching the chosen picture, so the note
            ' and the drawing describe the same variant.
            XrTableCell_PressDiffOnDP.Text = "Influence of pressure difference on DP = " & My.Settings.InfluenceOfPressureDifferenceOnDP_TST.ToString & " Pa"
        Else
            XrPictureBox4.Image = Image.FromFile("TS.PNG") 'Set Picture box4 image
            XrTableCell_PressDiffOnDP.Text = "Influence of pressure difference on DP = " & My.Settings.InfluenceOfPressureDifferenceOnDP_TS.ToString & " Pa"
        End If
        ' Disposing the replaced image frees its file handle and memory when the report is printed
        ' again; the check skips disposal when the box held no image.
        If previousImage IsNot Nothing Then previousImage.Dispose()

        XrLblExchanger_Quantity.Text = exchanger.Exchanger_Quantity
        XrLblExchanger_QuantityAndSizes.Text = exchanger.Exchanger_QuantityAndSizes
        XrLblBarometricPressure.Text = exchanger.BarometricPressure
        XrLblTotalWeight.Text = exchanger.TotalWeight
        ' An exact total of 0 means there is no price, so the label reads "request"; every other
        ' value, negative ones included, is printed as is.
        If exchanger.TotalPrice = 0 Then
            XrLblTotalPrice.Text = "request"
        Else
            XrLblTotalPrice.Text = exchanger.TotalPrice 'Value over current Heat Recovery Unit
        End If

        XrLblNorm308_Capacity.Text = exchanger.Norm308_Capacity
        XrLblNorm308_Efficiency.Text = exchanger.Norm308_Efficiency

        'Main data of Heat Recovery Unit
        XrLblExchanger_Length.Text = exchanger.Exchanger_Length
        XrLblExchanger_Width.Text = exchanger.Exchanger_Width
        XrLblExchanger_Height.Text = exchanger.Exchanger_height
        XrLblExchanger_OpeningHeight.Text = exchanger.Exchanger_OpeningHeight

        'CLIMATIC DATA RESULT TABLE - Winter conditions
        'Outside Conditions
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

        'Outlet Conditions
        XrTableCell50.Text = exchanger.o2WT_Actualairflow
        ' Outlet rows use the o2-prefixed members in the same two-column pairing as the outside
        ' rows.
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

        'Heat Recovery Unit Efficiency
        XrTableCell92.Text = exchanger.o2WT_Efficiencydry
        ' Efficiency is filled only in the first column; the second column shows a dash in both
        ' the dry and wet rows.
        XrTableCell93.Text = "-"

        XrTableCell98.Text = exchanger.o2WT_Efficiencywet
        XrTableCell99.Text = "-"

        'Heat recovered from Heat Recovery Unit
        XrTableCell104.Text = exchanger.o2WT_Heatrecodry
        ' Heat recovered, unlike efficiency, has a value in both columns for the dry and wet
        ' cases.
        XrTableCell105.Text = exchanger.o2WA_Heatrecodry

        XrTableCell110.Text = exchanger.o2WT_Heatrecowet
        ' After this last pair, the condensate row fills a single cell from the second column's
        ' member. The footer then gets a fixed "NO LICENSE" text and a day-month-year, 24-hour
        ' timestamp.
        XrTableCell111.Text = exchanger.o2WA_Heatrecowet

        'Condensate drip out
        XrTableCell117.Text = exchanger.o2WA_Condens

        'License status
        XrLblLicensedTo.Text = "NO LICENSE"

        'Datasheet date and time stamp
        XrLblDateTimeStamp.Text = "Datasheet generated on " & Format(Now, "dd-MM-yyyy - HH:mm")


        'Reads the version, program name and program version and prints those on report
        Dim fvi As FileVersionInfo = FileVersionInfo.GetVersionInfo(Application.ExecutablePath)

        'Update software version
        XrLblSoftwareVersion.Text = "Program version " & System.Reflection.Assembly.GetExecutingAssembly().GetName().Version.ToString

        'update file version 
        XrLblFileVersion.Text = "File version " & fvi.FileVersion

        'update program name
        XrLblProgramName.Text = "Program name " & Application.ProductName

    End Sub
End Class
End Namespace
