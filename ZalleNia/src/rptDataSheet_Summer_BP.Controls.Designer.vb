Imports DevExpress.XtraReports.UI

Namespace ZalleNia
Partial Class rptDataSheet_Summer_BP
    Inherits DevExpress.XtraReports.UI.XtraReport

    Friend WithEvents XrLabel16 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrLabel17 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrLblExchanger_Length As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrLabel19 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrLblExchanger_Bypass_With As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrLabel23 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrLblExchanger_Height As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrLblDateTimeStamp As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrLblLicensedTo As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrLblSoftwareVersion As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrLblFileVersion As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrLblProgramName As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrTableRow21 As XRTableRow
    Friend WithEvents XrTableCell2 As XRTableCell
    Friend WithEvents XrTableCell124 As XRTableCell
    Friend WithEvents XrTableCell125 As XRTableCell
    Friend WithEvents XrTableCell9 As XRTableCell
    Friend WithEvents XrTableRow22 As XRTableRow
    Friend WithEvents XrTableCell14 As XRTableCell
    Friend WithEvents XrTableCell130 As XRTableCell
    Friend WithEvents XrTableCell131 As XRTableCell
    Friend WithEvents XrTableCell21 As XRTableCell
    Friend WithEvents XrTableRow23 As XRTableRow
    Friend WithEvents XrTableCell_PressDiffOnDP As XRTableCell
    Friend WithEvents XrTableCell8 As XRTableCell
    Friend WithEvents XrTableCell15 As XRTableCell
    Friend WithEvents XrTableCell20 As XRTableCell
    Friend WithEvents XrPictureBox1 As XRPictureBox
End Class
End Namespace
