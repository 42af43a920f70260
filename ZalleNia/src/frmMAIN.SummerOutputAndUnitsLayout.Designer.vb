Namespace ZalleNia
Partial Class frmMAIN
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart5()
        With Me.txto2ZT_RH.Properties.Appearance
            .Options.UseTextOptions = True
            .TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        End With
        Me.txto2ZT_RH.Properties.AutoHeight = False
        Me.txto2ZT_RH.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.UltraFlat
        Me.txto2ZT_RH.Properties.ReadOnly = True
        Me.txto2ZT_RH.Size = New System.Drawing.Size(53, 17)
        Me.txto2ZT_RH.TabIndex = 171
        Me.txto2ZA_Watercontent.EditValue = ""
        Me.txto2ZA_Watercontent.EnterMoveNextControl = True
        Me.txto2ZA_Watercontent.Location = New System.Drawing.Point(76, 270)
        Me.txto2ZA_Watercontent.Name = "txto2ZA_Watercontent"
        With Me.txto2ZA_Watercontent.Properties.Appearance
            .BackColor = System.Drawing.Color.White
            .Options.UseBackColor = True
            .Options.UseTextOptions = True
            .TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        End With
        Me.txto2ZA_Watercontent.Properties.AutoHeight = False
        Me.txto2ZA_Watercontent.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.UltraFlat
        Me.txto2ZA_Watercontent.Properties.ReadOnly = True
        Me.txto2ZA_Watercontent.Size = New System.Drawing.Size(53, 17)
        Me.txto2ZA_Watercontent.TabIndex = 170
        Me.txto2ZT_Watercontent.EditValue = ""
        Me.txto2ZT_Watercontent.EnterMoveNextControl = True
        Me.txto2ZT_Watercontent.Location = New System.Drawing.Point(12, 270)
        Me.txto2ZT_Watercontent.Name = "txto2ZT_Watercontent"
        With Me.txto2ZT_Watercontent.Properties.Appearance
            .BackColor = System.Drawing.Color.White
            .Options.UseBackColor = True
            .Options.UseTextOptions = True
            .TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        End With
        Me.txto2ZT_Watercontent.Properties.AutoHeight = False
        Me.txto2ZT_Watercontent.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.UltraFlat
        Me.txto2ZT_Watercontent.Properties.ReadOnly = True
        Me.txto2ZT_Watercontent.Size = New System.Drawing.Size(53, 17)
        Me.txto2ZT_Watercontent.TabIndex = 169
        Me.txto2ZA_Temp.EditValue = ""
        Me.txto2ZA_Temp.EnterMoveNextControl = True
        Me.txto2ZA_Temp.Location = New System.Drawing.Point(76, 247)
        Me.txto2ZA_Temp.Name = "txto2ZA_Temp"
        With Me.txto2ZA_Temp.Properties.Appearance
            .BackColor = System.Drawing.Color.White
            .Options.UseBackColor = True
            .Options.UseTextOptions = True
            .TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        End With
        Me.txto2ZA_Temp.Properties.AutoHeight = False
        Me.txto2ZA_Temp.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.UltraFlat
        Me.txto2ZA_Temp.Properties.ReadOnly = True
        Me.txto2ZA_Temp.Size = New System.Drawing.Size(53, 17)
        Me.txto2ZA_Temp.TabIndex = 168
        Me.txto2ZT_Temp.EditValue = ""
        Me.txto2ZT_Temp.EnterMoveNextControl = True
        Me.txto2ZT_Temp.Location = New System.Drawing.Point(12, 247)
        Me.txto2ZT_Temp.Name = "txto2ZT_Temp"
        With Me.txto2ZT_Temp.Properties.Appearance
            .BackColor = System.Drawing.Color.White
            .Options.UseBackColor = True
            .Options.UseTextOptions = True
            .TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        End With
        Me.txto2ZT_Temp.Properties.AutoHeight = False
        Me.txto2ZT_Temp.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.UltraFlat
        Me.txto2ZT_Temp.Properties.ReadOnly = True
        Me.txto2ZT_Temp.Size = New System.Drawing.Size(53, 17)
        Me.txto2ZT_Temp.TabIndex = 167
        Me.txto2ZA_Actualairflow.EditValue = ""
        Me.txto2ZA_Actualairflow.EnterMoveNextControl = True
        Me.txto2ZA_Actualairflow.Location = New System.Drawing.Point(76, 202)
        Me.txto2ZA_Actualairflow.Name = "txto2ZA_Actualairflow"
        With Me.txto2ZA_Actualairflow.Properties.Appearance
            .BackColor = System.Drawing.Color.White
            .Options.UseBackColor = True
            .Options.UseTextOptions = True
            .TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        End With
        Me.txto2ZA_Actualairflow.Properties.AutoHeight = False
        Me.txto2ZA_Actualairflow.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.UltraFlat
        Me.txto2ZA_Actualairflow.Properties.ReadOnly = True
        Me.txto2ZA_Actualairflow.Size = New System.Drawing.Size(53, 17)
        Me.txto2ZA_Actualairflow.TabIndex = 166
        Me.txto2ZT_Actualairflow.EditValue = ""
        Me.txto2ZT_Actualairflow.EnterMoveNextControl = True
        Me.txto2ZT_Actualairflow.Location = New System.Drawing.Point(12, 202)
        Me.txto2ZT_Actualairflow.Name = "txto2ZT_Actualairflow"
        With Me.txto2ZT_Actualairflow.Properties.Appearance
            .BackColor = System.Drawing.Color.White
            .Options.UseBackColor = True
            .Options.UseTextOptions = True
            .TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        End With
        Me.txto2ZT_Actualairflow.Properties.AutoHeight = False
        Me.txto2ZT_Actualairflow.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.UltraFlat
        Me.txto2ZT_Actualairflow.Properties.ReadOnly = True
        Me.txto2ZT_Actualairflow.Size = New System.Drawing.Size(53, 17)
        Me.txto2ZT_Actualairflow.TabIndex = 165
        Me.LabelControl42.Appearance.Font = New System.Drawing.Font("Tahoma", 8.25!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Underline), System.Drawing.FontStyle))
        Me.LabelControl42.Appearance.ForeColor = System.Drawing.Color.DarkSalmon
        Me.LabelControl42.Location = New System.Drawing.Point(44, 5)
        Me.LabelControl42.Name = "LabelControl42"
        Me.LabelControl42.Size = New System.Drawing.Size(48, 13)
        Me.LabelControl42.TabIndex = 163
        Me.LabelControl42.Text = "Summer"
        Me.LabelControl43.Appearance.Font = New System.Drawing.Font("Tahoma", 8.25!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Underline), System.Drawing.FontStyle))
        Me.LabelControl43.Appearance.ForeColor = System.Drawing.Color.SkyBlue
        Me.LabelControl43.Location = New System.Drawing.Point(51, 5)
        Me.LabelControl43.Name = "LabelControl43"
        Me.LabelControl43.Size = New System.Drawing.Size(38, 13)
        Me.LabelControl43.TabIndex = 164
        Me.LabelControl43.Text = "Winter"
        Me.LabelControl40.Appearance.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
        Me.LabelControl40.Appearance.ForeColor = System.Drawing.Color.White
        Me.LabelControl40.Location = New System.Drawing.Point(78, 24)
        Me.LabelControl40.Name = "LabelControl40"
        Me.LabelControl40.Size = New System.Drawing.Size(46, 13)
        Me.LabelControl40.TabIndex = 162
        Me.LabelControl40.Text = "exhaust"
        Me.LabelControl38.Appearance.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
        Me.LabelControl38.Appearance.ForeColor = System.Drawing.Color.White
        Me.LabelControl38.Location = New System.Drawing.Point(19, 24)
        Me.LabelControl38.Name = "LabelControl38"
        Me.LabelControl38.Size = New System.Drawing.Size(37, 13)
        Me.LabelControl38.TabIndex = 161
        Me.LabelControl38.Text = "supply"
        Me.txtoZA_Enthalpy.EditValue = ""
        Me.txtoZA_Enthalpy.EnterMoveNextControl = True
        Me.txtoZA_Enthalpy.Location = New System.Drawing.Point(76, 157)
        Me.txtoZA_Enthalpy.Name = "txtoZA_Enthalpy"
        With Me.txtoZA_Enthalpy.Properties.Appearance
            .BackColor = System.Drawing.Color.White
            .Options.UseBackColor = True
            .Options.UseTextOptions = True
            .TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        End With
        Me.txtoZA_Enthalpy.Properties.AutoHeight = False
        Me.txtoZA_Enthalpy.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.UltraFlat
        Me.txtoZA_Enthalpy.Properties.ReadOnly = True
        Me.txtoZA_Enthalpy.Size = New System.Drawing.Size(53, 17)
        Me.txtoZA_Enthalpy.TabIndex = 160
        Me.txtoZT_Enthalpy.EditValue = ""
        Me.txtoZT_Enthalpy.EnterMoveNextControl = True
        Me.txtoZT_Enthalpy.Location = New System.Drawing.Point(12, 157)
        Me.txtoZT_Enthalpy.Name = "txtoZT_Enthalpy"
        With Me.txtoZT_Enthalpy.Properties.Appearance
            .BackColor = System.Drawing.Color.White
            .Options.UseBackColor = True
            .Options.UseTextOptions = True
            .TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        End With
        Me.txtoZT_Enthalpy.Properties.AutoHeight = False
        Me.txtoZT_Enthalpy.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.UltraFlat
        Me.txtoZT_Enthalpy.Properties.ReadOnly = True
        Me.txtoZT_Enthalpy.Size = New System.Drawing.Size(53, 17)
        Me.txtoZT_Enthalpy.TabIndex = 159
        Me.txtoZA_RH.EditValue = ""
        Me.txtoZA_RH.EnterMoveNextControl = True
        Me.txtoZA_RH.Location = New System.Drawing.Point(76, 134)
        Me.txtoZA_RH.Name = "txtoZA_RH"
        With Me.txtoZA_RH.Properties.Appearance
            .BackColor = System.Drawing.Color.White
            .Options.UseBackColor = True
            .Options.UseTextOptions = True
            .TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        End With
        Me.txtoZA_RH.Properties.AutoHeight = False
        Me.txtoZA_RH.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.UltraFlat
        Me.txtoZA_RH.Properties.ReadOnly = True
        Me.txtoZA_RH.Size = New System.Drawing.Size(53, 17)
        Me.txtoZA_RH.TabIndex = 158
        Me.txtoZT_RH.EditValue = ""
        Me.txtoZT_RH.EnterMoveNextControl = True
        Me.txtoZT_RH.Location = New System.Drawing.Point(12, 134)
        Me.txtoZT_RH.Name = "txtoZT_RH"
        With Me.txtoZT_RH.Properties.Appearance
            .BackColor = System.Drawing.Color.White
            .Options.UseBackColor = True
            .Options.UseTextOptions = True
            .TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        End With
        Me.txtoZT_RH.Properties.AutoHeight = False
        Me.txtoZT_RH.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.UltraFlat
        Me.txtoZT_RH.Properties.ReadOnly = True
        Me.txtoZT_RH.Size = New System.Drawing.Size(53, 17)
        Me.txtoZT_RH.TabIndex = 157
        Me.txtoZA_Watercontent.EditValue = ""
        Me.txtoZA_Watercontent.EnterMoveNextControl = True
        Me.txtoZA_Watercontent.Location = New System.Drawing.Point(76, 111)
        Me.txtoZA_Watercontent.Name = "txtoZA_Watercontent"
        With Me.txtoZA_Watercontent.Properties.Appearance
            .BackColor = System.Drawing.Color.White
            .Options.UseBackColor = True
            .Options.UseTextOptions = True
            .TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        End With
        Me.txtoZA_Watercontent.Properties.AutoHeight = False
        Me.txtoZA_Watercontent.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.UltraFlat
        Me.txtoZA_Watercontent.Properties.ReadOnly = True
        Me.txtoZA_Watercontent.Size = New System.Drawing.Size(53, 17)
        Me.txtoZA_Watercontent.TabIndex = 156
        Me.txtoZT_Watercontent.EditValue = ""
        Me.txtoZT_Watercontent.EnterMoveNextControl = True
        Me.txtoZT_Watercontent.Location = New System.Drawing.Point(12, 111)
        Me.txtoZT_Watercontent.Name = "txtoZT_Watercontent"
        With Me.txtoZT_Watercontent.Properties.Appearance
            .BackColor = System.Drawing.Color.White
            .Options.UseBackColor = True
            .Options.UseTextOptions = True
            .TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        End With
        Me.txtoZT_Watercontent.Properties.AutoHeight = False
        Me.txtoZT_Watercontent.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.UltraFlat
        Me.txtoZT_Watercontent.Properties.ReadOnly = True
        Me.txtoZT_Watercontent.Size = New System.Drawing.Size(53, 17)
        Me.txtoZT_Watercontent.TabIndex = 155
        Me.txtoZA_Temp.EditValue = ""
        Me.txtoZA_Temp.EnterMoveNextControl = True
        Me.txtoZA_Temp.Location = New System.Drawing.Point(76, 88)
        Me.txtoZA_Temp.Name = "txtoZA_Temp"
        With Me.txtoZA_Temp.Properties.Appearance
            .BackColor = System.Drawing.Color.White
            .Options.UseBackColor = True
            .Options.UseTextOptions = True
            .TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        End With
        Me.txtoZA_Temp.Properties.AutoHeight = False
        Me.txtoZA_Temp.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.UltraFlat
        Me.txtoZA_Temp.Properties.ReadOnly = True
        Me.txtoZA_Temp.Size = New System.Drawing.Size(53, 17)
        Me.txtoZA_Temp.TabIndex = 154
        Me.txtoZT_Temp.EditValue = ""
        Me.txtoZT_Temp.EnterMoveNextControl = True
        Me.txtoZT_Temp.Location = New System.Drawing.Point(12, 88)
        Me.txtoZT_Temp.Name = "txtoZT_Temp"
        With Me.txtoZT_Temp.Properties.Appearance
            .BackColor = System.Drawing.Color.White
            .Options.UseBackColor = True
            .Options.UseTextOptions = True
            .TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        End With
        Me.txtoZT_Temp.Properties.AutoHeight = False
        Me.txtoZT_Temp.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.UltraFlat
        Me.txtoZT_Temp.Properties.ReadOnly = True
        Me.txtoZT_Temp.Size = New System.Drawing.Size(53, 17)
        Me.txtoZT_Temp.TabIndex = 153
        Me.txtoZA_Actualairflow.EditValue = ""
        Me.txtoZA_Actualairflow.EnterMoveNextControl = True
        Me.txtoZA_Actualairflow.Location = New System.Drawing.Point(76, 65)
        Me.txtoZA_Actualairflow.Name = "txtoZA_Actualairflow"
        With Me.txtoZA_Actualairflow.Properties.Appearance
            .BackColor = System.Drawing.Color.White
            .Options.UseBackColor = True
            .Options.UseTextOptions = True
            .TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        End With
        Me.txtoZA_Actualairflow.Properties.AutoHeight = False
        Me.txtoZA_Actualairflow.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.UltraFlat
        Me.txtoZA_Actualairflow.Properties.ReadOnly = True
        Me.txtoZA_Actualairflow.Size = New System.Drawing.Size(53, 17)
        Me.txtoZA_Actualairflow.TabIndex = 152
        Me.txtoZT_Actualairflow.EditValue = ""
        Me.txtoZT_Actualairflow.EnterMoveNextControl = True
        Me.txtoZT_Actualairflow.Location = New System.Drawing.Point(12, 65)
        Me.txtoZT_Actualairflow.Name = "txtoZT_Actualairflow"
        With Me.txtoZT_Actualairflow.Properties.Appearance
            .BackColor = System.Drawing.Color.White
            .Options.UseBackColor = True
            .Options.UseTextOptions = True
            .TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        End With
        Me.txtoZT_Actualairflow.Properties.AutoHeight = False
        Me.txtoZT_Actualairflow.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.UltraFlat
        Me.txtoZT_Actualairflow.Properties.ReadOnly = True
        Me.txtoZT_Actualairflow.Size = New System.Drawing.Size(53, 17)
        Me.txtoZT_Actualairflow.TabIndex = 151
        Me.txtoZA_Airflow.EditValue = ""
        Me.txtoZA_Airflow.EnterMoveNextControl = True
        Me.txtoZA_Airflow.Location = New System.Drawing.Point(76, 43)
        Me.txtoZA_Airflow.Name = "txtoZA_Airflow"
        With Me.txtoZA_Airflow.Properties.Appearance
            .BackColor = System.Drawing.Color.White
            .Options.UseBackColor = True
            .Options.UseTextOptions = True
            .TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        End With
        Me.txtoZA_Airflow.Properties.AutoHeight = False
        Me.txtoZA_Airflow.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.UltraFlat
        Me.txtoZA_Airflow.Properties.ReadOnly = True
        Me.txtoZA_Airflow.Size = New System.Drawing.Size(53, 17)
        Me.txtoZA_Airflow.TabIndex = 150
        Me.txtoZT_Airflow.EditValue = ""
        Me.txtoZT_Airflow.EnterMoveNextControl = True
        Me.txtoZT_Airflow.Location = New System.Drawing.Point(12, 43)
        Me.txtoZT_Airflow.Name = "txtoZT_Airflow"
        With Me.txtoZT_Airflow.Properties.Appearance
            .BackColor = System.Drawing.Color.White
            .Options.UseBackColor = True
            .Options.UseTextOptions = True
            .TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        End With
        Me.txtoZT_Airflow.Properties.AutoHeight = False
        Me.txtoZT_Airflow.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.UltraFlat
        Me.txtoZT_Airflow.Properties.ReadOnly = True
        Me.txtoZT_Airflow.Size = New System.Drawing.Size(53, 17)
        Me.txtoZT_Airflow.TabIndex = 149
        Me.panOutputDataUnits.Appearance.BackColor = System.Drawing.Color.DimGray
        Me.panOutputDataUnits.Appearance.Options.UseBackColor = True
        Me.panOutputDataUnits.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.panOutputDataUnits.Controls.Add(Me.LabelControl93)
        Me.panOutputDataUnits.Controls.Add(Me.LabelControl90)
        Me.panOutputDataUnits.Controls.Add(Me.LabelControl67)
        Me.panOutputDataUnits.Controls.Add(Me.LabelControl65)
        Me.panOutputDataUnits.Controls.Add(Me.LabelControl63)
        Me.panOutputDataUnits.Controls.Add(Me.LabelControl61)
        Me.panOutputDataUnits.Controls.Add(Me.LabelControl59)
        Me.panOutputDataUnits.Controls.Add(Me.LabelControl57)
        Me.panOutputDataUnits.Controls.Add(Me.LabelControl55)
        Me.panOutputDataUnits.Controls.Add(Me.LabelControl53)
        Me.panOutputDataUnits.Controls.Add(Me.LabelControl51)
        Me.panOutputDataUnits.Controls.Add(Me.LabelControl49)
        Me.panOutputDataUnits.Controls.Add(Me.LabelControl47)
        Me.panOutputDataUnits.Controls.Add(Me.LabelControl45)
        Me.panOutputDataUnits.Controls.Add(Me.LabelControl37)
        Me.panOutputDataUnits.Controls.Add(Me.LabelControl36)
        Me.panOutputDataUnits.Controls.Add(Me.LabelControl35)
        Me.panOutputDataUnits.Controls.Add(Me.LabelControl34)
        Me.panOutputDataUnits.Controls.Add(Me.LabelControl33)
        Me.panOutputDataUnits.Controls.Add(Me.LabelControl32)
        Me.panOutputDataUnits.Location = New System.Drawing.Point(433, 10)
        Me.panOutputDataUnits.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.UltraFlat
        Me.panOutputDataUnits.LookAndFeel.UseDefaultLookAndFeel = False
        Me.panOutputDataUnits.Name = "panOutputDataUnits"
        Me.panOutputDataUnits.Size = New System.Drawing.Size(39, 528)
        Me.panOutputDataUnits.TabIndex = 151
        Me.LabelControl93.Appearance.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
        Me.LabelControl93.Appearance.ForeColor = System.Drawing.Color.White
        Me.LabelControl93.Location = New System.Drawing.Point(3, 388)
        Me.LabelControl93.Name = "LabelControl93"
        Me.LabelControl93.Size = New System.Drawing.Size(14, 13)
        Me.LabelControl93.TabIndex = 170
        Me.LabelControl93.Text = "Pa"
        Me.LabelControl90.Appearance.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
        Me.LabelControl90.Appearance.ForeColor = System.Drawing.Color.White
        Me.LabelControl90.Location = New System.Drawing.Point(3, 227)
        Me.LabelControl90.Name = "LabelControl90"
        Me.LabelControl90.Size = New System.Drawing.Size(27, 13)
        Me.LabelControl90.TabIndex = 169
        Me.LabelControl90.Text = "kg/h"
        Me.LabelControl67.Appearance.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
        Me.LabelControl67.Appearance.ForeColor = System.Drawing.Color.White
        Me.LabelControl67.Location = New System.Drawing.Point(3, 503)
        Me.LabelControl67.Name = "LabelControl67"
        Me.LabelControl67.Size = New System.Drawing.Size(27, 13)
        Me.LabelControl67.TabIndex = 168
        Me.LabelControl67.Text = "kg/h"
        Me.LabelControl65.Appearance.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
        Me.LabelControl65.Appearance.ForeColor = System.Drawing.Color.White
        Me.LabelControl65.Location = New System.Drawing.Point(3, 480)
        Me.LabelControl65.Name = "LabelControl65"
        Me.LabelControl65.Size = New System.Drawing.Size(18, 13)
        Me.LabelControl65.TabIndex = 167
        Me.LabelControl65.Text = "kW"
        Me.LabelControl63.Appearance.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
        Me.LabelControl63.Appearance.ForeColor = System.Drawing.Color.White
        Me.LabelControl63.Location = New System.Drawing.Point(3, 457)
        Me.LabelControl63.Name = "LabelControl63"
        Me.LabelControl63.Size = New System.Drawing.Size(18, 13)
        Me.LabelControl63.TabIndex = 166
        Me.LabelControl63.Text = "kW"
        Me.LabelControl61.Appearance.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
        Me.LabelControl61.Appearance.ForeColor = System.Drawing.Color.White
        Me.LabelControl61.Location = New System.Drawing.Point(3, 434)
        Me.LabelControl61.Name = "LabelControl61"
        Me.LabelControl61.Size = New System.Drawing.Size(13, 13)
        Me.LabelControl61.TabIndex = 165
        Me.LabelControl61.Text = "%"
        Me.LabelControl59.Appearance.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
        Me.LabelControl59.Appearance.ForeColor = System.Drawing.Color.White
        Me.LabelControl59.Location = New System.Drawing.Point(3, 411)
        Me.LabelControl59.Name = "LabelControl59"
        Me.LabelControl59.Size = New System.Drawing.Size(13, 13)
        Me.LabelControl59.TabIndex = 164
        Me.LabelControl59.Text = "%"
        Me.LabelControl57.Appearance.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
        Me.LabelControl57.Appearance.ForeColor = System.Drawing.Color.White
        Me.LabelControl57.Location = New System.Drawing.Point(3, 365)
        Me.LabelControl57.Name = "LabelControl57"
        Me.LabelControl57.Size = New System.Drawing.Size(14, 13)
        Me.LabelControl57.TabIndex = 163
        Me.LabelControl57.Text = "Pa"
        Me.LabelControl55.Appearance.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
        Me.LabelControl55.Appearance.ForeColor = System.Drawing.Color.White
        Me.LabelControl55.Location = New System.Drawing.Point(3, 342)
        Me.LabelControl55.Name = "LabelControl55"
        Me.LabelControl55.Size = New System.Drawing.Size(23, 13)
        Me.LabelControl55.TabIndex = 162
        Me.LabelControl55.Text = "m/s"
        Me.LabelControl53.Appearance.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
        Me.LabelControl53.Appearance.ForeColor = System.Drawing.Color.White
        Me.LabelControl53.Location = New System.Drawing.Point(3, 319)
        Me.LabelControl53.Name = "LabelControl53"
        Me.LabelControl53.Size = New System.Drawing.Size(33, 13)
        Me.LabelControl53.TabIndex = 161
        Me.LabelControl53.Text = "kJ/kg"
        Me.LabelControl51.Appearance.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
        Me.LabelControl51.Appearance.ForeColor = System.Drawing.Color.White
        Me.LabelControl51.Location = New System.Drawing.Point(3, 296)
        Me.LabelControl51.Name = "LabelControl51"
        Me.LabelControl51.Size = New System.Drawing.Size(13, 13)
        Me.LabelControl51.TabIndex = 160
        Me.LabelControl51.Text = "%"
        Me.LabelControl49.Appearance.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
        Me.LabelControl49.Appearance.ForeColor = System.Drawing.Color.White
        Me.LabelControl49.Location = New System.Drawing.Point(3, 273)
        Me.LabelControl49.Name = "LabelControl49"
        Me.LabelControl49.Size = New System.Drawing.Size(27, 13)
        Me.LabelControl49.TabIndex = 159
        Me.LabelControl49.Text = "g/kg"
        Me.LabelControl47.Appearance.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
        Me.LabelControl47.Appearance.ForeColor = System.Drawing.Color.White
        Me.LabelControl47.Location = New System.Drawing.Point(3, 250)
        Me.LabelControl47.Name = "LabelControl47"
        Me.LabelControl47.Size = New System.Drawing.Size(13, 13)
        Me.LabelControl47.TabIndex = 158
        Me.LabelControl47.Text = "°C"
        Me.LabelControl45.Appearance.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
        Me.LabelControl45.Appearance.ForeColor = System.Drawing.Color.White
        Me.LabelControl45.Location = New System.Drawing.Point(3, 205)
        Me.LabelControl45.Name = "LabelControl45"
        Me.LabelControl45.Size = New System.Drawing.Size(30, 13)
        Me.LabelControl45.TabIndex = 157
        Me.LabelControl45.Text = "m³/h"
        Me.LabelControl37.Appearance.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
        Me.LabelControl37.Appearance.ForeColor = System.Drawing.Color.White
        Me.LabelControl37.Location = New System.Drawing.Point(3, 160)
        Me.LabelControl37.Name = "LabelControl37"
        Me.LabelControl37.Size = New System.Drawing.Size(33, 13)
        Me.LabelControl37.TabIndex = 156
        Me.LabelControl37.Text = "kJ/kg"
        Me.LabelControl36.Appearance.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
        Me.LabelControl36.Appearance.ForeColor = System.Drawing.Color.White
        Me.LabelControl36.Location = New System.Drawing.Point(3, 137)
        Me.LabelControl36.Name = "LabelControl36"
        Me.LabelControl36.Size = New System.Drawing.Size(13, 13)
        Me.LabelControl36.TabIndex = 155
        Me.LabelControl36.Text = "%"
        Me.LabelControl35.Appearance.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
        Me.LabelControl35.Appearance.ForeColor = System.Drawing.Color.White
        Me.LabelControl35.Location = New System.Drawing.Point(3, 114)
        Me.LabelControl35.Name = "LabelControl35"
        Me.LabelControl35.Size = New System.Drawing.Size(27, 13)
        Me.LabelControl35.TabIndex = 154
        Me.LabelControl35.Text = "g/kg"
        Me.LabelControl34.Appearance.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
        Me.LabelControl34.Appearance.ForeColor = System.Drawing.Color.White
        Me.LabelControl34.Location = New System.Drawing.Point(3, 90)
        Me.LabelControl34.Name = "LabelControl34"
        Me.LabelControl34.Size = New System.Drawing.Size(13, 13)
        Me.LabelControl34.TabIndex = 153
        Me.LabelControl34.Text = "°C"
        Me.LabelControl33.Appearance.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
        Me.LabelControl33.Appearance.ForeColor = System.Drawing.Color.White
        Me.LabelControl33.Location = New System.Drawing.Point(3, 68)
        Me.LabelControl33.Name = "LabelControl33"
        Me.LabelControl33.Size = New System.Drawing.Size(30, 13)
        Me.LabelControl33.TabIndex = 152
        Me.LabelControl33.Text = "m³/h"
        Me.LabelControl32.Appearance.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
        Me.LabelControl32.Appearance.ForeColor = System.Drawing.Color.White
        Me.LabelControl32.Location = New System.Drawing.Point(3, 46)
        Me.LabelControl32.Name = "LabelControl32"
        Me.LabelControl32.Size = New System.Drawing.Size(30, 13)
        Me.LabelControl32.TabIndex = 151
        Me.LabelControl32.Text = "m³/h"
        Me.LabelControl68.Appearance.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
        Me.LabelControl68.Appearance.ForeColor = System.Drawing.Color.White
        Me.LabelControl68.Location = New System.Drawing.Point(6, 513)
        Me.LabelControl68.Name = "LabelControl68"
        Me.LabelControl68.Size = New System.Drawing.Size(77, 13)
        Me.LabelControl68.TabIndex = 149
        Me.LabelControl68.Text = "Condensation"
        Me.LabelControl66.Appearance.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
        Me.LabelControl66.Appearance.ForeColor = System.Drawing.Color.White
        Me.LabelControl66.Location = New System.Drawing.Point(6, 490)
        Me.LabelControl66.Name = "LabelControl66"
        Me.LabelControl66.Size = New System.Drawing.Size(135, 13)
        Me.LabelControl66.TabIndex = 143
        Me.LabelControl66.Text = "Capacity of the HRS wet"
        Me.LabelControl64.Appearance.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
        Me.LabelControl64.Appearance.ForeColor = System.Drawing.Color.White
        Me.LabelControl64.Location = New System.Drawing.Point(6, 467)
        Me.LabelControl64.Name = "LabelControl64"
        Me.LabelControl64.Size = New System.Drawing.Size(133, 13)
        Me.LabelControl64.TabIndex = 137
        Me.LabelControl64.Text = "Capacity of the HRS dry"
        Me.LabelControl62.Appearance.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
        Me.LabelControl62.Appearance.ForeColor = System.Drawing.Color.White
        Me.LabelControl62.Location = New System.Drawing.Point(6, 444)
        Me.LabelControl62.Name = "LabelControl62"
        Me.LabelControl62.Size = New System.Drawing.Size(156, 13)
        Me.LabelControl62.TabIndex = 131
        Me.LabelControl62.Text = "Temperature efficiency wet"
        Me.LabelControl60.Appearance.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
        Me.LabelControl60.Appearance.ForeColor = System.Drawing.Color.White
        Me.LabelControl60.Location = New System.Drawing.Point(6, 421)
        Me.LabelControl60.Name = "LabelControl60"
        Me.LabelControl60.Size = New System.Drawing.Size(154, 13)
        Me.LabelControl60.TabIndex = 125
        Me.LabelControl60.Text = "Temperature efficiency dry"
        Me.LabelControl58.Appearance.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
        Me.LabelControl58.Appearance.ForeColor = System.Drawing.Color.White
        Me.LabelControl58.Location = New System.Drawing.Point(6, 375)
        Me.LabelControl58.Name = "LabelControl58"
        Me.LabelControl58.Size = New System.Drawing.Size(79, 13)
        Me.LabelControl58.TabIndex = 119
        Me.LabelControl58.Text = "Pressure drop"
        Me.LabelControl56.Appearance.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
        Me.LabelControl56.Appearance.ForeColor = System.Drawing.Color.White
        Me.LabelControl56.Location = New System.Drawing.Point(6, 352)
        Me.LabelControl56.Name = "LabelControl56"
        Me.LabelControl56.Size = New System.Drawing.Size(72, 13)
        Me.LabelControl56.TabIndex = 113
        Me.LabelControl56.Text = "Velocity face"
        Me.LabelControl54.Appearance.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
        Me.LabelControl54.Appearance.ForeColor = System.Drawing.Color.White
        Me.LabelControl54.Location = New System.Drawing.Point(6, 329)
        Me.LabelControl54.Name = "LabelControl54"
        Me.LabelControl54.Size = New System.Drawing.Size(49, 13)
        Me.LabelControl54.TabIndex = 107
        Me.LabelControl54.Text = "Enthalpy"
        Me.LabelControl52.Appearance.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
        Me.LabelControl52.Appearance.ForeColor = System.Drawing.Color.White
        Me.LabelControl52.Location = New System.Drawing.Point(6, 306)
        Me.LabelControl52.Name = "LabelControl52"
        Me.LabelControl52.Size = New System.Drawing.Size(100, 13)
        Me.LabelControl52.TabIndex = 101
        Me.LabelControl52.Text = "Relative humidity"
        Me.LabelControl50.Appearance.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
        Me.LabelControl50.Appearance.ForeColor = System.Drawing.Color.White
        Me.LabelControl50.Location = New System.Drawing.Point(6, 283)
        Me.LabelControl50.Name = "LabelControl50"
        Me.LabelControl50.Size = New System.Drawing.Size(103, 13)
        Me.LabelControl50.TabIndex = 95
        Me.LabelControl50.Text = "Absolute humidity"
        Me.LabelControl48.Appearance.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
        Me.LabelControl48.Appearance.ForeColor = System.Drawing.Color.White
        Me.LabelControl48.Location = New System.Drawing.Point(6, 260)
        Me.LabelControl48.Name = "LabelControl48"
        Me.LabelControl48.Size = New System.Drawing.Size(75, 13)
        Me.LabelControl48.TabIndex = 89
        Me.LabelControl48.Text = "Temperature"
        Me.LabelControl46.Appearance.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
        Me.LabelControl46.Appearance.ForeColor = System.Drawing.Color.White
        Me.LabelControl46.Location = New System.Drawing.Point(6, 215)
        Me.LabelControl46.Name = "LabelControl46"
        Me.LabelControl46.Size = New System.Drawing.Size(80, 13)
        Me.LabelControl46.TabIndex = 83
        Me.LabelControl46.Text = "Actual air flow"
        Me.LabelControl31.Appearance.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
        Me.LabelControl31.Appearance.ForeColor = System.Drawing.Color.White
        Me.LabelControl31.Location = New System.Drawing.Point(6, 170)
        Me.LabelControl31.Name = "LabelControl31"
        Me.LabelControl31.Size = New System.Drawing.Size(49, 13)
        Me.LabelControl31.TabIndex = 64
        Me.LabelControl31.Text = "Enthalpy"
        Me.LabelControl30.Appearance.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
        Me.LabelControl30.Appearance.ForeColor = System.Drawing.Color.White
        Me.LabelControl30.Location = New System.Drawing.Point(6, 147)
        Me.LabelControl30.Name = "LabelControl30"
        Me.LabelControl30.Size = New System.Drawing.Size(100, 13)
        Me.LabelControl30.TabIndex = 59
        Me.LabelControl30.Text = "Relatiev humidity"
        Me.LabelControl29.Appearance.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
        Me.LabelControl29.Appearance.ForeColor = System.Drawing.Color.White
        Me.LabelControl29.Location = New System.Drawing.Point(6, 124)
        Me.LabelControl29.Name = "LabelControl29"
        Me.LabelControl29.Size = New System.Drawing.Size(103, 13)
        Me.LabelControl29.TabIndex = 54
        Me.LabelControl29.Text = "Absolute humidity"
        Me.LabelControl28.Appearance.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
        Me.LabelControl28.Appearance.ForeColor = System.Drawing.Color.White
        Me.LabelControl28.Location = New System.Drawing.Point(6, 101)
        Me.LabelControl28.Name = "LabelControl28"
        Me.LabelControl28.Size = New System.Drawing.Size(75, 13)
        Me.LabelControl28.TabIndex = 49
        Me.LabelControl28.Text = "Temperature"
        Me.LabelControl27.Appearance.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
        Me.LabelControl27.Appearance.ForeColor = System.Drawing.Color.White
        Me.LabelControl27.Location = New System.Drawing.Point(6, 78)
        Me.LabelControl27.Name = "LabelControl27"
        Me.LabelControl27.Size = New System.Drawing.Size(80, 13)
        Me.LabelControl27.TabIndex = 41
        Me.LabelControl27.Text = "Actual air flow"
        Me.LabelControl26.Appearance.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
        Me.LabelControl26.Appearance.ForeColor = System.Drawing.Color.White
        Me.LabelControl26.Location = New System.Drawing.Point(6, 56)
        Me.LabelControl26.Name = "LabelControl26"
        Me.LabelControl26.Size = New System.Drawing.Size(39, 13)
    End Sub

End Class
End Namespace
