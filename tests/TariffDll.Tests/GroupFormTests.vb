Imports TariffDll

Public Class GroupFormTests

    Private Const Groups As String = "INSERT INTO tblValueList (tValue, tDescriptor) VALUES ('SURG', 'Type_Procedure'), ('MED', 'Type_Procedure'), ('BASIC', 'Type_Basic');" &
        "INSERT INTO tblTariffGroup (tTariffCode, Des, Type_Procedure, Type_Basic) VALUES ('T2', 'Two', 'MED', 'BASIC'), ('T1', 'One', 'SURG', NULL), ('T3', 'Three', 'SURG', 'BASIC')"

    Private Shared Function Codes(grid As DataGridView) As String()
        Return grid.Rows.Cast(Of DataGridViewRow).Select(Function(r) CStr(r.Cells(0).Value)).ToArray()
    End Function

    ' Types a value into a cell of the first row, then moves to the next row.
    Private Shared Sub EditAndLeave(grid As DataGridView, column As Integer, value As String)
        grid.CurrentCell = grid(column, 0)
        grid.BeginEdit(True)
        grid.EditingControl.Text = value
        grid.NotifyCurrentCellDirty(True)
        grid.CurrentCell = grid(column, 1)
        Application.DoEvents()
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
        Dim status As String = Nothing
        Harness.OnUi(Sub()
                         Dim f As New frmTariffGroup()
                         f.Show()
                         EditAndLeave(Part(Of DataGridView)(f, "DataGridView1"), 3, "BASIC")
                         status = Part(Of ToolStripStatusLabel)(f, "ToolStripStatusLabel1").Text
                     End Sub)
        Assert.Equal("Record T1 modified and saved", status)
        Assert.Equal("BASIC", Harness.Query("EMED", "SELECT Type_Basic FROM tblTariffGroup WHERE tTariffCode = 'T1'").Rows(0)(0))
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
                         EditAndLeave(grid, 2, value)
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
                         Raise(grid, "OnColumnHeaderMouseClick", New DataGridViewCellMouseEventArgs(2, -1, 5, 5, New MouseEventArgs(MouseButtons.Left, 1, 5, 5, 0)))
                         Dim list As ListBox = grid.Controls.OfType(Of ListBox)().Single()
                         Assert.Equal({"(All)", "MED", "SURG"}, list.Items.Cast(Of String).ToArray())
                         list.SelectedItem = "SURG"
                         Assert.Equal({"T1", "T3"}, Codes(grid))
                         Raise(grid, "OnColumnHeaderMouseClick", New DataGridViewCellMouseEventArgs(2, -1, 5, 5, New MouseEventArgs(MouseButtons.Left, 1, 5, 5, 0)))
                         grid.Controls.OfType(Of ListBox)().Single().SelectedItem = "(All)"
                         Assert.Equal({"T1", "T2", "T3"}, Codes(grid))
                     End Sub)
    End Sub

End Class
