' Stand-in for the editor settings of DevExpress.XtraEditors (DevExpress WinForms): the
' Properties objects of the editors (Repository), border styles and editor buttons (Controls)
' and the input mask (Mask), as the ZalleNia designers set them.
Imports DevExpress.Utils
Imports DevExpress.XtraEditors.Controls
Imports DevExpress.XtraEditors.Mask

Namespace DevExpress.XtraEditors.Controls

    Public Enum BorderStyles
        [Default]
        NoBorder
        UltraFlat
    End Enum

    Public Enum ButtonPredefines
        Combo
    End Enum

    ''' <summary>A button of a button editor; the combo box draws its own drop-down button.</summary>
    Public Class EditorButton
        Public Sub New(kind As ButtonPredefines)
        End Sub
    End Class

End Namespace

Namespace DevExpress.XtraEditors.Mask

    ''' <summary>The input mask of a text editor, kept as set; the text box does not enforce it.</summary>
    Public Class MaskProperties
        Public Property EditMask As String = ""
        Public Property ShowPlaceHolders As Boolean = True
    End Class

End Namespace

Namespace DevExpress.XtraEditors.Repository

    ''' <summary>
    ''' Settings of an editor (its Properties). Each change is reported to the editor, which puts it
    ''' on its Windows Forms control.
    ''' </summary>
    Public Class RepositoryItem
        Implements ISupportInitialize

        Friend Event Changed As EventHandler

        Private mBorderStyle As BorderStyles
        Private mReadOnly As Boolean
        Private mAutoHeight As Boolean = True

        Public Sub New()
            AddHandler Appearance.Changed, Sub(sender, e) OnChanged()
        End Sub

        Public ReadOnly Property Appearance As New AppearanceObject

        Public Property BorderStyle As BorderStyles
            Get
                Return mBorderStyle
            End Get
            Set(value As BorderStyles)
                mBorderStyle = value
                OnChanged()
            End Set
        End Property

        Public Property [ReadOnly] As Boolean
            Get
                Return mReadOnly
            End Get
            Set(value As Boolean)
                mReadOnly = value
                OnChanged()
            End Set
        End Property

        ''' <summary>True: the height follows the font; False: the height set on the editor stays.</summary>
        Public Property AutoHeight As Boolean
            Get
                Return mAutoHeight
            End Get
            Set(value As Boolean)
                mAutoHeight = value
                OnChanged()
            End Set
        End Property

        Protected Sub OnChanged()
            RaiseEvent Changed(Me, EventArgs.Empty)
        End Sub

        ''' <summary>The Windows Forms border of a border style.</summary>
        Friend Shared Function FormsBorder(style As BorderStyles) As System.Windows.Forms.BorderStyle
            Return If(style = BorderStyles.NoBorder, System.Windows.Forms.BorderStyle.None, System.Windows.Forms.BorderStyle.FixedSingle)
        End Function

        Public Sub BeginInit() Implements ISupportInitialize.BeginInit
        End Sub

        Public Sub EndInit() Implements ISupportInitialize.EndInit
        End Sub
    End Class

    Public Class RepositoryItemTextEdit
        Inherits RepositoryItem

        Public ReadOnly Property Mask As New MaskProperties
    End Class

    Public Class RepositoryItemCheckEdit
        Inherits RepositoryItem

        Private mCaption As String = ""

        Public Property Caption As String
            Get
                Return mCaption
            End Get
            Set(value As String)
                mCaption = value
                OnChanged()
            End Set
        End Property
    End Class

    Public Class RepositoryItemComboBox
        Inherits RepositoryItem

        Private ReadOnly mOwner As ComboBox

        Friend Sub New(owner As ComboBox)
            mOwner = owner
        End Sub

        ''' <summary>The items of the list, which are those of the combo box itself.</summary>
        Public ReadOnly Property Items As ComboBox.ObjectCollection
            Get
                Return mOwner.Items
            End Get
        End Property

        Public ReadOnly Property Buttons As New List(Of EditorButton)
    End Class

End Namespace
