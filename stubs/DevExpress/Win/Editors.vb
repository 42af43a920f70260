' Stand-in for the editors of DevExpress.XtraEditors (DevExpress WinForms): TextEdit, CheckEdit,
' ComboBoxEdit, HyperLinkEdit, LabelControl, SimpleButton, PanelControl and ListBoxControl as
' the ZalleNia forms use them, each built on the matching Windows Forms control.
Imports DevExpress.LookAndFeel
Imports DevExpress.Utils
Imports DevExpress.XtraEditors.Controls
Imports DevExpress.XtraEditors.Repository

Namespace DevExpress.XtraEditors

    Public Enum LabelAutoSizeMode
        [Default]
        None
    End Enum

    Public Enum ImageLocation
        [Default]
        MiddleLeft
        MiddleRight
    End Enum

    ''' <summary>A text box whose EditValue is its text; a change of either raises EditValueChanged.</summary>
    Public Class TextEdit
        Inherits TextBox

        Public Event EditValueChanged As EventHandler

        Public Sub New()
            BorderStyle = RepositoryItem.FormsBorder(BorderStyles.Default)
            AddHandler Properties.Changed, AddressOf ApplyProperties
        End Sub

        Public ReadOnly Property Properties As New RepositoryItemTextEdit

        Public Property EditValue As Object
            Get
                ' EditValue reads back the text, so a value set as Nothing or DBNull reads back as
                ' "" and a number reads back as its text. DevExpress instead returns the value as
                ' it was set, so a number stays a number and DBNull stays DBNull.
                Return Text
            End Get
            Set(value As Object)
                Text = If(value Is Nothing OrElse TypeOf value Is DBNull, "", Convert.ToString(value))
            End Set
        End Property

        ''' <summary>True: the Enter key moves the focus to the next control.</summary>
        Public Property EnterMoveNextControl As Boolean

        Public Property ToolTip As String
            Get
                Return GetTip(Me)
            End Get
            Set(value As String)
                SetTip(Me, value)
            End Set
        End Property

        Protected Overrides Sub OnTextChanged(e As EventArgs)
            MyBase.OnTextChanged(e)
            RaiseEvent EditValueChanged(Me, EventArgs.Empty)
        End Sub

        Protected Overrides Sub OnKeyDown(e As KeyEventArgs)
            MyBase.OnKeyDown(e)
            If EnterMoveNextControl Then MoveNextOnEnter(Me, e)
        End Sub

        Private Sub ApplyProperties(sender As Object, e As EventArgs)
            [ReadOnly] = Properties.ReadOnly
            AutoSize = Properties.AutoHeight
            BorderStyle = RepositoryItem.FormsBorder(Properties.BorderStyle)
            Properties.Appearance.ApplyTo(Me)
            TextAlign = If(Properties.Appearance.IsCentered, HorizontalAlignment.Center, HorizontalAlignment.Left)
        End Sub
    End Class

    Public Class CheckEdit
        Inherits CheckBox

        Public Sub New()
            ' Only the caption reaches the check box; Properties.ReadOnly is kept but not applied.
            ' A read-only CheckEdit can still be toggled here, unlike DevExpress, where a
            ' read-only editor does not change on a click.
            AddHandler Properties.Changed, Sub(sender, e) Text = Properties.Caption
        End Sub

        Public ReadOnly Property Properties As New RepositoryItemCheckEdit

        Public Property EnterMoveNextControl As Boolean

        Public Property ToolTip As String
            Get
                Return GetTip(Me)
            End Get
            Set(value As String)
                SetTip(Me, value)
            End Set
        End Property

        Protected Overrides Sub OnKeyDown(e As KeyEventArgs)
            MyBase.OnKeyDown(e)
            If EnterMoveNextControl Then MoveNextOnEnter(Me, e)
        End Sub
    End Class

    ''' <summary>A combo box whose list is Properties.Items and whose EditValue is its text.</summary>
    Public Class ComboBoxEdit
        Inherits ComboBox

        Public Event EditValueChanged As EventHandler

        Public Sub New()
            Properties = New RepositoryItemComboBox(Me)
            AddHandler Properties.Changed, AddressOf ApplyProperties
        End Sub

        Public ReadOnly Property Properties As RepositoryItemComboBox

        Public Property EditValue As Object
            Get
                ' As in TextEdit, EditValue comes back as the shown text, not as the value that
                ' was set.
                Return Text
            End Get
            Set(value As Object)
                Text = If(value Is Nothing OrElse TypeOf value Is DBNull, "", Convert.ToString(value))
            End Set
        End Property

        Public Property EnterMoveNextControl As Boolean

        Public Property ToolTip As String
            Get
                Return GetTip(Me)
            End Get
            Set(value As String)
                SetTip(Me, value)
            End Set
        End Property

        Protected Overrides Sub OnTextChanged(e As EventArgs)
            MyBase.OnTextChanged(e)
            RaiseEvent EditValueChanged(Me, EventArgs.Empty)
        End Sub

        Protected Overrides Sub OnKeyDown(e As KeyEventArgs)
            MyBase.OnKeyDown(e)
            If EnterMoveNextControl AndAlso Not DroppedDown Then MoveNextOnEnter(Me, e)
        End Sub

        ''' <summary>
        ''' Properties.ReadOnly is not applied, so a read-only ComboBoxEdit still accepts typing and
        ''' selection here, unlike DevExpress, where a read-only editor takes no input.
        ''' </summary>
        Private Sub ApplyProperties(sender As Object, e As EventArgs)
            FlatStyle = If(Properties.BorderStyle = BorderStyles.Default, System.Windows.Forms.FlatStyle.Standard, System.Windows.Forms.FlatStyle.Flat)
            Properties.Appearance.ApplyTo(Me)
        End Sub
    End Class

    ''' <summary>A link whose text is its EditValue; a click opens it.</summary>
    Public Class HyperLinkEdit
        Inherits LinkLabel

        Public Sub New()
            AddHandler Properties.Changed, AddressOf ApplyProperties
        End Sub

        Public ReadOnly Property Properties As New RepositoryItem

        Public Property EditValue As Object
            Get
                Return Text
            End Get
            Set(value As Object)
                Text = If(value Is Nothing OrElse TypeOf value Is DBNull, "", Convert.ToString(value))
            End Set
        End Property

        Protected Overrides Sub OnLinkClicked(e As LinkLabelLinkClickedEventArgs)
            MyBase.OnLinkClicked(e)
            Dim target As String = Text
            If Not target.Contains("://") Then target = "http://" & target
            Process.Start(target)
        End Sub

        Private Sub ApplyProperties(sender As Object, e As EventArgs)
            BorderStyle = RepositoryItem.FormsBorder(Properties.BorderStyle)
            Properties.Appearance.ApplyTo(Me)
            If Properties.Appearance.Options.UseForeColor Then LinkColor = Properties.Appearance.ForeColor
            TextAlign = If(Properties.Appearance.IsCentered, ContentAlignment.MiddleCenter, ContentAlignment.MiddleLeft)
        End Sub
    End Class

    ''' <summary>A label that sizes itself to its text unless AutoSizeMode is None.</summary>
    Public Class LabelControl
        Inherits Label

        Private mAutoSizeMode As LabelAutoSizeMode

        Public Sub New()
            AutoSize = True
            AddHandler Appearance.Changed, AddressOf ApplyAppearance
        End Sub

        Public ReadOnly Property Appearance As New AppearanceObject

        Public Property AutoSizeMode As LabelAutoSizeMode
            Get
                Return mAutoSizeMode
            End Get
            Set(value As LabelAutoSizeMode)
                mAutoSizeMode = value
                AutoSize = (value <> LabelAutoSizeMode.None)
            End Set
        End Property

        Private Sub ApplyAppearance(sender As Object, e As EventArgs)
            Appearance.ApplyTo(Me)
            TextAlign = If(Appearance.IsCentered, ContentAlignment.TopCenter, ContentAlignment.TopLeft)
        End Sub
    End Class

    Public Class SimpleButton
        Inherits Button

        Private mImageLocation As ImageLocation

        Public Sub New()
            AddHandler Appearance.Changed, Sub(sender, e) Appearance.ApplyTo(Me)
        End Sub

        Public ReadOnly Property Appearance As New AppearanceObject
        Public ReadOnly Property LookAndFeel As New UserLookAndFeel

        ''' <summary>Where the image stands beside the text.</summary>
        Public Property ImageLocation As ImageLocation
            Get
                Return mImageLocation
            End Get
            Set(value As ImageLocation)
                mImageLocation = value
                Select Case value
                    Case XtraEditors.ImageLocation.MiddleLeft
                        ImageAlign = ContentAlignment.MiddleLeft
                        TextImageRelation = System.Windows.Forms.TextImageRelation.ImageBeforeText
                    Case XtraEditors.ImageLocation.MiddleRight
                        ImageAlign = ContentAlignment.MiddleRight
                        TextImageRelation = System.Windows.Forms.TextImageRelation.TextBeforeImage
                    Case Else
                        ImageAlign = ContentAlignment.MiddleCenter
                        TextImageRelation = System.Windows.Forms.TextImageRelation.Overlay
                End Select
            End Set
        End Property

        Public Property ToolTip As String
            Get
                Return GetTip(Me)
            End Get
            Set(value As String)
                SetTip(Me, value)
            End Set
        End Property
    End Class

    Public Class PanelControl
        Inherits Panel
        Implements ISupportInitialize

        Private mBorderStyle As BorderStyles

        Public Sub New()
            MyBase.BorderStyle = RepositoryItem.FormsBorder(BorderStyles.Default)
            AddHandler Appearance.Changed, Sub(sender, e) Appearance.ApplyTo(Me)
        End Sub

        Public ReadOnly Property Appearance As New AppearanceObject
        Public ReadOnly Property LookAndFeel As New UserLookAndFeel

        Public Shadows Property BorderStyle As BorderStyles
            Get
                Return mBorderStyle
            End Get
            Set(value As BorderStyles)
                mBorderStyle = value
                MyBase.BorderStyle = RepositoryItem.FormsBorder(value)
            End Set
        End Property

        Public Sub BeginInit() Implements ISupportInitialize.BeginInit
        End Sub

        Public Sub EndInit() Implements ISupportInitialize.EndInit
        End Sub
    End Class

    Public Class ListBoxControl
        Inherits ListBox
        Implements ISupportInitialize

        Public Sub New()
            AddHandler Appearance.Changed, Sub(sender, e) Appearance.ApplyTo(Me)
        End Sub

        Public ReadOnly Property Appearance As New AppearanceObject

        Public ReadOnly Property ItemCount As Integer
            Get
                Return Items.Count
            End Get
        End Property

        Public Sub BeginInit() Implements ISupportInitialize.BeginInit
        End Sub

        Public Sub EndInit() Implements ISupportInitialize.EndInit
        End Sub
    End Class

    Friend Module EditorKeys
        ''' <summary>On the Enter key, moves the focus to the next control of the form.</summary>
        Friend Sub MoveNextOnEnter(editor As Control, e As KeyEventArgs)
            If e.Handled OrElse e.KeyCode <> Keys.Enter Then Return
            Dim form As Form = editor.FindForm()
            If form Is Nothing Then Return
            form.SelectNextControl(editor, True, True, True, True)
            e.Handled = True
            e.SuppressKeyPress = True
        End Sub
    End Module

End Namespace
