' After a cell of the EZEDD grid is edited, dependent cells re-show their errors, and a picked
' Cas_Rn fills Chemical_Name.
Public Class GridTests
    ''' <summary>
    ''' xUnit makes a new instance for each test, so each test gets its own in-memory database and
    ''' loaded row; type FD needs a parent sample, and N does not.
    ''' </summary>
    Private ReadOnly host As New Host("insert into rt_sample_type values ('N', 'N'), ('FD', 'Y');")
    Private ReadOnly main As EddTable = host.Efd.Tables("QuareRex")
    Private ReadOnly edp As New Edp()

    Public Sub New()
        host.Load(main, {Line(main, "Sys_Sample_Code=S-1", "Sample_Type_Code=N", "Cas_Rn=7440-50-8", "Chemical_Name=Copper")})
    End Sub

    ''' <summary>
    ''' This follows the grid's order: the value is written first, which raises the table's
    ''' ColumnChanged, and only then is Grid_AfterCellUpdate called.
    ''' </summary>
    Private Sub Edit(grid As Grid, key As String, value As Object)
        Dim cell As GridCell = grid.Rows(0).Cells(key)
        cell.Value = value
        host.Handler.Grid_AfterCellUpdate(grid, New CellEventArgs(cell), edp)
    End Sub

    Private Shared Function Shown(grid As Grid, ParamArray keys() As String) As String()
        ' ErrorText changes only when Edp.AfterCellUpdate copies a row's column error into the
        ' cell, so this shows which cells the handler re-showed.
        Return keys.Select(Function(key) grid.Rows(0).Cells(key).ErrorText).ToArray()
    End Function

    <Fact>
    Public Sub EditedCellsReShowTheErrorsOfTheCellsTheyRuleOn()
        Dim grid As New Grid("EZEDD", main)
        Dim err02 As String = host.Handler.ErrorMessage(EddErrors.ERR02)

        ' FD needs a parent sample, so the empty parent_sample_code shows ERR01 although another
        ' cell was edited.
        Edit(grid, "Sample_Type_Code", "FD")
        Assert.Equal({host.Handler.ErrorMessage(EddErrors.ERR01)}, Shown(grid, "parent_sample_code"))

        Edit(grid, "survey_type", "BATHY")
        ' A survey_type makes the other three survey columns required, so they show ERR02 while
        ' survey_type itself shows none; clearing it clears all three.
        Assert.Equal({err02, "", err02, err02}, Shown(grid, "subfacility_code", "survey_type", "survey_date", "observ_number"))
        Edit(grid, "survey_type", DBNull.Value)
        Assert.Equal({"", "", "", ""}, Shown(grid, "subfacility_code", "survey_type", "survey_date", "observ_number"))
    End Sub

    <Fact>
    Public Sub PickingACasRnFillsTheChemicalName()
        Dim grid As New Grid("EZEDD", main)
        Dim chemicals As New DataTable()
        chemicals.Columns.Add("cas_rn")
        chemicals.Columns.Add("chemical_name")
        chemicals.Rows.Add("7440-50-8", "Copper")
        chemicals.Rows.Add("7439-92-1", "Lead")
        Dim list As New GridValueList()
        grid.Rows(0).Cells("Cas_Rn").Column.ValueList = list

        ' With no row picked in the value list, Chemical_Name keeps its old value.
        Edit(grid, "Cas_Rn", "7439-92-1")
        Assert.Equal("Copper", main.Rows(0)("Chemical_Name").ToString)
        ' Rows(1) of the chemicals grid is the Lead row, so picking it and editing again writes
        ' Lead.
        list.SelectedRow = New Grid("chemicals", chemicals).Rows(1)
        Edit(grid, "Cas_Rn", "7439-92-1")
        Assert.Equal("Lead", main.Rows(0)("Chemical_Name").ToString)
    End Sub

    <Fact>
    Public Sub AGridOverAnotherTableTriggersNeither()
        Dim other As New DataTable("Other")
        For Each column As DataColumn In main.Columns
            other.Columns.Add(column.ColumnName)
        Next
        other.Rows.Add(main.Rows(0).ItemArray).SetColumnError("parent_sample_code", "an error that is not re-shown")
        Dim grid As New Grid("Other", other)
        grid.Rows(0).Cells("Cas_Rn").Column.ValueList = New GridValueList With {.SelectedRow = New Grid("EZEDD", main).Rows(0)}

        ' On a grid not named EZEDD, over a table outside the format, neither rule acts: the
        ' hand-set error is not re-shown, and the picked Copper row does not overwrite Lead.
        Edit(grid, "Sample_Type_Code", "FD")
        Edit(grid, "Cas_Rn", "7439-92-1")
        Edit(grid, "Chemical_Name", "Lead")
        Edit(grid, "Cas_Rn", "7440-50-8")
        Assert.Equal({""}, Shown(grid, "parent_sample_code"))
        Assert.Equal("Lead", other.Rows(0)("Chemical_Name").ToString)
    End Sub
End Class
