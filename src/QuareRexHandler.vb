' Customizes an EDP deliverable format. It checks QuareRex rows as their cells change, derives
' flow values for the Flow and Flow Measurement tables after they load, and supplies lookup
' functions that map deliverable rows to database keys. AddDataHandlers must run first, because it
' stores the format definition and the tables that every other method reads, and it wires the load
' and column-change events. After Flow loads, each missing instant flow is computed from curve
' coefficients queried once per location and cached. After Flow Measurement loads, measurement
' rows are grouped by sys_sample_code and summed or averaged into the matching Flow row, and a
' Flow row is created when none matches. Both load paths record what they filled in the Flow
' remark column, within its defined length.
Imports EarthSoft.EDP

Public Class QuareRexHandler
    Inherits EddCustomHandler


    ''' <summary>
    ''' Format definition kept by AddDataHandlers. Its package supplies the database connection, the
    ''' reference tables and the comment indicators used by the checks and the load handlers.
    ''' </summary>
    Private _efd As EddFormatDefinition
    ''' <summary>
    ''' Grid table named "QuareRex". Its ColumnChanged event drives the ERR01, ERR02 and ERR67
    ''' checks.
    ''' </summary>
    Private EZEDD As DataTable
    ''' <summary>
    ''' Target of both load handlers. AfterFlowLoad fills it from curve coefficients, and
    ''' AfterFlowMeasureLoad fills it from grouped measurement rows or adds new rows to it.
    ''' </summary>
    Private Flow As EddTable
    ''' <summary>
    ''' Rows here are grouped by sys_sample_code, and each group feeds one Flow row.
    ''' </summary>
    Private FlowMeasurement As EddTable
    ''' <summary>
    ''' Cache keyed by location_code, so each location's coefficients are queried at most once while
    ''' a database match exists. Entries are only added here; a location with no match is not
    ''' stored.
    ''' </summary>
    Private flowCoeff As New Dictionary(Of String, Coefficients)
    ''' <summary>
    ''' Cache of survey_observ_id keyed by the five survey fields. FindSurveyObservId adds a row
    ''' only after a successful database match.
    ''' </summary>
    Private surveyObserv As New DataTable

    ''' <summary>
    ''' Builds the schema of the survey cache. It must exist before FindSurveyObservId calls
    ''' Rows.Find against it.
    ''' </summary>
    Public Sub New()
        'Lookup table to assist with resolving survey_observ_id
        surveyObserv.Columns.Add("subfacility_code", GetType(String))
        surveyObserv.Columns.Add("survey_type", GetType(String))
        ' survey_date keys compare including the time part.
        surveyObserv.Columns.Add("survey_date", GetType(Date))
        surveyObserv.Columns.Add("category", GetType(String))
        surveyObserv.Columns.Add("observ_number", GetType(String))
        surveyObserv.Columns.Add("survey_observ_id", GetType(Integer))
        ' Setting the primary key makes its columns non-nullable, so category is opened to nulls
        ' again on the next line. Rows.Find must pass the five values in exactly this column
        ' order.
        surveyObserv.PrimaryKey = {surveyObserv.Columns("subfacility_code"), surveyObserv.Columns("survey_type"), surveyObserv.Columns("survey_date"), surveyObserv.Columns("category"), surveyObserv.Columns("observ_number")}
        surveyObserv.Columns("category").AllowDBNull = True
    End Sub

    ''' <summary>
    ''' Every assignment disables ERR70 on the incoming error object, so the disable holds however
    ''' often the error object is replaced.
    ''' </summary>
    Public Overrides Property Err() As EarthSoft.EDP.EddError
        Get
            Return MyBase.Err
        End Get
        Set(ByVal value As EarthSoft.EDP.EddError)
            _Err = value
            _Err.SetStatus(EddErrors.ERR70, EddError.ErrorStatus.DISABLE)
        End Set
    End Property

    ''' <summary>
    ''' Returns this handler's wording for ERR01 and ERR02. Every other code gets the base text.
    ''' </summary>
    Public Overrides Function ErrorMessage(ByVal err As EddErrors) As String
        Select Case err
            Case EddErrors.ERR01
                Return "Parent sample code is required for the associated sample type."
            Case EddErrors.ERR02
                ' In this handler, ERR02 is the survey field rule. The numeric result check uses the base ERR67.
                Return "If subfacility_code, survey_type, survey_date, category or observ_number is populated then the others (except category) are required."
            Case Else
                Return MyBase.ErrorMessage(err)
        End Select
    End Function

    ''' <summary>
    ''' Keeps the definition and looks up the three tables by name before wiring the handlers. The
    ''' later handlers read these fields without checking them first.
    ''' </summary>
    Public Overrides Sub AddDataHandlers(ByRef Efd As EarthSoft.EDP.EddFormatDefinition)
        _efd = Efd
        EZEDD = Efd.Tables("QuareRex")

        Flow = Efd.Tables("Flow")
        FlowMeasurement = Efd.Tables("Flow Measurement")

        ' Load events run the derived-value passes. Column-change events run the validation and
        ' code generation as individual cells are edited.
        AddHandler Flow.AfterDataLoad, AddressOf AfterFlowLoad
        AddHandler FlowMeasurement.AfterDataLoad, AddressOf AfterFlowMeasureLoad

        AddHandler EZEDD.ColumnChanged, AddressOf EZEDD_ColumnChanged

        AddHandler FlowMeasurement.ColumnChanged, AddressOf FlowMeasure_ColumnChanged

    End Sub

    ''' <summary>
    ''' Fills instant_flow for Flow rows whose method mentions "curve" and that have a numeric gauge
    ''' with a unit but no flow yet. It uses a power curve whose coefficients come from the newest
    ''' matching dt_flow record for the row's location.
    ''' </summary>
    Private Sub AfterFlowLoad(ByVal table As EddTable)
        ' Coefficients come only from the database, so with no connection every Flow row is left
        ' as loaded.
        If _efd.package.Connection Is Nothing Then Return
        ' One DataSet serves every coefficient query. It is cleared before each fill, so Tables(0)
        ' holds only the current location's rows.
        Dim db As New DataSet
        Dim gauge As Double
        ' Maximum remark length, used below so that an appended note never overflows the column.
        Dim remarkLimit As Integer = CType(Flow.Columns("remark"), EarthSoft.EDP.EddColumn).DefinedLength
        For Each row As DataRow In table.Rows
            ' Comment rows, rows without a location and rows that already carry a flow are left
            ' untouched.
            If IsCommentRow(row) OrElse row.IsNull("location_code") OrElse Not row.IsNull("instant_flow") Then Continue For

            'row["flow_method"] should be "stage using cross-section curve" in the database but Jalneto allows other similar values that still indicate a curve method.
            If Not row.IsNull("gauge") AndAlso row("flow_method").ToString.ToLower.Contains("curve") Then
                ' A non-numeric gauge or a missing unit skips the row silently, with no message
                ' written.
                If Not Double.TryParse(row("gauge"), gauge) Then Continue For
                If row.IsNull("gauge_unit") Then Continue For
                Dim a As Double
                Dim b As Double
                Dim loc_code As String = row("location_code")
                'Only query for coefficients once per location but index locations because iteration order may not be deterministic
                If flowCoeff.ContainsKey(loc_code) Then
                    If flowCoeff(loc_code).HasC Then
                        ' Form with intercept: A × (gauge − C)^B. For example, A 2, C 1, B 2 and
                        ' gauge 3 give 2 × 2² = 8.
                        row("instant_flow") = Math.Round(flowCoeff(loc_code).A * ((gauge - flowCoeff(loc_code).Intercept_C) ^ flowCoeff(loc_code).B), 3)
                        ' The flow unit is the gauge unit cubed per second, so "ft" becomes
                        ' "ft3/s".
                        row("instant_flow_unit") = row("gauge_unit").ToString & "3/s"
                    Else
                        ' Form without intercept, which equals (gauge ÷ A)^(1/B). For example,
                        ' gauge 4, A 1 and B 2 give 10^(0.602 ÷ 2) = 2.
                        row("instant_flow") = Math.Round(10 ^ ((Math.Log10(gauge) - Math.Log10(flowCoeff(loc_code).A)) / flowCoeff(loc_code).B), 3)
                        row("instant_flow_unit") = row("gauge_unit").ToString & "3/s"
                    End If

                Else
                    ' Cache miss: the database is queried for this location.
                    db.Clear()
                    ' Ordering by measurement_start_date descending puts the newest record with
                    ' both coefficients first. Single quotes in the location are doubled so the
                    ' literal stays intact.
                    _efd.package.Connection.Fill(db, "dt_flow", String.Format("select * from dt_flow where facility_id={0} and sys_loc_code='{1}' and power_coefficient_a is not null and power_coefficient_b is not null order by measurement_start_date desc", _efd.package.Connection.FacilityId, loc_code.Replace("'", "''")))
                    If db.Tables(0).Rows.Count = 0 Then
                        ' The message is stored in the flow column and the remark step is skipped.
                        ' Nothing is cached, so later rows for this location query again.
                        row("instant_flow") = "Coefficient A and Coefficient B not found in the database."
                        Continue For
                    Else
                        ' Only the first (newest) record is read; older coefficient records are
                        ' ignored.
                        a = db.Tables(0).Rows(0)("power_coefficient_a")
                        b = db.Tables(0).Rows(0)("power_coefficient_b")
                        ' The coefficients are copied onto the row that triggered the query. Later
                        ' rows for the same location use the cache and leave these three columns
                        ' as loaded.
                        row("power_coefficient_a") = a
                        row("power_coefficient_b") = b
                        row("y_intercept_c") = db.Tables(0).Rows(0)("y_intercept_c")
                        ' Whether the newest record has an intercept decides the formula, and the
                        ' cached entry makes the same choice for every later row of this location.
                        If db.Tables(0).Rows(0).IsNull("y_intercept_c") Then
                            flowCoeff.Add(loc_code, New Coefficients(a, b))
                            row("instant_flow") = Math.Round(10 ^ ((Math.Log10(gauge) - Math.Log10(a)) / b), 3)
                            row("instant_flow_unit") = row("gauge_unit").ToString & "3/s"
                        Else
                            Dim c As Double = db.Tables(0).Rows(0)("y_intercept_c")
                            flowCoeff.Add(loc_code, New Coefficients(a, b, c))
                            row("instant_flow") = Math.Round(a * ((gauge - c) ^ b), 3)
                            row("instant_flow_unit") = row("gauge_unit").ToString & "3/s"
                        End If
                    End If
                End If


                'Append note that EDP populated instant_flow
                Dim remarkCurrent As String = row("remark").ToString
                Dim remarkCheck As String = "EDP populated instant_flow"
                ' Appends only if the note fits and is not already present. For example, a
                ' 7-character remark plus 2 for "; " plus the 26-character note needs a limit of
                ' at least 35.
                If remarkCurrent.Length + If(remarkCurrent.Length > 0, "; ".Length, 0) + remarkCheck.Length <= remarkLimit AndAlso Not remarkCurrent.Contains(remarkCheck) Then
                    If remarkCurrent.Length > 0 Then
                        remarkCurrent &= "; "
                    End If
                    remarkCurrent &= remarkCheck
                    row("remark") = remarkCurrent
                End If
            End If
        Next
    End Sub

    'Properly populate Flow table instant_flow, depth, velocity based on Flow Measurement table if EDP is loading Flow table
    Private Sub AfterFlowMeasureLoad(ByVal table As EddTable)
        ' Runs the Flow load cycle when Flow is still empty, so Flow rows can be found or added
        ' below.
        If Flow.Rows.Count = 0 Then
            'EDP may not correctly and revert the state of FlowMeasurement so always force call InitializeLoad for these associated tables or EDP may not iterate through all rows.
            Flow.InitializeLoad()
            Flow.FinalizeLoad()
        End If

        'Iterate through sys_sample_codes using the FlowMeasurement table because the Flow table may have null sys_sample_code
        Dim codes As New List(Of String)
        For Each row As DataRow In table.Rows
            If IsCommentRow(row) OrElse row.IsNull("sys_sample_code") OrElse codes.Contains(row("sys_sample_code").ToString) Then Continue For
            codes.Add(row("sys_sample_code").ToString)
        Next

        Dim remarkLimit As Integer = CType(Flow.Columns("remark"), EarthSoft.EDP.EddColumn).DefinedLength
        For Each code As String In codes
            Dim rows() As DataRow = table.Select(String.Format("sys_sample_code = '{0}'", code.Replace("'", "''")))
            Dim sumV As Double = 0
            Dim sumF As Double = 0
            ' The first row's method and velocity unit are the references. Every other row in the
            ' group is compared or converted to them.
            Dim flow_method As String = rows(0)("flow_method").ToString
            Dim velocityUnit As String = rows(0)("velocity_unit").ToString
            ' This reference unit is read before the loop rewrites interval_flow_unit, so it is
            ' the first row's loaded value. Where that is blank, the loop takes the first
            ' recomputed unit instead.
            Dim flowUnit As String = rows(0)("interval_flow_unit").ToString
            ' The has_Errors flags stop further summing of their quantity for this group. hasF and
            ' hasV record that at least one value was summed. err_F and err_V keep the latest
            ' message.
            Dim has_Errors_F As Boolean = False
            Dim has_Errors_V As Boolean = False
            Dim hasF As Boolean = False
            Dim hasV As Boolean = False
            Dim err_V As String = String.Empty
            Dim err_F As String = String.Empty
            Dim interval As Double
            Dim velocity As Double
            Dim depth As Double
            Dim width As Double

            For Each current As DataRow In rows
                ' Culvert and volumetric groups keep their loaded interval_flow. For every other
                ' method, interval_flow is recomputed on each load, replacing any entered value.
                If Not flow_method.ToLower.Contains("culvert") AndAlso Not flow_method.ToLower.Contains("volumetric") Then
                    ' Worked example: interval 2 ft, velocity 0.5 ft/s and depth 1.5 ft give an
                    ' interval_flow of 1.5.
                    If Not current.IsNull("interval") AndAlso Double.TryParse(current("interval").ToString, interval) AndAlso Not current.IsNull("velocity") AndAlso Double.TryParse(current("velocity").ToString, velocity) AndAlso Not current.IsNull("depth") AndAlso Double.TryParse(current("depth").ToString, depth) Then
                        current("interval_flow") = interval * velocity * depth
                        ' The units must agree case-insensitively: interval and depth share a
                        ' unit, and velocity is that unit plus "/s". So ft, ft and ft/s give
                        ' "ft3/s".
                        If Not current.IsNull("interval_unit") AndAlso Not current.IsNull("velocity_unit") AndAlso Not current.IsNull("depth_unit") AndAlso current("interval_unit").ToString.ToLower = current("depth_unit").ToString.ToLower AndAlso current("interval_unit").ToString.ToLower & "/s" = current("velocity_unit").ToString.ToLower Then
                            current("interval_flow_unit") = current("interval_unit").ToString & "3/s"
                            If flowUnit.Length = 0 Then flowUnit = current("interval_flow_unit").ToString
                        Else
                            ' This text then differs from the reference unit, so the flow sum
                            ' below treats it as a unit that needs conversion.
                            current("interval_flow_unit") = "Units do not match."
                        End If
                    Else
                        ' This text in the numeric column fails TryParse below, so the flow sum
                        ' records a "not numeric" error for the group.
                        current("interval_flow") = "Cannot calculate value because interval, velocity, or depth is missing."
                    End If
                End If


                ' A group must use one method throughout. A different method on any row stops both
                ' the velocity average and the flow sum from that row on.
                If current("flow_method").ToString <> flow_method Then
                    has_Errors_V = True
                    err_V = String.Format("Could not calculate velocity average because one or more flow methods are different: '{0}' vs '{1}'", current("flow_method").ToString, flow_method)

                    has_Errors_F = True
                    err_F = String.Format("Could not calculate flow sum because one or more flow methods are different: '{0}' vs '{1}'", current("flow_method").ToString, flow_method)
                End If

                'Velocity average calculation
                Dim unitConversion As DataRow
                If Not has_Errors_V Then
                    If Not current.IsNull("velocity") Then
                        If Double.TryParse(current("velocity").ToString, velocity) Then
                            If current("velocity_unit").ToString = velocityUnit Then
                                hasV = True
                                sumV += velocity
                            Else
                                ' Conversion factors are keyed by (from unit, to unit). A row in
                                ' another unit needs an entry converting it to the first row's
                                ' unit, or averaging stops.
                                unitConversion = _efd.package.Tables("rt_unit_conversion_factor").Rows.Find(New Object() {current("velocity_unit").ToString, velocityUnit})
                                If Not unitConversion Is Nothing Then
                                    sumV += velocity * CDbl(unitConversion("conversion_factor"))
                                    hasV = True
                                Else
                                    has_Errors_V = True
                                    err_V = String.Format("Could not calculate velocity average because one or more units are different and cannot be converted: '{0}' to '{1}'", current("velocity_unit").ToString, velocityUnit)
                                End If
                            End If
                        Else
                            has_Errors_V = True
                            err_V = String.Format("Could not calculate velocity average because one or more values is not numeric: '{0}'", current("velocity").ToString)
                        End If
                    ElseIf flow_method.ToLower.Contains("culvert") OrElse hasV Then
                        has_Errors_V = True
                        err_V = "Could not calculate velocity average because one or more rows are missing velocity"
                    End If
                End If

                'Interval flow calculation
                If Not has_Errors_F Then
                    ' Rows whose method mentions "curve" never add to the flow sum.
                    If Not current.IsNull("interval_flow") AndAlso Not current("flow_method").ToString.ToLower.Contains("curve") Then
                        Dim d As Double
                        If Double.TryParse(current("interval_flow").ToString, d) Then
                            If current("interval_flow_unit").ToString = flowUnit Then
                                'Unlike other mediums, we should divide the volumetric flow by the interval duration (divide interval_flow by interval)
                                If flow_method.ToLower.Contains("volumetric") Then
                                    If Not current.IsNull("interval") AndAlso Double.TryParse(current("interval").ToString, interval) Then
                                        ' Volumetric rows add a rate. For example, 10 L over 5 s
                                        ' plus 12 L over 4 s gives 2 + 3 = 5.
                                        sumF += d / interval
                                        hasF = True
                                    Else
                                        has_Errors_F = True
                                        err_F = String.Format("Could not calculate flow because one or more interval values is null or not numeric: '{0}'", current("interval").ToString)
                                    End If
                                Else
                                    sumF += d
                                    hasF = True
                                End If

                            Else
                                ' Converts to the reference flow unit by the same (from, to)
                                ' lookup used for velocity.
                                unitConversion = _efd.package.Tables("rt_unit_conversion_factor").Rows.Find(New Object() {current("interval_flow_unit").ToString, flowUnit})
                                If Not unitConversion Is Nothing Then
                                    sumF += d * CDbl(unitConversion("conversion_factor"))
                                    hasF = True
                                Else
                                    has_Errors_F = True
                                    err_F = String.Format("Could not calculate flow total because one or more units are different and cannot be converted: '{0}' to '{1}'", current("interval_flow_unit").ToString, flowUnit)
                                End If
                            End If
                        Else
                            has_Errors_F = True
                            err_F = String.Format("Could not calculate flow total because one or more values is not numeric: '{0}'", current("interval_flow").ToString)
                        End If

                    ElseIf flow_method.ToLower.Contains("culvert") OrElse hasF Then
                        has_Errors_F = True
                        err_F = "Could not calculate flow total because one or more rows are missing interval_flow"
                    End If
                End If

            Next


            'Find current Flow record
            Dim flowRows() As DataRow = Flow.Select(String.Format("sys_sample_code = '{0}' and (flow_method = '{1}' or flow_method is null or len('{1}')=0)", code.Replace("'", "''"), flow_method.Replace("'", "''")))
            'Check for blank flow_method as well because EDP's validation rule may not populate the Flow.flow_method
            Dim f As DataRow = Nothing
            ' The first non-comment match receives the results. If there is none, a new Flow row
            ' is built further down.
            For Each r As DataRow In flowRows
                If Not IsCommentRow(r) Then
                    f = r
                    Exit For
                End If
            Next

            Dim instantFlow As Double
            ' Volumetric flow is the mean of the per-row rates. Continuing the example, 5 ÷ 2 rows
            ' gives 2.5. A blank group method also counts as volumetric when the first matched
            ' Flow row says volumetric.
            If flow_method.ToLower.Contains("volumetric") OrElse (flow_method.Length = 0 AndAlso flowRows.Length > 0 AndAlso flowRows(0)("flow_method").ToString.ToLower.Contains("volumetric")) Then
                instantFlow = sumF / rows.Length 'Average flow total for each Flow Measurement row
            Else
                instantFlow = sumF
            End If
            ' A volumetric flow is a rate: for example, flow unit "L" and interval unit "s" give "L/s".
            Dim instantFlowUnit As String = If(flow_method.ToLower.Contains("volumetric"), flowUnit & "/" & rows(0)("interval_unit").ToString, flowUnit)

            If Not f Is Nothing Then
                'Overwrite data if it is possible to populate but do not overwrite any vital columns (interval_flow) if we cannot calculate the corresponding data (velocity)
                If Not (has_Errors_F OrElse Not hasF) OrElse Not (has_Errors_V OrElse Not hasV) Then
                    Dim remarkCurrent As String = f("remark").ToString
                    If f.IsNull("flow_method") Then
                        f("flow_method") = flow_method
                    End If

                    ' An existing instant_flow is never overwritten. The calculated value goes
                    ' into the remark instead, subject to the same length and duplicate rule.
                    If hasF AndAlso Not has_Errors_F Then
                        If f.IsNull("instant_flow") Then
                            f("instant_flow") = Math.Round(instantFlow, 3)
                            f("instant_flow_unit") = instantFlowUnit
                            Dim remarkCheck As String = "EDP populated instant_flow"
                            If remarkCurrent.Length + If(remarkCurrent.Length > 0, "; ".Length, 0) + remarkCheck.Length <= remarkLimit AndAlso Not remarkCurrent.Contains(remarkCheck) Then
                                If remarkCurrent.Length > 0 Then
                                    remarkCurrent &= "; "
                                End If
                                remarkCurrent &= remarkCheck
                                f("remark") = remarkCurrent
                            End If
                        Else
                            Dim remarkCheck As String = String.Format("EDP calculated instant_flow = {0} {1}", Math.Round(instantFlow, 3), instantFlowUnit)
                            If remarkCurrent.Length + If(remarkCurrent.Length > 0, "; ".Length, 0) + remarkCheck.Length <= remarkLimit AndAlso Not remarkCurrent.Contains(remarkCheck) Then
                                If remarkCurrent.Length > 0 Then
                                    remarkCurrent &= "; "
                                End If
                                remarkCurrent &= remarkCheck
                                f("remark") = remarkCurrent
                            End If
                        End If
                    End If

                    If hasV AndAlso Not has_Errors_V Then
                        ' A culvert flow is derived from the Flow row's own depth and width and
                        ' the group's average velocity.
                        If flow_method.ToLower.Contains("culvert") Then
                            'Calculate instant_flow for culverts using triangle calculations
                            If Not f.IsNull("depth") AndAlso Not f.IsNull("width") AndAlso Double.TryParse(f("depth"), depth) AndAlso Double.TryParse(f("width"), width) Then
                                ' Central angle of the wetted circular segment for a pipe of
                                ' radius width/2. The area is r²(A − sin A)/2, so width 2 and
                                ' depth 1 give A = π and an area of π/2 ≈ 1.571.
                                Dim A As Double = (2 * Math.Acos(((width / 2) - depth) / (width / 2)))
                                Dim area As Double = ((width / 2) ^ 2) * (A - Math.Sin(A)) / 2
                                ' The average divides by every row in the group, including rows
                                ' passed over for a blank velocity.
                                Dim flowCulvert As Double = Math.Round(area * (sumV / rows.Length), 3)
                                ' This runs after the flow-sum block, so if that block already
                                ' filled instant_flow, the culvert value only goes into the
                                ' remark.
                                If f.IsNull("instant_flow") Then
                                    f("instant_flow") = flowCulvert
                                    f("instant_flow_unit") = f("depth_unit").ToString & "3/s"
                                    Dim remarkCheck As String = "EDP populated instant_flow"
                                    If remarkCurrent.Length + If(remarkCurrent.Length > 0, "; ".Length, 0) + remarkCheck.Length <= remarkLimit AndAlso Not remarkCurrent.Contains(remarkCheck) Then
                                        If remarkCurrent.Length > 0 Then
                                            remarkCurrent &= "; "
                                        End If
                                        remarkCurrent &= remarkCheck
                                        f("remark") = remarkCurrent
                                    End If
                                Else
                                    Dim remarkCheck As String = String.Format("EDP calculated instant_flow = {0} {1}", flowCulvert, f("depth_unit").ToString & "3/s")
                                    If remarkCurrent.Length + If(remarkCurrent.Length > 0, "; ".Length, 0) + remarkCheck.Length <= remarkLimit AndAlso Not remarkCurrent.Contains(remarkCheck) Then
                                        If remarkCurrent.Length > 0 Then
                                            remarkCurrent &= "; "
                                        End If
                                        remarkCurrent &= remarkCheck
                                        f("remark") = remarkCurrent
                                    End If
                                End If
                            End If
                        End If

                        ' As with flow, an existing velocity is kept and the calculated average is
                        ' only noted in the remark.
                        If f.IsNull("velocity") Then
                            f("velocity") = Math.Round(sumV / rows.Length, 3)
                            f("velocity_unit") = velocityUnit
                            Dim remarkCheck As String = "EDP populated velocity"
                            If remarkCurrent.Length + If(remarkCurrent.Length > 0, "; ".Length, 0) + remarkCheck.Length <= remarkLimit AndAlso Not remarkCurrent.Contains(remarkCheck) Then
                                If remarkCurrent.Length > 0 Then
                                    remarkCurrent &= "; "
                                End If
                                remarkCurrent &= remarkCheck
                                f("remark") = remarkCurrent
                            End If
                        Else
                            Dim remarkCheck As String = String.Format("EDP calculated velocity = {0} {1}", Math.Round(sumV / rows.Length, 3), velocityUnit)
                            If remarkCurrent.Length + If(remarkCurrent.Length > 0, "; ".Length, 0) + remarkCheck.Length <= remarkLimit AndAlso Not remarkCurrent.Contains(remarkCheck) Then
                                If remarkCurrent.Length > 0 Then
                                    remarkCurrent &= "; "
                                End If
                                remarkCurrent &= remarkCheck
                                f("remark") = remarkCurrent
                            End If
                        End If
                    End If
                End If
            Else
                ' No Flow row matched. A new one takes its date and location from the group's
                ' first measurement row.
                Dim r As DataRow = Flow.NewRow
                r("measurement_start_date") = rows(0)("measurement_date_time")
                r("location_code") = rows(0)("location_code")
                r("sys_sample_code") = code
                r("flow_method") = flow_method

                ' A value is written only when something was summed. If summing stopped on an
                ' error after that, the message goes into the numeric column instead.
                If hasF Then
                    If Not has_Errors_F Then
                        r("instant_flow") = Math.Round(instantFlow, 3)
                        r("instant_flow_unit") = instantFlowUnit
                        ' The row is new, so the remark starts empty and is set directly, without
                        ' the length check.
                        r("remark") = "EDP populated instant_flow"
                    Else
                        r("instant_flow") = err_F
                    End If
                End If

                If hasV Then
                    If Not has_Errors_V Then
                        r("velocity") = Math.Round(sumV / rows.Length, 3)
                        r("velocity_unit") = velocityUnit
                        If r.IsNull("remark") Then
                            r("remark") = "EDP populated velocity"
                        Else
                            r("remark") = r("remark").ToString & "; " & "EDP populated velocity"
                        End If
                    Else
                        r("velocity") = err_V
                    End If
                End If


                ' The new row joins Flow, so later groups with the same code and method match it
                ' in the Select above.
                Flow.Rows.Add(r)
            End If

        Next
    End Sub

