Namespace ZalleNia
Partial Class frmMAIN
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponentPart6()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmMAIN))
        Me.LabelControl26.TabIndex = 36
        Me.LabelControl26.Text = "Airflow"
        Me.txtErr.EditValue = "---"
        Me.txtErr.EnterMoveNextControl = True
        Me.txtErr.Location = New System.Drawing.Point(308, 618)
        Me.txtErr.Name = "txtErr"
        Me.txtErr.Properties.Appearance.BackColor = System.Drawing.Color.DimGray
        Me.txtErr.Properties.Appearance.Options.UseBackColor = True
        Me.txtErr.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.UltraFlat
        Me.txtErr.Properties.ReadOnly = True
        Me.txtErr.Size = New System.Drawing.Size(483, 20)
        Me.txtErr.TabIndex = 664
        Me.txtErr.TabStop = False
        '
        'grdInput
        '
        Me.grdInput.Cursor = System.Windows.Forms.Cursors.Default
        Me.grdInput.Location = New System.Drawing.Point(811, 9)
        Me.grdInput.MainView = Me.GridView1
        Me.grdInput.Name = "grdInput"
        Me.grdInput.Size = New System.Drawing.Size(191, 636)
        Me.grdInput.TabIndex = 666
        Me.grdInput.ViewCollection.AddRange(New DevExpress.XtraGrid.Views.Base.BaseView() {Me.GridView1})
        Me.grdInput.Visible = False
        '
        'GridView1
        '
        Me.GridView1.GridControl = Me.grdInput
        Me.GridView1.Name = "GridView1"
        '
        'grdOutput
        '
        Me.grdOutput.Cursor = System.Windows.Forms.Cursors.Default
        Me.grdOutput.Location = New System.Drawing.Point(1008, 9)
        Me.grdOutput.MainView = Me.GridView2
        Me.grdOutput.Name = "grdOutput"
        Me.grdOutput.Size = New System.Drawing.Size(311, 636)
        Me.grdOutput.TabIndex = 667
        Me.grdOutput.ViewCollection.AddRange(New DevExpress.XtraGrid.Views.Base.BaseView() {Me.GridView2})
        Me.grdOutput.Visible = False
        '
        'GridView2
        '
        Me.GridView2.GridControl = Me.grdOutput
        Me.GridView2.Name = "GridView2"
        '
        'panBarButtons
        '
        Me.panBarButtons.Appearance.BackColor = System.Drawing.Color.DimGray
        Me.panBarButtons.Appearance.Options.UseBackColor = True
        Me.panBarButtons.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.panBarButtons.Controls.Add(Me.btnBar_ResultToExcel)
        Me.panBarButtons.Controls.Add(Me.btnBar_OpenTalrarioBase)
        Me.panBarButtons.Controls.Add(Me.lblApplicationCulture)
        Me.panBarButtons.Controls.Add(Me.btnBar_WebSite)
        Me.panBarButtons.Controls.Add(Me.btnBar_ProgrammaInfo)
        Me.panBarButtons.Controls.Add(Me.btnBar_ProgramUpdate)
        Me.panBarButtons.Location = New System.Drawing.Point(29, 9)
        Me.panBarButtons.LookAndFeel.SkinName = "Visual Studio 2013 Dark"
        Me.panBarButtons.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.UltraFlat
        Me.panBarButtons.LookAndFeel.UseDefaultLookAndFeel = False
        Me.panBarButtons.Name = "panBarButtons"
        Me.panBarButtons.Size = New System.Drawing.Size(762, 29)
        Me.panBarButtons.TabIndex = 668
        '
        'btnBar_ResultToExcel
        '
        Me.btnBar_ResultToExcel.Appearance.BackColor = System.Drawing.Color.DarkSeaGreen
        Me.btnBar_ResultToExcel.Appearance.Font = New System.Drawing.Font("Tahoma", 8.25!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Underline), System.Drawing.FontStyle))
        Me.btnBar_ResultToExcel.Appearance.ForeColor = System.Drawing.Color.White
        Me.btnBar_ResultToExcel.Appearance.Options.UseBackColor = True
        Me.btnBar_ResultToExcel.Appearance.Options.UseFont = True
        Me.btnBar_ResultToExcel.Appearance.Options.UseForeColor = True
        Me.btnBar_ResultToExcel.Location = New System.Drawing.Point(508, 0)
        Me.btnBar_ResultToExcel.LookAndFeel.SkinName = "Visual Studio 2013 Dark"
        Me.btnBar_ResultToExcel.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.UltraFlat
        Me.btnBar_ResultToExcel.LookAndFeel.UseDefaultLookAndFeel = False
        Me.btnBar_ResultToExcel.Name = "btnBar_ResultToExcel"
        Me.btnBar_ResultToExcel.Size = New System.Drawing.Size(120, 27)
        Me.btnBar_ResultToExcel.TabIndex = 27
        Me.btnBar_ResultToExcel.Text = "Result To Excel"
        Me.btnBar_ResultToExcel.ToolTip = "Program information"
        '
        'btnBar_OpenTalrarioBase
        '
        Me.btnBar_OpenTalrarioBase.Appearance.BackColor = System.Drawing.Color.DarkSeaGreen
        Me.btnBar_OpenTalrarioBase.Appearance.Font = New System.Drawing.Font("Tahoma", 8.25!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Underline), System.Drawing.FontStyle))
        Me.btnBar_OpenTalrarioBase.Appearance.ForeColor = System.Drawing.Color.White
        Me.btnBar_OpenTalrarioBase.Appearance.Options.UseBackColor = True
        Me.btnBar_OpenTalrarioBase.Appearance.Options.UseFont = True
        Me.btnBar_OpenTalrarioBase.Appearance.Options.UseForeColor = True
        Me.btnBar_OpenTalrarioBase.Location = New System.Drawing.Point(382, 0)
        Me.btnBar_OpenTalrarioBase.LookAndFeel.SkinName = "Visual Studio 2013 Dark"
        Me.btnBar_OpenTalrarioBase.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.UltraFlat
        Me.btnBar_OpenTalrarioBase.LookAndFeel.UseDefaultLookAndFeel = False
        Me.btnBar_OpenTalrarioBase.Name = "btnBar_OpenTalrarioBase"
        Me.btnBar_OpenTalrarioBase.Size = New System.Drawing.Size(120, 27)
        Me.btnBar_OpenTalrarioBase.TabIndex = 26
        Me.btnBar_OpenTalrarioBase.Text = "Open TalrarioBase"
        Me.btnBar_OpenTalrarioBase.ToolTip = "Program information"
        '
        'lblApplicationCulture
        '
        Me.lblApplicationCulture.Appearance.ForeColor = System.Drawing.Color.White
        Me.lblApplicationCulture.Location = New System.Drawing.Point(699, 7)
        Me.lblApplicationCulture.Name = "lblApplicationCulture"
        Me.lblApplicationCulture.Size = New System.Drawing.Size(55, 13)
        Me.lblApplicationCulture.TabIndex = 25
        Me.lblApplicationCulture.Text = "app.culture"
        '
        'btnBar_WebSite
        '
        Me.btnBar_WebSite.Appearance.BackColor = System.Drawing.Color.LightSlateGray
        Me.btnBar_WebSite.Appearance.Font = New System.Drawing.Font("Tahoma", 8.25!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Underline), System.Drawing.FontStyle))
        Me.btnBar_WebSite.Appearance.ForeColor = System.Drawing.Color.White
        Me.btnBar_WebSite.Appearance.Options.UseBackColor = True
        Me.btnBar_WebSite.Appearance.Options.UseFont = True
        Me.btnBar_WebSite.Appearance.Options.UseForeColor = True
        Me.btnBar_WebSite.Location = New System.Drawing.Point(130, 0)
        Me.btnBar_WebSite.LookAndFeel.SkinName = "Visual Studio 2013 Dark"
        Me.btnBar_WebSite.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.UltraFlat
        Me.btnBar_WebSite.LookAndFeel.UseDefaultLookAndFeel = False
        Me.btnBar_WebSite.Name = "btnBar_WebSite"
        Me.btnBar_WebSite.Size = New System.Drawing.Size(120, 27)
        Me.btnBar_WebSite.TabIndex = 24
        Me.btnBar_WebSite.Text = "Symetia website"
        Me.btnBar_WebSite.ToolTip = "goto the Symetia website"
        '
        'btnBar_ProgrammaInfo
        '
        Me.btnBar_ProgrammaInfo.Appearance.BackColor = System.Drawing.Color.LightSlateGray
        Me.btnBar_ProgrammaInfo.Appearance.Font = New System.Drawing.Font("Tahoma", 8.25!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Underline), System.Drawing.FontStyle))
        Me.btnBar_ProgrammaInfo.Appearance.ForeColor = System.Drawing.Color.White
        Me.btnBar_ProgrammaInfo.Appearance.Options.UseBackColor = True
        Me.btnBar_ProgrammaInfo.Appearance.Options.UseFont = True
        Me.btnBar_ProgrammaInfo.Appearance.Options.UseForeColor = True
        Me.btnBar_ProgrammaInfo.Location = New System.Drawing.Point(256, 0)
        Me.btnBar_ProgrammaInfo.LookAndFeel.SkinName = "Visual Studio 2013 Dark"
        Me.btnBar_ProgrammaInfo.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.UltraFlat
        Me.btnBar_ProgrammaInfo.LookAndFeel.UseDefaultLookAndFeel = False
        Me.btnBar_ProgrammaInfo.Name = "btnBar_ProgrammaInfo"
        Me.btnBar_ProgrammaInfo.Size = New System.Drawing.Size(120, 27)
        Me.btnBar_ProgrammaInfo.TabIndex = 23
        Me.btnBar_ProgrammaInfo.Text = "Program info"
        Me.btnBar_ProgrammaInfo.ToolTip = "Program information"
        '
        'btnBar_ProgramUpdate
        '
        Me.btnBar_ProgramUpdate.Appearance.BackColor = System.Drawing.Color.LightSlateGray
        Me.btnBar_ProgramUpdate.Appearance.Font = New System.Drawing.Font("Tahoma", 8.25!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Underline), System.Drawing.FontStyle))
        Me.btnBar_ProgramUpdate.Appearance.ForeColor = System.Drawing.Color.White
        Me.btnBar_ProgramUpdate.Appearance.Options.UseBackColor = True
        Me.btnBar_ProgramUpdate.Appearance.Options.UseFont = True
        Me.btnBar_ProgramUpdate.Appearance.Options.UseForeColor = True
        Me.btnBar_ProgramUpdate.Location = New System.Drawing.Point(3, 0)
        Me.btnBar_ProgramUpdate.LookAndFeel.SkinName = "Visual Studio 2013 Dark"
        Me.btnBar_ProgramUpdate.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.UltraFlat
        Me.btnBar_ProgramUpdate.LookAndFeel.UseDefaultLookAndFeel = False
        Me.btnBar_ProgramUpdate.Name = "btnBar_ProgramUpdate"
        Me.btnBar_ProgramUpdate.Size = New System.Drawing.Size(121, 27)
        Me.btnBar_ProgramUpdate.TabIndex = 22
        Me.btnBar_ProgramUpdate.Text = "Program update"
        Me.btnBar_ProgramUpdate.ToolTip = "search for program updates"
        '
        'panOutputdataWinter308
        '
        Me.panOutputdataWinter308.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.panOutputdataWinter308.Controls.Add(Me.txtNorm308_Efficiency)
        Me.panOutputdataWinter308.Controls.Add(Me.Label51)
        Me.panOutputdataWinter308.Controls.Add(Me.txtNorm308_Capacity)
        Me.panOutputdataWinter308.Controls.Add(Me.Label52)
        Me.panOutputdataWinter308.Location = New System.Drawing.Point(26, 591)
        Me.panOutputdataWinter308.LookAndFeel.SkinName = "Visual Studio 2013 Dark"
        Me.panOutputdataWinter308.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.UltraFlat
        Me.panOutputdataWinter308.LookAndFeel.UseDefaultLookAndFeel = False
        Me.panOutputdataWinter308.Name = "panOutputdataWinter308"
        Me.panOutputdataWinter308.Size = New System.Drawing.Size(276, 34)
        Me.panOutputdataWinter308.TabIndex = 675
        '
        'txtNorm308_Efficiency
        '
        Me.txtNorm308_Efficiency.Location = New System.Drawing.Point(204, 7)
        Me.txtNorm308_Efficiency.Name = "txtNorm308_Efficiency"
        Me.txtNorm308_Efficiency.Properties.Appearance.BackColor = System.Drawing.Color.White
        Me.txtNorm308_Efficiency.Properties.Appearance.Options.UseBackColor = True
        Me.txtNorm308_Efficiency.Size = New System.Drawing.Size(50, 20)
        Me.txtNorm308_Efficiency.TabIndex = 676
        '
        'Label51
        '
        Me.Label51.AutoSize = True
        Me.Label51.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
        Me.Label51.ForeColor = System.Drawing.Color.White
        Me.Label51.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label51.Location = New System.Drawing.Point(141, 10)
        Me.Label51.Name = "Label51"
        Me.Label51.Size = New System.Drawing.Size(63, 13)
        Me.Label51.TabIndex = 675
        Me.Label51.Text = "308 - ηe [%]"
        '
        'txtNorm308_Capacity
        '
        Me.txtNorm308_Capacity.Location = New System.Drawing.Point(85, 7)
        Me.txtNorm308_Capacity.Name = "txtNorm308_Capacity"
        Me.txtNorm308_Capacity.Properties.Appearance.BackColor = System.Drawing.Color.White
        Me.txtNorm308_Capacity.Properties.Appearance.Options.UseBackColor = True
        Me.txtNorm308_Capacity.Size = New System.Drawing.Size(50, 20)
        Me.txtNorm308_Capacity.TabIndex = 674
        '
        'Label52
        '
        Me.Label52.AutoSize = True
        Me.Label52.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
        Me.Label52.ForeColor = System.Drawing.Color.White
        Me.Label52.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label52.Location = New System.Drawing.Point(3, 10)
        Me.Label52.Name = "Label52"
        Me.Label52.Size = New System.Drawing.Size(82, 13)
        Me.Label52.TabIndex = 673
        Me.Label52.Text = "308 - Qhrs [kW]"
        '
        'frmMAIN
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.DimGray
        Me.ClientSize = New System.Drawing.Size(1364, 653)
        Me.Controls.Add(Me.panOutputdataWinter308)
        Me.Controls.Add(Me.panBarButtons)
        Me.Controls.Add(Me.panOutputData1)
        Me.Controls.Add(Me.txtErr)
        Me.Controls.Add(Me.panInputDataSummer)
        Me.Controls.Add(Me.panInputDataWinter)
        Me.Controls.Add(Me.panInputData2)
        Me.Controls.Add(Me.panInputData1)
        Me.Controls.Add(Me.TileControl1)
        Me.Controls.Add(Me.grdInput)
        Me.Controls.Add(Me.grdOutput)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MaximizeBox = False
        Me.Name = "frmMAIN"
        Me.Text = "SYMETIA HeatX calculator"
        CType(Me.panInputData1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.panInputData1.ResumeLayout(False)
        Me.panInputData1.PerformLayout()
        CType(Me.chkProposeType_GSKomb.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.chkProposeType_GSK.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.chkProposeType_GS.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.chkProposeType_TST.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.chkProposeType_TSK.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.chkProposeType_TS.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.FlyoutPanel1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.FlyoutPanel1.ResumeLayout(False)
        CType(Me.flypanAantalWisselaars, System.ComponentModel.ISupportInitialize).EndInit()
        Me.flypanAantalWisselaars.ResumeLayout(False)
        CType(Me.lbxWisselaars, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtBarometricPressure.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtExchanger_Width.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtBypass_Width.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtBypass_Height.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtBypass_MaxAirVelocity.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.chkBypass.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtExchanger_Quantity.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtAvailableWidth.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.cmbExchanger_Type.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.panInputData2, System.ComponentModel.ISupportInitialize).EndInit()
        Me.panInputData2.ResumeLayout(False)
        Me.panInputData2.PerformLayout()
        CType(Me.txtAirDensity.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.panInputDataWinter, System.ComponentModel.ISupportInitialize).EndInit()
        Me.panInputDataWinter.ResumeLayout(False)
        Me.panInputDataWinter.PerformLayout()
        CType(Me.txtiWA_AirMassflow.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtiWT_AirMassflow.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtiWA_RH.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtiWT_RH.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtiWA_Temp.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtiWT_Temp.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtiWA_Airflow.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtiWT_Airflow.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.panInputDataSummer, System.ComponentModel.ISupportInitialize).EndInit()
        Me.panInputDataSummer.ResumeLayout(False)
        Me.panInputDataSummer.PerformLayout()
        CType(Me.txtiZA_AirMassflow.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtiZT_AirMassflow.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtiZA_RH.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtiZT_RH.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtiZA_Temp.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtiZT_Temp.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtiZA_Airflow.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtiZT_Airflow.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.panOutputData1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.panOutputData1.ResumeLayout(False)
        Me.panOutputData1.PerformLayout()
        CType(Me.txtType.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lstKeys, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtTotalPrice.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtTotalWeight.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.panOutputDataWinter, System.ComponentModel.ISupportInitialize).EndInit()
        Me.panOutputDataWinter.ResumeLayout(False)
        Me.panOutputDataWinter.PerformLayout()
        CType(Me.txto2WA_PressdropStandardCondition.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txto2WT_PressdropStandardCondition.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txto2WA_ActualairMassflow.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txto2WT_ActualairMassflow.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txto2WA_Condens.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txto2WA_Heatrecowet.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txto2WT_Heatrecowet.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txto2WA_Heatrecodry.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txto2WT_Heatrecodry.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txto2WA_Efficiencywet.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txto2WT_Efficiencywet.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txto2WA_Efficiencydry.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txto2WT_Efficiencydry.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txto2WA_Pressdrop.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txto2WT_Pressdrop.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txto2WA_Airvelocity.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txto2WT_Airvelocity.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txto2WA_Enthalpy.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txto2WT_Enthalpy.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txto2WA_RH.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txto2WT_RH.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txto2WA_Watercontent.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txto2WT_Watercontent.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txto2WA_Temp.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txto2WT_Temp.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txto2WA_Actualairflow.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txto2WT_Actualairflow.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtoWA_Enthalpy.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtoWT_Enthalpy.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtoWA_RH.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtoWT_RH.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtoWA_Watercontent.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtoWT_Watercontent.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtoWA_Temp.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtoWT_Temp.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtoWA_Actualairflow.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtoWT_Actualairflow.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtoWA_Airflow.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtoWT_Airflow.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.panOutputDataSummer, System.ComponentModel.ISupportInitialize).EndInit()
        Me.panOutputDataSummer.ResumeLayout(False)
        Me.panOutputDataSummer.PerformLayout()
        CType(Me.txto2ZA_PressdropStandardCondition.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txto2ZT_PressdropStandardCondition.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txto2ZA_ActualairMassflow.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txto2ZT_ActualairMassflow.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txto2ZT_Condens.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txto2ZA_Heatrecowet.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txto2ZT_Heatrecowet.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txto2ZA_Heatrecodry.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txto2ZT_Heatrecodry.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txto2ZA_Efficiencywet.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txto2ZT_Efficiencywet.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txto2ZA_Efficiencydry.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txto2ZT_Efficiencydry.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txto2ZA_Pressdrop.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txto2ZT_Pressdrop.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txto2ZA_Airvelocity.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txto2ZT_Airvelocity.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txto2ZA_Enthalpy.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txto2ZT_Enthalpy.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txto2ZA_RH.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txto2ZT_RH.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txto2ZA_Watercontent.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txto2ZT_Watercontent.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txto2ZA_Temp.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txto2ZT_Temp.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txto2ZA_Actualairflow.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txto2ZT_Actualairflow.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtoZA_Enthalpy.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtoZT_Enthalpy.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtoZA_RH.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtoZT_RH.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtoZA_Watercontent.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtoZT_Watercontent.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtoZA_Temp.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtoZT_Temp.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtoZA_Actualairflow.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtoZT_Actualairflow.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtoZA_Airflow.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtoZT_Airflow.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.panOutputDataUnits, System.ComponentModel.ISupportInitialize).EndInit()
        Me.panOutputDataUnits.ResumeLayout(False)
        Me.panOutputDataUnits.PerformLayout()
        CType(Me.txtErr.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.grdInput, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GridView1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.grdOutput, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GridView2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.panBarButtons, System.ComponentModel.ISupportInitialize).EndInit()
        Me.panBarButtons.ResumeLayout(False)
        Me.panBarButtons.PerformLayout()
        CType(Me.panOutputdataWinter308, System.ComponentModel.ISupportInitialize).EndInit()
        Me.panOutputdataWinter308.ResumeLayout(False)
        Me.panOutputdataWinter308.PerformLayout()
        CType(Me.txtNorm308_Efficiency.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtNorm308_Capacity.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
End Class
End Namespace
