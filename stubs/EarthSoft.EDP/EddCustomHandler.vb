' Stand-in for the host library (EarthSoft.EDP): the base class of a format's custom handler.
Public MustInherit Class EddCustomHandler
    Protected _Err As EddError

    Public Overridable Property Err() As EddError
        Get
            Return _Err
        End Get
        Set(value As EddError)
            _Err = value
        End Set
    End Property

    ' The host's plain text for a code.
    Public Overridable Function ErrorMessage(err As EddErrors) As String
        Select Case err
            Case EddErrors.ERR67
                Return "Value must be numeric."
            Case Else
                Return err.ToString()
        End Select
    End Function

    Public MustOverride Sub AddDataHandlers(ByRef efd As EddFormatDefinition)

    Public Overridable Sub Grid_AfterCellUpdate(sender As Object, e As Object, edp As Object)
    End Sub

    Public Sub AddError(row As DataRow, column As DataColumn, err As EddErrors)
        If Me.Err IsNot Nothing AndAlso Me.Err.GetStatus(err) = EddError.ErrorStatus.DISABLE Then Return
        row.SetColumnError(column, ErrorMessage(err))
    End Sub

    Public Sub RemoveError(row As DataRow, column As DataColumn, err As EddErrors)
        If row.GetColumnError(column) = ErrorMessage(err) Then row.SetColumnError(column, String.Empty)
    End Sub
End Class
