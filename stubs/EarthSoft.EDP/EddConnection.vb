Imports Microsoft.Data.Sqlite

' Stand-in for the host's database connection (EarthSoft.EDP), backed by SQLite.
Public Class EddConnection
    Private ReadOnly connection As SqliteConnection

    Public Property FacilityId As Integer

    Public Sub New(connectionString As String, facilityId As Integer)
        connection = New SqliteConnection(connectionString)
        connection.Open()
        Me.FacilityId = facilityId
    End Sub

    Public Sub Fill(ds As DataSet, tableName As String, sql As String)
        Using command As IDbCommand = CreateCommand(sql), reader As IDataReader = command.ExecuteReader()
            ds.Load(reader, LoadOption.OverwriteChanges, tableName)
        End Using
    End Sub

    Public Function CreateCommand(sql As String) As IDbCommand
        Return New SqliteCommand(sql, connection)
    End Function

    ' The host's database compares text ignoring trailing blanks, so a blank value matches what is
    ' stored as NULL; SQLite does not, so a blank value is passed as NULL.
    Public Function CreateDataParameter(name As String, value As Object) As IDbDataParameter
        If TypeOf value Is String AndAlso CStr(value).Trim().Length = 0 Then value = DBNull.Value
        Return New SqliteParameter(name, value)
    End Function

    Public Sub PrepareTextCommand(command As IDbCommand)
        command.CommandType = CommandType.Text
        command.Prepare()
    End Sub
End Class
