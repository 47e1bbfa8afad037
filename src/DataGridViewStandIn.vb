' Stand-in for six members of DataGridView that fail under Mono, for a grid bound to a data source.
' RowValidating: Mono never raises it; here the row that the user leaves for another row is validated
' first, as under .NET (a move that follows the data source's position, such as after AddNew, does not),
' and so is the current row when the focus leaves the grid.
' The new-row line: Mono swaps it for an added item in a way that loses the item or the current cell,
' and it takes the data source's move to a just-added item for the user entering that line. Here the
' user entering the line adds an item through the data source, moves to it and raises UserAddedRow,
' and a move to an item that the grid does not show yet is left to the grid's own update. Mono also moves
' onto the line when the last item is removed; here that move goes to the data source's position, as
' under .NET, and adds no item.
' Enter: Mono raises it again when the focus moves between the grid and its own editing control, as a
' cell edit begins or ends; only the Enter that follows a Leave is passed on, as under .NET.
' A cell's Value on the new-row line: Mono writes it into the line's item, which the line does not have,
' and throws; here text box columns get DataGridViewTextBoxCellStandIn, which leaves the value out of the
' data source, as .NET does. A value that the data source refuses (Paste of text into a number column)
' also throws under Mono and ended the program; that cell raises the grid's DataError, as .NET does.
' OnMouseDown: Mono takes a right button on the current cell for a click that begins its edit, whose
' old text the next EndEdit writes back; under .NET the right button leaves the cells alone.
' SetSelectedRowCore: the cells of a row selected by its header do not count as selected under Mono, so
' Copy found nothing to copy; here they are selected with the row, as they count under .NET. And the
' copied content leaves out the columns that are not visible, as under .NET (DataGridViewTextBoxCellStandIn).
Public Class DataGridViewStandIn
    Inherits DataGridView

    Protected Overrides Sub OnMouseDown(e As MouseEventArgs)
        If Type.GetType("Mono.Runtime") IsNot Nothing AndAlso e.Button = MouseButtons.Right Then Return
        MyBase.OnMouseDown(e)
    End Sub

    Protected Overrides Function SetCurrentCellAddressCore(columnIndex As Integer, rowIndex As Integer, setAnchorCellAddress As Boolean, validateCurrentCell As Boolean, throughMouseClick As Boolean) As Boolean
        Dim data As BindingManagerBase = If(DataSource Is Nothing OrElse BindingContext Is Nothing, Nothing, BindingContext(DataSource, DataMember))
        If Type.GetType("Mono.Runtime") IsNot Nothing AndAlso data IsNot Nothing AndAlso rowIndex >= 0 Then
            If CurrentCell IsNot Nothing AndAlso rowIndex <> CurrentCell.RowIndex AndAlso data.Position = CurrentCell.RowIndex Then
                Dim e As New DataGridViewCellCancelEventArgs(CurrentCell.ColumnIndex, CurrentCell.RowIndex)
                OnRowValidating(e)
                If e.Cancel Then Return False
            End If
            If rowIndex = NewRowIndex Then
                If data.Count > rowIndex Then Return False
                If data.Count < rowIndex Then Return MyBase.SetCurrentCellAddressCore(If(data.Position < 0, -1, columnIndex), data.Position, setAnchorCellAddress, validateCurrentCell, throughMouseClick)
                data.AddNew()
                Dim key As Object = GetType(DataGridView).GetField("UserAddedRowEvent", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Static).GetValue(Nothing)
                Dim handler As DataGridViewRowEventHandler = CType(Events(key), DataGridViewRowEventHandler)
                If handler IsNot Nothing Then handler(Me, New DataGridViewRowEventArgs(CurrentRow))
                Return False
            End If
        End If
        Return MyBase.SetCurrentCellAddressCore(columnIndex, rowIndex, setAnchorCellAddress, validateCurrentCell, throughMouseClick)
    End Function

    Protected Overrides Sub SetSelectedRowCore(rowIndex As Integer, selected As Boolean)
        MyBase.SetSelectedRowCore(rowIndex, selected)
        If Type.GetType("Mono.Runtime") IsNot Nothing Then
            For Each cell As DataGridViewCell In Rows(rowIndex).Cells
                cell.Selected = selected
            Next
        End If
    End Sub

    Protected Overrides Sub OnColumnAdded(e As DataGridViewColumnEventArgs)
        If Type.GetType("Mono.Runtime") IsNot Nothing AndAlso TypeOf e.Column.CellTemplate Is DataGridViewTextBoxCell Then e.Column.CellTemplate = New DataGridViewTextBoxCellStandIn()
        MyBase.OnColumnAdded(e)
    End Sub

    Private entered As Boolean

    Protected Overrides Sub OnEnter(e As EventArgs)
        If Type.GetType("Mono.Runtime") IsNot Nothing AndAlso entered Then Return
        entered = True
        MyBase.OnEnter(e)
    End Sub

    Protected Overrides Sub OnLeave(e As EventArgs)
        entered = False
        Dim data As BindingManagerBase = If(DataSource Is Nothing OrElse BindingContext Is Nothing, Nothing, BindingContext(DataSource, DataMember))
        If Type.GetType("Mono.Runtime") IsNot Nothing AndAlso data IsNot Nothing AndAlso CurrentCell IsNot Nothing AndAlso data.Position = CurrentCell.RowIndex Then OnRowValidating(New DataGridViewCellCancelEventArgs(CurrentCell.ColumnIndex, CurrentCell.RowIndex))
        MyBase.OnLeave(e)
    End Sub

End Class

Public Class DataGridViewTextBoxCellStandIn
    Inherits DataGridViewTextBoxCell

    Protected Overrides Function SetValue(rowIndex As Integer, value As Object) As Boolean
        If OwningRow IsNot Nothing AndAlso OwningRow.IsNewRow AndAlso OwningRow.DataBoundItem Is Nothing AndAlso DataGridView.DataSource IsNot Nothing Then Return False
        Try
            Return MyBase.SetValue(rowIndex, value)
        Catch ex As Exception
            Dim e As New DataGridViewDataErrorEventArgs(ex, ColumnIndex, rowIndex, DataGridViewDataErrorContexts.Commit)
            GetType(DataGridView).GetMethod("OnDataError", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).Invoke(DataGridView, {False, e})
            If e.ThrowException Then Throw
            Return False
        End Try
    End Function

    Protected Overrides Function GetClipboardContent(rowIndex As Integer, firstCell As Boolean, lastCell As Boolean, inFirstRow As Boolean, inLastRow As Boolean, format As String) As Object
        If Not OwningColumn.Visible Then Return ""
        Return MyBase.GetClipboardContent(rowIndex, firstCell, lastCell, inFirstRow, inLastRow, format)
    End Function

End Class
