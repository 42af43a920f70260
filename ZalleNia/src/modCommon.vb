Imports SpreadsheetGear

Namespace ZalleNia
Module modCommon

    ''' <summary>
    ''' The exchanger types of the base workbook, filled by ReadExcelData. WTWX_Type is
    ''' Family-Type, e.g. "TS-600", as BepaalWisselaarType and the proposal code split it.
    ''' </summary>
    Public ListWTWXTypes As New List(Of Data_ExchangerTypes)

    ''' <summary>
    ''' The program settings by the names of Data_ProgramSettings, filled from My.Settings.
    ''' </summary>
    Public ProgramSettingsDictionary As New Dictionary(Of String, Object)

    Private ReadOnly ProgramSettingNames() As String = {"CalculationDelay1", "CalculationDelay2",
        "iWT_Temp", "iWT_RH", "iWA_Temp", "iWA_RH", "iZT_Temp", "iZT_RH", "iZA_Temp", "iZA_RH",
        "AirdensityWinterRefTemp", "AirdensityZomerRefTemp"}

    ''' <summary>
    ''' Reads the exchanger types from the sheet sSheetName of the workbook into ListWTWXTypes.
    ''' Returns False when the workbook or the sheet cannot be read; the list is then empty.
    ''' </summary>
    Public Function ReadExcelData(ByVal sFileName As String, ByVal sSheetName As String, ByVal sPassword As String) As Boolean
        ListWTWXTypes.Clear()
        Try
            Dim oWB As IWorkbook
            If sPassword = "" Then
                oWB = Factory.GetWorkbookSet().Workbooks.Open(sFileName)
            Else
                oWB = Factory.GetWorkbookSet().Workbooks.Open(sFileName, sPassword)
            End If
            Dim oWS As IWorksheet = oWB.Worksheets(sSheetName)

            ' Same rows as the engine reads (PTBaseData): data from the third row, blank first
            ' cells skipped, "END" closes the list.
            ' Kolommen: 1 Family, 2 Type, 3 DimA (plate length in air direction) = Lengte,
            ' 4 DimB (plate height) = Hoogte, 7 DimF (opening height, as the engine's bypass uses it)
            ' = OpeningsHoogte, 24 MaxWidth (max width of one exchanger) = MaxBreedte
            For iRow As Integer = 2 To 1000
                If ("" & oWS.Cells(iRow, 0).Value) = "" Then Continue For
                If oWS.Cells(iRow, 0).Value = "END" Then Exit For
                Dim oType As New Data_ExchangerTypes
                With oType
                    .WTWX_Type = oWS.Cells(iRow, 1).Value & "-" & oWS.Cells(iRow, 2).Value
                    .WTWX_Lengte = oWS.Cells(iRow, 3).Value
                    .WTWX_Hoogte = oWS.Cells(iRow, 4).Value
                    .WTWX_MaxBreedte = oWS.Cells(iRow, 24).Value
                    .WTWX_OpeningsHoogte = oWS.Cells(iRow, 7).Value
                End With
                ListWTWXTypes.Add(oType)
            Next
            Return True
        Catch ex As Exception
            ListWTWXTypes.Clear()
            Return False
        End Try
    End Function

    ''' <summary>
    ''' The program's decoder of the hidden settings (PwdU, PwdE). No decoder is written here: the
    ''' stored value comes back unchanged.
    ''' </summary>
    Public Function DString(ByVal sValue As String) As String
        Return sValue
    End Function

    Public Sub FillProgramSettingsDictionary()
        ProgramSettingsDictionary.Clear()
        For Each sName As String In ProgramSettingNames
            ProgramSettingsDictionary(sName) = My.Settings(sName)
        Next
    End Sub

    ''' <summary>
    ''' Each key of the dictionary is a property of Data_ProgramSettings.
    ''' </summary>
    Public Function ProgramSettingsDictionaryToDataClass() As Data_ProgramSettings
        Dim oSettings As New Data_ProgramSettings
        For Each kvp As KeyValuePair(Of String, Object) In ProgramSettingsDictionary
            CallByName(oSettings, kvp.Key, CallType.Let, kvp.Value)
        Next
        Return oSettings
    End Function

End Module
End Namespace
