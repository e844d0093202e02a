' Stand-in for the host's EDD grid, which the handler reaches only through late binding: a grid over a
' table's rows, its cells, columns and drop-down value lists, the cell event's arguments, and the host
' object that shows a cell's error.
Public Class Grid
    Public ReadOnly Property Name As String
    Public ReadOnly Property Rows As New List(Of GridRow)

    Public Sub New(name As String, table As DataTable)
        Me.Name = name
        Dim columns As List(Of GridColumn) = (From column As DataColumn In table.Columns Select New GridColumn(column.ColumnName)).ToList()
        For Each view As DataRowView In table.DefaultView
            Rows.Add(New GridRow(view, columns))
        Next
    End Sub
End Class

Public Class GridRow
    Public ReadOnly Property ListObject As DataRowView
    Public ReadOnly Property Cells As New Dictionary(Of String, GridCell)(StringComparer.OrdinalIgnoreCase)

    Public Sub New(listObject As DataRowView, columns As IEnumerable(Of GridColumn))
        Me.ListObject = listObject
        For Each column As GridColumn In columns
            Cells.Add(column.Key, New GridCell(Me, column))
        Next
    End Sub
End Class

Public Class GridColumn
    Public ReadOnly Property Key As String
    Public Property ValueList As GridValueList

    Public Sub New(key As String)
        Me.Key = key
    End Sub
End Class

Public Class GridValueList
    Public Property SelectedRow As GridRow
End Class

Public Class GridCell
    Public ReadOnly Property Row As GridRow
    Public ReadOnly Property Column As GridColumn
    ' The error that the cell shows.
    Public Property ErrorText As String = ""

    Public Sub New(row As GridRow, column As GridColumn)
        Me.Row = row
        Me.Column = column
    End Sub

    ' Setting the value writes the bound row, so the table's ColumnChanged fires.
    Public Property Value As Object
        Get
            Return Row.ListObject(Column.Key)
        End Get
        Set(value As Object)
            Row.ListObject.Row(Column.Key) = value
        End Set
    End Property
End Class

Public Class CellEventArgs
    Public ReadOnly Property Cell As GridCell

    Public Sub New(cell As GridCell)
        Me.Cell = cell
    End Sub
End Class

' The host object handed to Grid_AfterCellUpdate.
Public Class Edp
    ' Re-reads the cell's error from its row, so the cell shows it.
    Public Sub AfterCellUpdate(grid As Grid, cell As GridCell)
        cell.ErrorText = cell.Row.ListObject.Row.GetColumnError(cell.Column.Key)
    End Sub
End Class
