Imports System.Data.SqlClient
Imports TariffDll

''' <summary>
''' Each test starts from the database state that Harness.Reset leaves, so no test relies on rows
''' written by another test.
''' </summary>
Public Class AdapterTests

    <Fact>
    Public Sub SchemeTableAdapterInsertsReadsUpdatesAndDeletes()
        Harness.Reset()
        Dim adapter As New dsTariff_1TableAdapters.tblSchemeTableTableAdapter()
        Assert.Equal(1, adapter.Insert("001", Nothing, "Gold", Nothing, Nothing, "A", #2024-01-01#, Nothing, "M", 7, "me", Nothing, "pc"))
        Dim table As dsTariff_1.tblSchemeTableDataTable = adapter.GetData()
        Dim row As dsTariff_1.tblSchemeTableRow = table(0)
        Assert.Equal("Gold", row.tSchemeName)
        Assert.Equal(#2024-01-01#, row.dDateFrom)
        Assert.True(row.IstXrefCodeNull())
        row.tSchemeName = "Silver"
        ' Update writes only rows whose state has changed, so the one renamed row yields 1. The
        ' Fill that follows re-reads the table to show the change reached the database, not just
        ' the row in memory.
        Assert.Equal(1, adapter.Update(table))
        Assert.Equal("Silver", row.tSchemeName)
        adapter.Fill(table)
        Assert.Equal("Silver", table(0).tSchemeName)
        ' Delete only marks the row as Deleted, so the next Update is what issues the delete,
        ' after which GetData returns no rows.
        table(0).Delete()
        Assert.Equal(1, adapter.Update(table))
        Assert.Empty(adapter.GetData())
    End Sub

    <Fact>
    Public Sub DistinctSchemesShowCodeAndNameAndLeaveOutTheDummyScheme()
        ' Two identical Gold rows and a 99999999 row are seeded. The single expected entry shows
        ' that FillByDistinctScheme folds the duplicates, leaves that code out, and joins code and
        ' name with " - " in ComboDisplay.
        Harness.Reset(renvatro:="INSERT INTO tblSchemeTable (tSchemeCode, tSchemeName) VALUES ('001', 'Gold'), ('001', 'Gold'), ('99999999', 'Dummy')")
        Dim table As New dsTariff_1.tblSchemeTableDataTable()
        Dim adapter As New dsTariff_1TableAdapters.tblSchemeTableTableAdapter()
        adapter.FillByDistinctScheme(table)
        Assert.Equal({"001 - Gold"}, table.Select().Select(Function(r) CStr(r("ComboDisplay"))).ToArray())
    End Sub

    <Fact>
    Public Sub UnitTableAdapterInsertsAndUpdatesNewRows()
        Harness.Reset()
        Dim adapter As New dsTariff_1TableAdapters.tblUnitTableAdapter()
        Assert.Equal(1, adapter.Insert(1, 2, "T1", #2024-01-01#, Nothing, 10.5D, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, 1D))
        Dim table As dsTariff_1.tblUnitDataTable = adapter.GetData()
        Assert.Equal(10.5D, CDec(table(0)("nNHRPLamt")))
        ' A row added straight to the table is in Added state, so Update inserts it and reports 1,
        ' leaving two rows.
        table.AddtblUnitRow(2, 1, "T2", #2024-02-01#, #2024-12-31#, 1D, 2D, 0D, 0D, 0D, 0D, 0D, 1D)
        Assert.Equal(1, adapter.Update(table))
        Assert.Equal(2, adapter.GetData().Count)
    End Sub

    <Fact>
    Public Sub InsertBreakingNotNullReachesTheCallerAsSqlException()
        Harness.Reset()
        Dim adapter As New dsTariff_1TableAdapters.tblSchemeTableTableAdapter()
        Dim table As New dsTariff_1.tblSchemeTableDataTable()
        ' Allowing DBNull on the dataset column means the null name is refused only by the
        ' database, so its SqlException must reach the caller through Update.
        table.tSchemeNameColumn.AllowDBNull = True
        table.Rows.Add(Nothing, "001")
        Dim ex As SqlException = Assert.Throws(Of SqlException)(Sub() adapter.Update(table))
        Assert.Contains("NOT NULL", ex.Message)
    End Sub

End Class
