Imports EarthSoft.EDP

' The host's part, as the example does it: the stand-in database, the format definition with its
' package, the handler, and the loads of EDD rows.
Public Class Host
    Public ReadOnly Connection As New EddConnection("Data Source=:memory:", 1)
    Public ReadOnly Efd As EddFormatDefinition
    Public ReadOnly Handler As New QuareRexHandler()

    Public Sub New(dataSql As String)
        Execute(File.ReadAllText(Path.Combine(AppContext.BaseDirectory, "database.sql")))
        Execute(dataSql)
        Efd = New EddFormatDefinition(New QuareRex(), New EddPackage(Connection))
        Handler.Err = New EddError()
        Handler.AddDataHandlers(Efd)
    End Sub

    Public Sub Execute(sql As String)
        Using command As IDbCommand = Connection.CreateCommand(sql)
            command.ExecuteNonQuery()
        End Using
    End Sub

    ' Loads tab-separated lines, columns in the format's order, into the table. Each value is set on
    ' its own, so the table's ColumnChanged fires as when a value is entered.
    Public Sub Load(table As EddTable, lines As IEnumerable(Of String))
        table.InitializeLoad()
        For Each line As String In lines
            If line.Trim().Length = 0 Then Continue For
            Dim row As DataRow = table.NewRow()
            table.Rows.Add(row)
            Dim values() As String = line.Split(vbTab)
            For i As Integer = 0 To Math.Min(values.Length, table.Columns.Count) - 1
                If values(i).Length > 0 Then row(i) = values(i)
            Next
        Next
        table.FinalizeLoad()
    End Sub
End Class
