' The functions the host calls per EDD row while the EDD is mapped to database tables.
Public Class MappingTests
    ''' <summary>
    ''' Two surveys share subfacility, type and date and differ only in their second value (10 and
    ''' 20). Observations 100 and 101 belong to survey 1, and 100 alone has a category. Observation
    ''' 200 belongs to survey 2, which the lookup test expects not to match.
    ''' </summary>
    Private Const Surveys As String = "insert into dt_survey values (1, 10, 'POND-A', 'BATHY', '2026-05-01 00:00:00'), (2, 20, 'POND-A', 'BATHY', '2026-05-01 00:00:00');" &
        "insert into dt_survey_observ values (100, 1, 10, '7', 'DEEP'), (101, 1, 10, '8', null), (200, 2, 20, '9', null);"
    ''' <summary>
    ''' xUnit builds a new instance of the class for each Fact, so every test starts from its own
    ''' host and freshly seeded database.
    ''' </summary>
    Private ReadOnly host As New Host(Surveys)
    Private ReadOnly main As EddTable = host.Efd.Tables("QuareRex")

    ''' <summary>
    ''' Builds one EDD line from "Column=value" pairs and loads it into the main table. The new row
    ''' is taken as the last one, which holds only if Load appends.
    ''' </summary>
    Private Function Sample(ParamArray pairs() As String) As DataRow
        host.Load(main, {Line(main, pairs)})
        Return main.Rows(main.Rows.Count - 1)
    End Function

    <Fact>
    Public Sub TestKeysComeFromNextAndFromTheAlternateKey()
        ' Builds the target tables by hand. Both dt_test rows share sample 3, method and analysis
        ' time and differ only in fraction (T or D). test_surrogate_key is left empty on both
        ' rows.
        Dim target As New DataSet()
        Dim samples As DataTable = target.Tables.Add("dt_sample")
        samples.Columns.Add("sample_id", GetType(Integer))
        samples.Columns.Add("sys_sample_code")
        samples.Rows.Add(3, "S-1")
        Dim tests As DataTable = target.Tables.Add("dt_test")
        tests.Columns.Add("test_id", GetType(Integer))
        tests.Columns.Add("sample_id", GetType(Integer))
        tests.Columns.Add("analytic_method")
        tests.Columns.Add("analysis_date", GetType(Date))
        For Each name As String In {"fraction", "column_number", "test_type", "test_surrogate_key"}
            tests.Columns.Add(name)
        Next
        tests.Rows.Add(7, 3, "E200.8", #2026-05-03 14:00#, "T", "NA", "INITIAL")
        tests.Rows.Add(8, 3, "E200.8", #2026-05-03 14:00#, "D", "NA", "INITIAL")
        ' The column's "next" extended property is the counter that CreateTestSurrogateKey hands
        ' out.
        tests.Columns("test_surrogate_key").ExtendedProperties("next") = 5
        Dim batch As DataTable = target.Tables.Add("dt_test_batch_assign")
        Dim result As DataTable = target.Tables.Add("dt_result")

        Dim total As DataRow = Sample("Sys_Sample_Code=S-1", "Lab_Anl_Method_Name=E200.8", "Analysis_Date=2026-05-03", "Analysis_Time=14:00", "Total_or_Dissolved=T")
        Dim dissolved As DataRow = Sample("Sys_Sample_Code=S-1", "Lab_Anl_Method_Name=E200.8", "Analysis_Date=2026-05-03", "Analysis_Time=14:00", "Total_or_Dissolved=D")
        Dim unknown As DataRow = Sample("Sys_Sample_Code=S-9", "Lab_Anl_Method_Name=E200.8", "Analysis_Date=2026-05-03", "Analysis_Time=14:00", "Total_or_Dissolved=T")
        Dim handler As QuareRexHandler = host.Handler
        ' One source row gets the same key in every target table: total gets 5 for dt_test,
        ' dt_test_batch_assign and dt_result. The next source row, dissolved, gets 6. The batch
        ' and result tables need no columns for this.
        Assert.Equal({5, 5, 5, 6, 6}, {handler.CreateTestSurrogateKey(total, tests.NewRow()), handler.CreateTestSurrogateKey(total, batch.NewRow()), handler.CreateTestSurrogateKey(total, result.NewRow()), handler.CreateTestSurrogateKey(dissolved, tests.NewRow()), handler.CreateTestSurrogateKey(dissolved, result.NewRow())})
        ' S-1 resolves through dt_sample to id 3. S-9 has no sample row, so it yields -1.
        Assert.Equal({3, -1}, {handler.GetSampleId(total, result.NewRow()), handler.GetSampleId(unknown, result.NewRow())})
        ' The test is found by sample, method, date joined with time, and fraction. T picks test 7
        ' and D picks test 8.
        Assert.Equal({7, 8, -1}, {handler.GetTestID(total, result.NewRow()), handler.GetTestID(dissolved, result.NewRow()), handler.GetTestID(unknown, result.NewRow())})

        ' Without the counter, -1 comes back even for the total row that already got 5 above.
        tests.Columns("test_surrogate_key").ExtendedProperties.Remove("next")
        Assert.Equal(-1, handler.CreateTestSurrogateKey(total, tests.NewRow()))
    End Sub

    <Fact>
    Public Sub ConditionsAnswerForTheirColumns()
        Dim handler As QuareRexHandler = host.Handler
        Dim full As DataRow = Sample("Sys_Sample_Code=S-1", "Lab_Del_Group=G1", "Test_Batch_ID=B1")
        Dim survey As DataRow = Sample("survey_type=BATHY")
        Dim category As DataRow = Sample("category=DEEP")
        Dim blankBatch As DataRow = Sample("Sys_Sample_Code=S-2")
        ' Set after loading, so the batch holds an empty string rather than nothing.
        ' AssignTestBatch treats that as absent.
        blankBatch("Test_Batch_ID") = ""
        Assert.Equal({True, False, False}, {handler.AssignTestBatch(full), handler.AssignTestBatch(survey), handler.AssignTestBatch(blankBatch)})
        Assert.Equal({True, False}, {handler.HasLabDelGroup(full), handler.HasLabDelGroup(survey)})
        Assert.Equal({True, False}, {handler.HasSysSampleCode(full), handler.HasSysSampleCode(survey)})
        ' A row qualifies through its sample code or its survey type. A category alone does not
        ' qualify it, and neither does the S-2 row with a blank batch.
        Assert.Equal({True, True, False, False}, {handler.PopulateFieldSample(full), handler.PopulateFieldSample(survey), handler.PopulateFieldSample(category), handler.PopulateFieldSample(blankBatch)})

        Dim locations As EddTable = host.Efd.Tables("Locations")
        host.Load(locations, {Line(locations, "sys_loc_code=CREEK-1", "latitude=34.1"), Line(locations, "sys_loc_code=CREEK-2", "longitude=-118.2"), Line(locations, "sys_loc_code=CREEK-3")})
        ' Either coordinate is enough. Only CREEK-3, which has neither, is false.
        Assert.Equal({True, True, False}, (From row As DataRow In locations.Rows Select handler.conditional_LatLong(row)).ToArray())
    End Sub

    <Fact>
    Public Sub SurveyObservationsAreFoundInTheDatabaseAndCached()
        Dim handler As QuareRexHandler = host.Handler
        Dim survey() As String = {"subfacility_code=POND-A", "survey_type=BATHY", "survey_date=2026-05-01"}
        Dim deep As DataRow = Sample(survey.Append("observ_number=7").Append("category=DEEP").ToArray())
        Dim blank As DataRow = Sample(survey.Append("observ_number=8").ToArray())
        Dim otherFacility As DataRow = Sample(survey.Append("observ_number=9").ToArray())
        Dim wrongCategory As DataRow = Sample(survey.Append("observ_number=7").Append("category=SHALLOW").ToArray())
        ' Observation 8 matches even though its stored category is null. Observation 7 with
        ' SHALLOW fails against the stored DEEP. Observation 9 fails because it belongs to survey
        ' 2.
        Assert.Equal({100, 101, -1, -1}, {handler.FindSurveyObservId(deep), handler.FindSurveyObservId(blank), handler.FindSurveyObservId(otherFacility), handler.FindSurveyObservId(wrongCategory)})

        ' Dropping the table makes any new query fail.
        host.Execute("drop table dt_survey_observ")
        ' The earlier hit still answers, so found ids are cached.
        Assert.Equal(100, handler.FindSurveyObservId(deep))
        ' The earlier -1 was not cached. The failed query now yields Integer.MinValue, which keeps
        ' it apart from not found.
        Assert.Equal(Integer.MinValue, handler.FindSurveyObservId(otherFacility))
    End Sub

    <Fact>
    Public Sub DatesAreJoinedWithTheirTimes()
        Dim row As DataRow = Sample("Sample_Date=2026-05-01", "Sample_Time=09:30", "Analysis_Date=2026-05-03 00:00", "Analysis_Time=14:05", "Prep_Date=2026-05-02", "Prep_Time=08:00:30")
        Dim handler As QuareRexHandler = host.Handler
        ' Each date takes its time of day, replacing a stated 00:00. Seconds are kept, as in
        ' Prep_Time 08:00:30.
        Assert.Equal({#2026-05-01 09:30#, #2026-05-03 14:05#, #2026-05-02 08:00:30#}, {handler.GetSampleDate(row), handler.GetAnalysisDate(row), handler.GetPrepDate(row)})
    End Sub
End Class
