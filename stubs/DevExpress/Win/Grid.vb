' Stand-in for DevExpress.XtraGrid (DevExpress WinForms): GridControl with its GridView, columns
' and RowStyle event, and ExportToXlsx. The control shows its DataSource in a Windows Forms
' DataGridView; the view reads the rows and columns from the DataSource itself, and the export
' writes them through MiniExcel.
Imports System.Data
Imports DevExpress.Utils
Imports DevExpress.XtraGrid.Columns
Imports DevExpress.XtraGrid.Views.Base
Imports DevExpress.XtraGrid.Views.Grid

Namespace DevExpress.XtraGrid

    Public Class GridControl
        Inherits UserControl
        Implements ISupportInitialize

        Private ReadOnly mGrid As New DataGridView With {
            .Dock = DockStyle.Fill,
            .AllowUserToAddRows = False,
            .AllowUserToDeleteRows = False}
        Private mDataSource As Object
        Private mMainView As BaseView

        Public Sub New()
            Controls.Add(mGrid)
            AddHandler mGrid.DataBindingComplete, Sub(sender, e) View?.ApplyColumns()
            AddHandler mGrid.RowPrePaint, Sub(sender, e) View?.ApplyRowStyle(e.RowIndex)
        End Sub

        Public ReadOnly Property ViewCollection As New List(Of BaseView)

        Public Property MainView As BaseView
            Get
                Return mMainView
            End Get
            Set(value As BaseView)
                mMainView = value
                If value IsNot Nothing Then value.GridControl = Me
                View?.PopulateColumns()
            End Set
        End Property

        ''' <summary>The view that has the focus: the main view, as no detail views are used.</summary>
        Public ReadOnly Property FocusedView As BaseView
            Get
                Return mMainView
            End Get
        End Property

        Public Property DataSource As Object
            Get
                Return mDataSource
            End Get
            Set(value As Object)
                mDataSource = value
                mGrid.DataSource = value
                View?.PopulateColumns()
                View?.ApplyColumns()
            End Set
        End Property

        ''' <summary>Writes the rows of the main view to an .xlsx file, the column captions as header.</summary>
        Public Sub ExportToXlsx(filePath As String)
            Dim table As New DataTable("Sheet1")
            For Each column As GridColumn In View.Columns
                table.Columns.Add(column.Caption, GetType(Object))
            Next
            For rowHandle As Integer = 0 To View.RowCount - 1
                Dim values As New List(Of Object)
                For Each column As GridColumn In View.Columns
                    values.Add(View.GetRowCellValue(rowHandle, column))
                Next
                table.Rows.Add(values.ToArray())
            Next
            MiniExcelLibs.MiniExcel.SaveAs(filePath, table, overwriteFile:=True)
        End Sub

        Friend ReadOnly Property Grid As DataGridView
            Get
                Return mGrid
            End Get
        End Property

        Private ReadOnly Property View As GridView
            Get
                Return TryCast(mMainView, GridView)
            End Get
        End Property

        Public Sub BeginInit() Implements ISupportInitialize.BeginInit
        End Sub

        Public Sub EndInit() Implements ISupportInitialize.EndInit
        End Sub
    End Class

End Namespace

Namespace DevExpress.XtraGrid.Views.Base

    Public Class BaseView
        Inherits Component
        Implements ISupportInitialize

        Public Property Name As String = ""
        Public Property GridControl As GridControl

        Public Sub BeginInit() Implements ISupportInitialize.BeginInit
        End Sub

        Public Sub EndInit() Implements ISupportInitialize.EndInit
        End Sub
    End Class

End Namespace

