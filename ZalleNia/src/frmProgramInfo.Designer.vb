Namespace ZalleNia
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmProgramInfo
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmProgramInfo))
        Me.lblProgramInfo = New DevExpress.XtraEditors.LabelControl()
        Me.btnClose_Form = New DevExpress.XtraEditors.SimpleButton()
        Me.lblProgramVersion = New DevExpress.XtraEditors.LabelControl()
        Me.lblProgramInfo2 = New DevExpress.XtraEditors.LabelControl()
        Me.HyperLinkEdit1 = New DevExpress.XtraEditors.HyperLinkEdit()
        Me.btnEnterProgramKey = New DevExpress.XtraEditors.SimpleButton()
        Me.lblFileVersion = New DevExpress.XtraEditors.LabelControl()
        CType(Me.HyperLinkEdit1.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'lblProgramInfo
        '
        Me.lblProgramInfo.Appearance.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblProgramInfo.Appearance.ForeColor = System.Drawing.Color.White
        Me.lblProgramInfo.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.lblProgramInfo.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        Me.lblProgramInfo.Location = New System.Drawing.Point(13, 49)
        Me.lblProgramInfo.Name = "lblProgramInfo"
        Me.lblProgramInfo.Size = New System.Drawing.Size(440, 75)
        Me.lblProgramInfo.TabIndex = 0
        Me.lblProgramInfo.Text = "program info"
        '
        'btnClose_Form
        '
        Me.btnClose_Form.Appearance.BackColor = System.Drawing.Color.LightPink
        Me.btnClose_Form.Appearance.Options.UseBackColor = True
        Me.btnClose_Form.Location = New System.Drawing.Point(309, 238)
        Me.btnClose_Form.LookAndFeel.SkinName = "Visual Studio 2013 Dark"
        Me.btnClose_Form.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.UltraFlat
        Me.btnClose_Form.LookAndFeel.UseDefaultLookAndFeel = False
        Me.btnClose_Form.Name = "btnClose_Form"
        Me.btnClose_Form.Size = New System.Drawing.Size(143, 23)
        Me.btnClose_Form.TabIndex = 23
        Me.btnClose_Form.TabStop = False
        Me.btnClose_Form.Text = "close"
        '
        'lblProgramVersion
        '
        Me.lblProgramVersion.Appearance.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblProgramVersion.Appearance.ForeColor = System.Drawing.Color.White
        Me.lblProgramVersion.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.lblProgramVersion.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        Me.lblProgramVersion.Location = New System.Drawing.Point(12, 23)
        Me.lblProgramVersion.Name = "lblProgramVersion"
        Me.lblProgramVersion.Size = New System.Drawing.Size(440, 20)
        Me.lblProgramVersion.TabIndex = 24
        Me.lblProgramVersion.Text = "program version"
        '
        'lblProgramInfo2
        '
        Me.lblProgramInfo2.Appearance.Font = New System.Drawing.Font("Arial Narrow", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblProgramInfo2.Appearance.ForeColor = System.Drawing.Color.White
        Me.lblProgramInfo2.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.lblProgramInfo2.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        Me.lblProgramInfo2.Location = New System.Drawing.Point(12, 155)
        Me.lblProgramInfo2.Name = "lblProgramInfo2"
        Me.lblProgramInfo2.Size = New System.Drawing.Size(441, 49)
        Me.lblProgramInfo2.TabIndex = 25
        Me.lblProgramInfo2.Text = "program info"
        '
        'HyperLinkEdit1
        '
        Me.HyperLinkEdit1.EditValue = "www.symetia.example"
        Me.HyperLinkEdit1.Location = New System.Drawing.Point(180, 130)
        Me.HyperLinkEdit1.Name = "HyperLinkEdit1"
        Me.HyperLinkEdit1.Properties.Appearance.BackColor = System.Drawing.Color.Silver
        Me.HyperLinkEdit1.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.HyperLinkEdit1.Properties.Appearance.ForeColor = System.Drawing.Color.Blue
        Me.HyperLinkEdit1.Properties.Appearance.Options.UseBackColor = True
        Me.HyperLinkEdit1.Properties.Appearance.Options.UseFont = True
        Me.HyperLinkEdit1.Properties.Appearance.Options.UseForeColor = True
        Me.HyperLinkEdit1.Properties.Appearance.Options.UseTextOptions = True
        Me.HyperLinkEdit1.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.HyperLinkEdit1.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.HyperLinkEdit1.Size = New System.Drawing.Size(108, 20)
        Me.HyperLinkEdit1.TabIndex = 26
        '
        'btnEnterProgramKey
        '
        Me.btnEnterProgramKey.Appearance.BackColor = System.Drawing.Color.LemonChiffon
        Me.btnEnterProgramKey.Appearance.Options.UseBackColor = True
        Me.btnEnterProgramKey.Location = New System.Drawing.Point(12, 238)
        Me.btnEnterProgramKey.LookAndFeel.SkinName = "Visual Studio 2013 Dark"
        Me.btnEnterProgramKey.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.UltraFlat
        Me.btnEnterProgramKey.LookAndFeel.UseDefaultLookAndFeel = False
        Me.btnEnterProgramKey.Name = "btnEnterProgramKey"
        Me.btnEnterProgramKey.Size = New System.Drawing.Size(143, 23)
        Me.btnEnterProgramKey.TabIndex = 27
        Me.btnEnterProgramKey.TabStop = False
        Me.btnEnterProgramKey.Text = "program key"
        '
        'lblFileVersion
        '
        Me.lblFileVersion.Appearance.Font = New System.Drawing.Font("Arial Narrow", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblFileVersion.Appearance.ForeColor = System.Drawing.Color.White
        Me.lblFileVersion.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.lblFileVersion.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        Me.lblFileVersion.Location = New System.Drawing.Point(13, 210)
        Me.lblFileVersion.Name = "lblFileVersion"
        Me.lblFileVersion.Size = New System.Drawing.Size(440, 19)
        Me.lblFileVersion.TabIndex = 28
        Me.lblFileVersion.Text = "file version"
        '
        'frmProgramInfo
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.SteelBlue
        Me.ClientSize = New System.Drawing.Size(465, 273)
        Me.ControlBox = False
        Me.Controls.Add(Me.lblFileVersion)
        Me.Controls.Add(Me.btnEnterProgramKey)
        Me.Controls.Add(Me.HyperLinkEdit1)
        Me.Controls.Add(Me.lblProgramInfo2)
        Me.Controls.Add(Me.lblProgramVersion)
        Me.Controls.Add(Me.btnClose_Form)
        Me.Controls.Add(Me.lblProgramInfo)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.None
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Name = "frmProgramInfo"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent
        Me.Text = "Form1"
        CType(Me.HyperLinkEdit1.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub

    Friend WithEvents lblProgramInfo As DevExpress.XtraEditors.LabelControl
    Friend WithEvents btnClose_Form As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents lblProgramVersion As DevExpress.XtraEditors.LabelControl
    Friend WithEvents lblProgramInfo2 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents HyperLinkEdit1 As DevExpress.XtraEditors.HyperLinkEdit
    Friend WithEvents btnEnterProgramKey As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents lblFileVersion As DevExpress.XtraEditors.LabelControl
End Class
End Namespace
