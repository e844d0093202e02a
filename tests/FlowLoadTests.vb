' instant_flow from the gauge and the location's rating coefficients, when Flow is loaded.
Public Class FlowLoadTests
    ''' <summary>
    ''' Facility 1 has CREEK-1 sets dated 2025 and 2026 and a CREEK-2 set with no y_intercept_c;
    ''' CREEK-3's only set is for facility 2, while Host connects as facility 1.
    ''' </summary>
    Private Const Coefficients As String = "insert into dt_flow values (1, 'CREEK-1', '2025-01-01', 2.5, 1.8, 0.2), (1, 'CREEK-1', '2026-01-01', 3, 2, 1), (1, 'CREEK-2', '2026-01-01', 2, 0.5, null), (2, 'CREEK-3', '2026-01-01', 1, 1, null);"
    Private Const Curve As String = "flow_method=stage using cross-section curve"

    <Fact>
    Public Sub InstantFlowComesFromTheNewestCoefficientsWithAndWithoutIntercept()
        Dim host As New Host(Coefficients)
        Dim flow As EddTable = host.Efd.Tables("Flow")
        host.Load(flow, {
            Line(flow, "location_code=CREEK-1", Curve, "gauge=3", "gauge_unit=ft"),
            Line(flow, "location_code=CREEK-2", Curve, "gauge=4", "gauge_unit=m", "remark=staff gauge"),
            Line(flow, "location_code=CREEK-3", Curve, "gauge=1", "gauge_unit=m")})

        Dim withC As DataRow = flow.Rows(0)
        ' 12 matches a × (gauge − c)^b with the 2026 set: 3 × (3 − 1)^2 = 12; the 2025 set does
        ' not give it.
        Assert.Equal("12", withC("instant_flow").ToString)
        Assert.Equal("ft3/s", withC("instant_flow_unit").ToString)
        Assert.Equal({"3", "2", "1"}, Cells(withC, "power_coefficient_a", "power_coefficient_b", "y_intercept_c"))
        Assert.Equal("EDP populated instant_flow", withC("remark").ToString)
        Dim withoutC As DataRow = flow.Rows(1)
        ' Without c the same reckoning gives 2 × 4^0.5 = 4, and the unit follows gauge_unit, so m
        ' gives m3/s.
        Assert.Equal("4", withoutC("instant_flow").ToString)
        Assert.Equal("m3/s", withoutC("instant_flow_unit").ToString)
        Assert.True(withoutC.IsNull("y_intercept_c"))
        ' The note is appended to an existing remark after "; ".
        Assert.Equal("staff gauge; EDP populated instant_flow", withoutC("remark").ToString)
        ' CREEK-3 has coefficients only for another facility.
        Assert.Equal("Coefficient A and Coefficient B not found in the database.", flow.Rows(2)("instant_flow").ToString)
    End Sub

    <Fact>
    Public Sub CoefficientsAreCachedPerLocationButANotFoundLocationIsAskedAgain()
        Dim host As New Host(Coefficients)
        Dim flow As EddTable = host.Efd.Tables("Flow")
        host.Load(flow, {
            Line(flow, "location_code=CREEK-1", Curve, "gauge=3", "gauge_unit=ft"),
            Line(flow, "location_code=CREEK-4", Curve, "gauge=3", "gauge_unit=ft")})
        ' Replacing the table between loads shows what the second load takes from a cache and what
        ' it reads again.
        host.Execute("delete from dt_flow; insert into dt_flow values (1, 'CREEK-4', '2026-01-01', 2, 0.5, null);")

        host.Load(flow, {
            Line(flow, "location_code=CREEK-1", Curve, "gauge=4", "gauge_unit=ft", "remark=EDP populated instant_flow"),
            Line(flow, "location_code=CREEK-4", Curve, "gauge=4", "gauge_unit=ft")})

        ' CREEK-1 is worked from its cached set although that set is now deleted: 3 × (4 − 1)^2 =
        ' 27; the remark already holds the note, so the note is not added twice.
        Assert.Equal("27", flow.Rows(2)("instant_flow").ToString)
        Assert.Equal("EDP populated instant_flow", flow.Rows(2)("remark").ToString)
        ' CREEK-4 was not found in the first load, so it is looked up again and finds the new set:
        ' 2 × 4^0.5 = 4.
        Assert.Equal("4", flow.Rows(3)("instant_flow").ToString)
    End Sub

    <Fact>
    Public Sub RowsThatAreNotToBeCalculatedAreLeftAlone()
        Dim host As New Host(Coefficients)
        Dim flow As EddTable = host.Efd.Tables("Flow")
        host.Load(flow, {
            Line(flow, "measurement_start_date=# CREEK-1", "location_code=CREEK-1", Curve, "gauge=3", "gauge_unit=ft"),
            Line(flow, "location_code=CREEK-1", Curve, "gauge=3", "gauge_unit=ft", "instant_flow=10"),
            Line(flow, "location_code=CREEK-1", "flow_method=velocity-area", "gauge=3", "gauge_unit=ft"),
            Line(flow, "location_code=CREEK-1", Curve, "gauge=high", "gauge_unit=ft"),
            Line(flow, "location_code=CREEK-1", Curve, "gauge=3")})

        ' Left blank, in order: a row whose measurement_start_date starts with the comment
        ' indicator #, a flow_method other than the curve, a gauge that is not a number, and a
        ' missing gauge_unit; the entered 10 is kept.
        Assert.Equal({"", "10", "", "", ""}, Column(flow, "instant_flow"))

        ' With no connection the coefficients cannot be read, and the row is left blank instead of
        ' the load failing.
        host.Efd.package.Connection = Nothing
        host.Load(flow, {Line(flow, "location_code=CREEK-1", Curve, "gauge=3", "gauge_unit=ft")})
        Assert.True(flow.Rows(5).IsNull("instant_flow"))
    End Sub
End Class
