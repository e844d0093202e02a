' Stand-in for the host library (EarthSoft.EDP): the status of each error code.
Public Class EddError
    Public Enum ErrorStatus
        ENABLED
        DISABLE
    End Enum

    Private ReadOnly statuses As New Dictionary(Of EddErrors, ErrorStatus)

    Public Sub SetStatus(err As EddErrors, status As ErrorStatus)
        statuses(err) = status
    End Sub

    Public Function GetStatus(err As EddErrors) As ErrorStatus
        Dim status As ErrorStatus = ErrorStatus.ENABLED
        statuses.TryGetValue(err, status)
        Return status
    End Function
End Class
