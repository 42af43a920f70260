' Declares part of the main form as designer-generated fields: several editor controls, including
' a group of proposal-type check boxes and two bar buttons, plus private fields for a season, a
' mode string, an engine instance, a security key and a data path, none of them initialized here.
Imports DevExpress.Export
Imports DevExpress.Data.Helpers
Imports DevExpress.Drawing
Imports DevExpress.XtraEditors.Repository
Imports DevExpress.XtraGrid
Imports DevExpress.XtraGrid.Columns
Imports DevExpress.XtraGrid.Views.Base


Namespace ZalleNia
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class frmMAIN
    Inherits System.Windows.Forms.Form

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    ''' <summary>
    ''' WithEvents lets handlers elsewhere in this partial class bind to these controls through
    ''' Handles clauses.
    ''' </summary>
    Friend WithEvents LabelControl73 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents chkProposeType_TSK As DevExpress.XtraEditors.CheckEdit
    Friend WithEvents chkProposeType_TST As DevExpress.XtraEditors.CheckEdit
    Friend WithEvents chkProposeType_GSK As DevExpress.XtraEditors.CheckEdit
    Friend WithEvents chkProposeType_GS As DevExpress.XtraEditors.CheckEdit
    Friend WithEvents chkProposeType_GSKomb As DevExpress.XtraEditors.CheckEdit
    Friend WithEvents btnBar_ResultToExcel As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents btnBar_OpenTalrarioBase As DevExpress.XtraEditors.SimpleButton



    ''' <summary>
    ''' With no initializer, this field holds the Season type's default value until it is assigned.
    ''' </summary>
    Private _CalculateForSeason As Season

    Private mMode As String

    Private oInterface As braretia.Eng.Talrario.TalrarioEngine
    ' Property voor SecurityKey
    Private _SecurityKey As String
    ' Property voor DataPath
    Private _DataPath As String


End Class
End Namespace
