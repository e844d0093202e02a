' Stand-in for the host library (EarthSoft.EDP): a format's EDD tables, built from the format's DataSet.
' The host keeps EDD values as entered, so every column holds text, and it reports rather than rejects,
' so the tables carry no constraints.
Public Class EddFormatDefinition
    Inherits DataSet

    Public Property package As EddPackage

    Public Property CommentIndicator As String() = {"#"}

    Public Sub New(format As DataSet, package As EddPackage)
        Me.package = package
        For Each formatTable As DataTable In format.Tables
            Dim table As New EddTable(formatTable.TableName)
            For Each formatColumn As DataColumn In formatTable.Columns
                table.Columns.Add(New EddColumn(formatColumn.ColumnName, formatColumn.MaxLength))
            Next
            Tables.Add(table)
        Next
    End Sub
End Class
