' Stand-in for SpreadsheetGear (the commercial spreadsheet component the engine reads its
' workbook with). Only the members the project calls: Factory.GetWorkbookSet, Workbooks.Open
' with or without password, Worksheets(index) or Worksheets(name) (Nothing for an unknown name) and
' Cells(row, column).Value, zero-based. It reads
' the real .xlsx through ExcelDataReader (password-protected workbooks too) and keeps the values:
' a number as Double, text as String, an empty cell as Nothing.
Imports System.IO
Imports ExcelDataReader

Namespace SpreadsheetGear

    ''' <summary>
    ''' Reads every sheet of the workbook file into memory when it is opened, through
    ''' ExcelDataReader, and serves cell values from those rows behind the SpreadsheetGear
    ''' interfaces. WorkbookSet, Workbook and Range each implement two of the interfaces and return
    ''' themselves for Workbooks, Worksheets and Cells, so later reads never touch the file. A sheet
    ''' name is matched ignoring case, and a cell past the rows read gives Nothing.
    ''' </summary>
    Public NotInheritable Class Factory
        Public Shared Function GetWorkbookSet() As IWorkbookSet
            Return New WorkbookSet
        End Function
    End Class

    Public Interface IWorkbookSet
        ReadOnly Property Workbooks As IWorkbooks
    End Interface

    Public Interface IWorkbooks
        Function Open(ByVal filename As String) As IWorkbook
        Function Open(ByVal filename As String, ByVal password As String) As IWorkbook
    End Interface

    Public Interface IWorkbook
        ReadOnly Property Worksheets As IWorksheets
    End Interface

    Public Interface IWorksheets
        Default ReadOnly Property Item(ByVal index As Integer) As IWorksheet
        Default ReadOnly Property Item(ByVal name As String) As IWorksheet
    End Interface

    Public Interface IWorksheet
        ReadOnly Property Cells As IRange
    End Interface

    Public Interface IRange
        Default ReadOnly Property Item(ByVal row As Integer, ByVal column As Integer) As IRange
        ReadOnly Property Value As Object
    End Interface

    Friend Class WorkbookSet
        Implements IWorkbookSet, IWorkbooks

        Public ReadOnly Property Workbooks As IWorkbooks Implements IWorkbookSet.Workbooks
            Get
                Return Me
            End Get
        End Property

        Public Function Open(ByVal filename As String) As IWorkbook Implements IWorkbooks.Open
            Return Open(filename, Nothing)
        End Function

        Public Function Open(ByVal filename As String, ByVal password As String) As IWorkbook Implements IWorkbooks.Open
            Dim oBook As New Workbook
            Using oStream As New FileStream(filename, FileMode.Open, FileAccess.Read, FileShare.ReadWrite)
                Using oReader As IExcelDataReader = ExcelReaderFactory.CreateReader(oStream, New ExcelReaderConfiguration With {.Password = password})
                    Do
                        Dim oRows As New List(Of Object())
                        While oReader.Read()
                            Dim oRow(oReader.FieldCount - 1) As Object
                            For iCol As Integer = 0 To oReader.FieldCount - 1
                                oRow(iCol) = oReader.GetValue(iCol)
                            Next
                            oRows.Add(oRow)
                        End While
                        oBook.Sheets.Add(New Range(oRows, 0, 0))
                        oBook.Names.Add(oReader.Name)
                    Loop While oReader.NextResult()
                End Using
            End Using
            Return oBook
        End Function
    End Class

    Friend Class Workbook
        Implements IWorkbook, IWorksheets

        Friend ReadOnly Sheets As New List(Of Range)
        Friend ReadOnly Names As New List(Of String)

        Public ReadOnly Property Worksheets As IWorksheets Implements IWorkbook.Worksheets
            Get
                Return Me
            End Get
        End Property

        Default Public ReadOnly Property Item(ByVal index As Integer) As IWorksheet Implements IWorksheets.Item
            Get
                Return Sheets(index)
            End Get
        End Property

        Default Public ReadOnly Property Item(ByVal name As String) As IWorksheet Implements IWorksheets.Item
            Get
                Dim iIndex As Integer = Names.FindIndex(Function(s) String.Equals(s, name, StringComparison.OrdinalIgnoreCase))
                Return If(iIndex < 0, Nothing, Sheets(iIndex))
            End Get
        End Property
    End Class

    ''' <summary>
    ''' A sheet is the range at its first cell; Item(row, column) is relative to the range's cell.
    ''' </summary>
    Friend Class Range
        Implements IWorksheet, IRange

        Private ReadOnly mRows As List(Of Object())
        Private ReadOnly mRow, mCol As Integer

        Friend Sub New(ByVal oRows As List(Of Object()), ByVal iRow As Integer, ByVal iCol As Integer)
            mRows = oRows : mRow = iRow : mCol = iCol
        End Sub

        Public ReadOnly Property Cells As IRange Implements IWorksheet.Cells
            Get
                Return Me
            End Get
        End Property

        Default Public ReadOnly Property Item(ByVal row As Integer, ByVal column As Integer) As IRange Implements IRange.Item
            Get
                Return New Range(mRows, mRow + row, mCol + column)
            End Get
        End Property

        Public ReadOnly Property Value As Object Implements IRange.Value
            Get
                If mRow >= mRows.Count OrElse mCol >= mRows(mRow).Length Then Return Nothing
                Return mRows(mRow)(mCol)
            End Get
        End Property
    End Class

End Namespace
