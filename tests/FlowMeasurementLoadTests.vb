' Per sys_sample_code group of Flow Measurement, interval flows, the velocity average and
' the flow total written to Flow; and sys_sample_code made from location and date.
Public Class FlowMeasurementLoadTests
    ''' <summary>
    ''' Only these two unit pairs have factors, so the yd units used below cannot be converted
    ''' unless a test adds a factor.
    ''' </summary>
    Private Const Conversions As String = "insert into rt_unit_conversion_factor values ('ft/s', 'm/s', 0.3048), ('ft3/s', 'm3/s', 0.0283168);"

    ''' <summary>
    ''' Every row made here shares one date, so all rows of a location fall into one sys_sample_code
    ''' group, RIVER-1_20260502 for RIVER-1.
    ''' </summary>
    Private Shared Function Measure(table As DataTable, location As String, method As String, ParamArray pairs() As String) As String
        Return Line(table, {"measurement_date_time=2026-05-02 10:00", "location_code=" & location, "flow_method=" & method}.Concat(pairs).ToArray())
    End Function

    <Fact>
    Public Sub AGroupUpdatesItsFlowRowWithConvertedTotalAndAverage()
        Dim host As New Host(Conversions)
        Dim flow As EddTable = host.Efd.Tables("Flow")
        Dim measurement As EddTable = host.Efd.Tables("Flow Measurement")
        ' This Flow row already carries the code that the group will get, so the group writes into
        ' this row instead of adding one.
        host.Load(flow, {Line(flow, "location_code=RIVER-1", "sys_sample_code=RIVER-1_20260502", "remark=wading")})
        host.Load(measurement, {
            Measure(measurement, "RIVER-1", "velocity-area", "station=1", "interval=2", "interval_unit=m", "velocity=0.5", "velocity_unit=m/s", "depth=0.4", "depth_unit=m", "interval_flow_unit=m3/s"),
            Measure(measurement, "RIVER-1", "velocity-area", "station=2", "interval=6.5", "interval_unit=ft", "velocity=2", "velocity_unit=ft/s", "depth=1.5", "depth_unit=ft")})

        ' The value is interval × velocity × depth: 2 m × 0.5 m/s × 0.4 m = 0.4, in the m3/s that
        ' was given.
        Assert.Equal("0.4", measurement.Rows(0)("interval_flow").ToString)
        ' 6.5 × 2 × 1.5 = 19.5 in feet, and the blank interval_flow_unit is filled as ft3/s from
        ' the feet units.
        Assert.Equal("19.5", measurement.Rows(1)("interval_flow").ToString)
        Assert.Equal("ft3/s", measurement.Rows(1)("interval_flow_unit").ToString)
        Assert.Equal(1, flow.Rows.Count)
        Dim f As DataRow = flow.Rows(0)
        ' The total uses the first row's unit, m3/s: 0.4 + 19.5 × 0.0283168 = 0.9522, shown as
        ' 0.952.
        Assert.Equal("0.952", f("instant_flow").ToString)
        Assert.Equal("m3/s", f("instant_flow_unit").ToString)
        ' Velocities are averaged in m/s, the first row's unit: (0.5 + 2 × 0.3048) / 2 = 0.5548,
        ' shown as 0.555.
        Assert.Equal("0.555", f("velocity").ToString)
        Assert.Equal("m/s", f("velocity_unit").ToString)
        Assert.Equal("velocity-area", f("flow_method").ToString)
        ' The empty flow_method is filled from the group, and each written value adds its own note
        ' to the remark.
        Assert.Equal("wading; EDP populated instant_flow; EDP populated velocity", f("remark").ToString)
    End Sub

    <Fact>
    Public Sub AGroupWithoutFlowRowGetsANewOneOrItsErrorMessages()
        Dim host As New Host(Conversions)
        Dim measurement As EddTable = host.Efd.Tables("Flow Measurement")
        host.Load(measurement, {
            Measure(measurement, "RIVER-2", "velocity-area", "station=1", "interval=2", "interval_unit=m", "velocity=0.5", "velocity_unit=m/s", "depth=0.4", "depth_unit=m", "interval_flow_unit=m3/s"),
            Measure(measurement, "RIVER-2", "velocity-area", "station=2", "interval=1", "interval_unit=m", "velocity=1", "velocity_unit=m/s", "depth=0.5", "depth_unit=m"),
            Measure(measurement, "RIVER-3", "velocity-area", "station=1", "interval=2", "interval_unit=m", "velocity=0.5", "velocity_unit=m/s", "depth=0.4", "depth_unit=m", "interval_flow_unit=m3/s"),
            Measure(measurement, "RIVER-3", "velocity-area", "station=2", "interval=2", "interval_unit=yd", "velocity=0.5", "velocity_unit=yd/s", "depth=0.4", "depth_unit=yd"),
            Measure(measurement, "RIVER-4", "velocity-area", "station=1", "interval=2", "interval_unit=m", "velocity=0.5", "velocity_unit=m/s", "depth=0.4", "depth_unit=m", "interval_flow_unit=m3/s"),
            Measure(measurement, "RIVER-4", "Velocity-Area", "station=2", "interval=2", "interval_unit=m", "velocity=0.5", "velocity_unit=m/s", "depth=0.4", "depth_unit=m"),
            Measure(measurement, "RIVER-5", "velocity-area", "station=1", "interval=2", "interval_unit=m", "velocity=0.5", "velocity_unit=m/s", "depth=0.4", "depth_unit=m", "interval_flow_unit=m3/s"),
            Measure(measurement, "RIVER-5", "velocity-area", "station=2", "interval=2", "interval_unit=m", "depth=0.4", "depth_unit=m"),
            Measure(measurement, "RIVER-5", "velocity-area", "station=3", "interval=2", "interval_unit=m", "velocity=0.5", "velocity_unit=m/s", "depth=0.4", "depth_unit=ft")})

        Dim flow As DataTable = host.Efd.Tables("Flow")
        ' No Flow row held RIVER-2_20260502, so one is added with that code; Single also shows
        ' that only one row was added.
        Dim made As DataRow = flow.Select("sys_sample_code = 'RIVER-2_20260502'").Single()
        ' The new row takes its start date, location and method from the measurement rows, and the
        ' date keeps its entered text.
        Assert.Equal({"2026-05-02 10:00", "RIVER-2", "velocity-area"}, Cells(made, "measurement_start_date", "location_code", "flow_method"))
        ' 2 × 0.5 × 0.4 + 1 × 1 × 0.5 = 0.9 m3/s and (0.5 + 1) / 2 = 0.75 m/s, all in metres, so
        ' nothing is converted.
        Assert.Equal({"0.9", "m3/s", "0.75", "m/s"}, Cells(made, "instant_flow", "instant_flow_unit", "velocity", "velocity_unit"))
        Assert.Equal("EDP populated instant_flow; EDP populated velocity", made("remark").ToString)

        Dim units As DataRow = flow.Select("location_code = 'RIVER-3'").Single()
        ' With no yd3/s or yd/s factor, the failure is written as text into the value cells of the
        ' new row, naming the unit pair that failed.
        Assert.Equal("Could not calculate flow total because one or more units are different and cannot be converted: 'yd3/s' to 'm3/s'", units("instant_flow").ToString)
        Assert.Equal("Could not calculate velocity average because one or more units are different and cannot be converted: 'yd/s' to 'm/s'", units("velocity").ToString)

        Dim methods As DataRow = flow.Select("location_code = 'RIVER-4'").Single()
        ' Methods are compared with case, so Velocity-Area and velocity-area differ and both
        ' aggregates quote them.
        Assert.Equal("Could not calculate flow sum because one or more flow methods are different: 'Velocity-Area' vs 'velocity-area'", methods("instant_flow").ToString)
        Assert.Equal("Could not calculate velocity average because one or more flow methods are different: 'Velocity-Area' vs 'velocity-area'", methods("velocity").ToString)

        ' RIVER-5 takes rows 6 to 8; station 2 (row 7) has no velocity, so its interval_flow holds
        ' this message instead of a number.
        Assert.Equal("Cannot calculate value because interval, velocity, or depth is missing.", measurement.Rows(7)("interval_flow").ToString)
        ' Station 3's depth in ft does not match its interval in m, so the message is written into
        ' interval_flow_unit.
        Assert.Equal("Units do not match.", measurement.Rows(8)("interval_flow_unit").ToString)
        Dim missing As DataRow = flow.Select("location_code = 'RIVER-5'").Single()
        ' The total quotes the interval_flow that is not numeric, which here is row 7's message.
        Assert.Equal("Could not calculate flow total because one or more values is not numeric: 'Cannot calculate value because interval, velocity, or depth is missing.'", missing("instant_flow").ToString)
        ' The velocity average fails on its own, for the same missing velocity.
        Assert.Equal("Could not calculate velocity average because one or more rows are missing velocity", missing("velocity").ToString)
    End Sub

    <Fact>
    Public Sub AnExistingFlowRowTakesOnlyTheAggregateWithoutErrors()
        ' The added yd3/s to m3/s factor lets RIVER-7's total convert, while yd/s to m/s is still
        ' missing.
        Dim host As New Host(Conversions & " insert into rt_unit_conversion_factor values ('yd3/s', 'm3/s', 0.764555);")
        Dim flow As EddTable = host.Efd.Tables("Flow")
        Dim measurement As EddTable = host.Efd.Tables("Flow Measurement")
        host.Load(flow, {
            Line(flow, "location_code=RIVER-6", "sys_sample_code=RIVER-6_20260502"),
            Line(flow, "location_code=RIVER-7", "sys_sample_code=RIVER-7_20260502")})
        host.Load(measurement, {
            Measure(measurement, "RIVER-6", "velocity-area", "station=1", "interval=2", "interval_unit=m", "velocity=0.5", "velocity_unit=m/s", "depth=0.4", "depth_unit=m"),
            Measure(measurement, "RIVER-6", "velocity-area", "station=2", "interval=2", "interval_unit=m", "velocity=1", "velocity_unit=m/s"),
            Measure(measurement, "RIVER-7", "velocity-area", "station=1", "interval=2", "interval_unit=m", "velocity=0.5", "velocity_unit=m/s", "depth=0.4", "depth_unit=m"),
            Measure(measurement, "RIVER-7", "velocity-area", "station=2", "interval=2", "interval_unit=yd", "velocity=0.5", "velocity_unit=yd/s", "depth=0.4", "depth_unit=yd")})

        ' The first rows leave interval_flow_unit blank: the total takes the first recomputed unit.
        Dim noDepth As DataRow = flow.Rows(0)
        ' RIVER-6 station 2 has no depth, so the total fails; on a Flow row that already exists, a
        ' failed aggregate leaves the cell blank, and only the velocity (0.5 + 1) / 2 = 0.75 is
        ' written.
        Assert.Equal({"", "", "0.75", "m/s", "EDP populated velocity"}, Cells(noDepth, "instant_flow", "instant_flow_unit", "velocity", "velocity_unit", "remark"))
        Dim yards As DataRow = flow.Rows(1)
        ' 0.4 m3/s + 0.4 yd3/s × 0.764555 = 0.7058, shown as 0.706; the yd/s velocity cannot be
        ' converted, so velocity stays blank and only one note is added.
        Assert.Equal({"0.706", "m3/s", "", "", "EDP populated instant_flow"}, Cells(yards, "instant_flow", "instant_flow_unit", "velocity", "velocity_unit", "remark"))
    End Sub

    <Fact>
    Public Sub VolumetricGroupsKeepTheirVolumesAndAverageTheRates()
        ' No extra rows are added: each group here stays in one unit system, so nothing is
        ' converted.
        Dim host As New Host("")
        Dim flow As EddTable = host.Efd.Tables("Flow")
        Dim measurement As EddTable = host.Efd.Tables("Flow Measurement")
        host.Load(flow, {Line(flow, "location_code=CREEK-6", "sys_sample_code=CREEK-6_20260502")})
        host.Load(measurement, {
            Measure(measurement, "CREEK-4", "volumetric", "station=1", "interval=20", "interval_unit=s", "interval_flow=10", "interval_flow_unit=L"),
            Measure(measurement, "CREEK-4", "volumetric", "station=2", "interval=25", "interval_unit=s", "interval_flow=10", "interval_flow_unit=L"),
            Measure(measurement, "CREEK-5", "volumetric", "station=1", "interval=20", "interval_unit=s", "interval_flow=10", "interval_flow_unit=L"),
            Measure(measurement, "CREEK-5", "volumetric", "station=2", "interval=25", "interval_unit=s"),
            Measure(measurement, "CREEK-6", "volumetric", "station=1", "interval=20", "interval_unit=s", "interval_flow=10", "interval_flow_unit=L")})

        ' Volumetric rows keep interval_flow as a volume; CREEK-5 station 2 had none, and it stays
        ' blank instead of being computed.
        Assert.Equal({"10", "10", "10", "", "10"}, Column(measurement, "interval_flow"))
        Dim made As DataRow = flow.Select("location_code = 'CREEK-4'").Single()
        ' Each row's rate is volume over interval: 10 / 20 = 0.5 and 10 / 25 = 0.4, averaged to
        ' 0.45, with the unit formed from L and s.
        Assert.Equal({"0.45", "L/s", "EDP populated instant_flow"}, Cells(made, "instant_flow", "instant_flow_unit", "remark"))
        Assert.True(made.IsNull("velocity"))
        ' One row without interval_flow makes the whole CREEK-5 total fail.
        Assert.Equal("Could not calculate flow total because one or more rows are missing interval_flow", flow.Select("location_code = 'CREEK-5'").Single()("instant_flow").ToString)
        ' The existing CREEK-6 row, Rows(0), takes its one rate: 10 / 20 = 0.5 L/s.
        Assert.Equal({"0.5", "L/s"}, Cells(flow.Rows(0), "instant_flow", "instant_flow_unit"))
    End Sub

    <Fact>
    Public Sub CulvertFlowComesFromThePipeSegmentAndTheAverageVelocity()
        Dim host As New Host("")
        Dim flow As EddTable = host.Efd.Tables("Flow")
        Dim measurement As EddTable = host.Efd.Tables("Flow Measurement")
        host.Load(flow, {
            Line(flow, "location_code=CULVERT-1", "sys_sample_code=CULVERT-1_20260502", "depth=1", "depth_unit=m", "width=2", "width_unit=m"),
            Line(flow, "location_code=CULVERT-2", "sys_sample_code=CULVERT-2_20260502", "flow_method=culvert", "depth=1", "depth_unit=m", "width=2", "width_unit=m", "instant_flow=1.5", "velocity=1")})
        host.Load(measurement, {
            Measure(measurement, "CULVERT-1", "culvert", "station=1", "velocity=1.2", "velocity_unit=m/s"),
            Measure(measurement, "CULVERT-1", "culvert", "station=2", "velocity=1.0", "velocity_unit=m/s"),
            Measure(measurement, "CULVERT-2", "culvert", "station=1", "velocity=1.2", "velocity_unit=m/s", "interval_flow=0.9", "interval_flow_unit=m3/s"),
            Measure(measurement, "CULVERT-2", "culvert", "station=2", "velocity=1.0", "velocity_unit=m/s", "interval_flow=0.8", "interval_flow_unit=m3/s"),
            Measure(measurement, "CULVERT-3", "culvert", "station=1", "velocity=1.2", "velocity_unit=m/s", "interval_flow=0.9", "interval_flow_unit=m3/s"),
            Measure(measurement, "CULVERT-3", "culvert", "station=2", "velocity=1.0", "velocity_unit=m/s")})

        Dim filled As DataRow = flow.Rows(0)
        ' With no interval_flow, the total comes from the section: depth 1 in a width of 2 is half
        ' of a circle 2 across, π / 2 ≈ 1.5708, and this times the mean velocity (1.2 + 1.0) / 2 =
        ' 1.1 gives 1.728 m3/s.
        Assert.Equal({"culvert", "1.728", "m3/s", "1.1", "m/s"}, Cells(filled, "flow_method", "instant_flow", "instant_flow_unit", "velocity", "velocity_unit"))
        Assert.Equal("EDP populated instant_flow; EDP populated velocity", filled("remark").ToString)
        Dim entered As DataRow = flow.Rows(1)
        Assert.Equal({"1.5", "1"}, Cells(entered, "instant_flow", "velocity"))
        ' The entered values are kept, and the computed ones go to the remark in this order: the
        ' interval_flow sum 0.9 + 0.8 = 1.7, then the section result, then the velocity.
        Assert.Equal("EDP calculated instant_flow = 1.7 m3/s; EDP calculated instant_flow = 1.728 m3/s; EDP calculated velocity = 1.1 m/s", entered("remark").ToString)
        ' Entered interval_flow values are not overwritten.
        Assert.Equal("0.9", measurement.Rows(2)("interval_flow").ToString)
        Dim oneMissing As DataRow = flow.Select("location_code = 'CULVERT-3'").Single()
        ' CULVERT-3 has no Flow row with depth and width, and one of its rows lacks interval_flow,
        ' so the total fails while the velocity average is still written.
        Assert.Equal({"Could not calculate flow total because one or more rows are missing interval_flow", "1.1"}, Cells(oneMissing, "instant_flow", "velocity"))
    End Sub

    <Fact>
    Public Sub SysSampleCodeIsMadeFromLocationAndMeasurementDate()
        Dim host As New Host("")
        Dim measurement As EddTable = host.Efd.Tables("Flow Measurement")
        host.Load(measurement, {
            Line(measurement, "measurement_date_time=2026-05-02 10:20", "location_code=RIVER-1", "station=1"),
            Line(measurement, "measurement_date_time=2026-05-02 10:20", "location_code=RIVER-1", "sys_sample_code=OWN-CODE", "station=2"),
            Line(measurement, "measurement_date_time=not a date", "location_code=RIVER-1", "station=3")})

        ' The code is the location, an underscore and the date as yyyyMMdd; an entered code is
        ' kept, and a date that does not parse gives no code.
        Assert.Equal({"RIVER-1_20260502", "OWN-CODE", ""}, Column(measurement, "sys_sample_code"))
        Dim row0 As DataRow = measurement.Rows(0)
        row0("location_code") = "RIVER-9"
        ' Changing location_code later does not remake a code that is already set.
        Assert.Equal("RIVER-1_20260502", row0("sys_sample_code").ToString)
    End Sub
End Class
