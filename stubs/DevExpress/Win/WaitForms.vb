' Stand-in for DevExpress.XtraWaitForm and DevExpress.XtraSplashScreen (DevExpress WinForms): the
' WaitForm base form with its ProgressPanel, and SplashScreenManager, which shows a wait form over
' its parent form and closes it again. The wait form is shown on the caller's thread.
Imports DevExpress.Utils

Namespace DevExpress.XtraWaitForm

    ''' <summary>A borderless form that a SplashScreenManager shows while work goes on.</summary>
    Public Class WaitForm
        Inherits Form

        Public Sub New()
            FormBorderStyle = System.Windows.Forms.FormBorderStyle.None
            ShowInTaskbar = False
            StartPosition = FormStartPosition.Manual
        End Sub

        ''' <summary>Sets the caption; a derived form puts it on its panel.</summary>
        Public Overridable Sub SetCaption(caption As String)
        End Sub

        ''' <summary>Sets the description; a derived form puts it on its panel.</summary>
        Public Overridable Sub SetDescription(description As String)
        End Sub

        ''' <summary>Handles a command sent to the wait form; the base form knows none.</summary>
        Public Overridable Sub ProcessCommand(cmd As [Enum], arg As Object)
        End Sub
    End Class

    ''' <summary>A running progress bar with a caption and, below it, a description.</summary>
    Public Class ProgressPanel
        Inherits Panel

        Private Const Gap As Integer = 6
        Private ReadOnly mBar As New ProgressBar With {.Style = ProgressBarStyle.Marquee, .Size = New Size(40, 14)}
        Private ReadOnly mCaption As New Label With {.AutoSize = True, .Text = "Please wait", .BackColor = Color.Transparent}
        Private ReadOnly mDescription As New Label With {.AutoSize = True, .Text = "Loading ...", .BackColor = Color.Transparent}
        Private mImageHorzOffset As Integer = Gap
        Private mAutoHeight As Boolean

        Public Sub New()
            Controls.AddRange(New Control() {mBar, mCaption, mDescription})
            AddHandler Appearance.Changed, Sub(sender, e) Appearance.ApplyTo(Me)
            AddHandler AppearanceCaption.Changed, Sub(sender, e) ApplyText(AppearanceCaption, mCaption)
            AddHandler AppearanceDescription.Changed, Sub(sender, e) ApplyText(AppearanceDescription, mDescription)
        End Sub

        Public ReadOnly Property Appearance As New AppearanceObject
        Public ReadOnly Property AppearanceCaption As New AppearanceObject
        Public ReadOnly Property AppearanceDescription As New AppearanceObject

        Public Property Caption As String
            Get
                Return mCaption.Text
            End Get
            Set(value As String)
                mCaption.Text = value
                PerformLayout()
            End Set
        End Property

        Public Property Description As String
            Get
                Return mDescription.Text
            End Get
            Set(value As String)
                mDescription.Text = value
                PerformLayout()
            End Set
        End Property

        Public Property ShowDescription As Boolean
            Get
                Return mDescription.Visible
            End Get
            Set(value As Boolean)
                mDescription.Visible = value
                PerformLayout()
            End Set
        End Property

        ''' <summary>Distance of the progress bar from the left edge.</summary>
        Public Property ImageHorzOffset As Integer
            Get
                Return mImageHorzOffset
            End Get
            Set(value As Integer)
                mImageHorzOffset = value
                PerformLayout()
            End Set
        End Property

        ''' <summary>True: the height follows the caption and description.</summary>
        Public Property AutoHeight As Boolean
            Get
                Return mAutoHeight
            End Get
            Set(value As Boolean)
                mAutoHeight = value
                PerformLayout()
            End Set
        End Property

        Private Sub ApplyText(appearance As AppearanceObject, label As Label)
            appearance.ApplyTo(label)
            PerformLayout()
        End Sub

        Protected Overrides Sub OnLayout(e As LayoutEventArgs)
            MyBase.OnLayout(e)
            Dim textHeight As Integer = mCaption.Height + If(mDescription.Visible, mDescription.Height, 0)
            If mAutoHeight Then
                Dim wanted As Integer = Math.Max(textHeight, mBar.Height) + 2 * Gap
                If Height <> wanted Then Height = wanted
            End If
            mBar.Location = New Point(mImageHorzOffset, (Height - mBar.Height) \ 2)
            Dim left As Integer = mBar.Right + 2 * Gap
            mCaption.Location = New Point(left, (Height - textHeight) \ 2)
            mDescription.Location = New Point(left, mCaption.Bottom)
        End Sub
    End Class

End Namespace

Namespace DevExpress.XtraSplashScreen

    ''' <summary>Shows one wait form at a time over a parent form.</summary>
    Public NotInheritable Class SplashScreenManager

        Private Shared mForm As Form

        Private Sub New()
        End Sub

        ''' <summary>
        ''' Shows a new form of the given type centred over the parent and paints it at once; while
        ''' one is shown, nothing happens (the program asks for no exception). The fade flags are
        ''' taken as given; the form appears and goes without fading.
        ''' </summary>
        Public Shared Sub ShowForm(parentForm As Form, formType As Type, useFadeIn As Boolean, useFadeOut As Boolean, throwExceptionIfAlreadyOpened As Boolean)
            If mForm IsNot Nothing Then Return
            mForm = CType(Activator.CreateInstance(formType), Form)
            mForm.StartPosition = FormStartPosition.Manual
            mForm.Location = New Point(parentForm.Left + (parentForm.Width - mForm.Width) \ 2,
                                       parentForm.Top + (parentForm.Height - mForm.Height) \ 2)
            mForm.Show(parentForm)
            mForm.Refresh()
        End Sub

        ''' <summary>Closes the shown wait form; without one, nothing happens (no exception asked).</summary>
        Public Shared Sub CloseForm(throwExceptionIfAlreadyClosed As Boolean)
            If mForm Is Nothing Then Return
            mForm.Close()
            mForm.Dispose()
            mForm = Nothing
        End Sub
    End Class

End Namespace