Namespace DevExpress.XtraGrid.Views.Grid

    Public Class RowStyleEventArgs
        Inherits EventArgs

        Public Sub New(rowHandle As Integer, appearance As AppearanceObject)
            Me.RowHandle = rowHandle
            Me.Appearance = appearance
        End Sub

        Public ReadOnly Property RowHandle As Integer
        Public ReadOnly Property Appearance As AppearanceObject
    End Class

    ''' <summary>
    ''' The table view of a grid control: one column per field of the DataSource, one row handle per
    ''' record, in the order the grid shows them.
    ''' </summary>
    Public Class GridView
        Inherits BaseView

        ''' <summary>Raised for each row that is drawn; the colours set on e.Appearance colour the row.</summary>
        Public Event RowStyle(sender As Object, e As RowStyleEventArgs)

        Public ReadOnly Property Columns As New GridColumnCollection

        Public Sub BestFitColumns()
            GridControl.Grid.AutoResizeColumns(DataGridViewAutoSizeColumnsMode.AllCells)
        End Sub

        Public Function GetRowCellDisplayText(rowHandle As Integer, column As GridColumn) As String
            Dim value As Object = GetRowCellValue(rowHandle, column)
            Return If(value Is Nothing, "", Convert.ToString(value))
        End Function

        Friend Function GetRowCellValue(rowHandle As Integer, column As GridColumn) As Object
            Dim rows As IList = Records()
            If column Is Nothing OrElse rows Is Nothing OrElse rowHandle < 0 OrElse rowHandle >= rows.Count Then Return Nothing
            Dim value As Object = column.Field.GetValue(rows(rowHandle))
            Return If(TypeOf value Is DBNull, Nothing, value)
        End Function

        Friend ReadOnly Property RowCount As Integer
            Get
                Dim rows As IList = Records()
                Return If(rows Is Nothing, 0, rows.Count)
            End Get
        End Property

        ''' <summary>The records of the DataSource (for a DataTable its default view, as the grid shows it).</summary>
        Private Function Records() As IList
            If GridControl Is Nothing OrElse GridControl.DataSource Is Nothing Then Return Nothing
            Return ListBindingHelper.GetList(GridControl.DataSource)
        End Function

        ''' <summary>Makes the columns anew from the fields of the DataSource.</summary>
        Friend Sub PopulateColumns()
            Columns.Clear()
            If GridControl Is Nothing OrElse GridControl.DataSource Is Nothing Then Return
            For Each field As PropertyDescriptor In ListBindingHelper.GetListItemProperties(GridControl.DataSource)
                Columns.Add(New GridColumn(Me, field))
            Next
        End Sub

        ''' <summary>Puts caption and edit right of each column on the matching grid column.</summary>
        Friend Sub ApplyColumns()
            If GridControl Is Nothing Then Return
            For Each gridColumn As DataGridViewColumn In GridControl.Grid.Columns
                Dim column As GridColumn = Columns(gridColumn.DataPropertyName)
                If column Is Nothing Then Continue For
                gridColumn.HeaderText = column.Caption
                gridColumn.ReadOnly = Not column.OptionsColumn.AllowEdit
            Next
        End Sub

        ''' <summary>Raises RowStyle for a row and puts the colours it sets on that row.</summary>
        Friend Sub ApplyRowStyle(rowHandle As Integer)
            If rowHandle < 0 OrElse rowHandle >= GridControl.Grid.Rows.Count Then Return
            Dim e As New RowStyleEventArgs(rowHandle, New AppearanceObject())
            RaiseEvent RowStyle(Me, e)
            Dim style As DataGridViewCellStyle = GridControl.Grid.Rows(rowHandle).DefaultCellStyle
            Dim back As Color = If(e.Appearance.Options.UseBackColor, e.Appearance.BackColor, Color.Empty)
            Dim fore As Color = If(e.Appearance.Options.UseForeColor, e.Appearance.ForeColor, Color.Empty)
            If style.BackColor <> back Then style.BackColor = back
            If style.ForeColor <> fore Then style.ForeColor = fore
        End Sub
    End Class

End Namespace

Namespace DevExpress.XtraGrid.Columns

    Public Class OptionsColumn
        Private ReadOnly mColumn As GridColumn
        Private mAllowEdit As Boolean = True

        Friend Sub New(column As GridColumn)
            mColumn = column
        End Sub

        Public Property AllowEdit As Boolean
            Get
                Return mAllowEdit
            End Get
            Set(value As Boolean)
                mAllowEdit = value
                mColumn.View.ApplyColumns()
            End Set
        End Property
    End Class

    ''' <summary>A column of a grid view, bound to one field of the DataSource.</summary>
    Public Class GridColumn
        Friend Sub New(view As GridView, field As PropertyDescriptor)
            Me.View = view
            Me.Field = field
            OptionsColumn = New OptionsColumn(Me)
        End Sub

        Public ReadOnly Property OptionsColumn As OptionsColumn

        Public ReadOnly Property FieldName As String
            Get
                Return Field.Name
            End Get
        End Property

        Public ReadOnly Property Caption As String
            Get
                Return Field.DisplayName
            End Get
        End Property

        Friend ReadOnly Property View As GridView
        Friend ReadOnly Property Field As PropertyDescriptor
    End Class

    ''' <summary>The columns of a view, found by position or by field name.</summary>
    Public Class GridColumnCollection
        Inherits System.Collections.ObjectModel.Collection(Of GridColumn)

        Default Public Overloads ReadOnly Property Item(fieldName As String) As GridColumn
            Get
                For Each column As GridColumn In Me
                    If column.FieldName = fieldName Then Return column
                Next
                Return Nothing
            End Get
        End Property
    End Class

End Namespace
