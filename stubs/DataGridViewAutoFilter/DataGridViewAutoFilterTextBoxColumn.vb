' Stand-in for the outside DataGridViewAutoFilter library, which no package registry serves.
' A text box column whose header, when clicked, drops down the column's distinct values under
' "(All)"; picking one filters the grid's BindingSource on it, and "(All)" clears the filter.
Namespace DataGridViewAutoFilter

    Public Class DataGridViewAutoFilterTextBoxColumn
        Inherits DataGridViewTextBoxColumn

        Private Const AllItem As String = "(All)"
        Private WithEvents grid As DataGridView
        Private WithEvents dropDown As ListBox

        Protected Overrides Sub OnDataGridViewChanged()
            MyBase.OnDataGridViewChanged()
            grid = Me.DataGridView
        End Sub

        Private Sub grid_ColumnHeaderMouseClick(sender As Object, e As DataGridViewCellMouseEventArgs) Handles grid.ColumnHeaderMouseClick
            Dim source As BindingSource = TryCast(grid.DataSource, BindingSource)
            If e.ColumnIndex <> Me.Index OrElse source Is Nothing OrElse TypeOf source.List IsNot DataView Then Return
            Dim values As DataTable = New DataView(CType(source.List, DataView).Table).ToTable(True, Me.DataPropertyName)
            Dim items As New List(Of String)
            For Each r As DataRow In values.Rows
                If Not IsDBNull(r(0)) Then items.Add(r(0).ToString())
            Next
            items.Sort()
            If dropDown Is Nothing Then dropDown = New ListBox()
            dropDown.Items.Clear()
            dropDown.Items.Add(AllItem)
            dropDown.Items.AddRange(items.ToArray())
            Dim header As Rectangle = grid.GetCellDisplayRectangle(Me.Index, -1, False)
            dropDown.SetBounds(header.Left, header.Bottom, Math.Max(header.Width, 120), 150)
            grid.Controls.Add(dropDown)
            dropDown.BringToFront()
            dropDown.Focus()
        End Sub

        Private Sub dropDown_SelectedIndexChanged(sender As Object, e As EventArgs) Handles dropDown.SelectedIndexChanged
            If dropDown.SelectedItem Is Nothing Then Return
            Dim source As BindingSource = CType(grid.DataSource, BindingSource)
            Dim value As String = dropDown.SelectedItem.ToString()
            ' Setting Filter below replaces any filter another column set, and RemoveFilter clears
            ' them all, so one column filters at a time; the DataGridViewAutoFilter library keeps
            ' the other columns' filters and combines them.
            If value = AllItem Then
                source.RemoveFilter()
            Else
                source.Filter = "[" & Me.DataPropertyName & "] = '" & value.Replace("'", "''") & "'"
            End If
            grid.Controls.Remove(dropDown)
        End Sub
    End Class

End Namespace
