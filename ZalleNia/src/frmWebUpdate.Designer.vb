Namespace ZalleNia
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmWebUpdate
    Inherits System.Windows.Forms.Form

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        Try
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            MyBase.Dispose(disposing)
        End Try
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim TileItemElement1 As DevExpress.XtraEditors.TileItemElement = New DevExpress.XtraEditors.TileItemElement()
        Dim SuperToolTip1 As DevExpress.Utils.SuperToolTip = New DevExpress.Utils.SuperToolTip()
        Dim ToolTipTitleItem1 As DevExpress.Utils.ToolTipTitleItem = New DevExpress.Utils.ToolTipTitleItem()
        Dim ToolTipItem1 As DevExpress.Utils.ToolTipItem = New DevExpress.Utils.ToolTipItem()
        Dim TileItemElement2 As DevExpress.XtraEditors.TileItemElement = New DevExpress.XtraEditors.TileItemElement()
        Dim SuperToolTip2 As DevExpress.Utils.SuperToolTip = New DevExpress.Utils.SuperToolTip()
        Dim ToolTipTitleItem2 As DevExpress.Utils.ToolTipTitleItem = New DevExpress.Utils.ToolTipTitleItem()
        Dim ToolTipItem2 As DevExpress.Utils.ToolTipItem = New DevExpress.Utils.ToolTipItem()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmWebUpdate))
        Me.FolderBrowserDialog1 = New System.Windows.Forms.FolderBrowserDialog()
        Me.LabelControl1 = New DevExpress.XtraEditors.LabelControl()
        Me.LabelControl2 = New DevExpress.XtraEditors.LabelControl()
        Me.TileControl1 = New DevExpress.XtraEditors.TileControl()
        Me.TileGroup1 = New DevExpress.XtraEditors.TileGroup()
        Me.tileDownload = New DevExpress.XtraEditors.TileItem()
        Me.tileDownloadAndInstall = New DevExpress.XtraEditors.TileItem()
        Me.panBarButtons = New DevExpress.XtraEditors.PanelControl()
        Me.btnBar_NeedHelp = New DevExpress.XtraEditors.SimpleButton()
        Me.btnBar_ToHomePage = New DevExpress.XtraEditors.SimpleButton()
        CType(Me.panBarButtons, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.panBarButtons.SuspendLayout()
        Me.SuspendLayout()
        '
        'LabelControl1
        '
        Me.LabelControl1.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold)
        Me.LabelControl1.Appearance.ForeColor = System.Drawing.Color.White
        Me.LabelControl1.Location = New System.Drawing.Point(29, 62)
        Me.LabelControl1.Name = "LabelControl1"
        Me.LabelControl1.Size = New System.Drawing.Size(239, 32)
        Me.LabelControl1.TabIndex = 3
        Me.LabelControl1.Text = "An update is available please choose " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "download " & _
            "or automatic installation"
        '
        'LabelControl2
        '
        Me.LabelControl2.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl2.Appearance.ForeColor = System.Drawing.Color.White
        Me.LabelControl2.Location = New System.Drawing.Point(29, 398)
        Me.LabelControl2.Name = "LabelControl2"
        Me.LabelControl2.Size = New System.Drawing.Size(184, 32)
        Me.LabelControl2.TabIndex = 4
        Me.LabelControl2.Text = "This screen closes automatically" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "when the update has finished"
        '
        'TileControl1
        '
        Me.TileControl1.AllowDrag = False
        Me.TileControl1.AllowItemHover = True
        Me.TileControl1.AllowSelectedItem = True
        Me.TileControl1.AppearanceItem.Normal.BackColor = System.Drawing.Color.Gray
        Me.TileControl1.AppearanceItem.Normal.BackColor2 = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.TileControl1.AppearanceItem.Normal.BorderColor = System.Drawing.Color.Black
        Me.TileControl1.AppearanceItem.Normal.Options.UseBackColor = True
        Me.TileControl1.AppearanceItem.Normal.Options.UseBorderColor = True
        Me.TileControl1.AppearanceText.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TileControl1.AppearanceText.Options.UseFont = True
        Me.TileControl1.DragSize = New System.Drawing.Size(0, 0)
        Me.TileControl1.Groups.Add(Me.TileGroup1)
        Me.TileControl1.Location = New System.Drawing.Point(12, 100)
        Me.TileControl1.MaxId = 9
        Me.TileControl1.Name = "TileControl1"
        Me.TileControl1.SelectedItem = Me.tileDownloadAndInstall
        Me.TileControl1.Size = New System.Drawing.Size(290, 292)
        Me.TileControl1.TabIndex = 5
        Me.TileControl1.Text = "TileControl1"
        '
        'TileGroup1
        '
        Me.TileGroup1.Items.Add(Me.tileDownload)
        Me.TileGroup1.Items.Add(Me.tileDownloadAndInstall)
        Me.TileGroup1.Name = "TileGroup1"
        Me.TileGroup1.Text = "TileGroup1"
        '
        'tileDownload
        '
        TileItemElement1.Image = My.Resources.Resources.Download_48
        TileItemElement1.Text = "DOWNLOAD THE UPDATE"
        Me.tileDownload.Elements.Add(TileItemElement1)
        Me.tileDownload.Id = 2
        Me.tileDownload.ItemSize = DevExpress.XtraEditors.TileItemSize.Wide
        Me.tileDownload.Name = "tileDownload"
        ToolTipTitleItem1.Text = "Symetia HeatX"
        ToolTipItem1.LeftIndent = 6
        ToolTipItem1.Text = "Download the update / manual installation"
        SuperToolTip1.Items.Add(ToolTipTitleItem1)
        SuperToolTip1.Items.Add(ToolTipItem1)
        Me.tileDownload.SuperTip = SuperToolTip1
        '
        'tileDownloadAndInstall
        '
        TileItemElement2.Image = My.Resources.Resources.Installation_03_48
        TileItemElement2.Text = "DOWNLOAD AND INSTALL THE UPDATE"
        Me.tileDownloadAndInstall.Elements.Add(TileItemElement2)
        Me.tileDownloadAndInstall.Id = 8
        Me.tileDownloadAndInstall.ItemSize = DevExpress.XtraEditors.TileItemSize.Wide
        Me.tileDownloadAndInstall.Name = "tileDownloadAndInstall"
        ToolTipTitleItem2.Text = "Symetia HeatX"
        ToolTipItem2.LeftIndent = 6
        ToolTipItem2.Text = "Download the update / automatic installation"
        SuperToolTip2.Items.Add(ToolTipTitleItem2)
        SuperToolTip2.Items.Add(ToolTipItem2)
        Me.tileDownloadAndInstall.SuperTip = SuperToolTip2
        '
        'panBarButtons
        '
        Me.panBarButtons.Appearance.BackColor = System.Drawing.Color.DimGray
        Me.panBarButtons.Appearance.Options.UseBackColor = True
        Me.panBarButtons.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.panBarButtons.Controls.Add(Me.btnBar_NeedHelp)
        Me.panBarButtons.Controls.Add(Me.btnBar_ToHomePage)
        Me.panBarButtons.Location = New System.Drawing.Point(29, 12)
        Me.panBarButtons.LookAndFeel.SkinName = "Visual Studio 2013 Dark"
        Me.panBarButtons.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.UltraFlat
        Me.panBarButtons.LookAndFeel.UseDefaultLookAndFeel = False
        Me.panBarButtons.Name = "panBarButtons"
        Me.panBarButtons.Size = New System.Drawing.Size(256, 29)
        Me.panBarButtons.TabIndex = 669
        '
        'btnBar_NeedHelp
        '
        Me.btnBar_NeedHelp.Appearance.BackColor = System.Drawing.Color.LightSlateGray
        Me.btnBar_NeedHelp.Appearance.Font = New System.Drawing.Font("Tahoma", 8.25!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Underline), System.Drawing.FontStyle))
        Me.btnBar_NeedHelp.Appearance.ForeColor = System.Drawing.Color.White
        Me.btnBar_NeedHelp.Appearance.Options.UseBackColor = True
        Me.btnBar_NeedHelp.Appearance.Options.UseFont = True
        Me.btnBar_NeedHelp.Appearance.Options.UseForeColor = True
        Me.btnBar_NeedHelp.Location = New System.Drawing.Point(126, 0)
        Me.btnBar_NeedHelp.LookAndFeel.SkinName = "Visual Studio 2013 Dark"
        Me.btnBar_NeedHelp.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.UltraFlat
        Me.btnBar_NeedHelp.LookAndFeel.UseDefaultLookAndFeel = False
        Me.btnBar_NeedHelp.Name = "btnBar_NeedHelp"
        Me.btnBar_NeedHelp.Size = New System.Drawing.Size(127, 27)
        Me.btnBar_NeedHelp.TabIndex = 23
        Me.btnBar_NeedHelp.Text = "need help"
        Me.btnBar_NeedHelp.ToolTip = "software manual"
        '
        'btnBar_ToHomePage
        '
        Me.btnBar_ToHomePage.Appearance.BackColor = System.Drawing.Color.LightSlateGray
        Me.btnBar_ToHomePage.Appearance.Font = New System.Drawing.Font("Tahoma", 8.25!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Underline), System.Drawing.FontStyle))
        Me.btnBar_ToHomePage.Appearance.ForeColor = System.Drawing.Color.White
        Me.btnBar_ToHomePage.Appearance.Options.UseBackColor = True
        Me.btnBar_ToHomePage.Appearance.Options.UseFont = True
        Me.btnBar_ToHomePage.Appearance.Options.UseForeColor = True
        Me.btnBar_ToHomePage.Location = New System.Drawing.Point(3, 0)
        Me.btnBar_ToHomePage.LookAndFeel.SkinName = "Visual Studio 2013 Dark"
        Me.btnBar_ToHomePage.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.UltraFlat
        Me.btnBar_ToHomePage.LookAndFeel.UseDefaultLookAndFeel = False
        Me.btnBar_ToHomePage.Name = "btnBar_ToHomePage"
        Me.btnBar_ToHomePage.Size = New System.Drawing.Size(117, 27)
        Me.btnBar_ToHomePage.TabIndex = 22
        Me.btnBar_ToHomePage.Text = "to home page"
        Me.btnBar_ToHomePage.ToolTip = "back to home page"
        '
        'frmWebUpdate
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.DimGray
        Me.ClientSize = New System.Drawing.Size(315, 456)
        Me.ControlBox = False
        Me.Controls.Add(Me.panBarButtons)
        Me.Controls.Add(Me.TileControl1)
        Me.Controls.Add(Me.LabelControl2)
        Me.Controls.Add(Me.LabelControl1)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Name = "frmWebUpdate"
        Me.Text = "check online for update(s)"
        CType(Me.panBarButtons, System.ComponentModel.ISupportInitialize).EndInit()
        Me.panBarButtons.ResumeLayout(False)
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

    Friend WithEvents FolderBrowserDialog1 As Windows.Forms.FolderBrowserDialog
    Friend WithEvents LabelControl1 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LabelControl2 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents TileControl1 As DevExpress.XtraEditors.TileControl
    Friend WithEvents TileGroup1 As DevExpress.XtraEditors.TileGroup
    Friend WithEvents tileDownload As DevExpress.XtraEditors.TileItem
    Friend WithEvents tileDownloadAndInstall As DevExpress.XtraEditors.TileItem
    Friend WithEvents panBarButtons As DevExpress.XtraEditors.PanelControl
    Friend WithEvents btnBar_ToHomePage As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents btnBar_NeedHelp As DevExpress.XtraEditors.SimpleButton
End Class
End Namespace
