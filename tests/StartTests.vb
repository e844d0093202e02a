Imports EarthSoft.EDP

' The start as the host does it, and the handler's error messages.
Public Class StartTests
    <Fact>
    Public Sub StartDisablesErr70AndHooksTheMainTable()
        ' Building the host runs the start. ERR70 ends up disabled, and loading a row shows the
        ' main table's checks are hooked.
        Dim host As New Host("")
        Assert.Equal(EddError.ErrorStatus.DISABLE, host.Handler.Err.GetStatus(EddErrors.ERR70))
        Assert.Equal(EddError.ErrorStatus.ENABLED, host.Handler.Err.GetStatus(EddErrors.ERR67))

        Dim main As EddTable = host.Efd.Tables("QuareRex")
        host.Load(main, {Line(main, "Sys_Sample_Code=S-1", "Result_Value=ND")})
        Dim row As DataRow = main.Rows(0)
        Assert.Equal(host.Handler.ErrorMessage(EddErrors.ERR67), row.GetColumnError("Result_Value"))

        ' A disabled error leaves no column error behind.
        host.Handler.AddError(row, main.Columns("Comment"), EddErrors.ERR70)
        Assert.Equal("", row.GetColumnError("Comment").ToString)
        ' A fresh EddError is also expected to report ERR70 as disabled.
        host.Handler.Err = New EddError()
        Assert.Equal(EddError.ErrorStatus.DISABLE, host.Handler.Err.GetStatus(EddErrors.ERR70))
    End Sub

    <Fact>
    Public Sub ErrorMessageGivesItsOwnTextForErr01AndErr02AndTheHostsForTheRest()
        ' Built without a host. ERR01 and ERR02 get the handler's own text, ERR67 gets standard
        ' text, and ERR70 comes back as its bare name.
        Dim handler As New QuareRexHandler()
        Assert.Equal("Parent sample code is required for the associated sample type.", handler.ErrorMessage(EddErrors.ERR01))
        Assert.StartsWith("If subfacility_code, survey_type, survey_date, category or observ_number is populated", handler.ErrorMessage(EddErrors.ERR02))
        Assert.Equal("Value must be numeric.", handler.ErrorMessage(EddErrors.ERR67))
        Assert.Equal("ERR70", handler.ErrorMessage(EddErrors.ERR70))
    End Sub
End Class