#Region " COLUMN CHANGE EVENTS "
    ''' <summary>
    ''' Routes each changed column, compared in lower case, to the check whose rule reads that
    ''' column.
    ''' </summary>
    Sub EZEDD_ColumnChanged(sender As Object, e As DataColumnChangeEventArgs)
        Select Case e.Column.ColumnName.ToLower
            Case "sample_type_code", "parent_sample_code"
                ' Edits to either the type or the parent rerun ERR01, so its error follows
                ' whichever cell changed.
                ERR01(e)
            Case "result_value"
                ERR67(e)
            Case "subfacility_code", "survey_type", "survey_date", "category", "observ_number"
                ERR02(e)
        End Select
    End Sub

    Public Sub FlowMeasure_ColumnChanged(ByVal sender As Object, ByVal e As DataColumnChangeEventArgs)
        Select Case e.Column.ColumnName.ToLower
            Case "sys_sample_code", "location_code", "measurement_date_time"
                ' GenerateSysSampleCode fills only a blank code. Its own write raises this event
                ' once more but then finds the code set and stops.
                GenerateSysSampleCode(e.Row)
        End Select
    End Sub

    Public Sub RowChanged(ByVal sender As Object, ByVal e As DataRowChangeEventArgs)

    End Sub
#End Region


#Region " Error Checks "
    ''' <summary>
    ''' Flags a blank parent_sample_code when the row's sample type is found in rt_sample_type with
    ''' needs_parent_sample "Y", compared case-insensitively. Every other case, including an unknown
    ''' type, clears the error.
    ''' </summary>
    Friend Sub ERR01(ByVal e As DataColumnChangeEventArgs)
        Dim row As DataRow = e.Row
        If row.IsNull("parent_sample_code") AndAlso Not row.IsNull("sample_type_code") Then

            Dim rtSampleType As DataRow = _efd.package.Tables("rt_sample_type").Rows.Find(row("sample_type_code"))
            If Not rtSampleType Is Nothing AndAlso rtSampleType("needs_parent_sample").ToString.ToUpper = "Y" Then
                AddError(e.Row, e.Row.Table.Columns("parent_sample_code"), EarthSoft.EDP.EddErrors.ERR01)
                Exit Sub
            End If
        End If
        RemoveError(e.Row, e.Row.Table.Columns("parent_sample_code"), EddErrors.ERR01)
    End Sub

    Friend Sub ERR67(ByVal e As DataColumnChangeEventArgs)
        Dim row As DataRow = e.Row
        Dim d As Double
        ' Flags a non-numeric value on non-comment rows only. A blank value or a comment row
        ' clears the error.
        If (Not row.IsNull(e.Column.ColumnName) And Not IsCommentRow(e.Row)) AndAlso Not Double.TryParse(row(e.Column.ColumnName).ToString, d) Then
            AddError(e.Row, e.Column, EarthSoft.EDP.EddErrors.ERR67)
        Else
            RemoveError(e.Row, e.Column, EddErrors.ERR67)
        End If
    End Sub

    ''' <summary>
    ''' Applies an all-or-none rule to the survey fields. Each required field carries its own error,
    ''' so the grid marks exactly the blank ones.
    ''' </summary>
    Friend Sub ERR02(ByVal e As DataColumnChangeEventArgs)
        ' This check runs only for rows of the table named "QuareRex".
        If Not e.Row.Table.TableName = "QuareRex" Then Exit Sub
        Dim row As DataRow = e.Row
        ' Any of the five fields, category included, triggers the rule, but only four are
        ' required.
        If Not IsCommentRow(e.Row) AndAlso (Not row.IsNull("subfacility_code") OrElse Not row.IsNull("survey_type") OrElse Not row.IsNull("survey_date") OrElse Not row.IsNull("category") OrElse Not row.IsNull("observ_number")) Then
            If row.IsNull("subfacility_code") Then
                AddError(e.Row, e.Row.Table.Columns("subfacility_code"), EddErrors.ERR02)
            Else
                RemoveError(e.Row, e.Row.Table.Columns("subfacility_code"), EddErrors.ERR02)
            End If

            If row.IsNull("survey_type") Then
                AddError(e.Row, e.Row.Table.Columns("survey_type"), EddErrors.ERR02)
            Else
                RemoveError(e.Row, e.Row.Table.Columns("survey_type"), EddErrors.ERR02)
            End If

            If row.IsNull("survey_date") Then
                AddError(e.Row, e.Row.Table.Columns("survey_date"), EddErrors.ERR02)
            Else
                RemoveError(e.Row, e.Row.Table.Columns("survey_date"), EddErrors.ERR02)
            End If

            'category is not required. It is a child of survey_date and if it is blank it the matching should match with a null category too
            If row.IsNull("observ_number") Then
                AddError(e.Row, e.Row.Table.Columns("observ_number"), EddErrors.ERR02)
            Else
                RemoveError(e.Row, e.Row.Table.Columns("observ_number"), EddErrors.ERR02)
            End If
        Else
            ' With no survey field set, or on a comment row, every ERR02 error on the row is
            ' cleared, including any left from earlier edits.
            RemoveError(e.Row, e.Row.Table.Columns("subfacility_code"), EddErrors.ERR02)
            RemoveError(e.Row, e.Row.Table.Columns("survey_type"), EddErrors.ERR02)
            RemoveError(e.Row, e.Row.Table.Columns("survey_date"), EddErrors.ERR02)
            RemoveError(e.Row, e.Row.Table.Columns("category"), EddErrors.ERR02)
            RemoveError(e.Row, e.Row.Table.Columns("observ_number"), EddErrors.ERR02)
        End If
    End Sub
#End Region


#Region " EZEDD Grid Events "
    ''' <summary>
    ''' Late-bound grid hook. The first test compares the table behind the edited row, the second
    ''' compares the grid's name, and one edit can pass both.
    ''' </summary>
    Public Overrides Sub Grid_AfterCellUpdate(sender As Object, e As Object, edp As Object)
        If CType(e.cell.row.listObject, DataRowView).DataView.Table.TableName = EZEDD.TableName Then
            EZEDD_Refresh(sender, e, edp)
        End If

        If (sender.Name.Equals("EZEDD")) Then
            LookupChemicalName(sender, e)
        End If
    End Sub

    ''' <summary>
    ''' Asks EDP to redraw the cells whose error state the column-change checks may have just
    ''' changed.
    ''' </summary>
    Private Sub EZEDD_Refresh(sender As Object, e As Object, edp As Object)
        Select Case e.Cell.Column.Key.ToLower()
            Case "sample_type_code"
                ' ERR01 places its error on parent_sample_code, so a sample type edit must redraw
                ' that cell.
                edp.AfterCellUpdate(sender, e.Cell.Row.Cells.Item("parent_sample_code"))
            Case "subfacility_code", "survey_type", "survey_date", "category", "observ_number"
                ' ERR02 can add or clear errors on any of the four required cells, so all of them
                ' are redisplayed. Category never receives an error.
                edp.AfterCellUpdate(sender, e.Cell.Row.Cells.Item("subfacility_code"))
                edp.AfterCellUpdate(sender, e.Cell.Row.Cells.Item("survey_type"))
                edp.AfterCellUpdate(sender, e.Cell.Row.Cells.Item("survey_date"))
                edp.AfterCellUpdate(sender, e.Cell.Row.Cells.Item("observ_number"))
        End Select
    End Sub
#End Region

    ''' <summary>
    ''' A row is a comment when its first column's text starts with any configured indicator. With
    ''' no indicators, no row is a comment.
    ''' </summary>
    Private Function IsCommentRow(ByVal row As DataRow) As Boolean
        For Each indicator As String In _efd.CommentIndicator
            If row(0).ToString.StartsWith(indicator) Then
                Return True
            End If
        Next
        Return False
    End Function

    ''' <summary>
    ''' Builds the code from the location and the measurement day, giving location code, underscore
    ''' and an eight-digit year-month-day. The time of day is dropped, so all measurements of one
    ''' location on one day share a code and form one group in AfterFlowMeasureLoad.
    ''' </summary>
    Private Sub GenerateSysSampleCode(ByVal row As DataRow)
        Dim d As Date
        If row.IsNull("sys_sample_code") AndAlso Not row.IsNull("location_code") AndAlso Not row.IsNull("measurement_date_time") AndAlso Date.TryParse(row("measurement_date_time").ToString, d) Then
            row("sys_sample_code") = String.Format("{0}_{1:yyyyMMdd}", row("location_code").ToString, d.Date)
        End If
    End Sub

    ''' <summary>
    ''' One location's curve. HasC selects the formula in AfterFlowLoad. Intercept_C stays 0 when
    ''' the two-argument constructor is used.
    ''' </summary>
    Private Structure Coefficients
        Public A As Double   'power_coefficient_a
        Public B As Double   'power_coefficient_b
        Public Intercept_C As Double  '(nullable) y_intercept_c
        Public HasC As Boolean  'WHether or not the Intercept_C was set

        Public Sub New(ByVal coeffA As Double, coeffB As Double)
            Me.A = coeffA
            Me.B = coeffB
            Me.HasC = False
        End Sub

        Public Sub New(ByVal coeffA As Double, coeffB As Double, y_intercept_c As Double)
            Me.A = coeffA
            Me.B = coeffB
            Me.Intercept_C = y_intercept_c
            Me.HasC = True
        End Sub
    End Structure


