''' <summary>
''' Exposes the engine's public calls, sharing state through the singleton instance. ServiceStart
''' must come first: it trims a trailing backslash from the data path, returns 9007 for an empty or
''' "\" path and 9006 for a missing folder, checks the security string, then sets mbStarted; until
''' then Calculate, GetResult and GetFields return 9014. Calculate loads InputData into fields
''' stored under "INP", runs the calculation chosen by Family_Product, then drops erroring results
''' from Col while more than one remains; any error gives 2, else any warning 3, an empty Col 102.
''' GetResult reads Col by 1-based index.
''' </summary>
Public Class TalrarioEngine

    Private _SystemMessage As String = ""
    Public Property SystemMessage() As String
        Get
            Return _SystemMessage
        End Get
        Set(ByVal value As String)
            _SystemMessage = value
        End Set
    End Property

    Private mbStarted As Boolean = False

    Public Sub ServiceEnd()
        SystemMessage = ""
        If mbStarted Then
            singleton.GetInstance.Shutdown()
            GC.Collect()
            mbStarted = False
        End If
    End Sub
    Public Function ServiceStart(ByVal DataPath As String, ByVal sSecurity As String) As Integer
        Dim iRet As Integer = 0
        SystemMessage = ""
        If Not mbStarted Then
            Dim oMain As singleton = braretia.Eng.Talrario.Singleton.GetInstance
            oMain.DataPath = DataPath
            oMain.Col = Nothing

            'Check if the given data path exists.
            If oMain.DataPath = "\" Or oMain.DataPath.Length = 0 Then
                Return 9007
            ElseIf oMain.DataPath.EndsWith("\") Then
                oMain.DataPath = oMain.DataPath.Substring(0, oMain.DataPath.Length - 1)
            End If
            Try
                If Not System.IO.Directory.Exists(oMain.DataPath) Then
                    Return 9006
                End If
            Catch ex As Exception
                Return 9007
            End Try

            iRet = TestInput.GetSecurity(sSecurity, oMain.Rebate, oMain.PrsPwd)
            If iRet <> 0 Then
                Return iRet
            End If

            oMain("CacheTS") = ""
            oMain = Nothing
            mbStarted = True

        End If
        Return iRet
    End Function
    Public Function Calculate(ByVal InputData As String) As Integer

        Dim oLocFields As New SFields
        SystemMessage = ""
        If Not mbStarted Then
            Return 9014
        End If
        Dim oMain As singleton = braretia.Eng.Talrario.Singleton.GetInstance
        oMain.Col = New Collection
        Dim iRet As Integer
        Try
            oLocFields.CreateFields()
            oLocFields.DataString() = InputData
            oMain("INP") = oLocFields

            ' The key is Family_Product in upper case, e.g. "symetia" and "cfe" give
            ' "SYMETIA_CFE". Any other pair returns 1.
            Select Case (oLocFields.Value("I_Family") & "_" & oLocFields.Value("I_Product")).ToString.ToUpperInvariant
                Case "SYMETIA_CFE" 'Heat Exchanger Outdoor L1 Calculation
                    iRet = (New GSExchanger).Calculate()

                Case Else
                    iRet = 1
            End Select

        Catch ex As Exception
            Me.SystemMessage = ex.Message
            Return 9999
        End Try
        oMain = Nothing
        If iRet <> 0 Then
            Return iRet
        End If

        Dim oMainColl As singleton = braretia.Eng.Talrario.Singleton.GetInstance
        iRet = 0
        Dim iErrNo As Integer = 0
        Dim iHasError As Integer = 0
        Dim iHasWarning As Integer = 0
        Dim iWarn As Integer
        Do
            For N As Integer = 1 To oMainColl.Col.Count
                oLocFields = oMainColl.Col.Item(N)
                iErrNo = oLocFields.Value("O_Error")
                iWarn = oLocFields.Value("O_Warning")
                If iErrNo <> 0 Then
                    iHasError += 1
                    If oMainColl.Col.Count > 1 Then
                        oMainColl.Col.Remove(N)
                        Exit For
                    End If
                    'If connections failed then stop 
                    iRet = 2
                    iErrNo = 0
                ElseIf iWarn <> 0 Then
                    iHasWarning += 1
                End If
            Next
        Loop While iErrNo <> 0
        If iRet = 0 Then
            If iHasError <> 0 Then
                iRet = 2
            ElseIf iHasWarning <> 0 Then
                iRet = 3
            End If
            If iRet = 0 Then iRet = IIf(oMainColl.Col.Count = 0, 102, 0)
        End If
        Return iRet
    End Function
    Public Function GetResult(ByVal Index As Integer, ByRef ResultData As String) As Integer
        SystemMessage = ""
        If Not mbStarted Then
            Return 9014
        End If

        Dim oMain As singleton = braretia.Eng.Talrario.Singleton.GetInstance

        If oMain.Col Is Nothing OrElse oMain.Col.Count < Index Or Index <= 0 Then
            oMain = Nothing
            Return 102
        End If
        Dim oResultFields As SFields = oMain.Col.Item(Index)
        ResultData = oResultFields.DataString
        Return 0
    End Function
    Public Function NumberOfResults() As Integer
        SystemMessage = ""
        If Not mbStarted Then
            Return 0
        End If
        Dim oMain As singleton = braretia.Eng.Talrario.Singleton.GetInstance
        If oMain.Col Is Nothing Then
            oMain = Nothing
            Return 0
        End If
        Return oMain.Col.Count()

    End Function
    Public Shared Function MessageText(ByVal MessageID As Integer) As String
        Return MessageHandler.MessageStore(MessageID)
    End Function
    Public Function GetFields(ByRef Result As String) As Integer
        If Not mbStarted Then
            Return 9014
        End If
        Dim oMyField As SFields
        Try
            oMyField = New SFields
            oMyField.CreateFields()
            Result = oMyField.FieldsString()
            Return 0
        Catch ex As Exception
            Me.SystemMessage = ex.Message
            Return 9999
        End Try
    End Function
End Class
