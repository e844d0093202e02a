' Stand-in for the host library (EarthSoft.EDP): the package of an EDD, with its database connection
' and the reference tables that the handler looks up.
Public Class EddPackage
    Inherits DataSet

    Public Property Connection As EddConnection

    Public Sub New(connection As EddConnection)
        Me.Connection = connection
        connection.Fill(Me, "rt_sample_type", "select sample_type_code, needs_parent_sample from rt_sample_type")
        Tables("rt_sample_type").PrimaryKey = {Tables("rt_sample_type").Columns("sample_type_code")}
        connection.Fill(Me, "rt_unit_conversion_factor", "select unit_from, unit_to, conversion_factor from rt_unit_conversion_factor")
        With Tables("rt_unit_conversion_factor")
            .PrimaryKey = { .Columns("unit_from"), .Columns("unit_to")}
        End With
    End Sub
End Class
