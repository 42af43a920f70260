Namespace ZalleNia
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()>
Partial Class frmWebUpdateOLD
    Inherits System.Windows.Forms.Form

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()>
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
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponent()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmWebUpdateOLD))
        Me.btnDownload = New DevExpress.XtraEditors.SimpleButton()
        Me.btnAutoDownloadAndInstall = New DevExpress.XtraEditors.SimpleButton()
        Me.btnCancel = New DevExpress.XtraEditors.SimpleButton()
        Me.FolderBrowserDialog1 = New System.Windows.Forms.FolderBrowserDialog()
        Me.LabelControl1 = New DevExpress.XtraEditors.LabelControl()
        Me.LabelControl2 = New DevExpress.XtraEditors.LabelControl()
        Me.SuspendLayout()
        '
        'btnDownload
        '
        Me.btnDownload.Appearance.BackColor = System.Drawing.Color.LightSlateGray
        Me.btnDownload.Appearance.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
        Me.btnDownload.Appearance.ForeColor = System.Drawing.Color.White
        Me.btnDownload.Appearance.Options.UseBackColor = True
        Me.btnDownload.Appearance.Options.UseFont = True
        Me.btnDownload.Appearance.Options.UseForeColor = True
        Me.btnDownload.Image = My.Resources.Resources.Download_48
        Me.btnDownload.Location = New System.Drawing.Point(29, 58)
        Me.btnDownload.LookAndFeel.SkinName = "Visual Studio 2013 Dark"
        Me.btnDownload.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.UltraFlat
        Me.btnDownload.LookAndFeel.UseDefaultLookAndFeel = False
        Me.btnDownload.Name = "btnDownload"
        Me.btnDownload.Size = New System.Drawing.Size(269, 57)
        Me.btnDownload.TabIndex = 0
        Me.btnDownload.Text = "download update"
        Me.btnDownload.ToolTip = "download the update"
        '
        'btnAutoDownloadAndInstall
        '
        Me.btnAutoDownloadAndInstall.Appearance.BackColor = System.Drawing.Color.LightSlateGray
        Me.btnAutoDownloadAndInstall.Appearance.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
        Me.btnAutoDownloadAndInstall.Appearance.ForeColor = System.Drawing.Color.White
        Me.btnAutoDownloadAndInstall.Appearance.Options.UseBackColor = True
        Me.btnAutoDownloadAndInstall.Appearance.Options.UseFont = True
        Me.btnAutoDownloadAndInstall.Appearance.Options.UseForeColor = True
        Me.btnAutoDownloadAndInstall.Image = My.Resources.Resources.Installation_03_48
        Me.btnAutoDownloadAndInstall.ImageLocation = DevExpress.XtraEditors.ImageLocation.MiddleLeft
        Me.btnAutoDownloadAndInstall.Location = New System.Drawing.Point(29, 133)
        Me.btnAutoDownloadAndInstall.LookAndFeel.SkinName = "Visual Studio 2013 Dark"
        Me.btnAutoDownloadAndInstall.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.UltraFlat
        Me.btnAutoDownloadAndInstall.LookAndFeel.UseDefaultLookAndFeel = False
        Me.btnAutoDownloadAndInstall.Name = "btnAutoDownloadAndInstall"
        Me.btnAutoDownloadAndInstall.Size = New System.Drawing.Size(269, 57)
        Me.btnAutoDownloadAndInstall.TabIndex = 1
        Me.btnAutoDownloadAndInstall.Text = "start auto update"
        Me.btnAutoDownloadAndInstall.ToolTip = "start download and install the update"
        '
        'btnCancel
        '
        Me.btnCancel.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.btnCancel.Appearance.Options.UseBackColor = True
        Me.btnCancel.Image = My.Resources.Resources.Previous_48
        Me.btnCancel.ImageLocation = DevExpress.XtraEditors.ImageLocation.MiddleRight
        Me.btnCancel.Location = New System.Drawing.Point(228, 257)
        Me.btnCancel.LookAndFeel.SkinName = "Visual Studio 2013 Dark"
        Me.btnCancel.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.UltraFlat
        Me.btnCancel.LookAndFeel.UseDefaultLookAndFeel = False
        Me.btnCancel.Name = "btnCancel"
        Me.btnCancel.Size = New System.Drawing.Size(70, 49)
        Me.btnCancel.TabIndex = 2
        Me.btnCancel.ToolTip = "back to main menu"
        '
        'LabelControl1
        '
        Me.LabelControl1.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!)
        Me.LabelControl1.Appearance.ForeColor = System.Drawing.Color.White
        Me.LabelControl1.Location = New System.Drawing.Point(29, 12)
        Me.LabelControl1.Name = "LabelControl1"
        Me.LabelControl1.Size = New System.Drawing.Size(242, 32)
        Me.LabelControl1.TabIndex = 3
        Me.LabelControl1.Text = "An update is available please choose " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "manual download or automatic installatio" &
    "n"
        '
        'LabelControl2
        '
        Me.LabelControl2.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl2.Appearance.ForeColor = System.Drawing.Color.White
        Me.LabelControl2.Location = New System.Drawing.Point(29, 205)
        Me.LabelControl2.Name = "LabelControl2"
        Me.LabelControl2.Size = New System.Drawing.Size(184, 32)
        Me.LabelControl2.TabIndex = 4
        Me.LabelControl2.Text = "This screen closes automatically" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "when the update is finished"
        '
        'frmWebUpdateOLD
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.DimGray
        Me.ClientSize = New System.Drawing.Size(326, 318)
        Me.ControlBox = False
        Me.Controls.Add(Me.LabelControl2)
        Me.Controls.Add(Me.LabelControl1)
        Me.Controls.Add(Me.btnCancel)
        Me.Controls.Add(Me.btnAutoDownloadAndInstall)
        Me.Controls.Add(Me.btnDownload)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Name = "frmWebUpdateOLD"
        Me.Text = "check online for update(s)"
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents btnDownload As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents btnAutoDownloadAndInstall As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents btnCancel As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents FolderBrowserDialog1 As FolderBrowserDialog
    Friend WithEvents LabelControl1 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LabelControl2 As DevExpress.XtraEditors.LabelControl
End Class
End Namespace
