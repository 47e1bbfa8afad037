Imports TariffDll

Public Class AddFormTests

    Private Const Disciplines As String = "INSERT INTO lstHCPTypes (Des1, tDes2, tDescriptor, tPickList) VALUES ('014', 'GP', 'HCP', '014 - GP'), ('054', 'Dentist', 'HCP', '054 - Dentist')"

    Private Shared Function Open() As frmTariffAdd
        Dim f As New frmTariffAdd()
        f.Show()
        Part(Of TextBox)(f, "TextBox1").Text = "T100"
        Part(Of TextBox)(f, "TextBox2").Text = "Consultation"
        Part(Of TextBox)(f, "TextBox3").Text = "001"
        Part(Of ComboBox)(f, "ComboBox1").SelectedIndex = 0
        Application.DoEvents()
        Return f
    End Function

    Private Shared Function Grid(f As frmTariffAdd) As DataGridView
        Return Part(Of DataGridView)(f, "DataGridView1")
    End Function

    <Fact>
    Public Sub OpeningFillsTheDiciplineList()
        Harness.Reset(renvatro:=Disciplines)
        Harness.OnUi(Sub()
                         Dim combo As ComboBox = Part(Of ComboBox)(Open(), "ComboBox1")
                         Assert.Equal(2, combo.Items.Count)
                     End Sub)
    End Sub

    Private Shared Function SavedCodes() As String()
        Return Harness.Query("RENVATRO", "SELECT tTariffCode FROM tblTariff ORDER BY id").Rows.Cast(Of DataRow).Select(Function(r) CStr(r(0))).ToArray()
    End Function

    <Fact>
    Public Sub ARowLeftWithEmptyCellsIsMarkedAndBlocksSave()
        Harness.Reset(renvatro:=Disciplines)
        Dim messages As New List(Of String)
        Dim errorText As String = Nothing
        Harness.OnUi(Sub()
                         Dim f As frmTariffAdd = Open()
                         Grid(f).CurrentCell = Grid(f)(1, 0)
                         Raise(Grid(f), "OnRowValidating", New DataGridViewCellCancelEventArgs(1, Grid(f).CurrentRow.Index))
                         errorText = Grid(f).CurrentRow.ErrorText
                         Part(Of ToolStripButton)(f, "ts_AddNew").PerformClick()
                         Part(Of ToolStripButton)(f, "ts_Save").PerformClick()
                     End Sub, messages)
        Assert.Matches("^This row contains \d+ errors\.$", errorText)
        Assert.Equal({"The current row has errors which must be fixed before a new row can be added", "Record has errors - Can not be saved at this time"}, messages)
        Assert.Empty(SavedCodes())
    End Sub

End Class
