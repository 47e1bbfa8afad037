Imports TariffDll

Public Class EditFormTests

    ' 12.5 units: five characters as text, more than the dataset's string unit column holds.
    Private Const Tariff As String = "INSERT INTO tblTariff (tTariffCode, tTariffDesc, nTariffUnit, dActiveDate, tSchemeCode, fCharge) VALUES ('T100', 'Consultation', 12.5, '2024-01-01 00:00:00', '001', 'Y'), ('T100', 'Old', 3, '2023-01-01 00:00:00', '001', 'N')"

    ' Opens the dialog as a caller does, types into the description box and presses a button; with
    ' addNew, the navigator's Add New is pressed first and current holds the item then current.
    Private Shared Function Edit(startDate As String, description As String, button As String, messages As List(Of String), ByRef shown As String, Optional field As String = "TextBox2", Optional addNew As Boolean = False, Optional ByRef current As DataRowView = Nothing) As DialogResult
        Dim result As DialogResult
        Dim text As String = Nothing
        Dim added As DataRowView = Nothing
        Harness.OnUi(Sub()
                         ' The scheme, start date and tariff code in Tag are set before ShowDialog
                         ' so the dialog can load the matching row when it opens.
                         Dim f As New frmEditTariff_New() With {.xScheme = "001", .xStartDate = startDate, .Tag = "T100"}
                         ' The actions run from Shown because ShowDialog blocks until the dialog
                         ' closes. Pressing OK or Cancel inside the handler ends the modal loop,
                         ' which lets OnUi return.
                         AddHandler f.Shown, Sub()
                                                 If addNew Then
                                                     Part(Of ToolStripItem)(f, "BindingNavigatorAddNewItem").PerformClick()
                                                     added = CType(Part(Of BindingSource)(f, "TblTariffBindingSource").Current, DataRowView)
                                                 End If
                                                 Dim box As TextBox = Part(Of TextBox)(f, field)
                                                 ' The box's text is read before anything is typed,
                                                 ' so shown holds what the dialog loaded.
                                                 text = box.Text
                                                 box.Focus()
                                                 ' Passing Nothing as the description leaves the box
                                                 ' untouched, for tests that only read the loaded
                                                 ' text or cancel.
                                                 If description IsNot Nothing Then box.Text = description
                                                 Part(Of Button)(f, button).PerformClick()
                                             End Sub
                         result = f.ShowDialog()
                     End Sub, messages)
        ' The values are copied out only after OnUi returns, because a lambda cannot capture ByRef
        ' parameters.
        shown = text
        current = added
        Return result
    End Function

    Private Shared Function SavedDescription() As String
        Return CStr(Harness.Query("RENVATRO", "SELECT tTariffDesc FROM tblTariff WHERE dActiveDate = '2024-01-01 00:00:00'").Rows(0)(0))
    End Function

    <Fact>
    Public Sub OkSavesTheEditedTariff()
        Harness.Reset(renvatro:=Tariff)
        Dim messages As New List(Of String)
        Dim shown As String = Nothing
        Assert.Equal(DialogResult.OK, Edit("2024-01-01", "Follow-up", "OK_Button", messages, shown))
        Assert.Empty(messages)
        Assert.Equal("Consultation", shown)
        Assert.Equal("Follow-up", SavedDescription())
        ' The units, which were not edited, still read 12.5 after the save.
        Assert.Equal(12.5D, CDec(Harness.Query("RENVATRO", "SELECT nTariffUnit FROM tblTariff WHERE dActiveDate = '2024-01-01 00:00:00'").Rows(0)(0)))
    End Sub

    <Fact>
    Public Sub AddNewOnTheNavigatorLeavesTheLoadedTariffAlone()
        Harness.Reset(renvatro:=Tariff)
        Dim messages As New List(Of String)
        Dim current As DataRowView = Nothing
        Edit("2024-01-01", "New consultation", "OK_Button", messages, Nothing, addNew:=True, current:=current)
        ' After Add New, the typed description goes into a new Added row, and its save fails with
        ' the database-problem message. The loaded row keeps its description.
        Assert.StartsWith("There was a problem updating the database", Assert.Single(messages))
        Assert.Equal(DataRowState.Added, current.Row.RowState)
        Assert.Equal("New consultation", current("tTariffDesc"))
        Assert.Equal("Consultation", SavedDescription())
    End Sub

    <Fact>
    Public Sub AStartDateThatDoesNotParseShowsNoTariff()
        Harness.Reset(renvatro:=Tariff)
        Dim messages As New List(Of String)
        Dim shown As String = Nothing
        Edit("not a date", Nothing, "Cancel_Button", messages, shown)
        Assert.StartsWith("Could not load the tariff", Assert.Single(messages))
        ' When the start date does not parse, nothing is loaded, so the description box is empty.
        Assert.Equal("", shown)
    End Sub

    <Fact>
    Public Sub AFailedSaveIsReportedAndReturnsCancel()
        Harness.Reset(renvatro:=Tariff)
        Dim messages As New List(Of String)
        ' Mono's binding writes an emptied box as "", not NULL, so the save is broken here with a charge
        ' flag longer than its one character.
        Assert.Equal(DialogResult.Cancel, Edit("2024-01-01", "YES", "OK_Button", messages, Nothing, "TextBox8"))
        Assert.StartsWith("There was a problem updating the database", Assert.Single(messages))
        Assert.Equal("Consultation", SavedDescription())
    End Sub

    <Fact>
    Public Sub CancelReturnsCancelAndSavesNothing()
        Harness.Reset(renvatro:=Tariff)
        ' Nothing is passed for both messages and shown, because Cancel must write nothing; only
        ' the stored description is checked.
        Assert.Equal(DialogResult.Cancel, Edit("2024-01-01", "Follow-up", "Cancel_Button", Nothing, Nothing))
        Assert.Equal("Consultation", SavedDescription())
    End Sub

End Class
