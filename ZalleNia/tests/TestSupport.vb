Imports System.Globalization
Imports System.IO
Imports System.Reflection
Imports System.Runtime.ExceptionServices
Imports System.Threading
Imports System.Windows.Forms
Imports braretia.Eng.Talrario

' The forms and modCommon.ListWTWXTypes are shared state: the tests run one after another.
<Assembly: CollectionBehavior(DisableTestParallelization:=True)>

''' <summary>
''' Shared helpers of the front-end tests. They begin behind the demo expiry guard and the engine's
''' licence check (see JOBS.md): the main form is built but never shown, and the engine is marked
''' started without a key.
''' </summary>
Public Module TestSupport

    Private Const AllMembers As BindingFlags = BindingFlags.Public Or BindingFlags.NonPublic Or
        BindingFlags.Instance Or BindingFlags.Static

    ''' <summary>
    ''' The test output's Lib\Symetia, where the build copies TalrarioBase.xlsx.
    ''' </summary>
    Public ReadOnly Property DataPath As String
        Get
            Return Path.Combine(AppDomain.CurrentDomain.BaseDirectory, "Lib", "Symetia")
        End Get
    End Property

    Public ReadOnly Property WorkbookFile As String
        Get
            Return Path.Combine(DataPath, "TalrarioBase.xlsx")
        End Get
    End Property

    ''' <summary>
    ''' The program reads and writes numbers with a comma as decimal separator.
    ''' </summary>
    Public Sub UseDutchCulture()
        Dim oCulture As CultureInfo = CultureInfo.GetCultureInfo("nl-NL")
        Thread.CurrentThread.CurrentCulture = oCulture
        Thread.CurrentThread.CurrentUICulture = oCulture
        CultureInfo.DefaultThreadCurrentCulture = oCulture
        CultureInfo.DefaultThreadCurrentUICulture = oCulture
    End Sub

    ''' <summary>
    ''' A main form as the program's start builds it (constructor only: Load, with its expiry
    ''' guard, never runs), DataPath set to the test output's Lib\Symetia and the exchanger types
    ''' read into ListWTWXTypes by ReadExcelData.
    ''' </summary>
    Public Function NewMainForm() As frmMAIN
        UseDutchCulture()
        Dim oForm As New frmMAIN
        oForm.DataPath = DataPath
        oForm.SecurityKey = ""
        If Not modCommon.ReadExcelData(WorkbookFile, "PTBase", "") Then
            Throw New InvalidOperationException("ReadExcelData could not read " & WorkbookFile)
        End If
        Return oForm
    End Function

    ''' <summary>
    ''' An engine behind its licence check: mbStarted is set and the Singleton gets what a good
    ''' ServiceStart gives it (DataPath, PrsPwd "", Rebate 0, no cached workbook). No key is made.
    ''' </summary>
    Public Function StartEngineBehindLicence(ByVal sDataPath As String) As TalrarioEngine
        Dim oEngine As New TalrarioEngine
        SetPrivate(oEngine, "mbStarted", True)
        Dim oMain As Singleton = Singleton.GetInstance()
        oMain.DataPath = sDataPath
        oMain.PrsPwd = ""
        oMain.Rebate = 0
        oMain.Col = Nothing
        oMain("CacheTS") = ""
        Return oEngine
    End Function

    ''' <summary>
    ''' Calls a (private) method; an exception of the method itself is thrown as it is.
    ''' </summary>
    Public Function CallPrivate(ByVal obj As Object, ByVal sName As String, ParamArray args() As Object) As Object
        Try
            Return obj.GetType().InvokeMember(sName, BindingFlags.InvokeMethod Or AllMembers, Nothing, obj, args)
        Catch ex As TargetInvocationException
            ExceptionDispatchInfo.Capture(ex.InnerException).Throw()
            Return Nothing
        End Try
    End Function

    ''' <summary>
    ''' Reads a (private) field or property, also one declared on a base class.
    ''' </summary>
    Public Function GetPrivate(ByVal obj As Object, ByVal sName As String) As Object
        Dim oMember As MemberInfo = FindMember(obj.GetType(), sName)
        If TypeOf oMember Is FieldInfo Then Return DirectCast(oMember, FieldInfo).GetValue(obj)
        Return DirectCast(oMember, PropertyInfo).GetValue(obj, Nothing)
    End Function

    Public Sub SetPrivate(ByVal obj As Object, ByVal sName As String, ByVal oValue As Object)
        Dim oMember As MemberInfo = FindMember(obj.GetType(), sName)
        If TypeOf oMember Is FieldInfo Then
            DirectCast(oMember, FieldInfo).SetValue(obj, oValue)
        Else
            DirectCast(oMember, PropertyInfo).SetValue(obj, oValue, Nothing)
        End If
    End Sub

    Private Function FindMember(ByVal oType As Type, ByVal sName As String) As MemberInfo
        Dim t As Type = oType
        While t IsNot Nothing
            Dim oField As FieldInfo = t.GetField(sName, AllMembers Or BindingFlags.DeclaredOnly)
            If oField IsNot Nothing Then Return oField
            Dim oProperty As PropertyInfo = t.GetProperty(sName, AllMembers Or BindingFlags.DeclaredOnly)
            If oProperty IsNot Nothing Then Return oProperty
            t = t.BaseType
        End While
        Throw New MissingMemberException(oType.FullName, sName)
    End Function

    ''' <summary>
    ''' Runs the action while a timer closes each modal window it opens; returns for each window its
    ''' title followed by the lines of its text boxes.
    ''' </summary>
    Public Function CloseDialogsWhile(oAction As Action) As List(Of String())
        Dim lShown As New List(Of String())
        Using oTimer As New Windows.Forms.Timer With {.Interval = 50}
            AddHandler oTimer.Tick,
                Sub()
                    For Each oDialog As Form In Application.OpenForms.Cast(Of Form).Where(Function(f) f.Modal).ToList()
                        lShown.Add({oDialog.Text}.Concat(oDialog.Controls.OfType(Of TextBox).SelectMany(Function(t) t.Lines)).ToArray())
                        oDialog.Close()
                    Next
                End Sub
            oTimer.Start()
            oAction()
        End Using
        Return lShown
    End Function

End Module