#Region "LookupChemicalName"

    ''' <summary>
    ''' When the Cas_Rn cell changes, copies chemical_name from the row picked in that column's
    ''' value list. The key comparison is case-sensitive.
    ''' </summary>
    Public Sub LookupChemicalName(sender As Object, e As Object)
        If e.Cell.Column.Key = "Cas_Rn" Then
            Dim drv As Object = e.Cell.Column.ValueList.SelectedRow
            If Not drv Is Nothing Then
                e.Cell.Row.Cells.Item("Chemical_Name").Value = drv.Cells.Item("chemical_name").Value
            End If
        End If
    End Sub
#End Region

#Region " LOOKUP METHODS "
    ''' <summary>
    ''' True only when test_batch_id is neither DBNull nor empty text.
    ''' </summary>
    Public Function AssignTestBatch(ByVal eddRow As DataRow) As Boolean
        If (eddRow.Item("test_batch_id") Is System.DBNull.Value) Then
            Return False
        End If
        If (eddRow.Item("test_batch_id").ToString.Length = 0) Then
            Return False
        End If
        Return True
    End Function

    ''' <summary>
    ''' Hands out surrogate test keys from the "next" extended property. For example, with next 10,
    ''' dt_test receives 10 and next becomes 11, and dt_test_batch_assign and dt_result then receive
    ''' 10. So dt_test must be handled first for each test.
    ''' </summary>
    Public Function CreateTestSurrogateKey(ByVal eddRow As DataRow, ByVal targetRow As DataRow) As Integer
        Try
            ' This method is called once for each of the three tables that are added for a single test
            ' we overwrite these each time....
            Dim properties As System.Data.PropertyCollection = targetRow.Table.DataSet.Tables("dt_test").Columns("test_surrogate_key").ExtendedProperties
            ' No counter property means no key can be issued, so -1 is returned.
            If properties("next") Is Nothing Then Return -1
            Dim result As Integer = CInt(properties("next"))
            Select Case targetRow.Table.TableName.ToLower
                Case "dt_test"
                    properties("next") = result + 1
                Case "dt_test_batch_assign", "dt_result"
                    result = result - 1
            End Select
            Return result

        Catch ex As Exception
            ' Any failure, such as a value that CInt cannot convert, returns -1 instead of throwing,
            ' as a missing "next" property does above.
            Return -1
        End Try
    End Function

    Public Function HasLabDelGroup(ByVal eddRow As DataRow) As Boolean
        Return Not eddRow.IsNull("Lab_Del_Group")
    End Function

    ''' <summary>
    ''' Resolves test_id by filtering dt_test on the alternate key. Consecutive calls with an
    ''' identical key reuse the previous answer, including -1, without filtering again.
    ''' </summary>
    Public Function GetTestID(ByVal eddRow As DataRow, ByVal targetRow As DataRow) As Integer
        'Reuse the last alternate key and test id between calls
        Static lastKey As TestAlternateKey
        Static testId As Integer
        Dim currentKey As TestAlternateKey

        currentKey.sample_id = GetSampleId(eddRow, targetRow)
        currentKey.analytic_method = eddRow("Lab_Anl_Method_Name").ToString()
        currentKey.analysis_date = GetAnalysisDate(eddRow)
        currentKey.fraction = eddRow("Total_or_Dissolved").ToString()
        ' Fixed values, so the filter always includes column_number and test_type conditions.
        currentKey.column_number = "NA" ' NOT IN EZEDD ?
        currentKey.test_type = "INITIAL" ' NOT IN EZEDD ?

        ' Structure Equals compares field by field, so any differing part of the key triggers a
        ' new search.
        If (Not lastKey.Equals(currentKey)) Then
            lastKey = currentKey

            Dim searchstring As New System.Text.StringBuilder(255)
            searchstring.Append("sample_id = '" + CStr(currentKey.sample_id) + "' AND analytic_method = '" + currentKey.analytic_method.Replace("'", "''") + "' ")
            ' A date equal to Date.MinValue leaves analysis_date out of the filter.
            If (Not currentKey.analysis_date.Equals(Date.MinValue)) Then
                searchstring.Append(" AND analysis_date = #" + currentKey.analysis_date.ToString("yyyy-MM-dd HH:mm:ss") + "# ")
            End If
            If (currentKey.fraction.Length > 0) Then
                searchstring.Append(" AND fraction = '" + currentKey.fraction.Replace("'", "''") + "' ")
            End If
            If (currentKey.column_number.Length > 0) Then
                searchstring.Append(" AND column_number = '" + currentKey.column_number.Replace("'", "''") + "' ")
            End If
            If (currentKey.test_type.Length > 0) Then
                searchstring.Append(" AND test_type = '" + currentKey.test_type.Replace("'", "''") + "' ")
            End If
            Dim searchview As DataView = targetRow.Table.DataSet.Tables("dt_test").DefaultView
            searchview.RowFilter = searchstring.ToString()
            If (searchview.Count > 0) Then
                testId = CInt(searchview(0).Item("test_id"))
            Else
                testId = -1
            End If
        End If
        Return testId
    End Function

    ''' <summary>
    ''' The sample_id of the dt_sample row, in the target row's DataSet, with the EDD row's
    ''' sys_sample_code; -1 where there is none.
    ''' </summary>
    Public Function GetSampleId(ByVal eddRow As DataRow, ByVal targetRow As DataRow) As Integer
        ' If several dt_sample rows share the code, the first one selected is used.
        Dim samples() As DataRow = targetRow.Table.DataSet.Tables("dt_sample").Select(String.Format("sys_sample_code = '{0}'", eddRow("sys_sample_code").ToString.Replace("'", "''")))
        If samples.Length = 0 Then Return -1
        Return CInt(samples(0)("sample_id"))
    End Function

    'Alternate key of dt_test
    Private Structure TestAlternateKey
        Public sample_id As Integer
        Public analytic_method As String
        Public analysis_date As Date
        Public fraction As String
        Public column_number As String
        Public test_type As String
    End Structure

    ''' <summary>
    ''' False only when latitude and longitude are both null. Either one present is enough.
    ''' </summary>
    Public Function conditional_LatLong(ByVal eddRow As DataRow) As Boolean
        Return (Not (eddRow.IsNull("latitude") AndAlso eddRow.IsNull("longitude")))
    End Function

    Public Function HasSysSampleCode(ByVal eddRow As DataRow) As Boolean
        Return (Not eddRow.IsNull("sys_sample_code"))
    End Function
    ''' <summary>
    ''' True when the row has a lab delivery group or any of the four required survey fields.
    ''' Category alone does not count.
    ''' </summary>
    Public Function PopulateFieldSample(ByVal eddRow As DataRow) As Boolean
        With eddRow
            Return (Me.HasLabDelGroup(eddRow) OrElse Not (.IsNull("subfacility_code") AndAlso .IsNull("survey_type") AndAlso .IsNull("survey_date") AndAlso .IsNull("observ_number")))
        End With
    End Function

    ''' <summary>
    ''' Returns the id on a match, -1 when no observation matches and Integer.MinValue when the
    ''' lookup throws. The in-memory cache is checked before the database.
    ''' </summary>
    Public Function FindSurveyObservId(ByVal eddRow As DataRow) As Integer
        FindSurveyObservId = -1
        Dim command As System.Data.IDbCommand = Nothing
        Dim DR As IDataReader = Nothing
        With eddRow
            Dim survey_type As String = .Item("survey_type").ToString
            Dim subfacility_code As String = .Item("subfacility_code").ToString
            ' survey_date is taken as a full Date, so the cache key and the query parameter
            ' include its time part.
            Dim survey_date As Date = .Item("survey_date")
            Dim observ_number As String = .Item("observ_number").ToString()
            Dim category As String = .Item("category").ToString()
            Dim newRow As DataRow

            Try
                ' Key values follow the primary-key column order set in the constructor.
                newRow = surveyObserv.Rows.Find(New Object() {subfacility_code, survey_type, survey_date, category, observ_number})
                If Not newRow Is Nothing Then
                    Return newRow("survey_observ_id")
                End If
                ' Parameterized query. The coalesce on both sides lets a null category in the
                ' database match a null category parameter.
                command = _efd.package.Connection.CreateCommand("select o.survey_observ_id from dt_survey_observ o inner join dt_survey s on s.facility_id = o.facility_id and s.survey_id = o.survey_id where s.facility_id = @facilityId and s.survey_type= @surveyType and s.subfacility_code = @subfacilityCode and s.survey_date = @surveyDate and o.observ_number = @observNumber and coalesce(o.category, ' ') = coalesce(@category, ' ')")
                command.Parameters.Add(_efd.package.Connection.CreateDataParameter("@facilityId", _efd.package.Connection.FacilityId))
                command.Parameters.Add(_efd.package.Connection.CreateDataParameter("@surveyType", survey_type))
                command.Parameters.Add(_efd.package.Connection.CreateDataParameter("@subfacilityCode", subfacility_code))
                command.Parameters.Add(_efd.package.Connection.CreateDataParameter("@surveyDate", survey_date))
                command.Parameters.Add(_efd.package.Connection.CreateDataParameter("@observNumber", observ_number))
                command.Parameters.Add(_efd.package.Connection.CreateDataParameter("@category", category))
                _efd.package.Connection.PrepareTextCommand(command)
                ' SingleRow reads only the first matching observation.
                DR = command.ExecuteReader(CommandBehavior.SingleRow)
                If DR.Read Then
                    FindSurveyObservId = DR.GetInt32(0)
                    ' Only matches are cached. A miss queries the database again on the next call
                    ' with the same key.
                    surveyObserv.Rows.Add(subfacility_code, survey_type, survey_date, category, observ_number, FindSurveyObservId)
                Else
                    FindSurveyObservId = -1
                End If
            Catch ex As Exception
                ' A distinct value lets callers tell a failed lookup apart from a genuine miss.
                FindSurveyObservId = Integer.MinValue
            Finally
                ' Reader and command are released whether the lookup succeeded, missed or threw.
                If Not DR Is Nothing Then
                    DR.Close()
                End If
                If Not command Is Nothing Then
                    command.Dispose()
                End If
            End Try
        End With
    End Function

    ''' <summary>
    ''' Joins the date part of sample_date with the sample_time text and parses the result. A time
    ''' of "14:30" gives that day at 14:30, and a blank time gives midnight.
    ''' </summary>
    Public Function GetSampleDate(ByVal eddRow As DataRow) As Date
        Return DateTime.Parse(String.Format("{0} {1}", CDate(eddRow("sample_date")).ToString("yyyy-MM-dd"), eddRow("sample_time")))
    End Function

    ''' <summary>
    ''' Same joining rule as GetSampleDate, applied to analysis_date and analysis_time. GetTestID
    ''' uses the result as part of its key.
    ''' </summary>
    Public Function GetAnalysisDate(ByVal eddRow As DataRow) As Date
        Return DateTime.Parse(String.Format("{0} {1}", CDate(eddRow("analysis_date")).ToString("yyyy-MM-dd"), eddRow("analysis_time")))
    End Function
    ''' <summary>
    ''' Same joining rule, applied to prep_date and prep_time.
    ''' </summary>
    Public Function GetPrepDate(ByVal eddRow As DataRow) As Date
        Return DateTime.Parse(String.Format("{0} {1}", CDate(eddRow("prep_date")).ToString("yyyy-MM-dd"), eddRow("prep_time")))
    End Function
#End Region
End Class
