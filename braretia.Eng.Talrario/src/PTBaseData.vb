' Loads exchanger base data, parameters and price tables from a SpreadsheetGear workbook and
' prices a given length. LoadAllFromExcel reads sheet 0 into PTBaseData records keyed by the Sort
' column, ReadParameter reads name/value pairs from sheet 2, and ReadPrices turns sheet 1 into a
' "BASE" length array plus one price array per column header. ReadPrice then looks up the
' dictionary ReadPrices built. Each loader starts at row index 2 and stops at a column-0 cell
' reading "END".
Imports SpreadsheetGear

Friend Class PTBaseData

    Public Property Sort As String
    Public Property Family As String
    Public Property Type As Integer
    Public Property DimA As Double
    Public Property DimB As Double
    Public Property DimC As Double
    Public Property DimE As Double
    Public Property DimF As Double
    Public Property FactorDP As Double
    Public Property EdgeT5 As Double
    Public Property EdgeT7 As Double
    Public Property DiagBlock As Double
    Public Property MaxCubeT12 As Double
    Public Property HolmEdge As Double
    Public Property HolmWidth As Double
    Public Property KgAt100 As Double
    Public Property KgAt200 As Double
    Public Property FoilSize As Double
    Public Property PlateType As Integer
    Public Property PlateDistNom As Double
    Public Property PlateDistCor As Double
    Public Property DimM As Double
    Public Property EtaCor As Double

    ''' <summary>
    ''' Rows with an empty first cell are skipped rather than ending the scan, and at most rows 2 to
    ''' 1000 are read. Cell values convert implicitly, so an empty cell becomes 0 and non-numeric
    ''' text in a numeric column throws.
    ''' </summary>
    Friend Shared Function LoadAllFromExcel(ByVal oWB As IWorkbook) As SortedDictionary(Of String, PTBaseData)
        Dim oWS As IWorksheet = oWB.Worksheets(0) 'Load First page
        Dim oDict As New SortedDictionary(Of String, PTBaseData)(StringComparer.OrdinalIgnoreCase)

        For iRow As Integer = 2 To 1000
            If ("" & oWS.Cells(iRow, 0).Value) = "" Then Continue For
            If oWS.Cells(iRow, 0).Value = "END" Then Exit For
            Dim oItem As New PTBaseData
            With oItem
                .Sort = oWS.Cells(iRow, 0).Value
                .Family = oWS.Cells(iRow, 1).Value
                .DiagBlock = oWS.Cells(iRow, 10).Value
                .DimA = oWS.Cells(iRow, 3).Value
                .DimB = oWS.Cells(iRow, 4).Value
                .DimC = oWS.Cells(iRow, 5).Value
                .DimE = oWS.Cells(iRow, 6).Value
                .DimF = oWS.Cells(iRow, 7).Value
                .MaxCubeT12 = oWS.Cells(iRow, 12).Value
                .EdgeT7 = oWS.Cells(iRow, 11).Value
                .EdgeT5 = oWS.Cells(iRow, 9).Value
                .FactorDP = oWS.Cells(iRow, 8).Value
                .FoilSize = oWS.Cells(iRow, 17).Value
                .HolmEdge = oWS.Cells(iRow, 13).Value
                .KgAt100 = oWS.Cells(iRow, 15).Value
                .KgAt200 = oWS.Cells(iRow, 16).Value
                .HolmWidth = oWS.Cells(iRow, 14).Value
                .PlateDistCor = oWS.Cells(iRow, 20).Value
                .PlateDistNom = oWS.Cells(iRow, 19).Value
                .PlateType = oWS.Cells(iRow, 18).Value
                .Type = oWS.Cells(iRow, 2).Value
                .DimM = oWS.Cells(iRow, 21).Value
                .EtaCor = oWS.Cells(iRow, 22).Value
            End With
            ' A repeated Sort key, compared ignoring case, keeps the later row.
            If oDict.ContainsKey(oItem.Sort) Then
                oDict(oItem.Sort) = oItem
            Else
                oDict.Add(oItem.Sort, oItem)
            End If
        Next
        Return oDict
    End Function

    ''' <summary>
    ''' Keys are the column-0 text upper-cased and values the raw column-1 cell objects; Add throws
    ''' on a key repeated in any letter case.
    ''' </summary>
    Friend Shared Function ReadParameter(ByVal oWB As IWorkbook) As Dictionary(Of String, Object)
        Dim oWS As IWorksheet = oWB.Worksheets(2) 'Load Third page
        Dim oDict As New Dictionary(Of String, Object)(StringComparer.OrdinalIgnoreCase)

        For iRow As Integer = 2 To 100
            If ("" & oWS.Cells(iRow, 0).Value) = "" Then Continue For
            If oWS.Cells(iRow, 0).Value = "END" Then Exit For
            Dim oPrice As Object = oWS.Cells(iRow, 1).Value
            Dim sKey As String = oWS.Cells(iRow, 0).Value.ToString().ToUpper(System.Globalization.CultureInfo.InvariantCulture)
            oDict.Add(sKey, oPrice)
        Next
        Return oDict
    End Function

    Friend Shared Function ReadPrices(ByVal oWB As IWorkbook) As Dictionary(Of String, Object)
        Dim oWS As IWorksheet = oWB.Worksheets(1) 'Load Second page
        Dim oDict As New Dictionary(Of String, Object)(StringComparer.OrdinalIgnoreCase)
        Dim iLast As Integer = 0
        Dim dBase() As Double
        ' Counts contiguous rows from index 2; unlike the other loaders a blank cell ends the
        ' table here. E.g. rows 2 to 4 filled and row 5 blank give iLast = 3, so dBase holds rows
        ' 2, 3 and 4; with no rows the arrays are empty.
        For iRow As Integer = 2 To 1000
            If ("" & oWS.Cells(iRow, 0).Value) = "" OrElse ("" & oWS.Cells(iRow, 0).Value) = "END" Then Exit For
            iLast += 1
        Next

        ReDim dBase(0 To iLast - 1)
        For iRow As Integer = 2 To iLast + 1
            dBase(iRow - 2) = oWS.Cells(iRow, 0).Value
        Next
        oDict.Add("BASE", dBase)
        ' Each non-blank header in row 0 names a price array aligned index by index with BASE; a
        ' header equal to BASE or repeated makes Add throw.
        For iCol As Integer = 1 To 200
            If ("" & oWS.Cells(0, iCol).Value) = "" Then Continue For
            If ("" & oWS.Cells(0, iCol).Value) = "END" Then Exit For
            Dim dPrice(0 To iLast - 1) As Double
            For iRow As Integer = 2 To iLast + 1
                dPrice(iRow - 2) = oWS.Cells(iRow, iCol).Value
            Next
            oDict.Add(oWS.Cells(0, iCol).Value.ToString(), dPrice)
        Next
        Return oDict
    End Function

    ''' <summary>
    ''' Returns 0 when BASE or sCode is missing, or when no BASE length reaches the piece length.
    ''' </summary>
    Friend Shared Function ReadPrice(ByVal oWB As Dictionary(Of String, Object), ByVal sCode As String, ByVal dLen As Double, ByVal dMaxL As Double, ByVal iBypPos As Integer) As Double
        Dim iCnt As Integer = 1
        ' Bypass position 2 splits the length into two halves and counts the price twice.
        If iBypPos = 2 Then
            iCnt = 2
            dLen /= 2
        End If

        ' The length is cut into the fewest pieces no longer than dMaxL, each looked up at its
        ' whole-number length. E.g. 3000 with dMaxL 1200 and iBypPos 2: half 1500, 2 pieces of
        ' 750, so the price at the first BASE length of at least 750 is multiplied by 2 pieces and
        ' 2 halves.
        Dim iNBypExch As Integer = Math.Ceiling(dLen / dMaxL)
        Dim iNorm As Double = Fix(dLen / iNBypExch)

        Dim oDimVals As Object = Nothing
        If oWB.TryGetValue("BASE", oDimVals) Then
            Dim oDictPrice As Object = Nothing
            If oWB.TryGetValue(sCode, oDictPrice) Then
                ' The first BASE entry in sheet order that is at least iNorm wins, so with
                ' ascending lengths this is the smallest size that fits.
                For ix As Integer = 0 To oDimVals.length - 1
                    If oDimVals(ix) >= iNorm Then
                        Return oDictPrice(ix) * iNBypExch * iCnt
                    End If
                Next
            End If
        End If
        Return 0
    End Function

End Class
