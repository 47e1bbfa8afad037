Imports TariffDll

Public Class AddFormTests

    ''' <summary>
    ''' Two disciplines are seeded. The header checks expect "014", which is the first of them, to
    ''' be the one preselected.
    ''' </summary>
    Private Const Disciplines As String = "INSERT INTO lstHCPTypes (Des1, tDes2, tDescriptor, tPickList) VALUES ('014', 'GP', 'HCP', '014 - GP'), ('054', 'Dentist', 'HCP', '054 - Dentist')"

    ' Opens the screen, fills the header fields but the discipline, which the list preselects, and
    ' enters the grid, which adds the first row.
    Private Shared Function Open(Optional enterGrid As Boolean = True) As frmTariffAdd
        Dim f As New frmTariffAdd()
        ' The form must be shown before its boxes take text and the grid takes focus. DoEvents
        ' then lets pending window messages run before the grid is entered.
        f.Show()
        Part(Of TextBox)(f, "TextBox1").Text = "T100"
        Part(Of TextBox)(f, "TextBox2").Text = "Consultation"
        Part(Of TextBox)(f, "TextBox3").Text = "001"
        Application.DoEvents()
        ' With enterGrid False the grid is never entered and stays empty, so the form can be
        ' inspected before any row exists.
        If enterGrid Then Grid(f).Focus()
        Return f
    End Function

    Private Shared Function Grid(f As frmTariffAdd) As DataGridView
        Return Part(Of DataGridView)(f, "DataGridView1")
    End Function

    Private Shared Sub Click(f As frmTariffAdd, item As String)
        ' PerformClick runs the item's click handlers just as a user's click would, so toolbar and
        ' context-menu commands go through the form's own code.
        Part(Of ToolStripItem)(f, item).PerformClick()
    End Sub

    ' Types a value into every empty visible cell of the current row, as a user completing it.
    Private Shared Sub Complete(f As frmTariffAdd)
        Dim row As DataGridViewRow = Grid(f).CurrentRow
        ' The grid is bound through DataRowView items, so each column's data type is read from the
        ' underlying DataTable through DataPropertyName.
        Dim table As DataTable = DirectCast(row.DataBoundItem, DataRowView).Row.Table
        For Each cell As DataGridViewCell In row.Cells
            ' Only visible empty cells are filled. The hidden amount columns are left to the
            ' form's own row check.
            If cell.Visible AndAlso Len(cell.Value.ToString()) = 0 Then
                Dim type As Type = table.Columns(cell.OwningColumn.DataPropertyName).DataType
                ' Strings get "Y" (one character, short enough for a flag column), dates get 31
                ' Dec 2024, and any other type gets 1. Each value is boxed so the nested If yields
                ' an Object.
                cell.Value = If(type Is GetType(String), CObj("Y"), If(type Is GetType(Date), CObj(#2024-12-31#), CObj(1)))
            End If
        Next
    End Sub

    Private Shared Function Header(row As DataGridViewRow) As String
        ' The four header-derived cells are joined with "|", for example
        ' "T100|001|Consultation|014", so a single string comparison checks them all.
        Return String.Join("|", {"dgv_Tariff", "dgv_Scheme", "dgv_TariffDescription", "dgv_Dicipline"}.Select(Function(c) row.Cells(c).Value.ToString()))
    End Function

    Private Shared Function SavedCodes() As String()
        ' Saved rows are read directly from tblTariff in id order as "code/scheme", so assertions
        ' see what reached the database rather than what the grid holds.
        Return Harness.Query("RENVATRO", "SELECT tTariffCode, tSchemeCode FROM tblTariff ORDER BY id").Rows.Cast(Of DataRow).Select(Function(r) r(0).ToString() & "/" & r(1).ToString()).ToArray()
    End Function

    <Fact>
    Public Sub OpeningFillsTheDiciplineList()
        Harness.Reset(renvatro:=Disciplines)
        Harness.OnUi(Sub()
                         Dim combo As ComboBox = Part(Of ComboBox)(Open(False), "ComboBox1")
                         ' Because the grid was never entered, the count reflects only the list
                         ' loaded on opening, which holds both seeded disciplines.
                         Assert.Equal(2, combo.Items.Count)
                     End Sub)
    End Sub

    <Fact>
    Public Sub EnteringTheGridAndAddAnotherAddRowsPrefilledFromTheHeader()
        Harness.Reset(renvatro:=Disciplines)
        Harness.OnUi(Sub()
                         Dim f As frmTariffAdd = Open()
                         ' Entering the grid created row 0 and made it current. Add Another then
                         ' moves to a new row 1, and both rows must carry the header values and
                         ' the date picker's date.
                         Assert.Equal(0, Grid(f).CurrentRow.Index)
                         Click(f, "ts_AddNew")
                         Assert.Equal(1, Grid(f).CurrentRow.Index)
                         For Each row As DataGridViewRow In Grid(f).Rows.Cast(Of DataGridViewRow).Take(2)
                             Assert.Equal("T100|001|Consultation|014", Header(row))
                             Assert.Equal(Part(Of DateTimePicker)(f, "DateTimePicker1").Value, row.Cells("dgv_StartDate").Value)
                         Next
                     End Sub)
    End Sub

    <Fact>
    Public Sub ARowLeftWithEmptyCellsIsMarkedAndBlocksAddAnotherAndSave()
        Harness.Reset(renvatro:=Disciplines)
        Dim messages As New List(Of String)
        Dim errorText As String = Nothing
        Dim newLine As String = Nothing
        Harness.OnUi(Sub()
                         Dim f As frmTariffAdd = Open()
                         ' The grid's new-row line adds a prefilled row too; leaving row 0 for it marks row 0.
                         Grid(f).CurrentCell = Grid(f)(1, Grid(f).NewRowIndex)
                         ' The header of the new-row line is read while that line is current,
                         ' before the move back marks row 0.
                         newLine = Header(Grid(f).CurrentRow)
                         Grid(f).CurrentCell = Grid(f)(1, 0)
                         ' ErrorText is read after leaving and returning to the row. The pattern
                         ' accepts any count, for example "This row contains 3 errors.".
                         errorText = Grid(f).CurrentRow.ErrorText
                         Click(f, "ts_AddNew")
                         ' While row 0 is marked, both commands are refused, each with its own
                         ' message in this order, and nothing is written.
                         Click(f, "ts_Save")
                     End Sub, messages)
        Assert.Equal("T100|001|Consultation|014", newLine)
        Assert.Matches("^This row contains \d+ errors\.$", errorText)
        Assert.Equal({"The current row has errors which must be fixed before a new row can be added", "Record has errors - Can not be saved at this time"}, messages)
        Assert.Empty(SavedCodes())
    End Sub

    <Fact>
    Public Sub EnteringTheGridAgainAddsNoRowWhileTheCurrentRowHasErrors()
        Harness.Reset(renvatro:=Disciplines)
        Dim count As Integer
        Harness.OnUi(Sub()
                         Dim f As frmTariffAdd = Open()
                         ' The test leaves the grid for TextBox2 and re-enters it twice. The
                         ' binding source still holds one row, so entering again adds nothing
                         ' while the incomplete row has errors.
                         For i As Integer = 1 To 2
                             Part(Of TextBox)(f, "TextBox2").Focus()
                             Grid(f).Focus()
                         Next
                         count = Part(Of BindingSource)(f, "bsTariff").Count
                     End Sub)
        Assert.Equal(1, count)
    End Sub

    <Fact>
    Public Sub SaveRecordRightAfterAnIncompleteRowChecksItFirst()
        Harness.Reset(renvatro:=Disciplines)
        Dim messages As New List(Of String)
        ' Save is clicked straight after Open, so the only row is the untouched one created by
        ' entering the grid.
        Harness.OnUi(Sub() Click(Open(), "ts_Save"), messages)
        Assert.Equal({"Record has errors - Can not be saved at this time"}, messages)
        Assert.Empty(SavedCodes())
    End Sub

    <Fact>
    Public Sub SaveRecordWritesCompleteRows()
        Harness.Reset(renvatro:=Disciplines)
        Dim messages As New List(Of String)
        Harness.OnUi(Sub()
                         Dim f As frmTariffAdd = Open()
                         Complete(f)
                         Click(f, "ts_AddNew")
                         Complete(f)
                         ' The units are typed into the cell, which is still in edit when Save Record is clicked.
                         Grid(f).CurrentCell = Grid(f)("DataGridViewTextBoxColumn2", 1)
                         Grid(f).BeginEdit(True)
                         Grid(f).EditingControl.Text = "5"
                         Click(f, "ts_Save")
                     End Sub, messages)
        Assert.Equal({"Record/s added"}, messages)
        ' Both complete rows are written, each carrying the header's T100 and 001.
        Assert.Equal({"T100/001", "T100/001"}, SavedCodes())
        ' The row check sets the hidden amounts to 0.
        Assert.Equal({5D, 0D}, Harness.Query("RENVATRO", "SELECT nTariffUnit, nSADAAmt FROM tblTariff ORDER BY id").Rows(1).ItemArray.Select(Function(v) CDec(v)))
    End Sub

    <Fact>
    Public Sub ValidatingTheFormSavesThePendingRows()
        Harness.Reset(renvatro:=Disciplines)
        Harness.OnUi(Sub()
                         Dim f As frmTariffAdd = Open()
                         Complete(f)
                         ' OnValidated is raised directly, without a focus change. The complete
                         ' row is then saved even though Save was never clicked.
                         Raise(f, "OnValidated", EventArgs.Empty)
                     End Sub)
        Assert.Equal({"T100/001"}, SavedCodes())
    End Sub

    <Fact>
    Public Sub DeleteDropsUnsavedRowsAndSavedRowsLeaveTblTariffAtSave()
        Harness.Reset(renvatro:=Disciplines)
        Dim saved As String() = Nothing
        Dim left As New List(Of Integer)
        Harness.OnUi(Sub()
                         Dim f As frmTariffAdd = Open()
                         Complete(f)
                         ' The first row is saved before any other change, so deleting it later
                         ' must also remove it from tblTariff.
                         Click(f, "ts_Save")
                         saved = SavedCodes()
                         Click(f, "ts_AddNew")
                         ' The current row, the last one, selected by its header.
                         ClickCell(Grid(f), -1, 1)
                         ' Deleting the unsaved new row drops it from the binding source, leaving
                         ' only the saved row, so the count is 1.
                         Click(f, "cmiDelete")
                         left.Add(Part(Of BindingSource)(f, "bsTariff").Count)
                         ' A click on the remaining row, then its own deletion.
                         ClickCell(Grid(f), 3, 0)
                         ClickCell(Grid(f), -1, 0)
                         ' Deleting the saved row empties the source. The Save that follows
                         ' removes it from tblTariff, so SavedCodes ends empty although it held
                         ' "T100/001" after the first save.
                         Click(f, "cmiDelete")
                         left.Add(Part(Of BindingSource)(f, "bsTariff").Count)
                         Click(f, "ts_Save")
                     End Sub, New List(Of String))
        Assert.Equal({"T100/001"}, saved)
        Assert.Equal({1, 0}, left)
        Assert.Empty(SavedCodes())
    End Sub

    <Fact>
    Public Sub CopyPutsTheVisibleCellsOfARowSelectedByItsHeaderOnTheClipboard()
        Harness.Reset(renvatro:=Disciplines)
        Dim copied As String() = Nothing
        Dim expected As String() = Nothing
        Harness.OnUi(Sub()
                         Dim f As frmTariffAdd = Open()
                         ' A units value on row 0 makes the fifth copied field a known "2".
                         Grid(f)("DataGridViewTextBoxColumn2", 0).Value = 2
                         Click(f, "ts_AddNew")
                         ClickCell(Grid(f), -1, 0)
                         Click(f, "cmiCopy")
                         copied = Clipboard.GetText().Split(vbTab)
                         ' The row header's empty text, then the visible cells only.
                         expected = {""}.Concat(Grid(f).Rows(0).Cells.Cast(Of DataGridViewCell).Where(Function(c) c.Visible).Select(Function(c) CStr(c.FormattedValue))).ToArray()
                     End Sub)
        ' The first five fields fix the visible column order: header text, scheme, tariff code,
        ' description, units.
        Assert.Equal({"", "001", "T100", "Consultation", "2"}, copied.Take(5))
        ' The whole line must match the formatted values of the visible cells, so no hidden
        ' column's value is copied.
        Assert.Equal(expected, copied)
    End Sub

    <Fact>
    Public Sub CopiedCellsAcrossHiddenColumnsPasteIntoTheSameColumns()
        Harness.Reset(renvatro:=Disciplines)
        Dim pasted As Object() = Nothing
        Harness.OnUi(Sub()
                         Dim f As frmTariffAdd = Open()
                         ' Known values at both ends of the copied range let the test check where
                         ' each value lands.
                         Grid(f)("DataGridViewTextBoxColumn5", 0).Value = 5
                         Grid(f)("DataGridViewTextBoxColumn9", 0).Value = "Y"
                         Click(f, "ts_AddNew")
                         ' Amount to Unit Flag of the first row, with the hidden amounts between them.
                         Clipboard.Clear()
                         Grid(f).CurrentCell = Grid(f)("DataGridViewTextBoxColumn5", 0)
                         ' Selecting column 9 together with the current cell in column 5 gives a
                         ' selection that spans the hidden columns.
                         Grid(f)("DataGridViewTextBoxColumn9", 0).Selected = True
                         Click(f, "cmiCopy")
                         Grid(f).CurrentCell = Grid(f)("DataGridViewTextBoxColumn5", 1)
                         ' The right-click on the target cell opens the context menu there, as a
                         ' user would, before Paste is chosen.
                         ClickCell(Grid(f), Grid(f).CurrentCell.ColumnIndex, 1, MouseButtons.Right)
                         Click(f, "cmiPaste")
                         pasted = {Grid(f)("DataGridViewTextBoxColumn5", 1).Value, Grid(f)("DataGridViewTextBoxColumn9", 1).Value}
                     End Sub)
        ' Row 1 gets the Decimal 5 and "Y" in the same columns as the source, so the pasted fields
        ' are not shifted into the hidden columns.
        Assert.Equal({CObj(5D), "Y"}, pasted)
    End Sub

    ' Pastes the text at the given cell of a two-row grid, as a user does: the cell is made current,
    ' then right-clicked for the menu's Paste. Returns the named cells of the grid's item rows.
    Private Shared Function Paste(text As String, column As Integer, cells As String(), Optional messages As List(Of String) = Nothing) As String()
        Dim result As String() = Nothing
        Harness.Reset(renvatro:=Disciplines)
        Harness.OnUi(Sub()
                         Dim f As frmTariffAdd = Open()
                         ' Add Another gives two item rows. The result filter below leaves out the
                         ' grid's new-row line.
                         Click(f, "ts_AddNew")
                         Clipboard.SetText(text)
                         Grid(f).CurrentCell = Grid(f)(column, 0)
                         ClickCell(Grid(f), column, 0, MouseButtons.Right)
                         Click(f, "cmiPaste")
                         ' Each item row is reported as its named cells joined by "|", so an empty
                         ' cell shows as an empty field.
                         result = Grid(f).Rows.Cast(Of DataGridViewRow).Where(Function(r) Not r.IsNewRow).Select(Function(r) String.Join("|", cells.Select(Function(c) r.Cells(c).Value.ToString()))).ToArray()
                     End Sub, messages)
        Return result
    End Function

    <Fact>
    Public Sub PasteWritesRowsFromTheSelectedCellSkippingTheTariffCodeAndDropsLinesPastTheLastRow()
        ' Three lines are pasted at column 1 into a two-row grid. The third line is dropped, and
        ' the second field of each line does not replace the tariff code, which stays T100.
        Dim rows As String() = Paste("002" & vbTab & "X1" & vbTab & "First" & Environment.NewLine & "003" & vbTab & "X2" & vbTab & "Second" & Environment.NewLine & "004" & vbTab & "X3" & vbTab & "Third", 1, {"dgv_Scheme", "dgv_Tariff", "dgv_TariffDescription"})
        Assert.Equal({"002|T100|First", "003|T100|Second"}, rows)
    End Sub

    <Fact>
    Public Sub PastePassesOverHiddenColumnsAndDropsFieldsPastTheLastColumn()
        ' Starting at grid column 10, "5" lands in DataGridViewTextBoxColumn5,
        ' DataGridViewTextBoxColumn6 stays empty, and "A" and "B" fill DataGridViewTextBoxColumn9
        ' and DataGridViewTextBoxColumn10.
        Dim rows As String() = Paste("5" & vbTab & "A" & vbTab & "B", 10, {"DataGridViewTextBoxColumn5", "DataGridViewTextBoxColumn6", "DataGridViewTextBoxColumn9", "DataGridViewTextBoxColumn10"})
        Assert.Equal("5||A|B", rows(0))
        ' Starting at grid column 29, DataGridViewTextBoxColumn22 stays empty, "7" fills
        ' DataGridViewTextBoxColumn23, and "8" is dropped because no column follows.
        rows = Paste("7" & vbTab & "8", 29, {"DataGridViewTextBoxColumn22", "DataGridViewTextBoxColumn23"})
        Assert.Equal("|7", rows(0))
    End Sub

    <Fact>
    Public Sub APastedFieldThatItsColumnRefusesAndAPasteWithNoSelectedCellAreReported()
        Dim messages As New List(Of String)
        ' "five" is refused by DataGridViewTextBoxColumn5, which stays empty, while "A" still
        ' lands in DataGridViewTextBoxColumn9. A single "Ooops" message reports the refusal.
        Dim rows As String() = Paste("five" & vbTab & "A", 10, {"DataGridViewTextBoxColumn5", "DataGridViewTextBoxColumn9"}, messages)
        Assert.Equal("|A", rows(0))
        Assert.StartsWith("Ooops......  ", Assert.Single(messages))
        ' With no cell selected (the current cell ctrl-clicked away), Paste has no cell to start from.
        messages.Clear()
        Harness.OnUi(Sub()
                         Dim f As frmTariffAdd = Open()
                         ' ClearSelection leaves no selected cell, so Paste reports an error
                         ' instead of writing anything.
                         Grid(f).ClearSelection()
                         Click(f, "cmiPaste")
                     End Sub, messages)
        Assert.StartsWith("An paste error ocurred with the following message: ", Assert.Single(messages))
    End Sub

End Class
