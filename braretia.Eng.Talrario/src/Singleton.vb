''' <summary>
''' Holds one process-wide instance that carries shared settings in public fields, such as paths,
''' zone, rebate, credentials and results, plus a collection of values keyed by name. GetInstance
''' creates the instance on first use under a shared lock, so concurrent first calls get the same
''' object. The default property GValue returns a stored value by name, or the given fallback if
''' none is stored. Shutdown only clears Col.
''' </summary>
Public Class Singleton
    Private Sub New()
    End Sub
    Public Shared Function GetInstance() As Singleton
        SyncLock (mylock)
            If instance Is Nothing Then
                instance = New Singleton()
            End If
        End SyncLock
        Return instance
    End Function
    Public Sub Shutdown()
        Col = Nothing
        GC.Collect()
    End Sub
    Private Shared instance As Singleton = Nothing
    Private Shared ReadOnly mylock As New Object()

    Private ReadOnly mGValues As New Collection
    ' Property gestita dalla classe
    Public ReadOnly Property GValues() As Collection
        Get
            Return mGValues
        End Get
    End Property
    ' Property generale utente=
    Public Default Property GValue(ByVal sName As String, Optional ByVal oValue As Object = Nothing) As Object
        Get
            GValue = oValue
            If mGValues.Contains(sName) Then
                GValue = mGValues(sName)
            End If
        End Get
        Set(ByVal value As Object)
            ' Collection.Add throws on a key that already exists, so any old entry is removed
            ' first and a write acts as a replace.
            If mGValues.Contains(sName) Then
                mGValues.Remove(sName)
            End If
            mGValues.Add(value, sName)
        End Set
    End Property
  
    Public DataPath As String = ""
    Public Zone As String = ""
    Public TZFactor As Double
    Public Rebate As Double = 0
    Public Agent As Double = 0.0
    Public PrsPwd As String = ""
    Public DBUser As String = ""
    Public DBPwd As String = ""
    Public Results As Integer = 0
    Public Col As Collection = Nothing
    Public SystemMessage As String = ""
End Class
