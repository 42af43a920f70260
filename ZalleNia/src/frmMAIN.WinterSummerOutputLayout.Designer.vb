Namespace ZalleNia
Partial Public Class frmMAIN
    Inherits System.Windows.Forms.Form

    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponentPart4()
        'txto2WT_Actualairflow
        txto2WT_Actualairflow.Properties.Appearance.BackColor = System.Drawing.Color.White
        txto2WT_Actualairflow.Properties.Appearance.Options.UseBackColor = True
        txto2WT_Actualairflow.Properties.Appearance.Options.UseTextOptions = True
        txto2WT_Actualairflow.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        txto2WT_Actualairflow.Properties.AutoHeight = False
        txto2WT_Actualairflow.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.UltraFlat
        txto2WT_Actualairflow.Properties.ReadOnly = True
        txto2WT_Actualairflow.Size = New System.Drawing.Size(53, 17)
        txto2WT_Actualairflow.TabIndex = 162
        '
        'LabelControl44
        '
        LabelControl44.Appearance.Font = New System.Drawing.Font("Tahoma", 8.25!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Underline), System.Drawing.FontStyle))
        LabelControl44.Appearance.ForeColor = System.Drawing.Color.SkyBlue
        LabelControl44.Location = New System.Drawing.Point(49, 5)
        LabelControl44.Name = "LabelControl44"
        LabelControl44.Size = New System.Drawing.Size(38, 13)
        LabelControl44.TabIndex = 161
        LabelControl44.Text = "Winter"
        '
        'LabelControl41
        '
        LabelControl41.Appearance.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
        LabelControl41.Appearance.ForeColor = System.Drawing.Color.White
        LabelControl41.Location = New System.Drawing.Point(76, 24)
        LabelControl41.Name = "LabelControl41"
        LabelControl41.Size = New System.Drawing.Size(46, 13)
        LabelControl41.TabIndex = 160
        LabelControl41.Text = "exhaust"
        '
        'LabelControl39
        '
        LabelControl39.Appearance.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
        LabelControl39.Appearance.ForeColor = System.Drawing.Color.White
        LabelControl39.Location = New System.Drawing.Point(19, 24)
        LabelControl39.Name = "LabelControl39"
        LabelControl39.Size = New System.Drawing.Size(37, 13)
        LabelControl39.TabIndex = 159
        LabelControl39.Text = "supply"
        '
        'txtoWA_Enthalpy
        '
        txtoWA_Enthalpy.EditValue = ""
        txtoWA_Enthalpy.EnterMoveNextControl = True
        txtoWA_Enthalpy.Location = New System.Drawing.Point(75, 157)
        txtoWA_Enthalpy.Name = "txtoWA_Enthalpy"
        txtoWA_Enthalpy.Properties.Appearance.BackColor = System.Drawing.Color.White
        txtoWA_Enthalpy.Properties.Appearance.Options.UseBackColor = True
        txtoWA_Enthalpy.Properties.Appearance.Options.UseTextOptions = True
        txtoWA_Enthalpy.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        txtoWA_Enthalpy.Properties.AutoHeight = False
        txtoWA_Enthalpy.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.UltraFlat
        txtoWA_Enthalpy.Properties.ReadOnly = True
        txtoWA_Enthalpy.Size = New System.Drawing.Size(53, 17)
        txtoWA_Enthalpy.TabIndex = 158
        '
        'txtoWT_Enthalpy
        '
        txtoWT_Enthalpy.EditValue = ""
        txtoWT_Enthalpy.EnterMoveNextControl = True
        txtoWT_Enthalpy.Location = New System.Drawing.Point(11, 157)
        txtoWT_Enthalpy.Name = "txtoWT_Enthalpy"
        txtoWT_Enthalpy.Properties.Appearance.BackColor = System.Drawing.Color.White
        txtoWT_Enthalpy.Properties.Appearance.Options.UseBackColor = True
        txtoWT_Enthalpy.Properties.Appearance.Options.UseTextOptions = True
        txtoWT_Enthalpy.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        txtoWT_Enthalpy.Properties.AutoHeight = False
        txtoWT_Enthalpy.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.UltraFlat
        txtoWT_Enthalpy.Properties.ReadOnly = True
        txtoWT_Enthalpy.Size = New System.Drawing.Size(53, 17)
        txtoWT_Enthalpy.TabIndex = 157
        '
        'txtoWA_RH
        '
        txtoWA_RH.EditValue = ""
        txtoWA_RH.EnterMoveNextControl = True
        txtoWA_RH.Location = New System.Drawing.Point(75, 134)
        txtoWA_RH.Name = "txtoWA_RH"
        txtoWA_RH.Properties.Appearance.BackColor = System.Drawing.Color.White
        txtoWA_RH.Properties.Appearance.Options.UseBackColor = True
        txtoWA_RH.Properties.Appearance.Options.UseTextOptions = True
        txtoWA_RH.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        txtoWA_RH.Properties.AutoHeight = False
        txtoWA_RH.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.UltraFlat
        txtoWA_RH.Properties.ReadOnly = True
        txtoWA_RH.Size = New System.Drawing.Size(53, 17)
        txtoWA_RH.TabIndex = 156
        '
        'txtoWT_RH
        '
        txtoWT_RH.EditValue = ""
        txtoWT_RH.EnterMoveNextControl = True
        txtoWT_RH.Location = New System.Drawing.Point(11, 134)
        txtoWT_RH.Name = "txtoWT_RH"
        txtoWT_RH.Properties.Appearance.BackColor = System.Drawing.Color.White
        txtoWT_RH.Properties.Appearance.Options.UseBackColor = True
        txtoWT_RH.Properties.Appearance.Options.UseTextOptions = True
        txtoWT_RH.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        txtoWT_RH.Properties.AutoHeight = False
        txtoWT_RH.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.UltraFlat
        txtoWT_RH.Properties.ReadOnly = True
        txtoWT_RH.Size = New System.Drawing.Size(53, 17)
        txtoWT_RH.TabIndex = 155
        '
        'txtoWA_Watercontent
        '
        txtoWA_Watercontent.EditValue = ""
        txtoWA_Watercontent.EnterMoveNextControl = True
        txtoWA_Watercontent.Location = New System.Drawing.Point(75, 111)
        txtoWA_Watercontent.Name = "txtoWA_Watercontent"
        txtoWA_Watercontent.Properties.Appearance.BackColor = System.Drawing.Color.White
        txtoWA_Watercontent.Properties.Appearance.Options.UseBackColor = True
        txtoWA_Watercontent.Properties.Appearance.Options.UseTextOptions = True
        txtoWA_Watercontent.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        txtoWA_Watercontent.Properties.AutoHeight = False
        txtoWA_Watercontent.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.UltraFlat
        txtoWA_Watercontent.Properties.ReadOnly = True
        txtoWA_Watercontent.Size = New System.Drawing.Size(53, 17)
        txtoWA_Watercontent.TabIndex = 154
        '
        'txtoWT_Watercontent
        '
        txtoWT_Watercontent.EditValue = ""
        txtoWT_Watercontent.EnterMoveNextControl = True
        txtoWT_Watercontent.Location = New System.Drawing.Point(11, 111)
        txtoWT_Watercontent.Name = "txtoWT_Watercontent"
        txtoWT_Watercontent.Properties.Appearance.BackColor = System.Drawing.Color.White
        txtoWT_Watercontent.Properties.Appearance.Options.UseBackColor = True
        txtoWT_Watercontent.Properties.Appearance.Options.UseTextOptions = True
        txtoWT_Watercontent.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        txtoWT_Watercontent.Properties.AutoHeight = False
        txtoWT_Watercontent.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.UltraFlat
        txtoWT_Watercontent.Properties.ReadOnly = True
        txtoWT_Watercontent.Size = New System.Drawing.Size(53, 17)
        txtoWT_Watercontent.TabIndex = 153
        '
        'txtoWA_Temp
        '
        txtoWA_Temp.EditValue = ""
        txtoWA_Temp.EnterMoveNextControl = True
        txtoWA_Temp.Location = New System.Drawing.Point(75, 88)
        txtoWA_Temp.Name = "txtoWA_Temp"
        txtoWA_Temp.Properties.Appearance.BackColor = System.Drawing.Color.White
        txtoWA_Temp.Properties.Appearance.Options.UseBackColor = True
        txtoWA_Temp.Properties.Appearance.Options.UseTextOptions = True
        txtoWA_Temp.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        txtoWA_Temp.Properties.AutoHeight = False
        txtoWA_Temp.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.UltraFlat
        txtoWA_Temp.Properties.ReadOnly = True
        txtoWA_Temp.Size = New System.Drawing.Size(53, 17)
        txtoWA_Temp.TabIndex = 152
        '
        'txtoWT_Temp
        '
        txtoWT_Temp.EditValue = ""
        txtoWT_Temp.EnterMoveNextControl = True
        txtoWT_Temp.Location = New System.Drawing.Point(11, 88)
        txtoWT_Temp.Name = "txtoWT_Temp"
        txtoWT_Temp.Properties.Appearance.BackColor = System.Drawing.Color.White
        txtoWT_Temp.Properties.Appearance.Options.UseBackColor = True
        txtoWT_Temp.Properties.Appearance.Options.UseTextOptions = True
        txtoWT_Temp.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        txtoWT_Temp.Properties.AutoHeight = False
        txtoWT_Temp.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.UltraFlat
        txtoWT_Temp.Properties.ReadOnly = True
        txtoWT_Temp.Size = New System.Drawing.Size(53, 17)
        txtoWT_Temp.TabIndex = 151
        '
        'txtoWA_Actualairflow
        '
        txtoWA_Actualairflow.EditValue = ""
        txtoWA_Actualairflow.EnterMoveNextControl = True
        txtoWA_Actualairflow.Location = New System.Drawing.Point(75, 65)
        txtoWA_Actualairflow.Name = "txtoWA_Actualairflow"
        txtoWA_Actualairflow.Properties.Appearance.BackColor = System.Drawing.Color.White
        txtoWA_Actualairflow.Properties.Appearance.Options.UseBackColor = True
        txtoWA_Actualairflow.Properties.Appearance.Options.UseTextOptions = True
        txtoWA_Actualairflow.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        txtoWA_Actualairflow.Properties.AutoHeight = False
        txtoWA_Actualairflow.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.UltraFlat
        txtoWA_Actualairflow.Properties.ReadOnly = True
        txtoWA_Actualairflow.Size = New System.Drawing.Size(53, 17)
        txtoWA_Actualairflow.TabIndex = 150
        '
        'txtoWT_Actualairflow
        '
        txtoWT_Actualairflow.EditValue = ""
        txtoWT_Actualairflow.EnterMoveNextControl = True
        txtoWT_Actualairflow.Location = New System.Drawing.Point(11, 65)
        txtoWT_Actualairflow.Name = "txtoWT_Actualairflow"
        txtoWT_Actualairflow.Properties.Appearance.BackColor = System.Drawing.Color.White
        txtoWT_Actualairflow.Properties.Appearance.Options.UseBackColor = True
        txtoWT_Actualairflow.Properties.Appearance.Options.UseTextOptions = True
        txtoWT_Actualairflow.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        txtoWT_Actualairflow.Properties.AutoHeight = False
        txtoWT_Actualairflow.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.UltraFlat
        txtoWT_Actualairflow.Properties.ReadOnly = True
        txtoWT_Actualairflow.Size = New System.Drawing.Size(53, 17)
        txtoWT_Actualairflow.TabIndex = 149
        '
        'txtoWA_Airflow
        '
        txtoWA_Airflow.EditValue = ""
        txtoWA_Airflow.EnterMoveNextControl = True
        txtoWA_Airflow.Location = New System.Drawing.Point(75, 43)
        txtoWA_Airflow.Name = "txtoWA_Airflow"
        txtoWA_Airflow.Properties.Appearance.BackColor = System.Drawing.Color.White
        txtoWA_Airflow.Properties.Appearance.Options.UseBackColor = True
        txtoWA_Airflow.Properties.Appearance.Options.UseTextOptions = True
        txtoWA_Airflow.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        txtoWA_Airflow.Properties.AutoHeight = False
        txtoWA_Airflow.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.UltraFlat
        txtoWA_Airflow.Properties.ReadOnly = True
        txtoWA_Airflow.Size = New System.Drawing.Size(53, 17)
        txtoWA_Airflow.TabIndex = 148
        '
        'txtoWT_Airflow
        '
        txtoWT_Airflow.EditValue = ""
        txtoWT_Airflow.EnterMoveNextControl = True
        txtoWT_Airflow.Location = New System.Drawing.Point(11, 43)
        txtoWT_Airflow.Name = "txtoWT_Airflow"
        txtoWT_Airflow.Properties.Appearance.BackColor = System.Drawing.Color.White
        txtoWT_Airflow.Properties.Appearance.Options.UseBackColor = True
        txtoWT_Airflow.Properties.Appearance.Options.UseTextOptions = True
        txtoWT_Airflow.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        txtoWT_Airflow.Properties.AutoHeight = False
        txtoWT_Airflow.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.UltraFlat
        txtoWT_Airflow.Properties.ReadOnly = True
        txtoWT_Airflow.Size = New System.Drawing.Size(53, 17)
        txtoWT_Airflow.TabIndex = 147
        '
        'panOutputDataSummer
        '
        panOutputDataSummer.Appearance.BackColor = System.Drawing.Color.DimGray
        panOutputDataSummer.Appearance.Options.UseBackColor = True
        panOutputDataSummer.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        panOutputDataSummer.Controls.Add(txto2ZA_PressdropStandardCondition)
        panOutputDataSummer.Controls.Add(txto2ZT_PressdropStandardCondition)
        panOutputDataSummer.Controls.Add(txto2ZA_ActualairMassflow)
        panOutputDataSummer.Controls.Add(txto2ZT_ActualairMassflow)
        panOutputDataSummer.Controls.Add(txto2ZT_Condens)
        panOutputDataSummer.Controls.Add(txto2ZA_Heatrecowet)
        panOutputDataSummer.Controls.Add(txto2ZT_Heatrecowet)
        panOutputDataSummer.Controls.Add(txto2ZA_Heatrecodry)
        panOutputDataSummer.Controls.Add(txto2ZT_Heatrecodry)
        panOutputDataSummer.Controls.Add(txto2ZA_Efficiencywet)
        panOutputDataSummer.Controls.Add(txto2ZT_Efficiencywet)
        panOutputDataSummer.Controls.Add(txto2ZA_Efficiencydry)
        panOutputDataSummer.Controls.Add(txto2ZT_Efficiencydry)
        panOutputDataSummer.Controls.Add(txto2ZA_Pressdrop)
        panOutputDataSummer.Controls.Add(txto2ZT_Pressdrop)
        panOutputDataSummer.Controls.Add(txto2ZA_Airvelocity)
        panOutputDataSummer.Controls.Add(txto2ZT_Airvelocity)
        panOutputDataSummer.Controls.Add(txto2ZA_Enthalpy)
        panOutputDataSummer.Controls.Add(txto2ZT_Enthalpy)
        panOutputDataSummer.Controls.Add(txto2ZA_RH)
        panOutputDataSummer.Controls.Add(txto2ZT_RH)
        panOutputDataSummer.Controls.Add(txto2ZA_Watercontent)
        panOutputDataSummer.Controls.Add(txto2ZT_Watercontent)
        panOutputDataSummer.Controls.Add(txto2ZA_Temp)
        panOutputDataSummer.Controls.Add(txto2ZT_Temp)
        panOutputDataSummer.Controls.Add(txto2ZA_Actualairflow)
        panOutputDataSummer.Controls.Add(txto2ZT_Actualairflow)
        panOutputDataSummer.Controls.Add(LabelControl42)
        panOutputDataSummer.Controls.Add(LabelControl43)
        panOutputDataSummer.Controls.Add(LabelControl40)
        panOutputDataSummer.Controls.Add(LabelControl38)
        panOutputDataSummer.Controls.Add(txtoZA_Enthalpy)
        panOutputDataSummer.Controls.Add(txtoZT_Enthalpy)
        panOutputDataSummer.Controls.Add(txtoZA_RH)
        panOutputDataSummer.Controls.Add(txtoZT_RH)
        panOutputDataSummer.Controls.Add(txtoZA_Watercontent)
        panOutputDataSummer.Controls.Add(txtoZT_Watercontent)
        panOutputDataSummer.Controls.Add(txtoZA_Temp)
        panOutputDataSummer.Controls.Add(txtoZT_Temp)
        panOutputDataSummer.Controls.Add(txtoZA_Actualairflow)
        panOutputDataSummer.Controls.Add(txtoZT_Actualairflow)
        panOutputDataSummer.Controls.Add(txtoZA_Airflow)
        panOutputDataSummer.Controls.Add(txtoZT_Airflow)
        panOutputDataSummer.Location = New System.Drawing.Point(298, 10)
        panOutputDataSummer.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.UltraFlat
        panOutputDataSummer.LookAndFeel.UseDefaultLookAndFeel = False
        panOutputDataSummer.Name = "panOutputDataSummer"
        panOutputDataSummer.Size = New System.Drawing.Size(137, 528)
        panOutputDataSummer.TabIndex = 152
        '
        'txto2ZA_PressdropStandardCondition
        '
        txto2ZA_PressdropStandardCondition.EditValue = ""
        txto2ZA_PressdropStandardCondition.EnterMoveNextControl = True
        txto2ZA_PressdropStandardCondition.Location = New System.Drawing.Point(76, 385)
        txto2ZA_PressdropStandardCondition.Name = "txto2ZA_PressdropStandardCondition"
        txto2ZA_PressdropStandardCondition.Properties.Appearance.BackColor = System.Drawing.Color.White
        txto2ZA_PressdropStandardCondition.Properties.Appearance.Options.UseBackColor = True
        txto2ZA_PressdropStandardCondition.Properties.Appearance.Options.UseTextOptions = True
        txto2ZA_PressdropStandardCondition.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        txto2ZA_PressdropStandardCondition.Properties.AutoHeight = False
        txto2ZA_PressdropStandardCondition.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.UltraFlat
        txto2ZA_PressdropStandardCondition.Properties.ReadOnly = True
        txto2ZA_PressdropStandardCondition.Size = New System.Drawing.Size(53, 17)
        txto2ZA_PressdropStandardCondition.TabIndex = 191
        '
        'txto2ZT_PressdropStandardCondition
        '
        txto2ZT_PressdropStandardCondition.EditValue = ""
        txto2ZT_PressdropStandardCondition.EnterMoveNextControl = True
        txto2ZT_PressdropStandardCondition.Location = New System.Drawing.Point(12, 385)
        txto2ZT_PressdropStandardCondition.Name = "txto2ZT_PressdropStandardCondition"
        txto2ZT_PressdropStandardCondition.Properties.Appearance.BackColor = System.Drawing.Color.White
        txto2ZT_PressdropStandardCondition.Properties.Appearance.Options.UseBackColor = True
        txto2ZT_PressdropStandardCondition.Properties.Appearance.Options.UseTextOptions = True
        txto2ZT_PressdropStandardCondition.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        txto2ZT_PressdropStandardCondition.Properties.AutoHeight = False
        txto2ZT_PressdropStandardCondition.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.UltraFlat
        txto2ZT_PressdropStandardCondition.Properties.ReadOnly = True
        txto2ZT_PressdropStandardCondition.Size = New System.Drawing.Size(53, 17)
        txto2ZT_PressdropStandardCondition.TabIndex = 190
        '
        'txto2ZA_ActualairMassflow
        '
        txto2ZA_ActualairMassflow.EditValue = ""
        txto2ZA_ActualairMassflow.EnterMoveNextControl = True
        txto2ZA_ActualairMassflow.Location = New System.Drawing.Point(76, 224)
        txto2ZA_ActualairMassflow.Name = "txto2ZA_ActualairMassflow"
        txto2ZA_ActualairMassflow.Properties.Appearance.BackColor = System.Drawing.Color.White
        txto2ZA_ActualairMassflow.Properties.Appearance.Options.UseBackColor = True
        txto2ZA_ActualairMassflow.Properties.Appearance.Options.UseTextOptions = True
        txto2ZA_ActualairMassflow.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        txto2ZA_ActualairMassflow.Properties.AutoHeight = False
        txto2ZA_ActualairMassflow.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.UltraFlat
        txto2ZA_ActualairMassflow.Properties.ReadOnly = True
        txto2ZA_ActualairMassflow.Size = New System.Drawing.Size(53, 17)
        txto2ZA_ActualairMassflow.TabIndex = 189
        '
        'txto2ZT_ActualairMassflow
        '
        txto2ZT_ActualairMassflow.EditValue = ""
        txto2ZT_ActualairMassflow.EnterMoveNextControl = True
        txto2ZT_ActualairMassflow.Location = New System.Drawing.Point(12, 224)
        txto2ZT_ActualairMassflow.Name = "txto2ZT_ActualairMassflow"
        txto2ZT_ActualairMassflow.Properties.Appearance.BackColor = System.Drawing.Color.White
        txto2ZT_ActualairMassflow.Properties.Appearance.Options.UseBackColor = True
        txto2ZT_ActualairMassflow.Properties.Appearance.Options.UseTextOptions = True
        txto2ZT_ActualairMassflow.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        txto2ZT_ActualairMassflow.Properties.AutoHeight = False
        txto2ZT_ActualairMassflow.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.UltraFlat
        txto2ZT_ActualairMassflow.Properties.ReadOnly = True
        txto2ZT_ActualairMassflow.Size = New System.Drawing.Size(53, 17)
        txto2ZT_ActualairMassflow.TabIndex = 188
        '
        'txto2ZT_Condens
        '
        txto2ZT_Condens.EditValue = ""
        txto2ZT_Condens.EnterMoveNextControl = True
        txto2ZT_Condens.Location = New System.Drawing.Point(12, 500)
        txto2ZT_Condens.Name = "txto2ZT_Condens"
        txto2ZT_Condens.Properties.Appearance.BackColor = System.Drawing.Color.White
        txto2ZT_Condens.Properties.Appearance.Options.UseBackColor = True
        txto2ZT_Condens.Properties.Appearance.Options.UseTextOptions = True
        txto2ZT_Condens.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        txto2ZT_Condens.Properties.AutoHeight = False
        txto2ZT_Condens.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.UltraFlat
        txto2ZT_Condens.Properties.ReadOnly = True
        txto2ZT_Condens.Size = New System.Drawing.Size(53, 17)
        txto2ZT_Condens.TabIndex = 187
        '
        'txto2ZA_Heatrecowet
        '
        txto2ZA_Heatrecowet.EditValue = ""
        txto2ZA_Heatrecowet.EnterMoveNextControl = True
        txto2ZA_Heatrecowet.Location = New System.Drawing.Point(76, 477)
        txto2ZA_Heatrecowet.Name = "txto2ZA_Heatrecowet"
        txto2ZA_Heatrecowet.Properties.Appearance.BackColor = System.Drawing.Color.White
        txto2ZA_Heatrecowet.Properties.Appearance.Options.UseBackColor = True
        txto2ZA_Heatrecowet.Properties.Appearance.Options.UseTextOptions = True
        txto2ZA_Heatrecowet.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        txto2ZA_Heatrecowet.Properties.AutoHeight = False
        txto2ZA_Heatrecowet.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.UltraFlat
        txto2ZA_Heatrecowet.Properties.ReadOnly = True
        txto2ZA_Heatrecowet.Size = New System.Drawing.Size(53, 17)
        txto2ZA_Heatrecowet.TabIndex = 186
        '
        'txto2ZT_Heatrecowet
        '
        txto2ZT_Heatrecowet.EditValue = ""
        txto2ZT_Heatrecowet.EnterMoveNextControl = True
        txto2ZT_Heatrecowet.Location = New System.Drawing.Point(12, 477)
        txto2ZT_Heatrecowet.Name = "txto2ZT_Heatrecowet"
        txto2ZT_Heatrecowet.Properties.Appearance.BackColor = System.Drawing.Color.White
        txto2ZT_Heatrecowet.Properties.Appearance.Options.UseBackColor = True
        txto2ZT_Heatrecowet.Properties.Appearance.Options.UseTextOptions = True
        txto2ZT_Heatrecowet.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        txto2ZT_Heatrecowet.Properties.AutoHeight = False
        txto2ZT_Heatrecowet.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.UltraFlat
        txto2ZT_Heatrecowet.Properties.ReadOnly = True
        txto2ZT_Heatrecowet.Size = New System.Drawing.Size(53, 17)
        txto2ZT_Heatrecowet.TabIndex = 185
        '
        'txto2ZA_Heatrecodry
        '
        txto2ZA_Heatrecodry.EditValue = ""
        txto2ZA_Heatrecodry.EnterMoveNextControl = True
        txto2ZA_Heatrecodry.Location = New System.Drawing.Point(76, 454)
        txto2ZA_Heatrecodry.Name = "txto2ZA_Heatrecodry"
        txto2ZA_Heatrecodry.Properties.Appearance.BackColor = System.Drawing.Color.White
        txto2ZA_Heatrecodry.Properties.Appearance.Options.UseBackColor = True
        txto2ZA_Heatrecodry.Properties.Appearance.Options.UseTextOptions = True
        txto2ZA_Heatrecodry.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        txto2ZA_Heatrecodry.Properties.AutoHeight = False
        txto2ZA_Heatrecodry.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.UltraFlat
        txto2ZA_Heatrecodry.Properties.ReadOnly = True
        txto2ZA_Heatrecodry.Size = New System.Drawing.Size(53, 17)
        txto2ZA_Heatrecodry.TabIndex = 184
        '
        'txto2ZT_Heatrecodry
        '
        txto2ZT_Heatrecodry.EditValue = ""
        txto2ZT_Heatrecodry.EnterMoveNextControl = True
        txto2ZT_Heatrecodry.Location = New System.Drawing.Point(12, 454)
        txto2ZT_Heatrecodry.Name = "txto2ZT_Heatrecodry"
        txto2ZT_Heatrecodry.Properties.Appearance.BackColor = System.Drawing.Color.White
        txto2ZT_Heatrecodry.Properties.Appearance.Options.UseBackColor = True
        txto2ZT_Heatrecodry.Properties.Appearance.Options.UseTextOptions = True
        txto2ZT_Heatrecodry.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        txto2ZT_Heatrecodry.Properties.AutoHeight = False
        txto2ZT_Heatrecodry.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.UltraFlat
        txto2ZT_Heatrecodry.Properties.ReadOnly = True
        txto2ZT_Heatrecodry.Size = New System.Drawing.Size(53, 17)
        txto2ZT_Heatrecodry.TabIndex = 183
        '
        'txto2ZA_Efficiencywet
        '
        txto2ZA_Efficiencywet.EditValue = ""
        txto2ZA_Efficiencywet.EnterMoveNextControl = True
        txto2ZA_Efficiencywet.Location = New System.Drawing.Point(76, 431)
        txto2ZA_Efficiencywet.Name = "txto2ZA_Efficiencywet"
        txto2ZA_Efficiencywet.Properties.Appearance.BackColor = System.Drawing.Color.White
        txto2ZA_Efficiencywet.Properties.Appearance.Options.UseBackColor = True
        txto2ZA_Efficiencywet.Properties.Appearance.Options.UseTextOptions = True
        txto2ZA_Efficiencywet.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        txto2ZA_Efficiencywet.Properties.AutoHeight = False
        txto2ZA_Efficiencywet.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.UltraFlat
        txto2ZA_Efficiencywet.Properties.ReadOnly = True
        txto2ZA_Efficiencywet.Size = New System.Drawing.Size(53, 17)
        txto2ZA_Efficiencywet.TabIndex = 182
        txto2ZA_Efficiencywet.Visible = False
        '
        'txto2ZT_Efficiencywet
        '
        txto2ZT_Efficiencywet.EditValue = ""
        txto2ZT_Efficiencywet.EnterMoveNextControl = True
        txto2ZT_Efficiencywet.Location = New System.Drawing.Point(12, 431)
        txto2ZT_Efficiencywet.Name = "txto2ZT_Efficiencywet"
        txto2ZT_Efficiencywet.Properties.Appearance.BackColor = System.Drawing.Color.White
        txto2ZT_Efficiencywet.Properties.Appearance.Options.UseBackColor = True
        txto2ZT_Efficiencywet.Properties.Appearance.Options.UseTextOptions = True
        txto2ZT_Efficiencywet.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        txto2ZT_Efficiencywet.Properties.AutoHeight = False
        txto2ZT_Efficiencywet.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.UltraFlat
        txto2ZT_Efficiencywet.Properties.ReadOnly = True
        txto2ZT_Efficiencywet.Size = New System.Drawing.Size(53, 17)
        txto2ZT_Efficiencywet.TabIndex = 181
        '
        'txto2ZA_Efficiencydry
        '
        txto2ZA_Efficiencydry.EditValue = ""
        txto2ZA_Efficiencydry.EnterMoveNextControl = True
        txto2ZA_Efficiencydry.Location = New System.Drawing.Point(76, 408)
        txto2ZA_Efficiencydry.Name = "txto2ZA_Efficiencydry"
        txto2ZA_Efficiencydry.Properties.Appearance.BackColor = System.Drawing.Color.White
        txto2ZA_Efficiencydry.Properties.Appearance.Options.UseBackColor = True
        txto2ZA_Efficiencydry.Properties.Appearance.Options.UseTextOptions = True
        txto2ZA_Efficiencydry.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        txto2ZA_Efficiencydry.Properties.AutoHeight = False
        txto2ZA_Efficiencydry.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.UltraFlat
        txto2ZA_Efficiencydry.Properties.ReadOnly = True
        txto2ZA_Efficiencydry.Size = New System.Drawing.Size(53, 17)
        txto2ZA_Efficiencydry.TabIndex = 180
        txto2ZA_Efficiencydry.Visible = False
        '
        'txto2ZT_Efficiencydry
        '
        txto2ZT_Efficiencydry.EditValue = ""
        txto2ZT_Efficiencydry.EnterMoveNextControl = True
        txto2ZT_Efficiencydry.Location = New System.Drawing.Point(12, 408)
        txto2ZT_Efficiencydry.Name = "txto2ZT_Efficiencydry"
        txto2ZT_Efficiencydry.Properties.Appearance.BackColor = System.Drawing.Color.White
        txto2ZT_Efficiencydry.Properties.Appearance.Options.UseBackColor = True
        txto2ZT_Efficiencydry.Properties.Appearance.Options.UseTextOptions = True
        txto2ZT_Efficiencydry.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        txto2ZT_Efficiencydry.Properties.AutoHeight = False
        txto2ZT_Efficiencydry.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.UltraFlat
        txto2ZT_Efficiencydry.Properties.ReadOnly = True
        txto2ZT_Efficiencydry.Size = New System.Drawing.Size(53, 17)
        txto2ZT_Efficiencydry.TabIndex = 179
        '
        'txto2ZA_Pressdrop
        '
        txto2ZA_Pressdrop.EditValue = ""
        txto2ZA_Pressdrop.EnterMoveNextControl = True
        txto2ZA_Pressdrop.Location = New System.Drawing.Point(76, 362)
        txto2ZA_Pressdrop.Name = "txto2ZA_Pressdrop"
        txto2ZA_Pressdrop.Properties.Appearance.BackColor = System.Drawing.Color.White
        txto2ZA_Pressdrop.Properties.Appearance.Options.UseBackColor = True
        txto2ZA_Pressdrop.Properties.Appearance.Options.UseTextOptions = True
        txto2ZA_Pressdrop.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        txto2ZA_Pressdrop.Properties.AutoHeight = False
        txto2ZA_Pressdrop.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.UltraFlat
        txto2ZA_Pressdrop.Properties.ReadOnly = True
        txto2ZA_Pressdrop.Size = New System.Drawing.Size(53, 17)
        txto2ZA_Pressdrop.TabIndex = 178
        '
        'txto2ZT_Pressdrop
        '
        txto2ZT_Pressdrop.EditValue = ""
        txto2ZT_Pressdrop.EnterMoveNextControl = True
        txto2ZT_Pressdrop.Location = New System.Drawing.Point(12, 362)
        txto2ZT_Pressdrop.Name = "txto2ZT_Pressdrop"
        txto2ZT_Pressdrop.Properties.Appearance.BackColor = System.Drawing.Color.White
        txto2ZT_Pressdrop.Properties.Appearance.Options.UseBackColor = True
        txto2ZT_Pressdrop.Properties.Appearance.Options.UseTextOptions = True
        txto2ZT_Pressdrop.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        txto2ZT_Pressdrop.Properties.AutoHeight = False
        txto2ZT_Pressdrop.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.UltraFlat
        txto2ZT_Pressdrop.Properties.ReadOnly = True
        txto2ZT_Pressdrop.Size = New System.Drawing.Size(53, 17)
        txto2ZT_Pressdrop.TabIndex = 177
        '
        'txto2ZA_Airvelocity
        '
        txto2ZA_Airvelocity.EditValue = ""
        txto2ZA_Airvelocity.EnterMoveNextControl = True
        txto2ZA_Airvelocity.Location = New System.Drawing.Point(76, 339)
        txto2ZA_Airvelocity.Name = "txto2ZA_Airvelocity"
        txto2ZA_Airvelocity.Properties.Appearance.BackColor = System.Drawing.Color.White
        txto2ZA_Airvelocity.Properties.Appearance.Options.UseBackColor = True
        txto2ZA_Airvelocity.Properties.Appearance.Options.UseTextOptions = True
        txto2ZA_Airvelocity.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        txto2ZA_Airvelocity.Properties.AutoHeight = False
        txto2ZA_Airvelocity.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.UltraFlat
        txto2ZA_Airvelocity.Properties.ReadOnly = True
        txto2ZA_Airvelocity.Size = New System.Drawing.Size(53, 17)
        txto2ZA_Airvelocity.TabIndex = 176
        '
        'txto2ZT_Airvelocity
        '
        txto2ZT_Airvelocity.EditValue = ""
        txto2ZT_Airvelocity.EnterMoveNextControl = True
        txto2ZT_Airvelocity.Location = New System.Drawing.Point(12, 339)
        txto2ZT_Airvelocity.Name = "txto2ZT_Airvelocity"
        txto2ZT_Airvelocity.Properties.Appearance.BackColor = System.Drawing.Color.White
        txto2ZT_Airvelocity.Properties.Appearance.Options.UseBackColor = True
        txto2ZT_Airvelocity.Properties.Appearance.Options.UseTextOptions = True
        txto2ZT_Airvelocity.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        txto2ZT_Airvelocity.Properties.AutoHeight = False
        txto2ZT_Airvelocity.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.UltraFlat
        txto2ZT_Airvelocity.Properties.ReadOnly = True
        txto2ZT_Airvelocity.Size = New System.Drawing.Size(53, 17)
        txto2ZT_Airvelocity.TabIndex = 175
        '
        'txto2ZA_Enthalpy
        '
        txto2ZA_Enthalpy.EditValue = ""
        txto2ZA_Enthalpy.EnterMoveNextControl = True
        txto2ZA_Enthalpy.Location = New System.Drawing.Point(76, 316)
        txto2ZA_Enthalpy.Name = "txto2ZA_Enthalpy"
        txto2ZA_Enthalpy.Properties.Appearance.BackColor = System.Drawing.Color.White
        txto2ZA_Enthalpy.Properties.Appearance.Options.UseBackColor = True
        txto2ZA_Enthalpy.Properties.Appearance.Options.UseTextOptions = True
        txto2ZA_Enthalpy.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        txto2ZA_Enthalpy.Properties.AutoHeight = False
        txto2ZA_Enthalpy.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.UltraFlat
        txto2ZA_Enthalpy.Properties.ReadOnly = True
        txto2ZA_Enthalpy.Size = New System.Drawing.Size(53, 17)
        txto2ZA_Enthalpy.TabIndex = 174
        '
        'txto2ZT_Enthalpy
        '
        txto2ZT_Enthalpy.EditValue = ""
        txto2ZT_Enthalpy.EnterMoveNextControl = True
        txto2ZT_Enthalpy.Location = New System.Drawing.Point(12, 316)
        txto2ZT_Enthalpy.Name = "txto2ZT_Enthalpy"
        txto2ZT_Enthalpy.Properties.Appearance.BackColor = System.Drawing.Color.White
        txto2ZT_Enthalpy.Properties.Appearance.Options.UseBackColor = True
        txto2ZT_Enthalpy.Properties.Appearance.Options.UseTextOptions = True
        txto2ZT_Enthalpy.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        txto2ZT_Enthalpy.Properties.AutoHeight = False
        txto2ZT_Enthalpy.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.UltraFlat
        txto2ZT_Enthalpy.Properties.ReadOnly = True
        txto2ZT_Enthalpy.Size = New System.Drawing.Size(53, 17)
        txto2ZT_Enthalpy.TabIndex = 173
        '
        'txto2ZA_RH
        '
        txto2ZA_RH.EditValue = ""
        txto2ZA_RH.EnterMoveNextControl = True
        txto2ZA_RH.Location = New System.Drawing.Point(76, 293)
        txto2ZA_RH.Name = "txto2ZA_RH"
        txto2ZA_RH.Properties.Appearance.BackColor = System.Drawing.Color.White
        txto2ZA_RH.Properties.Appearance.Options.UseBackColor = True
        txto2ZA_RH.Properties.Appearance.Options.UseTextOptions = True
        txto2ZA_RH.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        txto2ZA_RH.Properties.AutoHeight = False
        txto2ZA_RH.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.UltraFlat
        txto2ZA_RH.Properties.ReadOnly = True
        txto2ZA_RH.Size = New System.Drawing.Size(53, 17)
        txto2ZA_RH.TabIndex = 172
        '
        'txto2ZT_RH
        '
        txto2ZT_RH.EditValue = ""
        txto2ZT_RH.EnterMoveNextControl = True
        txto2ZT_RH.Location = New System.Drawing.Point(12, 293)
        txto2ZT_RH.Name = "txto2ZT_RH"
        txto2ZT_RH.Properties.Appearance.BackColor = System.Drawing.Color.White
        txto2ZT_RH.Properties.Appearance.Options.UseBackColor = True
    End Sub
End Class
End Namespace
