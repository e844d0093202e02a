' Stand-in for the host library (EarthSoft.EDP): an EDD table, which tells when a load has ended.
Public Class EddTable
    Inherits DataTable

    Public Event AfterDataLoad(table As EddTable)

    Public Sub New(tableName As String)
        MyBase.New(tableName)
    End Sub

    Public Sub InitializeLoad()
        BeginLoadData()
    End Sub

    Public Sub FinalizeLoad()
        EndLoadData()
        RaiseEvent AfterDataLoad(Me)
    End Sub
End Class
