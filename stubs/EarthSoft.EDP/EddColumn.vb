' Stand-in for the host library (EarthSoft.EDP): an EDD column, text with the format's defined length.
Public Class EddColumn
    Inherits DataColumn

    Public Property DefinedLength As Integer

    Public Sub New(columnName As String, definedLength As Integer)
        MyBase.New(columnName, GetType(String))
        Me.DefinedLength = definedLength
    End Sub
End Class
