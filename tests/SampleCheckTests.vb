' The sample checks on the QuareRex table as its values change.
Public Class SampleCheckTests
    ''' <summary>
    ''' The second column marks which sample types need a parent: FD does and N does not.
    ''' </summary>
    Private Const SampleTypes As String = "insert into rt_sample_type values ('N', 'N'), ('FD', 'Y');"

    ''' <summary>
    ''' Takes the host as an argument because each test builds its own host.
    ''' </summary>
    Private Shared Function Loaded(host As Host, ParamArray pairs() As String) As DataRow
        Dim main As EddTable = host.Efd.Tables("QuareRex")
        host.Load(main, {Line(main, pairs)})
        Return main.Rows(main.Rows.Count - 1)
    End Function

    <Fact>
    Public Sub EachCheckIsAddedAndClearedWhenTheValueIsCorrected()
        Dim host As New Host(SampleTypes)
        Dim err01 As String = host.Handler.ErrorMessage(EddErrors.ERR01)
        Dim err02 As String = host.Handler.ErrorMessage(EddErrors.ERR02)
        Dim err67 As String = host.Handler.ErrorMessage(EddErrors.ERR67)
        ' FD without a parent raises ERR01. ND is not numeric, so it raises ERR67. With
        ' subfacility and survey type present, ERR02 marks survey_date and observ_number but never
        ' category.
        Dim row As DataRow = Loaded(host, "Sys_Sample_Code=S-1-FD", "Sample_Type_Code=FD", "Result_Value=ND", "subfacility_code=POND-A", "survey_type=BATHY")

        Assert.Equal(err01, row.GetColumnError("parent_sample_code"))
        Assert.Equal(err67, row.GetColumnError("Result_Value"))
        Assert.Equal({"", "", err02, "", err02}, Errors(row))

        ' Each correction clears its error when it is assigned, so the checks rerun on every
        ' column change.
        row("parent_sample_code") = "S-1"
        row("Result_Value") = "1.5"
        row("survey_date") = "2026-05-01"
        row("observ_number") = "7"
        Assert.False(row.HasErrors)
    End Sub

    <Fact>
    Public Sub AParentIsRequiredOnlyForASampleTypeThatNeedsOne()
        Dim host As New Host(SampleTypes)
        Dim row As DataRow = Loaded(host, "Sys_Sample_Code=S-1", "Sample_Type_Code=N")
        Assert.False(row.HasErrors)
        ' A code missing from rt_sample_type raises nothing, while lowercase "fd" still matches
        ' FD. Null clears the check.
        row("Sample_Type_Code") = "XX"
        Assert.False(row.HasErrors)
        row("Sample_Type_Code") = "fd"
        Assert.True(row.HasErrors)
        row("Sample_Type_Code") = DBNull.Value
        Assert.False(row.HasErrors)
    End Sub

    <Fact>
    Public Sub SurveyFieldsRequireEachOtherButNotCategory()
        Dim host As New Host(SampleTypes)
        Dim err02 As String = host.Handler.ErrorMessage(EddErrors.ERR02)
        ' Category alone triggers ERR02 on the other four survey columns but is never marked
        ' itself.
        Dim row As DataRow = Loaded(host, "Sys_Sample_Code=S-1", "category=DEEP")
        Assert.Equal({err02, err02, err02, "", err02}, Errors(row))

        row("category") = DBNull.Value
        Assert.False(row.HasErrors)
    End Sub

    <Fact>
    Public Sub ACommentRowIsNotChecked()
        Dim host As New Host(SampleTypes)
        ' A facility_code starting with "#" marks a comment line, so ND and a lone survey_type go
        ' unchecked.
        Dim row As DataRow = Loaded(host, "facility_code=# not a sample", "Result_Value=ND", "survey_type=BATHY")
        Assert.False(row.HasErrors)
    End Sub

    Private Shared Function Errors(row As DataRow) As String()
        ' Lists the survey columns in a fixed order. An empty string means that column has no
        ' error.
        Return {"subfacility_code", "survey_type", "survey_date", "category", "observ_number"}.Select(Function(name) row.GetColumnError(name)).ToArray()
    End Function
End Class
