Imports TariffDll

Public Class GroupFormTests

    ''' <summary>
    ''' SURG and MED are listed as Type_Procedure and BASIC as Type_Basic. The groups are inserted
    ''' as T2, T1, T3, so the opening test shows the grid sorting by tariff code.
    ''' </summary>
    Private Const Groups As String = "INSERT INTO tblValueList (tValue, tDescriptor) VALUES ('SURG', 'Type_Procedure'), ('MED', 'Type_Procedure'), ('BASIC', 'Type_Basic');" &
        "INSERT INTO tblTariffGroup (tTariffCode, Des, Type_Procedure, Type_Basic) VALUES ('T2', 'Two', 'MED', 'BASIC'), ('T1', 'One', 'SURG', NULL), ('T3', 'Three', 'SURG', 'BASIC')"

    Private Shared Function Codes(grid As DataGridView) As String()
        ' The first cell holds the tariff code, so the array gives the grid's row order, including
        ' any filtering.
        Return grid.Rows.Cast(Of DataGridViewRow).Select(Function(r) CStr(r.Cells(0).Value)).ToArray()
    End Function

    ' Clicks a cell of the given row, types a value into it, then clicks the cell of the next row.
    Private Shared Sub EditAndLeave(grid As DataGridView, row As Integer, column As Integer, value As String)
        ClickCell(grid, column, row)
        ' BeginEdit followed by setting the editing control's text stands in for typing into the
        ' cell.
        grid.BeginEdit(True)
        grid.EditingControl.Text = value
        ' NotifyCurrentCellDirty marks the cell as changed, so leaving it commits and validates
        ' the typed value rather than discarding it.
        grid.NotifyCurrentCellDirty(True)
        ' Clicking the same column on the next row is what leaves the row, which triggers the
        ' form's check and save.
        ClickCell(grid, column, row + 1)
    End Sub

    <Fact>
    Public Sub OpeningListsTheGroupingsSortedByTariffCode()
        Harness.Reset(emed:=Groups)
        Harness.OnUi(Sub()
                         Dim f As New frmTariffGroup()
                         f.Show()
                         Assert.Equal({"T1", "T2", "T3"}, Codes(Part(Of DataGridView)(f, "DataGridView1")))
                     End Sub)
    End Sub

    <Fact>
    Public Sub AChangedRowIsSavedToEmedWhenLeft()
        Harness.Reset(emed:=Groups)
        Dim status As New List(Of String)
        Harness.OnUi(Sub()
                         Dim f As New frmTariffGroup()
                         f.Show()
                         ' The first row, then one that the grid did not start on.
                         For Each value As String In {"BASIC", ""}
                             ' status.Count also serves as the row index, 0 and then 1, so T1 gets
                             ' BASIC and T2 is cleared. T2 tests a row the grid did not start on.
                             EditAndLeave(Part(Of DataGridView)(f, "DataGridView1"), status.Count, 3, value)
                             status.Add(Part(Of ToolStripStatusLabel)(f, "ToolStripStatusLabel1").Text)
                         Next
                     End Sub)
        Assert.Equal({"Record T1 modified and saved", "Record T2 modified and saved"}, status)
        ' In code order, T1 is now BASIC, T2 is empty, and T3 keeps the BASIC it was seeded with.
        Assert.Equal({"BASIC", "", "BASIC"}, Harness.Query("EMED", "SELECT Type_Basic FROM tblTariffGroup ORDER BY tTariffCode").Rows.Cast(Of DataRow).Select(Function(r) r(0).ToString()))
    End Sub

    <Theory>
    <InlineData("NOPE", False)>
    <InlineData("O'Brien", False)>
    <InlineData("BASIC", True)>
    <InlineData("", True)>
    Public Sub OnlyListedOrEmptyTypesPass(value As String, passes As Boolean)
        Harness.Reset(emed:=Groups)
        Dim rowLeft As Boolean
        Dim status As String = Nothing
        Harness.OnUi(Sub()
                         Dim f As New frmTariffGroup()
                         f.Show()
                         Dim grid As DataGridView = Part(Of DataGridView)(f, "DataGridView1")
                         EditAndLeave(grid, 0, 2, value)
                         ' The cell click only moves to row 1 when the value passed the check, so
                         ' the current row tells whether it passed.
                         rowLeft = grid.CurrentCell.RowIndex = 1
                         status = Part(Of ToolStripStatusLabel)(f, "ToolStripStatusLabel1").Text
                     End Sub)
        Assert.Equal(passes, rowLeft)
        Assert.Equal(passes, status <> "Invalid value")
    End Sub

    <Fact>
    Public Sub TheAutoFilterHeaderFiltersOnThePickedValueAndAllClearsIt()
        Harness.Reset(emed:=Groups)
        Harness.OnUi(Sub()
                         Dim f As New frmTariffGroup()
                         f.Show()
                         Dim grid As DataGridView = Part(Of DataGridView)(f, "DataGridView1")
                         ' Raising OnColumnHeaderMouseClick for column 2 opens the auto-filter
                         ' list, which is added to the grid's controls as a ListBox.
                         Raise(grid, "OnColumnHeaderMouseClick", New DataGridViewCellMouseEventArgs(2, -1, 5, 5, New MouseEventArgs(MouseButtons.Left, 1, 5, 5, 0)))
                         Dim list As ListBox = grid.Controls.OfType(Of ListBox)().Single()
                         ' The list starts with "(All)", then shows the column's distinct values,
                         ' MED and SURG, in sorted order.
                         Assert.Equal({"(All)", "MED", "SURG"}, list.Items.Cast(Of String).ToArray())
                         list.SelectedItem = "SURG"
                         ' Picking SURG filters the rows at once, leaving only the two SURG
                         ' groups.
                         Assert.Equal({"T1", "T3"}, Codes(grid))
                         ' The header is clicked again to reopen the list so that "(All)" can be
                         ' picked, which restores all three rows.
                         Raise(grid, "OnColumnHeaderMouseClick", New DataGridViewCellMouseEventArgs(2, -1, 5, 5, New MouseEventArgs(MouseButtons.Left, 1, 5, 5, 0)))
                         grid.Controls.OfType(Of ListBox)().Single().SelectedItem = "(All)"
                         Assert.Equal({"T1", "T2", "T3"}, Codes(grid))
                     End Sub)
    End Sub

End Class
