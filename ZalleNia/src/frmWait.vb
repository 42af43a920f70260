' Wait dialog built on the DevExpress WaitForm, where each caption and description set on the form
' is also copied onto its progress panel, so the panel shows the text callers pass.
Imports DevExpress.XtraWaitForm

Namespace ZalleNia
Public Partial Class frmWait
    Inherits WaitForm

#Region "Overrides"

    Public Sub New()
        InitializeComponent()
        ' Lets the progress panel size its height to its text, so longer descriptions fit.
        Me.progressPanel1.AutoHeight = True
    End Sub

    Public Enum WaitFormCommand
        SomeCommandId
    End Enum

    Public Overrides Sub SetCaption(ByVal caption As String)
        MyBase.SetCaption(caption)
        Me.progressPanel1.Caption = caption
    End Sub

    Public Overrides Sub SetDescription(ByVal description As String)
        MyBase.SetDescription(description)
        Me.progressPanel1.Description = description
    End Sub

    Public Overrides Sub ProcessCommand(ByVal cmd As [Enum], ByVal arg As Object)
        MyBase.ProcessCommand(cmd, arg)
    End Sub
#End Region
End Class
End Namespace
