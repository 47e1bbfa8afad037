Imports System.Data.SqlClient
Imports System.IO

<Assembly: CollectionBehavior(DisableTestParallelization:=True)>

' Hosts the SQL Server stand-in in-process with the schema of src/Database, points the library's
' connection strings at it, and runs the forms on a UI thread whose message boxes it reads and closes.
Public Module Harness

    Private server As SqlServer.SqlServerStandIn
    Private port As Integer

    Public Sub Start()
        If server IsNot Nothing Then Return
        Dim root As String = AppDomain.CurrentDomain.BaseDirectory
        While Not Directory.Exists(Path.Combine(root, "src", "Database"))
            root = Path.GetDirectoryName(root.TrimEnd(Path.DirectorySeparatorChar))
        End While
        server = New SqlServer.SqlServerStandIn(Path.Combine(Path.GetTempPath(), "tariff-tests-" & Guid.NewGuid().ToString("N")))
        For Each catalog As String In {"EMED", "RENVATRO"}
            server.RunScript(catalog, File.ReadAllText(Path.Combine(root, "src", "Database", catalog & ".sql")))
        Next
        port = server.Start(0)
        TariffDll.My.MySettings.Default("conEMED") = ConnectionString("EMED")
        TariffDll.My.MySettings.Default("conRENVATRO") = ConnectionString("RENVATRO")
    End Sub

    Public Function ConnectionString(catalog As String) As String
        Return "Data Source=127.0.0.1," & port & ";Initial Catalog=" & catalog & ";User ID=tariff;Password=tariff"
    End Function

    ' Empties every table, then runs the given T-SQL straight into the catalog.
    Public Sub Reset(Optional emed As String = "", Optional renvatro As String = "")
        Start()
        server.RunScript("EMED", "DELETE FROM tblValueList; DELETE FROM tblTariffGroup;" & emed)
        server.RunScript("RENVATRO", "DELETE FROM tblTariff; DELETE FROM lstHCPTypes; DELETE FROM tblSchemeTable; DELETE FROM tblUnit;" & renvatro)
    End Sub

    ' Reads through SqlClient and the stand-in, as the library does.
    Public Function Query(catalog As String, sql As String) As DataTable
        Dim table As New DataTable()
        Using adapter As New SqlDataAdapter(sql, ConnectionString(catalog))
            adapter.Fill(table)
        End Using
        Return table
    End Function

    ' Runs the action on a new UI thread; the texts of the message boxes it shows are collected
    ' into messages and each box is closed.
    Public Sub OnUi(action As Action, Optional messages As List(Of String) = Nothing)
        Dim failure As Exception = Nothing
        Dim ui As New Threading.Thread(
            Sub()
                Dim timer As New Timer() With {.Interval = 50}
                AddHandler timer.Tick, Sub() CloseMessageBoxes(messages)
                timer.Start()
                Try
                    action()
                Catch ex As Exception
                    failure = ex
                End Try
                timer.Stop()
                For Each f As Form In Application.OpenForms.Cast(Of Form).ToList()
                    f.Dispose()
                Next
            End Sub)
        ui.SetApartmentState(Threading.ApartmentState.STA)
        ui.Start()
        ui.Join()
        If failure IsNot Nothing Then Throw New Exception(failure.Message, failure)
    End Sub

    Private Sub CloseMessageBoxes(messages As List(Of String))
        For Each f As Form In Application.OpenForms.Cast(Of Form).ToList()
            If f.GetType().Name = "MessageBoxForm" AndAlso f.Visible Then
                If messages IsNot Nothing Then messages.Add(CStr(f.GetType().GetField("msgbox_text", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).GetValue(f)))
                f.Close()
            End If
        Next
    End Sub

End Module

' Finds the forms' own controls and components, which TariffDll keeps Friend.
Public Module Parts

    Public Function Part(Of T)(owner As Object, name As String) As T
        Return CType(owner.GetType().GetField("_" & name, Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).GetValue(owner), T)
    End Function

    Public Sub Raise(target As Object, method As String, ParamArray args() As Object)
        target.GetType().GetMethod(method, Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance, Nothing, args.Select(Function(a) a.GetType()).ToArray(), Nothing).Invoke(target, args)
    End Sub

    ' Presses and releases a mouse button on a cell of a grid (a row header for column -1), through
    ' the grid's own mouse handling.
    Public Sub ClickCell(grid As DataGridView, column As Integer, row As Integer, Optional button As MouseButtons = MouseButtons.Left)
        Dim r As Rectangle = If(column < 0, grid.GetRowDisplayRectangle(row, False), grid.GetCellDisplayRectangle(column, row, False))
        Dim e As New MouseEventArgs(button, 1, If(column < 0, r.X + grid.RowHeadersWidth \ 2, r.X + r.Width \ 2), r.Y + r.Height \ 2, 0)
        Raise(grid, "OnMouseDown", e)
        Raise(grid, "OnMouseUp", e)
        Application.DoEvents()
    End Sub

End Module
