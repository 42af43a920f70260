Namespace ZalleNia
Partial Class frmMAIN
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponentPart3()
        panOutputData1.Controls.Add(LabelControl54)
        panOutputData1.Controls.Add(LabelControl52)
        panOutputData1.Controls.Add(LabelControl50)
        panOutputData1.Controls.Add(LabelControl48)
        panOutputData1.Controls.Add(LabelControl46)
        panOutputData1.Controls.Add(LabelControl31)
        panOutputData1.Controls.Add(LabelControl30)
        panOutputData1.Controls.Add(LabelControl29)
        panOutputData1.Controls.Add(LabelControl28)
        panOutputData1.Controls.Add(LabelControl27)
        panOutputData1.Controls.Add(LabelControl26)
        panOutputData1.Location = New System.Drawing.Point(840, 31)
        panOutputData1.LookAndFeel.SkinName = "Visual Studio 2013 Dark"
        panOutputData1.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.UltraFlat
        panOutputData1.LookAndFeel.UseDefaultLookAndFeel = False
        panOutputData1.Name = "panOutputData1"
        panOutputData1.Size = New System.Drawing.Size(479, 603)
        panOutputData1.TabIndex = 39
        LabelControl91.Appearance.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
        LabelControl91.Appearance.ForeColor = System.Drawing.Color.White
        LabelControl91.Location = New System.Drawing.Point(6, 398)
        LabelControl91.Name = "LabelControl91"
        LabelControl91.Size = New System.Drawing.Size(137, 13)
        LabelControl91.TabIndex = 666
        LabelControl91.Text = "Standard pressure drop "
        LabelControl89.Appearance.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
        LabelControl89.Appearance.ForeColor = System.Drawing.Color.White
        LabelControl89.Location = New System.Drawing.Point(6, 237)
        LabelControl89.Name = "LabelControl89"
        LabelControl89.Size = New System.Drawing.Size(113, 13)
        LabelControl89.TabIndex = 665
        LabelControl89.Text = "Actual air mass flow"
        LabelControl76.Appearance.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
        LabelControl76.Appearance.ForeColor = System.Drawing.Color.White
        LabelControl76.Location = New System.Drawing.Point(6, 569)
        LabelControl76.Name = "LabelControl76"
        LabelControl76.Size = New System.Drawing.Size(28, 13)
        LabelControl76.TabIndex = 664
        LabelControl76.Text = "Type"
        txtType.EditValue = ""
        txtType.EnterMoveNextControl = True
        txtType.Location = New System.Drawing.Point(175, 566)
        txtType.Name = "txtType"
        txtType.Properties.Appearance.BackColor = System.Drawing.Color.White
        txtType.Properties.Appearance.Options.UseBackColor = True
        txtType.Properties.Appearance.Options.UseTextOptions = True
        txtType.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        txtType.Properties.AutoHeight = False
        txtType.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.UltraFlat
        txtType.Properties.ReadOnly = True
        txtType.Size = New System.Drawing.Size(117, 19)
        txtType.TabIndex = 663
        lstKeys.Appearance.BackColor = System.Drawing.Color.Ivory
        lstKeys.Appearance.Options.UseBackColor = True
        lstKeys.Location = New System.Drawing.Point(374, 545)
        lstKeys.Name = "lstKeys"
        lstKeys.Size = New System.Drawing.Size(53, 20)
        lstKeys.TabIndex = 662
        lstKeys.Visible = False
        LabelControl72.Appearance.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
        LabelControl72.Appearance.ForeColor = System.Drawing.Color.White
        LabelControl72.Location = New System.Drawing.Point(300, 570)
        LabelControl72.Name = "LabelControl72"
        LabelControl72.Size = New System.Drawing.Size(70, 13)
        LabelControl72.TabIndex = 186
        LabelControl72.Text = "Total price €"
        txtTotalPrice.EditValue = ""
        txtTotalPrice.EnterMoveNextControl = True
        txtTotalPrice.Location = New System.Drawing.Point(374, 567)
        txtTotalPrice.Name = "txtTotalPrice"
        txtTotalPrice.Properties.Appearance.BackColor = System.Drawing.Color.White
        txtTotalPrice.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        txtTotalPrice.Properties.Appearance.Options.UseBackColor = True
        txtTotalPrice.Properties.Appearance.Options.UseFont = True
        txtTotalPrice.Properties.Appearance.Options.UseTextOptions = True
        txtTotalPrice.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        txtTotalPrice.Properties.AutoHeight = False
        txtTotalPrice.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.UltraFlat
        txtTotalPrice.Properties.ReadOnly = True
        txtTotalPrice.Size = New System.Drawing.Size(53, 19)
        txtTotalPrice.TabIndex = 185
        LabelControl71.Appearance.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
        LabelControl71.Appearance.ForeColor = System.Drawing.Color.White
        LabelControl71.Location = New System.Drawing.Point(6, 547)
        LabelControl71.Name = "LabelControl71"
        LabelControl71.Size = New System.Drawing.Size(70, 13)
        LabelControl71.TabIndex = 184
        LabelControl71.Text = "Total weight"
        txtTotalWeight.EditValue = ""
        txtTotalWeight.EnterMoveNextControl = True
        txtTotalWeight.Location = New System.Drawing.Point(175, 544)
        txtTotalWeight.Name = "txtTotalWeight"
        txtTotalWeight.Properties.Appearance.BackColor = System.Drawing.Color.White
        txtTotalWeight.Properties.Appearance.Options.UseBackColor = True
        txtTotalWeight.Properties.Appearance.Options.UseTextOptions = True
        txtTotalWeight.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        txtTotalWeight.Properties.AutoHeight = False
        txtTotalWeight.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.UltraFlat
        txtTotalWeight.Properties.ReadOnly = True
        txtTotalWeight.Size = New System.Drawing.Size(53, 17)
        txtTotalWeight.TabIndex = 183
        LabelControl70.Appearance.Font = New System.Drawing.Font("Tahoma", 8.25!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Underline), System.Drawing.FontStyle))
        LabelControl70.Appearance.ForeColor = System.Drawing.Color.White
        LabelControl70.Location = New System.Drawing.Point(6, 194)
        LabelControl70.Name = "LabelControl70"
        LabelControl70.Size = New System.Drawing.Size(103, 13)
        LabelControl70.TabIndex = 155
        LabelControl70.Text = "OUTLET conditions"
        LabelControl69.Appearance.Font = New System.Drawing.Font("Tahoma", 8.25!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Underline), System.Drawing.FontStyle))
        LabelControl69.Appearance.ForeColor = System.Drawing.Color.White
        LabelControl69.Location = New System.Drawing.Point(6, 34)
        LabelControl69.Name = "LabelControl69"
        LabelControl69.Size = New System.Drawing.Size(92, 13)
        LabelControl69.TabIndex = 154
        LabelControl69.Text = "INLET conditions"
        'panOutputDataWinter
        panOutputDataWinter.Appearance.BackColor = System.Drawing.Color.DimGray
        panOutputDataWinter.Appearance.Options.UseBackColor = True
        panOutputDataWinter.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        panOutputDataWinter.Controls.Add(txto2WA_PressdropStandardCondition)
        panOutputDataWinter.Controls.Add(txto2WT_PressdropStandardCondition)
        panOutputDataWinter.Controls.Add(txto2WA_ActualairMassflow)
        panOutputDataWinter.Controls.Add(txto2WT_ActualairMassflow)
        panOutputDataWinter.Controls.Add(txto2WA_Condens)
        panOutputDataWinter.Controls.Add(txto2WA_Heatrecowet)
        panOutputDataWinter.Controls.Add(txto2WT_Heatrecowet)
        panOutputDataWinter.Controls.Add(txto2WA_Heatrecodry)
        panOutputDataWinter.Controls.Add(txto2WT_Heatrecodry)
        panOutputDataWinter.Controls.Add(txto2WA_Efficiencywet)
        panOutputDataWinter.Controls.Add(txto2WT_Efficiencywet)
        panOutputDataWinter.Controls.Add(txto2WA_Efficiencydry)
        panOutputDataWinter.Controls.Add(txto2WT_Efficiencydry)
        panOutputDataWinter.Controls.Add(txto2WA_Pressdrop)
        panOutputDataWinter.Controls.Add(txto2WT_Pressdrop)
        panOutputDataWinter.Controls.Add(txto2WA_Airvelocity)
        panOutputDataWinter.Controls.Add(txto2WT_Airvelocity)
        panOutputDataWinter.Controls.Add(txto2WA_Enthalpy)
        panOutputDataWinter.Controls.Add(txto2WT_Enthalpy)
        panOutputDataWinter.Controls.Add(txto2WA_RH)
        panOutputDataWinter.Controls.Add(txto2WT_RH)
        panOutputDataWinter.Controls.Add(txto2WA_Watercontent)
        panOutputDataWinter.Controls.Add(txto2WT_Watercontent)
        panOutputDataWinter.Controls.Add(txto2WA_Temp)
        panOutputDataWinter.Controls.Add(txto2WT_Temp)
        panOutputDataWinter.Controls.Add(txto2WA_Actualairflow)
        panOutputDataWinter.Controls.Add(txto2WT_Actualairflow)
        panOutputDataWinter.Controls.Add(LabelControl44)
        panOutputDataWinter.Controls.Add(LabelControl41)
        panOutputDataWinter.Controls.Add(LabelControl39)
        panOutputDataWinter.Controls.Add(txtoWA_Enthalpy)
        panOutputDataWinter.Controls.Add(txtoWT_Enthalpy)
        panOutputDataWinter.Controls.Add(txtoWA_RH)
        panOutputDataWinter.Controls.Add(txtoWT_RH)
        panOutputDataWinter.Controls.Add(txtoWA_Watercontent)
        panOutputDataWinter.Controls.Add(txtoWT_Watercontent)
        panOutputDataWinter.Controls.Add(txtoWA_Temp)
        panOutputDataWinter.Controls.Add(txtoWT_Temp)
        panOutputDataWinter.Controls.Add(txtoWA_Actualairflow)
        panOutputDataWinter.Controls.Add(txtoWT_Actualairflow)
        panOutputDataWinter.Controls.Add(txtoWA_Airflow)
        panOutputDataWinter.Controls.Add(txtoWT_Airflow)
        panOutputDataWinter.Location = New System.Drawing.Point(164, 10)
        panOutputDataWinter.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.UltraFlat
        panOutputDataWinter.LookAndFeel.UseDefaultLookAndFeel = False
        panOutputDataWinter.Name = "panOutputDataWinter"
        panOutputDataWinter.Size = New System.Drawing.Size(138, 528)
        panOutputDataWinter.TabIndex = 153
        txto2WA_PressdropStandardCondition.EditValue = ""
        txto2WA_PressdropStandardCondition.EnterMoveNextControl = True
        txto2WA_PressdropStandardCondition.Location = New System.Drawing.Point(75, 385)
        txto2WA_PressdropStandardCondition.Name = "txto2WA_PressdropStandardCondition"
        txto2WA_PressdropStandardCondition.Properties.Appearance.BackColor = System.Drawing.Color.White
        txto2WA_PressdropStandardCondition.Properties.Appearance.Options.UseBackColor = True
        txto2WA_PressdropStandardCondition.Properties.Appearance.Options.UseTextOptions = True
        txto2WA_PressdropStandardCondition.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        txto2WA_PressdropStandardCondition.Properties.AutoHeight = False
        txto2WA_PressdropStandardCondition.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.UltraFlat
        txto2WA_PressdropStandardCondition.Properties.ReadOnly = True
        txto2WA_PressdropStandardCondition.Size = New System.Drawing.Size(53, 17)
        txto2WA_PressdropStandardCondition.TabIndex = 188
        txto2WT_PressdropStandardCondition.EditValue = ""
        txto2WT_PressdropStandardCondition.EnterMoveNextControl = True
        txto2WT_PressdropStandardCondition.Location = New System.Drawing.Point(11, 385)
        txto2WT_PressdropStandardCondition.Name = "txto2WT_PressdropStandardCondition"
        txto2WT_PressdropStandardCondition.Properties.Appearance.BackColor = System.Drawing.Color.White
        txto2WT_PressdropStandardCondition.Properties.Appearance.Options.UseBackColor = True
        txto2WT_PressdropStandardCondition.Properties.Appearance.Options.UseTextOptions = True
        txto2WT_PressdropStandardCondition.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        txto2WT_PressdropStandardCondition.Properties.AutoHeight = False
        txto2WT_PressdropStandardCondition.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.UltraFlat
        txto2WT_PressdropStandardCondition.Properties.ReadOnly = True
        txto2WT_PressdropStandardCondition.Size = New System.Drawing.Size(53, 17)
        txto2WT_PressdropStandardCondition.TabIndex = 187
        txto2WA_ActualairMassflow.EditValue = ""
        txto2WA_ActualairMassflow.EnterMoveNextControl = True
        txto2WA_ActualairMassflow.Location = New System.Drawing.Point(75, 224)
        txto2WA_ActualairMassflow.Name = "txto2WA_ActualairMassflow"
        txto2WA_ActualairMassflow.Properties.Appearance.BackColor = System.Drawing.Color.White
        txto2WA_ActualairMassflow.Properties.Appearance.Options.UseBackColor = True
        txto2WA_ActualairMassflow.Properties.Appearance.Options.UseTextOptions = True
        txto2WA_ActualairMassflow.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        txto2WA_ActualairMassflow.Properties.AutoHeight = False
        txto2WA_ActualairMassflow.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.UltraFlat
        txto2WA_ActualairMassflow.Properties.ReadOnly = True
        txto2WA_ActualairMassflow.Size = New System.Drawing.Size(53, 17)
        txto2WA_ActualairMassflow.TabIndex = 186
        txto2WT_ActualairMassflow.EditValue = ""
        txto2WT_ActualairMassflow.EnterMoveNextControl = True
        txto2WT_ActualairMassflow.Location = New System.Drawing.Point(11, 224)
        txto2WT_ActualairMassflow.Name = "txto2WT_ActualairMassflow"
        txto2WT_ActualairMassflow.Properties.Appearance.BackColor = System.Drawing.Color.White
        txto2WT_ActualairMassflow.Properties.Appearance.Options.UseBackColor = True
        txto2WT_ActualairMassflow.Properties.Appearance.Options.UseTextOptions = True
        txto2WT_ActualairMassflow.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        txto2WT_ActualairMassflow.Properties.AutoHeight = False
        txto2WT_ActualairMassflow.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.UltraFlat
        txto2WT_ActualairMassflow.Properties.ReadOnly = True
        txto2WT_ActualairMassflow.Size = New System.Drawing.Size(53, 17)
        txto2WT_ActualairMassflow.TabIndex = 185
        txto2WA_Condens.EditValue = ""
        txto2WA_Condens.EnterMoveNextControl = True
        txto2WA_Condens.Location = New System.Drawing.Point(75, 500)
        txto2WA_Condens.Name = "txto2WA_Condens"
        txto2WA_Condens.Properties.Appearance.BackColor = System.Drawing.Color.White
        txto2WA_Condens.Properties.Appearance.Options.UseBackColor = True
        txto2WA_Condens.Properties.Appearance.Options.UseTextOptions = True
        txto2WA_Condens.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        txto2WA_Condens.Properties.AutoHeight = False
        txto2WA_Condens.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.UltraFlat
        txto2WA_Condens.Properties.ReadOnly = True
        txto2WA_Condens.Size = New System.Drawing.Size(53, 17)
        txto2WA_Condens.TabIndex = 184
        txto2WA_Heatrecowet.EditValue = ""
        txto2WA_Heatrecowet.EnterMoveNextControl = True
        txto2WA_Heatrecowet.Location = New System.Drawing.Point(75, 477)
        txto2WA_Heatrecowet.Name = "txto2WA_Heatrecowet"
        txto2WA_Heatrecowet.Properties.Appearance.BackColor = System.Drawing.Color.White
        txto2WA_Heatrecowet.Properties.Appearance.Options.UseBackColor = True
        txto2WA_Heatrecowet.Properties.Appearance.Options.UseTextOptions = True
        txto2WA_Heatrecowet.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        txto2WA_Heatrecowet.Properties.AutoHeight = False
        txto2WA_Heatrecowet.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.UltraFlat
        txto2WA_Heatrecowet.Properties.ReadOnly = True
        txto2WA_Heatrecowet.Size = New System.Drawing.Size(53, 17)
        txto2WA_Heatrecowet.TabIndex = 183
        txto2WT_Heatrecowet.EditValue = ""
        txto2WT_Heatrecowet.EnterMoveNextControl = True
        txto2WT_Heatrecowet.Location = New System.Drawing.Point(11, 477)
        txto2WT_Heatrecowet.Name = "txto2WT_Heatrecowet"
        txto2WT_Heatrecowet.Properties.Appearance.BackColor = System.Drawing.Color.White
        txto2WT_Heatrecowet.Properties.Appearance.Options.UseBackColor = True
        txto2WT_Heatrecowet.Properties.Appearance.Options.UseTextOptions = True
        txto2WT_Heatrecowet.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        txto2WT_Heatrecowet.Properties.AutoHeight = False
        txto2WT_Heatrecowet.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.UltraFlat
        txto2WT_Heatrecowet.Properties.ReadOnly = True
        txto2WT_Heatrecowet.Size = New System.Drawing.Size(53, 17)
        txto2WT_Heatrecowet.TabIndex = 182
        txto2WA_Heatrecodry.EditValue = ""
        txto2WA_Heatrecodry.EnterMoveNextControl = True
        txto2WA_Heatrecodry.Location = New System.Drawing.Point(75, 454)
        txto2WA_Heatrecodry.Name = "txto2WA_Heatrecodry"
        txto2WA_Heatrecodry.Properties.Appearance.BackColor = System.Drawing.Color.White
        txto2WA_Heatrecodry.Properties.Appearance.Options.UseBackColor = True
        txto2WA_Heatrecodry.Properties.Appearance.Options.UseTextOptions = True
        txto2WA_Heatrecodry.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        txto2WA_Heatrecodry.Properties.AutoHeight = False
        txto2WA_Heatrecodry.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.UltraFlat
        txto2WA_Heatrecodry.Properties.ReadOnly = True
        txto2WA_Heatrecodry.Size = New System.Drawing.Size(53, 17)
        txto2WA_Heatrecodry.TabIndex = 181
        txto2WT_Heatrecodry.EditValue = ""
        txto2WT_Heatrecodry.EnterMoveNextControl = True
        txto2WT_Heatrecodry.Location = New System.Drawing.Point(11, 454)
        txto2WT_Heatrecodry.Name = "txto2WT_Heatrecodry"
        txto2WT_Heatrecodry.Properties.Appearance.BackColor = System.Drawing.Color.White
        txto2WT_Heatrecodry.Properties.Appearance.Options.UseBackColor = True
        txto2WT_Heatrecodry.Properties.Appearance.Options.UseTextOptions = True
        txto2WT_Heatrecodry.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        txto2WT_Heatrecodry.Properties.AutoHeight = False
        txto2WT_Heatrecodry.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.UltraFlat
        txto2WT_Heatrecodry.Properties.ReadOnly = True
        txto2WT_Heatrecodry.Size = New System.Drawing.Size(53, 17)
        txto2WT_Heatrecodry.TabIndex = 180
        txto2WA_Efficiencywet.EditValue = ""
        txto2WA_Efficiencywet.EnterMoveNextControl = True
        txto2WA_Efficiencywet.Location = New System.Drawing.Point(75, 431)
        txto2WA_Efficiencywet.Name = "txto2WA_Efficiencywet"
        txto2WA_Efficiencywet.Properties.Appearance.BackColor = System.Drawing.Color.White
        txto2WA_Efficiencywet.Properties.Appearance.Options.UseBackColor = True
        txto2WA_Efficiencywet.Properties.Appearance.Options.UseTextOptions = True
        txto2WA_Efficiencywet.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        txto2WA_Efficiencywet.Properties.AutoHeight = False
        txto2WA_Efficiencywet.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.UltraFlat
        txto2WA_Efficiencywet.Properties.ReadOnly = True
        txto2WA_Efficiencywet.Size = New System.Drawing.Size(53, 17)
        txto2WA_Efficiencywet.TabIndex = 179
        txto2WA_Efficiencywet.Visible = False
        txto2WT_Efficiencywet.EditValue = ""
        txto2WT_Efficiencywet.EnterMoveNextControl = True
        txto2WT_Efficiencywet.Location = New System.Drawing.Point(11, 431)
        txto2WT_Efficiencywet.Name = "txto2WT_Efficiencywet"
        txto2WT_Efficiencywet.Properties.Appearance.BackColor = System.Drawing.Color.White
        txto2WT_Efficiencywet.Properties.Appearance.Options.UseBackColor = True
        txto2WT_Efficiencywet.Properties.Appearance.Options.UseTextOptions = True
        txto2WT_Efficiencywet.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        txto2WT_Efficiencywet.Properties.AutoHeight = False
        txto2WT_Efficiencywet.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.UltraFlat
        txto2WT_Efficiencywet.Properties.ReadOnly = True
        txto2WT_Efficiencywet.Size = New System.Drawing.Size(53, 17)
        txto2WT_Efficiencywet.TabIndex = 178
        txto2WA_Efficiencydry.EditValue = ""
        txto2WA_Efficiencydry.EnterMoveNextControl = True
        txto2WA_Efficiencydry.Location = New System.Drawing.Point(75, 408)
        txto2WA_Efficiencydry.Name = "txto2WA_Efficiencydry"
        txto2WA_Efficiencydry.Properties.Appearance.BackColor = System.Drawing.Color.White
        txto2WA_Efficiencydry.Properties.Appearance.Options.UseBackColor = True
        txto2WA_Efficiencydry.Properties.Appearance.Options.UseTextOptions = True
        txto2WA_Efficiencydry.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        txto2WA_Efficiencydry.Properties.AutoHeight = False
        txto2WA_Efficiencydry.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.UltraFlat
        txto2WA_Efficiencydry.Properties.ReadOnly = True
        txto2WA_Efficiencydry.Size = New System.Drawing.Size(53, 17)
        txto2WA_Efficiencydry.TabIndex = 177
        txto2WA_Efficiencydry.Visible = False
        txto2WT_Efficiencydry.EditValue = ""
        txto2WT_Efficiencydry.EnterMoveNextControl = True
        txto2WT_Efficiencydry.Location = New System.Drawing.Point(11, 408)
        txto2WT_Efficiencydry.Name = "txto2WT_Efficiencydry"
        txto2WT_Efficiencydry.Properties.Appearance.BackColor = System.Drawing.Color.White
        txto2WT_Efficiencydry.Properties.Appearance.Options.UseBackColor = True
        txto2WT_Efficiencydry.Properties.Appearance.Options.UseTextOptions = True
        txto2WT_Efficiencydry.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        txto2WT_Efficiencydry.Properties.AutoHeight = False
        txto2WT_Efficiencydry.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.UltraFlat
        txto2WT_Efficiencydry.Properties.ReadOnly = True
        txto2WT_Efficiencydry.Size = New System.Drawing.Size(53, 17)
        txto2WT_Efficiencydry.TabIndex = 176
        txto2WA_Pressdrop.EditValue = ""
        txto2WA_Pressdrop.EnterMoveNextControl = True
        txto2WA_Pressdrop.Location = New System.Drawing.Point(75, 362)
        txto2WA_Pressdrop.Name = "txto2WA_Pressdrop"
        txto2WA_Pressdrop.Properties.Appearance.BackColor = System.Drawing.Color.White
        txto2WA_Pressdrop.Properties.Appearance.Options.UseBackColor = True
        txto2WA_Pressdrop.Properties.Appearance.Options.UseTextOptions = True
        txto2WA_Pressdrop.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        txto2WA_Pressdrop.Properties.AutoHeight = False
        txto2WA_Pressdrop.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.UltraFlat
        txto2WA_Pressdrop.Properties.ReadOnly = True
        txto2WA_Pressdrop.Size = New System.Drawing.Size(53, 17)
        txto2WA_Pressdrop.TabIndex = 175
        txto2WT_Pressdrop.EditValue = ""
        txto2WT_Pressdrop.EnterMoveNextControl = True
        txto2WT_Pressdrop.Location = New System.Drawing.Point(11, 362)
        txto2WT_Pressdrop.Name = "txto2WT_Pressdrop"
        txto2WT_Pressdrop.Properties.Appearance.BackColor = System.Drawing.Color.White
        txto2WT_Pressdrop.Properties.Appearance.Options.UseBackColor = True
        txto2WT_Pressdrop.Properties.Appearance.Options.UseTextOptions = True
        txto2WT_Pressdrop.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        txto2WT_Pressdrop.Properties.AutoHeight = False
        txto2WT_Pressdrop.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.UltraFlat
        txto2WT_Pressdrop.Properties.ReadOnly = True
        txto2WT_Pressdrop.Size = New System.Drawing.Size(53, 17)
        txto2WT_Pressdrop.TabIndex = 174
        txto2WA_Airvelocity.EditValue = ""
        txto2WA_Airvelocity.EnterMoveNextControl = True
        txto2WA_Airvelocity.Location = New System.Drawing.Point(75, 339)
        txto2WA_Airvelocity.Name = "txto2WA_Airvelocity"
        txto2WA_Airvelocity.Properties.Appearance.BackColor = System.Drawing.Color.White
        txto2WA_Airvelocity.Properties.Appearance.Options.UseBackColor = True
        txto2WA_Airvelocity.Properties.Appearance.Options.UseTextOptions = True
        txto2WA_Airvelocity.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        txto2WA_Airvelocity.Properties.AutoHeight = False
        txto2WA_Airvelocity.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.UltraFlat
        txto2WA_Airvelocity.Properties.ReadOnly = True
        txto2WA_Airvelocity.Size = New System.Drawing.Size(53, 17)
        txto2WA_Airvelocity.TabIndex = 173
        txto2WT_Airvelocity.EditValue = ""
        txto2WT_Airvelocity.EnterMoveNextControl = True
        txto2WT_Airvelocity.Location = New System.Drawing.Point(11, 339)
        txto2WT_Airvelocity.Name = "txto2WT_Airvelocity"
        txto2WT_Airvelocity.Properties.Appearance.BackColor = System.Drawing.Color.White
        txto2WT_Airvelocity.Properties.Appearance.Options.UseBackColor = True
        txto2WT_Airvelocity.Properties.Appearance.Options.UseTextOptions = True
        txto2WT_Airvelocity.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        txto2WT_Airvelocity.Properties.AutoHeight = False
        txto2WT_Airvelocity.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.UltraFlat
        txto2WT_Airvelocity.Properties.ReadOnly = True
        txto2WT_Airvelocity.Size = New System.Drawing.Size(53, 17)
        txto2WT_Airvelocity.TabIndex = 172
        txto2WA_Enthalpy.EditValue = ""
        txto2WA_Enthalpy.EnterMoveNextControl = True
        txto2WA_Enthalpy.Location = New System.Drawing.Point(75, 316)
        txto2WA_Enthalpy.Name = "txto2WA_Enthalpy"
        txto2WA_Enthalpy.Properties.Appearance.BackColor = System.Drawing.Color.White
        txto2WA_Enthalpy.Properties.Appearance.Options.UseBackColor = True
        txto2WA_Enthalpy.Properties.Appearance.Options.UseTextOptions = True
        txto2WA_Enthalpy.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        txto2WA_Enthalpy.Properties.AutoHeight = False
        txto2WA_Enthalpy.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.UltraFlat
        txto2WA_Enthalpy.Properties.ReadOnly = True
        txto2WA_Enthalpy.Size = New System.Drawing.Size(53, 17)
        txto2WA_Enthalpy.TabIndex = 171
        txto2WT_Enthalpy.EditValue = ""
        txto2WT_Enthalpy.EnterMoveNextControl = True
        txto2WT_Enthalpy.Location = New System.Drawing.Point(11, 316)
        txto2WT_Enthalpy.Name = "txto2WT_Enthalpy"
        txto2WT_Enthalpy.Properties.Appearance.BackColor = System.Drawing.Color.White
        txto2WT_Enthalpy.Properties.Appearance.Options.UseBackColor = True
        txto2WT_Enthalpy.Properties.Appearance.Options.UseTextOptions = True
        txto2WT_Enthalpy.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        txto2WT_Enthalpy.Properties.AutoHeight = False
        txto2WT_Enthalpy.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.UltraFlat
        txto2WT_Enthalpy.Properties.ReadOnly = True
        txto2WT_Enthalpy.Size = New System.Drawing.Size(53, 17)
        txto2WT_Enthalpy.TabIndex = 170
        txto2WA_RH.EditValue = ""
        txto2WA_RH.EnterMoveNextControl = True
        txto2WA_RH.Location = New System.Drawing.Point(75, 293)
        txto2WA_RH.Name = "txto2WA_RH"
        txto2WA_RH.Properties.Appearance.BackColor = System.Drawing.Color.White
        txto2WA_RH.Properties.Appearance.Options.UseBackColor = True
        txto2WA_RH.Properties.Appearance.Options.UseTextOptions = True
        txto2WA_RH.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        txto2WA_RH.Properties.AutoHeight = False
        txto2WA_RH.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.UltraFlat
        txto2WA_RH.Properties.ReadOnly = True
        txto2WA_RH.Size = New System.Drawing.Size(53, 17)
        txto2WA_RH.TabIndex = 169
        txto2WT_RH.EditValue = ""
        txto2WT_RH.EnterMoveNextControl = True
        txto2WT_RH.Location = New System.Drawing.Point(11, 293)
        txto2WT_RH.Name = "txto2WT_RH"
        txto2WT_RH.Properties.Appearance.BackColor = System.Drawing.Color.White
        txto2WT_RH.Properties.Appearance.Options.UseBackColor = True
        txto2WT_RH.Properties.Appearance.Options.UseTextOptions = True
        txto2WT_RH.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        txto2WT_RH.Properties.AutoHeight = False
        txto2WT_RH.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.UltraFlat
        txto2WT_RH.Properties.ReadOnly = True
        txto2WT_RH.Size = New System.Drawing.Size(53, 17)
        txto2WT_RH.TabIndex = 168
        txto2WA_Watercontent.EditValue = ""
        txto2WA_Watercontent.EnterMoveNextControl = True
        txto2WA_Watercontent.Location = New System.Drawing.Point(75, 270)
        txto2WA_Watercontent.Name = "txto2WA_Watercontent"
        txto2WA_Watercontent.Properties.Appearance.BackColor = System.Drawing.Color.White
        txto2WA_Watercontent.Properties.Appearance.Options.UseBackColor = True
        txto2WA_Watercontent.Properties.Appearance.Options.UseTextOptions = True
        txto2WA_Watercontent.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        txto2WA_Watercontent.Properties.AutoHeight = False
        txto2WA_Watercontent.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.UltraFlat
        txto2WA_Watercontent.Properties.ReadOnly = True
        txto2WA_Watercontent.Size = New System.Drawing.Size(53, 17)
        txto2WA_Watercontent.TabIndex = 167
        txto2WT_Watercontent.EditValue = ""
        txto2WT_Watercontent.EnterMoveNextControl = True
        txto2WT_Watercontent.Location = New System.Drawing.Point(11, 270)
        txto2WT_Watercontent.Name = "txto2WT_Watercontent"
        txto2WT_Watercontent.Properties.Appearance.BackColor = System.Drawing.Color.White
        txto2WT_Watercontent.Properties.Appearance.Options.UseBackColor = True
        txto2WT_Watercontent.Properties.Appearance.Options.UseTextOptions = True
        txto2WT_Watercontent.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        txto2WT_Watercontent.Properties.AutoHeight = False
        txto2WT_Watercontent.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.UltraFlat
        txto2WT_Watercontent.Properties.ReadOnly = True
        txto2WT_Watercontent.Size = New System.Drawing.Size(53, 17)
        txto2WT_Watercontent.TabIndex = 166
        txto2WA_Temp.EditValue = ""
        txto2WA_Temp.EnterMoveNextControl = True
        txto2WA_Temp.Location = New System.Drawing.Point(75, 247)
        txto2WA_Temp.Name = "txto2WA_Temp"
        txto2WA_Temp.Properties.Appearance.BackColor = System.Drawing.Color.White
        txto2WA_Temp.Properties.Appearance.Options.UseBackColor = True
        txto2WA_Temp.Properties.Appearance.Options.UseTextOptions = True
        txto2WA_Temp.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        txto2WA_Temp.Properties.AutoHeight = False
        txto2WA_Temp.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.UltraFlat
        txto2WA_Temp.Properties.ReadOnly = True
        txto2WA_Temp.Size = New System.Drawing.Size(53, 17)
        txto2WA_Temp.TabIndex = 165
        txto2WT_Temp.EditValue = ""
        txto2WT_Temp.EnterMoveNextControl = True
        txto2WT_Temp.Location = New System.Drawing.Point(11, 247)
        txto2WT_Temp.Name = "txto2WT_Temp"
        txto2WT_Temp.Properties.Appearance.BackColor = System.Drawing.Color.White
        txto2WT_Temp.Properties.Appearance.Options.UseBackColor = True
        txto2WT_Temp.Properties.Appearance.Options.UseTextOptions = True
        txto2WT_Temp.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        txto2WT_Temp.Properties.AutoHeight = False
        txto2WT_Temp.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.UltraFlat
        txto2WT_Temp.Properties.ReadOnly = True
        txto2WT_Temp.Size = New System.Drawing.Size(53, 17)
        txto2WT_Temp.TabIndex = 164
        txto2WA_Actualairflow.EditValue = ""
        txto2WA_Actualairflow.EnterMoveNextControl = True
        txto2WA_Actualairflow.Location = New System.Drawing.Point(75, 202)
        txto2WA_Actualairflow.Name = "txto2WA_Actualairflow"
        txto2WA_Actualairflow.Properties.Appearance.BackColor = System.Drawing.Color.White
        txto2WA_Actualairflow.Properties.Appearance.Options.UseBackColor = True
        txto2WA_Actualairflow.Properties.Appearance.Options.UseTextOptions = True
        txto2WA_Actualairflow.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        txto2WA_Actualairflow.Properties.AutoHeight = False
        txto2WA_Actualairflow.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.UltraFlat
        txto2WA_Actualairflow.Properties.ReadOnly = True
        txto2WA_Actualairflow.Size = New System.Drawing.Size(53, 17)
        txto2WA_Actualairflow.TabIndex = 163
        txto2WT_Actualairflow.EditValue = ""
        txto2WT_Actualairflow.EnterMoveNextControl = True
        txto2WT_Actualairflow.Location = New System.Drawing.Point(11, 202)
        txto2WT_Actualairflow.Name = "txto2WT_Actualairflow"
    End Sub

End Class
End Namespace
