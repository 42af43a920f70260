' Stand-in for DevExpress.Utils (DevExpress WinForms): appearance objects, super tooltips and the
' flyout panel that the ZalleNia forms use, built on Windows Forms controls.
Namespace DevExpress.Utils

    Public Enum HorzAlignment
        [Default]
        Center
    End Enum

    ''' <summary>
    ''' Colours, font and text alignment of a control part. Setting a value switches its option on;
    ''' the owning control applies the values whose option is on.
    ''' </summary>
    Public Class AppearanceObject
        Friend Event Changed As EventHandler

        Private mBackColor, mBackColor2, mBorderColor, mForeColor As Color
        Private mFont As Font

        Public Sub New()
            Options = New AppearanceOptions(Me)
            TextOptions = New TextOptions(Me)
        End Sub

        Public ReadOnly Property Options As AppearanceOptions
        Public ReadOnly Property TextOptions As TextOptions

        Public Property BackColor As Color
            Get
                Return mBackColor
            End Get
            Set(value As Color)
                mBackColor = value
                Options.UseBackColor = True
            End Set
        End Property

        ''' <summary>Second colour of a gradient; Windows Forms controls show BackColor alone.</summary>
        Public Property BackColor2 As Color
            Get
                Return mBackColor2
            End Get
            Set(value As Color)
                mBackColor2 = value
                OnChanged()
            End Set
        End Property

        Public Property BorderColor As Color
            Get
                Return mBorderColor
            End Get
            Set(value As Color)
                mBorderColor = value
                Options.UseBorderColor = True
            End Set
        End Property

        Public Property ForeColor As Color
            Get
                Return mForeColor
            End Get
            Set(value As Color)
                mForeColor = value
                Options.UseForeColor = True
            End Set
        End Property

        Public Property Font As Font
            Get
                Return mFont
            End Get
            Set(value As Font)
                mFont = value
                Options.UseFont = True
            End Set
        End Property

        Friend Sub OnChanged()
            RaiseEvent Changed(Me, EventArgs.Empty)
        End Sub

        ''' <summary>Puts the colours and the font that are in use on a Windows Forms control.</summary>
        Friend Sub ApplyTo(target As Control)
            If Options.UseBackColor Then target.BackColor = mBackColor
            If Options.UseForeColor Then target.ForeColor = mForeColor
            If Options.UseFont AndAlso mFont IsNot Nothing Then target.Font = mFont
        End Sub

        ''' <summary>True when the text is to be centred.</summary>
        Friend ReadOnly Property IsCentered As Boolean
            Get
                Return Options.UseTextOptions AndAlso TextOptions.HAlignment = HorzAlignment.Center
            End Get
        End Property
    End Class

    Public Class AppearanceOptions
        Private ReadOnly mOwner As AppearanceObject
        Private mUseBackColor, mUseBorderColor, mUseFont, mUseForeColor, mUseTextOptions As Boolean

        Friend Sub New(owner As AppearanceObject)
            mOwner = owner
        End Sub

        Public Property UseBackColor As Boolean
            Get
                Return mUseBackColor
            End Get
            Set(value As Boolean)
                mUseBackColor = value
                mOwner.OnChanged()
            End Set
        End Property

        Public Property UseBorderColor As Boolean
            Get
                Return mUseBorderColor
            End Get
            Set(value As Boolean)
                mUseBorderColor = value
                mOwner.OnChanged()
            End Set
        End Property

        Public Property UseFont As Boolean
            Get
                Return mUseFont
            End Get
            Set(value As Boolean)
                mUseFont = value
                mOwner.OnChanged()
            End Set
        End Property

        Public Property UseForeColor As Boolean
            Get
                Return mUseForeColor
            End Get
            Set(value As Boolean)
                mUseForeColor = value
                mOwner.OnChanged()
            End Set
        End Property

        Public Property UseTextOptions As Boolean
            Get
                Return mUseTextOptions
            End Get
            Set(value As Boolean)
                mUseTextOptions = value
                mOwner.OnChanged()
            End Set
        End Property
    End Class

    Public Class TextOptions
        Private ReadOnly mOwner As AppearanceObject
        Private mHAlignment As HorzAlignment

        Friend Sub New(owner As AppearanceObject)
            mOwner = owner
        End Sub

        Public Property HAlignment As HorzAlignment
            Get
                Return mHAlignment
            End Get
            Set(value As HorzAlignment)
                mHAlignment = value
                mOwner.Options.UseTextOptions = True
            End Set
        End Property
    End Class

    ''' <summary>A tooltip of a title and text lines; shown as the plain text of a Windows Forms tooltip.</summary>
    Public Class SuperToolTip
        Public ReadOnly Property Items As New List(Of ToolTipItem)

        Friend Function ToText() As String
            Dim lines As New List(Of String)
            For Each item As ToolTipItem In Items
                lines.Add(item.Text)
            Next
            Return String.Join(Environment.NewLine, lines)
        End Function
    End Class

    Public Class ToolTipItem
        Public Property Text As String = ""
        ''' <summary>Indent in pixels of the line; a plain tooltip has none.</summary>
        Public Property LeftIndent As Integer
    End Class

    Public Class ToolTipTitleItem
        Inherits ToolTipItem
    End Class

    ''' <summary>A panel that stays hidden until ShowPopup, at the place the form gives it.</summary>
    Public Class FlyoutPanel
        Inherits Panel
        Implements ISupportInitialize

        Public Sub New()
            Visible = False
        End Sub

        ''' <summary>The control the flyout belongs to (the button that opens it).</summary>
        Public Property OwnerControl As Control

        Public Sub ShowPopup()
            Visible = True
            BringToFront()
        End Sub

        Public Sub HidePopup()
            Visible = False
        End Sub

        Public Sub BeginInit() Implements ISupportInitialize.BeginInit
        End Sub

        Public Sub EndInit() Implements ISupportInitialize.EndInit
        End Sub
    End Class

    ''' <summary>The content area of a flyout panel.</summary>
    Public Class FlyoutPanelControl
        Inherits Panel
        Implements ISupportInitialize

        Public Property FlyoutPanel As FlyoutPanel

        Public Sub BeginInit() Implements ISupportInitialize.BeginInit
        End Sub

        Public Sub EndInit() Implements ISupportInitialize.EndInit
        End Sub
    End Class

    ''' <summary>Tooltips of the stand-in controls, shown through one Windows Forms tooltip.</summary>
    Friend Module ToolTips
        Private ReadOnly mTip As New ToolTip()

        Friend Function GetTip(target As Control) As String
            Return mTip.GetToolTip(target)
        End Function

        Friend Sub SetTip(target As Control, text As String)
            mTip.SetToolTip(target, text)
        End Sub
    End Module

End Namespace
