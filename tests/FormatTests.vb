Imports System.IO

' The EDD format QuareRex, its typed tables, rows and row events, written to XML and read back.
Public Class FormatTests
    <Fact>
    Public Sub TypedRowsOfEveryTableGoThroughXml()
        ' QuareRex is a typed DataSet, with a typed table, row class and row-changed event for
        ' each table.
        Dim format As New QuareRex()
        Dim changed As New List(Of QuareRex.Flow_MeasurementRowChangeEvent)
        ' Every Flow_MeasurementRowChanged event is collected, so the test can check that adding
        ' one row raised only one event, with action Add.
        AddHandler format.Flow_Measurement.Flow_MeasurementRowChanged, Sub(sender, e) changed.Add(e)

        format.Locations.AddLocationsRow("CREEK-1", 500100.5, 4100200.25, "-118.2", "34.1", "Creek one", "stream", "UTM_11N", "")
        format.QuareRex.AddQuareRexRow("FAC-1", "Upstream", "S-1", #2026-05-01#, #2026-05-01 09:30#, "LB", "LAB1", "L-1", "N", "", "", "E200.8", "7440-50-8", "Copper", "12.5", "", "ug/L", "TRG", "Y", 1D, 1D, "WS", "T", "", #2026-05-03#, #2026-05-03 14:00#, "", "", #2026-05-02#, #2026-05-02 08:00#, "", "", "", "", "", "", "CREEK-1", "", "", #2026-05-01#, "", "")
        format.Flow.AddFlowRow(#2026-05-01 08:00#, #2026-05-01 09:00#, "CREEK-1", "S-1", "curve", 1D, "m", 3D, "ft", 2D, "m", 0.5D, "m/s", 0D, "", 12D, "ft3/s", 0D, "", 0D, "", "", "", "", "", 3D, 2D, 1D)
        Dim measurement As QuareRex.Flow_MeasurementRow = format.Flow_Measurement.NewFlow_MeasurementRow()
        measurement.measurement_date_time = #2026-05-02 10:00#
        measurement.location_code = "RIVER-1"
        measurement.station = "1"
        measurement.interval = 2D
        measurement.velocity = 0.5D
        format.Flow_Measurement.AddFlow_MeasurementRow(measurement)

        Assert.Equal(DataRowAction.Add, Assert.Single(changed).Action)
        Assert.Same(measurement, changed(0).Row)
        Assert.True(measurement.Isinterval_flowNull())
        ' Reading a null column through its typed property throws StrongTypingException, so
        ' Isinterval_flowNull must be checked first.
        Assert.Throws(Of StrongTypingException)(Function() measurement.interval_flow)

        Dim xml As New StringWriter()
        ' WriteSchema puts the schema into the XML, so ReadXml restores the column types, and the
        ' decimal and date values come back typed.
        format.WriteXml(xml, XmlWriteMode.WriteSchema)
        Dim readBack As New QuareRex()
        readBack.ReadXml(New StringReader(xml.ToString()))

        Assert.Equal("Creek one", readBack.Locations(0).loc_name)
        Assert.Equal("Copper", readBack.QuareRex(0).Chemical_Name)
        Assert.Equal(12D, readBack.Flow(0).instant_flow)
        Dim back As QuareRex.Flow_MeasurementRow = readBack.Flow_Measurement(0)
        Assert.Equal("RIVER-1", back.location_code)
        Assert.Equal(#2026-05-02 10:00#, back.measurement_date_time)
        Assert.Equal(0.5D, back.velocity)
        ' interval_unit was never set, yet it reads m after the round trip, so m is the column's
        ' default value.
        Assert.Equal("m", back.interval_unit)
        Assert.True(back.Isinterval_flowNull())
    End Sub
End Class
