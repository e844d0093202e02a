' Test helpers: EDD lines built from "name=value" pairs, and cell values read back as text.
Module Edd
    ' A line of the table, tab-separated in the format's column order.
    Function Line(table As DataTable, ParamArray pairs() As String) As String
        Dim values(table.Columns.Count - 1) As String
        For Each pair As String In pairs
            Dim i As Integer = pair.IndexOf("="c)
            values(table.Columns(pair.Substring(0, i)).Ordinal) = pair.Substring(i + 1)
        Next
        Return String.Join(vbTab, values)
    End Function

    ' The named cells of a row.
    Function Cells(row As DataRow, ParamArray names() As String) As String()
        Return names.Select(Function(name) row(name).ToString).ToArray()
    End Function

    ' One column of every row of the table.
    Function Column(table As DataTable, name As String) As String()
        Return table.Rows.Cast(Of DataRow).Select(Function(row) row(name).ToString).ToArray()
    End Function
End Module
