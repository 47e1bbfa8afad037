' Stand-in for ContainerControl.Validate, which Mono leaves unimplemented ("not yet implemented"):
' when the grid holds the focus, its cell edit ends and its current row is validated, as validating
' the grid does under .NET.
Partial Class frmTariffAdd

    Public Shadows Function Validate() As Boolean
        If Type.GetType("Mono.Runtime") Is Nothing Then Return MyBase.Validate()
        If Not DataGridView1.ContainsFocus OrElse DataGridView1.CurrentCell Is Nothing Then Return True
        If Not DataGridView1.EndEdit() Then Return False
        Dim e As New DataGridViewCellCancelEventArgs(DataGridView1.CurrentCell.ColumnIndex, DataGridView1.CurrentCell.RowIndex)
        GetType(DataGridView).GetMethod("OnRowValidating", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance, Nothing, {GetType(DataGridViewCellCancelEventArgs)}, Nothing).Invoke(DataGridView1, {e})
        Return Not e.Cancel
    End Function

End Class
