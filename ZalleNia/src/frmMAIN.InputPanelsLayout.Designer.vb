#Region "Imports"

Imports DevExpress.Utils
Imports DevExpress.XtraEditors
Imports System.ComponentModel
Imports braretia.Eng.Talrario

#End Region

Namespace ZalleNia
   Partial Public Class frmMAIN
      Inherits System.Windows.Forms.Form

      <DebuggerStepThrough()>
      Private Sub InitializeComponentPart2()
         '
         'LabelControl14
         '
         Me.LabelControl14.Name = "LabelControl14"
         Me.LabelControl14.Size = New System.Drawing.Size(22, 13)
         Me.LabelControl14.TabIndex = 53
         Me.LabelControl14.Text = "mm"
         '
         'txtExchanger_Width
         '
         Me.txtExchanger_Width.EditValue = "0"
         Me.txtExchanger_Width.EnterMoveNextControl = True
         Me.txtExchanger_Width.Location = New System.Drawing.Point(157, 228)
         Me.txtExchanger_Width.Name = "txtExchanger_Width"
         Me.txtExchanger_Width.Properties.Appearance.BackColor = System.Drawing.Color.Silver
         Me.txtExchanger_Width.Properties.Appearance.Options.UseBackColor = True
         Me.txtExchanger_Width.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.UltraFlat
         Me.txtExchanger_Width.Properties.ReadOnly = True
         Me.txtExchanger_Width.Size = New System.Drawing.Size(66, 20)
         Me.txtExchanger_Width.TabIndex = 8
         Me.txtExchanger_Width.ToolTip = "exchanger width without bypass width"
         '
         'LabelControl15
         '
         Me.LabelControl15.Appearance.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
         Me.LabelControl15.Appearance.ForeColor = System.Drawing.Color.White
         Me.LabelControl15.Location = New System.Drawing.Point(45, 231)
         Me.LabelControl15.Name = "LabelControl15"
         Me.LabelControl15.Size = New System.Drawing.Size(93, 13)
         Me.LabelControl15.TabIndex = 51
         Me.LabelControl15.Text = "Exchanger width"
         '
         'LabelControl12
         '
         Me.LabelControl12.Appearance.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
         Me.LabelControl12.Appearance.ForeColor = System.Drawing.Color.White
         Me.LabelControl12.Location = New System.Drawing.Point(226, 202)
         Me.LabelControl12.Name = "LabelControl12"
         Me.LabelControl12.Size = New System.Drawing.Size(22, 13)
         Me.LabelControl12.TabIndex = 50
         Me.LabelControl12.Text = "mm"
         '
         'txtBypass_Width
         '
         Me.txtBypass_Width.EditValue = "0"
         Me.txtBypass_Width.EnterMoveNextControl = True
         Me.txtBypass_Width.Location = New System.Drawing.Point(157, 202)
         Me.txtBypass_Width.Name = "txtBypass_Width"
         Me.txtBypass_Width.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.UltraFlat
         Me.txtBypass_Width.Size = New System.Drawing.Size(66, 20)
         Me.txtBypass_Width.TabIndex = 7
         Me.txtBypass_Width.ToolTip = "width"
         '
         'LabelControl13
         '
         Me.LabelControl13.Appearance.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
         Me.LabelControl13.Appearance.ForeColor = System.Drawing.Color.White
         Me.LabelControl13.Location = New System.Drawing.Point(64, 205)
         Me.LabelControl13.Name = "LabelControl13"
         Me.LabelControl13.Size = New System.Drawing.Size(74, 13)
         Me.LabelControl13.TabIndex = 48
         Me.LabelControl13.Text = "Bypass width"
         '
         'LabelControl11
         '
         Me.LabelControl11.Appearance.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
         Me.LabelControl11.Appearance.ForeColor = System.Drawing.Color.White
         Me.LabelControl11.Location = New System.Drawing.Point(226, 176)
         Me.LabelControl11.Name = "LabelControl11"
         Me.LabelControl11.Size = New System.Drawing.Size(22, 13)
         Me.LabelControl11.TabIndex = 47
         Me.LabelControl11.Text = "mm"
         '
         'txtBypass_Height
         '
         Me.txtBypass_Height.EditValue = "0"
         Me.txtBypass_Height.EnterMoveNextControl = True
         Me.txtBypass_Height.Location = New System.Drawing.Point(157, 176)
         Me.txtBypass_Height.Name = "txtBypass_Height"
         Me.txtBypass_Height.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.UltraFlat
         Me.txtBypass_Height.Size = New System.Drawing.Size(66, 20)
         Me.txtBypass_Height.TabIndex = 6
         Me.txtBypass_Height.ToolTip = "height"
         '
         'LabelControl10
         '
         Me.LabelControl10.Appearance.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
         Me.LabelControl10.Appearance.ForeColor = System.Drawing.Color.White
         Me.LabelControl10.Location = New System.Drawing.Point(59, 179)
         Me.LabelControl10.Name = "LabelControl10"
         Me.LabelControl10.Size = New System.Drawing.Size(79, 13)
         Me.LabelControl10.TabIndex = 45
         Me.LabelControl10.Text = "Bypass height"
         '
         'LabelControl8
         '
         Me.LabelControl8.Appearance.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
         Me.LabelControl8.Appearance.ForeColor = System.Drawing.Color.White
         Me.LabelControl8.Location = New System.Drawing.Point(226, 150)
         Me.LabelControl8.Name = "LabelControl8"
         Me.LabelControl8.Size = New System.Drawing.Size(23, 13)
         Me.LabelControl8.TabIndex = 44
         Me.LabelControl8.Text = "m/s"
         '
         'txtBypass_MaxAirVelocity
         '
         Me.txtBypass_MaxAirVelocity.EditValue = "0"
         Me.txtBypass_MaxAirVelocity.EnterMoveNextControl = True
         Me.txtBypass_MaxAirVelocity.Location = New System.Drawing.Point(157, 150)
         Me.txtBypass_MaxAirVelocity.Name = "txtBypass_MaxAirVelocity"
         Me.txtBypass_MaxAirVelocity.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.UltraFlat
         Me.txtBypass_MaxAirVelocity.Size = New System.Drawing.Size(66, 20)
         Me.txtBypass_MaxAirVelocity.TabIndex = 5
         Me.txtBypass_MaxAirVelocity.ToolTip = "air velocity "
         '
         'LabelControl9
         '
         Me.LabelControl9.Appearance.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
         Me.LabelControl9.Appearance.ForeColor = System.Drawing.Color.White
         Me.LabelControl9.Location = New System.Drawing.Point(29, 153)
         Me.LabelControl9.Name = "LabelControl9"
         Me.LabelControl9.Size = New System.Drawing.Size(109, 13)
         Me.LabelControl9.TabIndex = 42
         Me.LabelControl9.Text = "Bypass air velocity "
         '
         'LabelControl7
         '
         Me.LabelControl7.Appearance.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
         Me.LabelControl7.Appearance.ForeColor = System.Drawing.Color.White
         Me.LabelControl7.Location = New System.Drawing.Point(49, 128)
         Me.LabelControl7.Name = "LabelControl7"
         Me.LabelControl7.Size = New System.Drawing.Size(89, 13)
         Me.LabelControl7.TabIndex = 41
         Me.LabelControl7.Text = "Bypass Yes / No"
         '
         'chkBypass
         '
         Me.chkBypass.EnterMoveNextControl = True
         Me.chkBypass.Location = New System.Drawing.Point(157, 125)
         Me.chkBypass.Name = "chkBypass"
         Me.chkBypass.Properties.Caption = ""
         Me.chkBypass.Size = New System.Drawing.Size(75, 19)
         Me.chkBypass.TabIndex = 4
         Me.chkBypass.ToolTip = "bypass selection"
         '
         'LabelControl5
         '
         Me.LabelControl5.Appearance.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
         Me.LabelControl5.Appearance.ForeColor = System.Drawing.Color.White
         Me.LabelControl5.Location = New System.Drawing.Point(226, 98)
         Me.LabelControl5.Name = "LabelControl5"
         Me.LabelControl5.Size = New System.Drawing.Size(9, 13)
         Me.LabelControl5.TabIndex = 39
         Me.LabelControl5.Text = "#"
         '
         'txtExchanger_Quantity
         '
         Me.txtExchanger_Quantity.EditValue = ""
         Me.txtExchanger_Quantity.EnterMoveNextControl = True
         Me.txtExchanger_Quantity.Location = New System.Drawing.Point(157, 98)
         Me.txtExchanger_Quantity.Name = "txtExchanger_Quantity"
         Me.txtExchanger_Quantity.Properties.Appearance.BackColor = System.Drawing.Color.Silver
         Me.txtExchanger_Quantity.Properties.Appearance.Options.UseBackColor = True
         Me.txtExchanger_Quantity.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.UltraFlat
         Me.txtExchanger_Quantity.Properties.Mask.EditMask = "f0"
         Me.txtExchanger_Quantity.Properties.ReadOnly = True
         Me.txtExchanger_Quantity.Size = New System.Drawing.Size(66, 20)
         Me.txtExchanger_Quantity.TabIndex = 3
         '
         'LabelControl6
         '
         Me.LabelControl6.Appearance.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
         Me.LabelControl6.Appearance.ForeColor = System.Drawing.Color.White
         Me.LabelControl6.Location = New System.Drawing.Point(11, 101)
         Me.LabelControl6.Name = "LabelControl6"
         Me.LabelControl6.Size = New System.Drawing.Size(127, 13)
         Me.LabelControl6.TabIndex = 37
         Me.LabelControl6.Text = "Number of exchangers"
         '
         'LabelControl4
         '
         Me.LabelControl4.Appearance.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
         Me.LabelControl4.Appearance.ForeColor = System.Drawing.Color.White
         Me.LabelControl4.Location = New System.Drawing.Point(226, 72)
         Me.LabelControl4.Name = "LabelControl4"
         Me.LabelControl4.Size = New System.Drawing.Size(22, 13)
         Me.LabelControl4.TabIndex = 36
         Me.LabelControl4.Text = "mm"
         '
         'txtAvailableWidth
         '
         Me.txtAvailableWidth.EditValue = ""
         Me.txtAvailableWidth.EnterMoveNextControl = True
         Me.txtAvailableWidth.Location = New System.Drawing.Point(157, 72)
         Me.txtAvailableWidth.Name = "txtAvailableWidth"
         Me.txtAvailableWidth.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.UltraFlat
         Me.txtAvailableWidth.Properties.Mask.EditMask = "f1"
         Me.txtAvailableWidth.Properties.Mask.ShowPlaceHolders = False
         Me.txtAvailableWidth.Size = New System.Drawing.Size(66, 20)
         Me.txtAvailableWidth.TabIndex = 2
         Me.txtAvailableWidth.ToolTip = "enter exchanger width"
         '
         'LabelControl3
         '
         Me.LabelControl3.Appearance.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
         Me.LabelControl3.Appearance.ForeColor = System.Drawing.Color.White
         Me.LabelControl3.Location = New System.Drawing.Point(52, 75)
         Me.LabelControl3.Name = "LabelControl3"
         Me.LabelControl3.Size = New System.Drawing.Size(86, 13)
         Me.LabelControl3.TabIndex = 34
         Me.LabelControl3.Text = "Available width"
         '
         'LabelControl2
         '
         Me.LabelControl2.Appearance.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
         Me.LabelControl2.Appearance.ForeColor = System.Drawing.Color.White
         Me.LabelControl2.Location = New System.Drawing.Point(50, 49)
         Me.LabelControl2.Name = "LabelControl2"
         Me.LabelControl2.Size = New System.Drawing.Size(88, 13)
         Me.LabelControl2.TabIndex = 33
         Me.LabelControl2.Text = "Exchanger type"
         '
         'cmbExchanger_Type
         '
         Me.cmbExchanger_Type.EditValue = ""
         Me.cmbExchanger_Type.EnterMoveNextControl = True
         Me.cmbExchanger_Type.Location = New System.Drawing.Point(157, 46)
         Me.cmbExchanger_Type.Name = "cmbExchanger_Type"
         Me.cmbExchanger_Type.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.UltraFlat
         Me.cmbExchanger_Type.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
         Me.cmbExchanger_Type.Size = New System.Drawing.Size(149, 20)
         Me.cmbExchanger_Type.TabIndex = 1
         Me.cmbExchanger_Type.ToolTip = "select exchanger type"
         '
         'panInputData2
         '
         Me.panInputData2.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
         Me.panInputData2.Controls.Add(Me.LabelControl88)
         Me.panInputData2.Controls.Add(Me.btnCopyAirMassflowToAll)
         Me.panInputData2.Controls.Add(Me.LabelControl86)
         Me.panInputData2.Controls.Add(Me.LabelControl85)
         Me.panInputData2.Controls.Add(Me.txtAirDensity)
         Me.panInputData2.Controls.Add(Me.btnCopyAirflowToAll)
         Me.panInputData2.Controls.Add(Me.btnDefaultWaarden)
         Me.panInputData2.Controls.Add(Me.LabelControl24)
         Me.panInputData2.Controls.Add(Me.LabelControl23)
         Me.panInputData2.Controls.Add(Me.LabelControl16)
         Me.panInputData2.Location = New System.Drawing.Point(308, 336)
         Me.panInputData2.LookAndFeel.SkinName = "Visual Studio 2013 Dark"
         Me.panInputData2.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.UltraFlat
         Me.panInputData2.LookAndFeel.UseDefaultLookAndFeel = False
         Me.panInputData2.Name = "panInputData2"
         Me.panInputData2.Size = New System.Drawing.Size(141, 189)
         Me.panInputData2.TabIndex = 33
         '
         'LabelControl88
         '
         Me.LabelControl88.Appearance.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
         Me.LabelControl88.Appearance.ForeColor = System.Drawing.Color.White
         Me.LabelControl88.Location = New System.Drawing.Point(74, 27)
         Me.LabelControl88.Name = "LabelControl88"
         Me.LabelControl88.Size = New System.Drawing.Size(32, 13)
         Me.LabelControl88.TabIndex = 68
         Me.LabelControl88.Text = "(20°C)"
         '
         'btnCopyAirMassflowToAll
         '
         Me.btnCopyAirMassflowToAll.Appearance.BackColor = System.Drawing.Color.LightSlateGray
         Me.btnCopyAirMassflowToAll.Appearance.Options.UseBackColor = True
         Me.btnCopyAirMassflowToAll.Image = My.Resources.Resources.Arrowhead_Right_24
         Me.btnCopyAirMassflowToAll.Location = New System.Drawing.Point(112, 78)
         Me.btnCopyAirMassflowToAll.LookAndFeel.SkinName = "Visual Studio 2013 Dark"
         Me.btnCopyAirMassflowToAll.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.UltraFlat
         Me.btnCopyAirMassflowToAll.LookAndFeel.UseDefaultLookAndFeel = False
         Me.btnCopyAirMassflowToAll.Name = "btnCopyAirMassflowToAll"
         Me.btnCopyAirMassflowToAll.Size = New System.Drawing.Size(26, 20)
         Me.btnCopyAirMassflowToAll.TabIndex = 12
         Me.btnCopyAirMassflowToAll.Text = "->>"
         Me.btnCopyAirMassflowToAll.ToolTip = "copy supply air mass flow to all others"
         '
         'LabelControl86
         '
         Me.LabelControl86.Appearance.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
         Me.LabelControl86.Appearance.ForeColor = System.Drawing.Color.White
         Me.LabelControl86.Location = New System.Drawing.Point(7, 79)
         Me.LabelControl86.Name = "LabelControl86"
         Me.LabelControl86.Size = New System.Drawing.Size(75, 13)
         Me.LabelControl86.TabIndex = 67
         Me.LabelControl86.Text = "Air mass flow"
         '
         'LabelControl85
         '
         Me.LabelControl85.Appearance.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
         Me.LabelControl85.Appearance.ForeColor = System.Drawing.Color.White
         Me.LabelControl85.Location = New System.Drawing.Point(7, 27)
         Me.LabelControl85.Name = "LabelControl85"
         Me.LabelControl85.Size = New System.Drawing.Size(61, 13)
         Me.LabelControl85.TabIndex = 66
         Me.LabelControl85.Text = "Air density"
         '
         'txtAirDensity
         '
         Me.txtAirDensity.EditValue = "1.2"
         Me.txtAirDensity.Enabled = False
         Me.txtAirDensity.EnterMoveNextControl = True
         Me.txtAirDensity.Location = New System.Drawing.Point(112, 24)
         Me.txtAirDensity.Name = "txtAirDensity"
         Me.txtAirDensity.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.UltraFlat
         Me.txtAirDensity.Properties.Mask.EditMask = "d"
         Me.txtAirDensity.Size = New System.Drawing.Size(26, 20)
         Me.txtAirDensity.TabIndex = 10
         Me.txtAirDensity.ToolTip = "current air density"
         '
         'btnCopyAirflowToAll
         '
         Me.btnCopyAirflowToAll.Appearance.BackColor = System.Drawing.Color.LightSlateGray
         Me.btnCopyAirflowToAll.Appearance.Options.UseBackColor = True
         Me.btnCopyAirflowToAll.Image = My.Resources.Resources.Arrowhead_Right_24
         Me.btnCopyAirflowToAll.Location = New System.Drawing.Point(112, 52)
         Me.btnCopyAirflowToAll.LookAndFeel.SkinName = "Visual Studio 2013 Dark"
         Me.btnCopyAirflowToAll.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.UltraFlat
         Me.btnCopyAirflowToAll.LookAndFeel.UseDefaultLookAndFeel = False
         Me.btnCopyAirflowToAll.Name = "btnCopyAirflowToAll"
         Me.btnCopyAirflowToAll.Size = New System.Drawing.Size(26, 20)
         Me.btnCopyAirflowToAll.TabIndex = 11
         Me.btnCopyAirflowToAll.Text = "->>"
         Me.btnCopyAirflowToAll.ToolTip = "copy supply air flow to all others"
         '
         'btnDefaultWaarden
         '
         Me.btnDefaultWaarden.Appearance.BackColor = System.Drawing.Color.LightSlateGray
         Me.btnDefaultWaarden.Appearance.Font = New System.Drawing.Font("Tahoma", 8.25!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Underline), System.Drawing.FontStyle))
         Me.btnDefaultWaarden.Appearance.ForeColor = System.Drawing.Color.White
         Me.btnDefaultWaarden.Appearance.Options.UseBackColor = True
         Me.btnDefaultWaarden.Appearance.Options.UseFont = True
         Me.btnDefaultWaarden.Appearance.Options.UseForeColor = True
         Me.btnDefaultWaarden.Location = New System.Drawing.Point(7, 159)
         Me.btnDefaultWaarden.LookAndFeel.SkinName = "Visual Studio 2013 Dark"
         Me.btnDefaultWaarden.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.UltraFlat
         Me.btnDefaultWaarden.LookAndFeel.UseDefaultLookAndFeel = False
         Me.btnDefaultWaarden.Name = "btnDefaultWaarden"
         Me.btnDefaultWaarden.Size = New System.Drawing.Size(131, 23)
         Me.btnDefaultWaarden.TabIndex = 13
         Me.btnDefaultWaarden.Text = "Default"
         Me.btnDefaultWaarden.ToolTip = "sets temperature and humidity to default"
         '
         'LabelControl24
         '
         Me.LabelControl24.Appearance.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
         Me.LabelControl24.Appearance.ForeColor = System.Drawing.Color.White
         Me.LabelControl24.Location = New System.Drawing.Point(7, 132)
         Me.LabelControl24.Name = "LabelControl24"
         Me.LabelControl24.Size = New System.Drawing.Size(127, 13)
         Me.LabelControl24.TabIndex = 63
         Me.LabelControl24.Text = "Inlet relative humidity"
         '
         'LabelControl23
         '
         Me.LabelControl23.Appearance.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
         Me.LabelControl23.Appearance.ForeColor = System.Drawing.Color.White
         Me.LabelControl23.Location = New System.Drawing.Point(7, 106)
         Me.LabelControl23.Name = "LabelControl23"
         Me.LabelControl23.Size = New System.Drawing.Size(103, 13)
         Me.LabelControl23.TabIndex = 62
         Me.LabelControl23.Text = "Inlet temperature"
         '
         'LabelControl16
         '
         Me.LabelControl16.Appearance.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
         Me.LabelControl16.Appearance.ForeColor = System.Drawing.Color.White
         Me.LabelControl16.Location = New System.Drawing.Point(7, 55)
         Me.LabelControl16.Name = "LabelControl16"
         Me.LabelControl16.Size = New System.Drawing.Size(87, 13)
         Me.LabelControl16.TabIndex = 61
         Me.LabelControl16.Text = "Air volume flow"
         '
         'panInputDataWinter
         '
         Me.panInputDataWinter.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
         Me.panInputDataWinter.Controls.Add(Me.LabelControl84)
         Me.panInputDataWinter.Controls.Add(Me.txtiWA_AirMassflow)
         Me.panInputDataWinter.Controls.Add(Me.txtiWT_AirMassflow)
         Me.panInputDataWinter.Controls.Add(Me.LabelControl79)
         Me.panInputDataWinter.Controls.Add(Me.LabelControl78)
         Me.panInputDataWinter.Controls.Add(Me.LabelControl77)
         Me.panInputDataWinter.Controls.Add(Me.txtiWA_RH)
         Me.panInputDataWinter.Controls.Add(Me.txtiWT_RH)
         Me.panInputDataWinter.Controls.Add(Me.txtiWA_Temp)
         Me.panInputDataWinter.Controls.Add(Me.txtiWT_Temp)
         Me.panInputDataWinter.Controls.Add(Me.txtiWA_Airflow)
         Me.panInputDataWinter.Controls.Add(Me.txtiWT_Airflow)
         Me.panInputDataWinter.Controls.Add(Me.LabelControl19)
         Me.panInputDataWinter.Controls.Add(Me.LabelControl18)
         Me.panInputDataWinter.Controls.Add(Me.LabelControl17)
         Me.panInputDataWinter.Location = New System.Drawing.Point(455, 335)
         Me.panInputDataWinter.LookAndFeel.SkinName = "Visual Studio 2013 Dark"
         Me.panInputDataWinter.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.UltraFlat
         Me.panInputDataWinter.LookAndFeel.UseDefaultLookAndFeel = False
         Me.panInputDataWinter.Name = "panInputDataWinter"
         Me.panInputDataWinter.Size = New System.Drawing.Size(165, 189)
         Me.panInputDataWinter.TabIndex = 34
         '
         'LabelControl84
         '
         Me.LabelControl84.Appearance.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
         Me.LabelControl84.Appearance.ForeColor = System.Drawing.Color.White
         Me.LabelControl84.Location = New System.Drawing.Point(129, 82)
         Me.LabelControl84.Name = "LabelControl84"
         Me.LabelControl84.Size = New System.Drawing.Size(27, 13)
         Me.LabelControl84.TabIndex = 684
         Me.LabelControl84.Text = "kg/h"
         '
         'txtiWA_AirMassflow
         '
         Me.txtiWA_AirMassflow.EditValue = ""
         Me.txtiWA_AirMassflow.EnterMoveNextControl = True
         Me.txtiWA_AirMassflow.Location = New System.Drawing.Point(72, 78)
         Me.txtiWA_AirMassflow.Name = "txtiWA_AirMassflow"
         Me.txtiWA_AirMassflow.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.UltraFlat
         Me.txtiWA_AirMassflow.Properties.Mask.EditMask = "d"
         Me.txtiWA_AirMassflow.Size = New System.Drawing.Size(53, 20)
         Me.txtiWA_AirMassflow.TabIndex = 19
         Me.txtiWA_AirMassflow.ToolTip = "air mass flow"
         '
         'txtiWT_AirMassflow
         '
         Me.txtiWT_AirMassflow.EditValue = ""
         Me.txtiWT_AirMassflow.EnterMoveNextControl = True
         Me.txtiWT_AirMassflow.Location = New System.Drawing.Point(10, 78)
         Me.txtiWT_AirMassflow.Name = "txtiWT_AirMassflow"
         Me.txtiWT_AirMassflow.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.UltraFlat
         Me.txtiWT_AirMassflow.Properties.Mask.EditMask = "d"
         Me.txtiWT_AirMassflow.Size = New System.Drawing.Size(53, 20)
         Me.txtiWT_AirMassflow.TabIndex = 15
         Me.txtiWT_AirMassflow.ToolTip = "air mass flow"
         '
         'LabelControl79
         '
         Me.LabelControl79.Appearance.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
         Me.LabelControl79.Appearance.ForeColor = System.Drawing.Color.White
         Me.LabelControl79.Location = New System.Drawing.Point(129, 133)
         Me.LabelControl79.Name = "LabelControl79"
         Me.LabelControl79.Size = New System.Drawing.Size(13, 13)
         Me.LabelControl79.TabIndex = 681
         Me.LabelControl79.Text = "%"
         '
         'LabelControl78
         '
         Me.LabelControl78.Appearance.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
         Me.LabelControl78.Appearance.ForeColor = System.Drawing.Color.White
         Me.LabelControl78.Location = New System.Drawing.Point(129, 107)
         Me.LabelControl78.Name = "LabelControl78"
         Me.LabelControl78.Size = New System.Drawing.Size(13, 13)
         Me.LabelControl78.TabIndex = 680
         Me.LabelControl78.Text = "°C"
         '
         'LabelControl77
         '
         Me.LabelControl77.Appearance.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
         Me.LabelControl77.Appearance.ForeColor = System.Drawing.Color.White
         Me.LabelControl77.Location = New System.Drawing.Point(129, 56)
         Me.LabelControl77.Name = "LabelControl77"
         Me.LabelControl77.Size = New System.Drawing.Size(30, 13)
         Me.LabelControl77.TabIndex = 679
         Me.LabelControl77.Text = "m³/h"
         '
         'txtiWA_RH
         '
         Me.txtiWA_RH.EditValue = ""
         Me.txtiWA_RH.EnterMoveNextControl = True
         Me.txtiWA_RH.Location = New System.Drawing.Point(72, 130)
         Me.txtiWA_RH.Name = "txtiWA_RH"
         Me.txtiWA_RH.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.UltraFlat
         Me.txtiWA_RH.Properties.Mask.EditMask = "d"
         Me.txtiWA_RH.Size = New System.Drawing.Size(53, 20)
         Me.txtiWA_RH.TabIndex = 21
         Me.txtiWA_RH.ToolTip = "inlet relative humidity"
         '
         'txtiWT_RH
         '
         Me.txtiWT_RH.EditValue = ""
         Me.txtiWT_RH.EnterMoveNextControl = True
         Me.txtiWT_RH.Location = New System.Drawing.Point(10, 130)
         Me.txtiWT_RH.Name = "txtiWT_RH"
         Me.txtiWT_RH.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.UltraFlat
         Me.txtiWT_RH.Properties.Mask.EditMask = "d"
         Me.txtiWT_RH.Size = New System.Drawing.Size(53, 20)
         Me.txtiWT_RH.TabIndex = 17
         Me.txtiWT_RH.ToolTip = "inlet relative humidity"
         '
         'txtiWA_Temp
         '
         Me.txtiWA_Temp.EditValue = ""
         Me.txtiWA_Temp.EnterMoveNextControl = True
         Me.txtiWA_Temp.Location = New System.Drawing.Point(72, 104)
         Me.txtiWA_Temp.Name = "txtiWA_Temp"
         Me.txtiWA_Temp.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.UltraFlat
         Me.txtiWA_Temp.Size = New System.Drawing.Size(53, 20)
         Me.txtiWA_Temp.TabIndex = 20
         Me.txtiWA_Temp.ToolTip = "inlet temperature"
         '
         'txtiWT_Temp
         '
         Me.txtiWT_Temp.EditValue = ""
         Me.txtiWT_Temp.EnterMoveNextControl = True
         Me.txtiWT_Temp.Location = New System.Drawing.Point(10, 104)
         Me.txtiWT_Temp.Name = "txtiWT_Temp"
         Me.txtiWT_Temp.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.UltraFlat
         Me.txtiWT_Temp.Properties.Mask.EditMask = "f1"
         Me.txtiWT_Temp.Size = New System.Drawing.Size(53, 20)
         Me.txtiWT_Temp.TabIndex = 16
         Me.txtiWT_Temp.ToolTip = "inlet temperature"
         '
         'txtiWA_Airflow
         '
         Me.txtiWA_Airflow.EditValue = ""
         Me.txtiWA_Airflow.EnterMoveNextControl = True
         Me.txtiWA_Airflow.Location = New System.Drawing.Point(72, 52)
         Me.txtiWA_Airflow.Name = "txtiWA_Airflow"
         Me.txtiWA_Airflow.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.UltraFlat
         Me.txtiWA_Airflow.Properties.Mask.EditMask = "d"
         Me.txtiWA_Airflow.Size = New System.Drawing.Size(53, 20)
         Me.txtiWA_Airflow.TabIndex = 18
         Me.txtiWA_Airflow.ToolTip = "air flow"
         '
         'txtiWT_Airflow
         '
         Me.txtiWT_Airflow.EditValue = ""
         Me.txtiWT_Airflow.EnterMoveNextControl = True
         Me.txtiWT_Airflow.Location = New System.Drawing.Point(10, 52)
         Me.txtiWT_Airflow.Name = "txtiWT_Airflow"
         Me.txtiWT_Airflow.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.UltraFlat
         Me.txtiWT_Airflow.Properties.Mask.EditMask = "d"
         Me.txtiWT_Airflow.Size = New System.Drawing.Size(53, 20)
         Me.txtiWT_Airflow.TabIndex = 14
         Me.txtiWT_Airflow.ToolTip = "air flow"
         '
         'LabelControl19
         '
         Me.LabelControl19.Appearance.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
         Me.LabelControl19.Appearance.ForeColor = System.Drawing.Color.White
         Me.LabelControl19.Location = New System.Drawing.Point(72, 33)
         Me.LabelControl19.Name = "LabelControl19"
         Me.LabelControl19.Size = New System.Drawing.Size(45, 13)
         Me.LabelControl19.TabIndex = 63
         Me.LabelControl19.Text = "Exhaust"
         '
         'LabelControl18
         '
         Me.LabelControl18.Appearance.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
         Me.LabelControl18.Appearance.ForeColor = System.Drawing.Color.White
         Me.LabelControl18.Location = New System.Drawing.Point(10, 33)
         Me.LabelControl18.Name = "LabelControl18"
         Me.LabelControl18.Size = New System.Drawing.Size(38, 13)
         Me.LabelControl18.TabIndex = 62
         Me.LabelControl18.Text = "Supply"
         '
         'LabelControl17
         '
         Me.LabelControl17.Appearance.Font = New System.Drawing.Font("Tahoma", 8.25!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Underline), System.Drawing.FontStyle))
         Me.LabelControl17.Appearance.ForeColor = System.Drawing.Color.SkyBlue
         Me.LabelControl17.Location = New System.Drawing.Point(49, 11)
         Me.LabelControl17.Name = "LabelControl17"
         Me.LabelControl17.Size = New System.Drawing.Size(38, 13)
         Me.LabelControl17.TabIndex = 61
         Me.LabelControl17.Text = "Winter"
         '
         'panInputDataSummer
         '
         Me.panInputDataSummer.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
         Me.panInputDataSummer.Controls.Add(Me.LabelControl87)
         Me.panInputDataSummer.Controls.Add(Me.txtiZA_AirMassflow)
         Me.panInputDataSummer.Controls.Add(Me.txtiZT_AirMassflow)
         Me.panInputDataSummer.Controls.Add(Me.LabelControl80)
         Me.panInputDataSummer.Controls.Add(Me.LabelControl81)
         Me.panInputDataSummer.Controls.Add(Me.LabelControl82)
         Me.panInputDataSummer.Controls.Add(Me.txtiZA_RH)
         Me.panInputDataSummer.Controls.Add(Me.txtiZT_RH)
         Me.panInputDataSummer.Controls.Add(Me.txtiZA_Temp)
         Me.panInputDataSummer.Controls.Add(Me.txtiZT_Temp)
         Me.panInputDataSummer.Controls.Add(Me.txtiZA_Airflow)
         Me.panInputDataSummer.Controls.Add(Me.txtiZT_Airflow)
         Me.panInputDataSummer.Controls.Add(Me.LabelControl20)
         Me.panInputDataSummer.Controls.Add(Me.LabelControl21)
         Me.panInputDataSummer.Controls.Add(Me.LabelControl22)
         Me.panInputDataSummer.Location = New System.Drawing.Point(626, 335)
         Me.panInputDataSummer.LookAndFeel.SkinName = "Visual Studio 2013 Dark"
         Me.panInputDataSummer.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.UltraFlat
         Me.panInputDataSummer.LookAndFeel.UseDefaultLookAndFeel = False
         Me.panInputDataSummer.Name = "panInputDataSummer"
         Me.panInputDataSummer.Size = New System.Drawing.Size(165, 189)
         Me.panInputDataSummer.TabIndex = 35
         '
         'LabelControl87
         '
         Me.LabelControl87.Appearance.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
         Me.LabelControl87.Appearance.ForeColor = System.Drawing.Color.White
         Me.LabelControl87.Location = New System.Drawing.Point(129, 82)
         Me.LabelControl87.Name = "LabelControl87"
         Me.LabelControl87.Size = New System.Drawing.Size(27, 13)
         Me.LabelControl87.TabIndex = 687
         Me.LabelControl87.Text = "kg/h"
         '
         'txtiZA_AirMassflow
         '
         Me.txtiZA_AirMassflow.EditValue = ""
         Me.txtiZA_AirMassflow.EnterMoveNextControl = True
         Me.txtiZA_AirMassflow.Location = New System.Drawing.Point(72, 78)
         Me.txtiZA_AirMassflow.Name = "txtiZA_AirMassflow"
         Me.txtiZA_AirMassflow.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.UltraFlat
         Me.txtiZA_AirMassflow.Properties.Mask.EditMask = "d"
         Me.txtiZA_AirMassflow.Size = New System.Drawing.Size(53, 20)
         Me.txtiZA_AirMassflow.TabIndex = 686
         Me.txtiZA_AirMassflow.ToolTip = "air mass flow"
         '
         'txtiZT_AirMassflow
         '
         Me.txtiZT_AirMassflow.EditValue = ""
         Me.txtiZT_AirMassflow.EnterMoveNextControl = True
         Me.txtiZT_AirMassflow.Location = New System.Drawing.Point(10, 78)
         Me.txtiZT_AirMassflow.Name = "txtiZT_AirMassflow"
         Me.txtiZT_AirMassflow.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.UltraFlat
         Me.txtiZT_AirMassflow.Properties.Mask.EditMask = "d"
         Me.txtiZT_AirMassflow.Size = New System.Drawing.Size(53, 20)
         Me.txtiZT_AirMassflow.TabIndex = 685
         Me.txtiZT_AirMassflow.ToolTip = "air mass flow"
         '
         'LabelControl80
         '
         Me.LabelControl80.Appearance.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
         Me.LabelControl80.Appearance.ForeColor = System.Drawing.Color.White
         Me.LabelControl80.Location = New System.Drawing.Point(129, 133)
         Me.LabelControl80.Name = "LabelControl80"
         Me.LabelControl80.Size = New System.Drawing.Size(13, 13)
         Me.LabelControl80.TabIndex = 684
         Me.LabelControl80.Text = "%"
         '
         'LabelControl81
         '
         Me.LabelControl81.Appearance.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
         Me.LabelControl81.Appearance.ForeColor = System.Drawing.Color.White
         Me.LabelControl81.Location = New System.Drawing.Point(129, 107)
         Me.LabelControl81.Name = "LabelControl81"
         Me.LabelControl81.Size = New System.Drawing.Size(13, 13)
         Me.LabelControl81.TabIndex = 683
         Me.LabelControl81.Text = "°C"
         '
         'LabelControl82
         '
         Me.LabelControl82.Appearance.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
         Me.LabelControl82.Appearance.ForeColor = System.Drawing.Color.White
         Me.LabelControl82.Location = New System.Drawing.Point(129, 56)
         Me.LabelControl82.Name = "LabelControl82"
         Me.LabelControl82.Size = New System.Drawing.Size(30, 13)
         Me.LabelControl82.TabIndex = 682
         Me.LabelControl82.Text = "m³/h"
         '
         'txtiZA_RH
         '
         Me.txtiZA_RH.EditValue = ""
         Me.txtiZA_RH.EnterMoveNextControl = True
         Me.txtiZA_RH.Location = New System.Drawing.Point(72, 130)
         Me.txtiZA_RH.Name = "txtiZA_RH"
         Me.txtiZA_RH.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.UltraFlat
         Me.txtiZA_RH.Properties.Mask.EditMask = "d"
         Me.txtiZA_RH.Size = New System.Drawing.Size(53, 20)
         Me.txtiZA_RH.TabIndex = 20
         Me.txtiZA_RH.ToolTip = "inlet relative humidity"
         '
         'txtiZT_RH
         '
         Me.txtiZT_RH.EditValue = ""
         Me.txtiZT_RH.EnterMoveNextControl = True
         Me.txtiZT_RH.Location = New System.Drawing.Point(10, 130)
         Me.txtiZT_RH.Name = "txtiZT_RH"
         Me.txtiZT_RH.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.UltraFlat
         Me.txtiZT_RH.Properties.Mask.EditMask = "d"
         Me.txtiZT_RH.Size = New System.Drawing.Size(53, 20)
         Me.txtiZT_RH.TabIndex = 17
         Me.txtiZT_RH.ToolTip = "inlet relative humidity"
         '
         'txtiZA_Temp
         '
         Me.txtiZA_Temp.EditValue = ""
         Me.txtiZA_Temp.EnterMoveNextControl = True
         Me.txtiZA_Temp.Location = New System.Drawing.Point(72, 104)
         Me.txtiZA_Temp.Name = "txtiZA_Temp"
         Me.txtiZA_Temp.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.UltraFlat
         Me.txtiZA_Temp.Size = New System.Drawing.Size(53, 20)
         Me.txtiZA_Temp.TabIndex = 19
         Me.txtiZA_Temp.ToolTip = "inlet temperature"
         '
         'txtiZT_Temp
         '
         Me.txtiZT_Temp.EditValue = ""
         Me.txtiZT_Temp.EnterMoveNextControl = True
         Me.txtiZT_Temp.Location = New System.Drawing.Point(10, 104)
         Me.txtiZT_Temp.Name = "txtiZT_Temp"
         Me.txtiZT_Temp.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.UltraFlat
         Me.txtiZT_Temp.Size = New System.Drawing.Size(53, 20)
         Me.txtiZT_Temp.TabIndex = 16
         Me.txtiZT_Temp.ToolTip = "inlet temperature"
         '
         'txtiZA_Airflow
         '
         Me.txtiZA_Airflow.EditValue = ""
         Me.txtiZA_Airflow.EnterMoveNextControl = True
         Me.txtiZA_Airflow.Location = New System.Drawing.Point(72, 52)
         Me.txtiZA_Airflow.Name = "txtiZA_Airflow"
         Me.txtiZA_Airflow.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.UltraFlat
         Me.txtiZA_Airflow.Properties.Mask.EditMask = "d"
         Me.txtiZA_Airflow.Size = New System.Drawing.Size(53, 20)
         Me.txtiZA_Airflow.TabIndex = 18
         Me.txtiZA_Airflow.ToolTip = "air flow"
         '
         'txtiZT_Airflow
         '
         Me.txtiZT_Airflow.EditValue = ""
         Me.txtiZT_Airflow.EnterMoveNextControl = True
         Me.txtiZT_Airflow.Location = New System.Drawing.Point(10, 52)
         Me.txtiZT_Airflow.Name = "txtiZT_Airflow"
         Me.txtiZT_Airflow.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.UltraFlat
         Me.txtiZT_Airflow.Properties.Mask.EditMask = "d"
         Me.txtiZT_Airflow.Size = New System.Drawing.Size(53, 20)
         Me.txtiZT_Airflow.TabIndex = 15
         Me.txtiZT_Airflow.ToolTip = "air flow"
         '
         'LabelControl20
         '
         Me.LabelControl20.Appearance.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
         Me.LabelControl20.Appearance.ForeColor = System.Drawing.Color.White
         Me.LabelControl20.Location = New System.Drawing.Point(72, 33)
         Me.LabelControl20.Name = "LabelControl20"
         Me.LabelControl20.Size = New System.Drawing.Size(45, 13)
         Me.LabelControl20.TabIndex = 63
         Me.LabelControl20.Text = "Exhaust"
         '
         'LabelControl21
         '
         Me.LabelControl21.Appearance.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
         Me.LabelControl21.Appearance.ForeColor = System.Drawing.Color.White
         Me.LabelControl21.Location = New System.Drawing.Point(10, 33)
         Me.LabelControl21.Name = "LabelControl21"
         Me.LabelControl21.Size = New System.Drawing.Size(38, 13)
         Me.LabelControl21.TabIndex = 62
         Me.LabelControl21.Text = "Supply"
         '
         'LabelControl22
         '
         Me.LabelControl22.Appearance.Font = New System.Drawing.Font("Tahoma", 8.25!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Underline), System.Drawing.FontStyle))
         Me.LabelControl22.Appearance.ForeColor = System.Drawing.Color.DarkSalmon
         Me.LabelControl22.Location = New System.Drawing.Point(44, 11)
         Me.LabelControl22.Name = "LabelControl22"
         Me.LabelControl22.Size = New System.Drawing.Size(48, 13)
         Me.LabelControl22.TabIndex = 61
         Me.LabelControl22.Text = "Summer"
         '
         'BarDockControl1
         '
         Me.BarDockControl1.CausesValidation = False
         Me.BarDockControl1.Dock = System.Windows.Forms.DockStyle.Right
         Me.BarDockControl1.Location = New System.Drawing.Point(0, 0)
         Me.BarDockControl1.Size = New System.Drawing.Size(0, 0)
         '
         'panOutputData1
         '
         Me.panOutputData1.Appearance.BackColor = System.Drawing.Color.DimGray
         Me.panOutputData1.Appearance.Options.UseBackColor = True
         Me.panOutputData1.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
         Me.panOutputData1.Controls.Add(Me.LabelControl91)
         Me.panOutputData1.Controls.Add(Me.LabelControl89)
         Me.panOutputData1.Controls.Add(Me.LabelControl76)
         Me.panOutputData1.Controls.Add(Me.txtType)
         Me.panOutputData1.Controls.Add(Me.lstKeys)
         Me.panOutputData1.Controls.Add(Me.LabelControl72)
         Me.panOutputData1.Controls.Add(Me.txtTotalPrice)
         Me.panOutputData1.Controls.Add(Me.LabelControl71)
         Me.panOutputData1.Controls.Add(Me.txtTotalWeight)
         Me.panOutputData1.Controls.Add(Me.LabelControl70)
         Me.panOutputData1.Controls.Add(Me.LabelControl69)
         Me.panOutputData1.Controls.Add(Me.panOutputDataWinter)
         Me.panOutputData1.Controls.Add(Me.panOutputDataSummer)
         Me.panOutputData1.Controls.Add(Me.panOutputDataUnits)
         Me.panOutputData1.Controls.Add(Me.LabelControl68)
         Me.panOutputData1.Controls.Add(Me.LabelControl66)
         Me.panOutputData1.Controls.Add(Me.LabelControl64)
         Me.panOutputData1.Controls.Add(Me.LabelControl62)
         Me.panOutputData1.Controls.Add(Me.LabelControl60)
         Me.panOutputData1.Controls.Add(Me.LabelControl58)
         Me.panOutputData1.Controls.Add(Me.LabelControl56)
      End Sub

   End Class

End Namespace
