' Shows tariff groups in a grid, checks edits to the two type columns against an allowed-value
' list, and writes changed type values back to the database. Load must run first: it fills ds with
' the allowed values that CellValidating queries, and fills the typed dataset bound to the grid.
' When the current item changes on a row marked Modified, that row's two type columns go out in a
' parameterized UPDATE keyed on tTariffCode.
Imports DataGridViewAutoFilter
Imports System.Data.SqlClient
Public Class frmTariffGroup
    ''' <summary>
    ''' Holds the allowed-values table, filled on load and read during cell validation.
    ''' </summary>
    Dim ds As New DataSet

    Private Sub frmTariffGroup_Load(sender As System.Object, e As System.EventArgs) Handles MyBase.Load
        ' Both descriptors go into one list, so either type column accepts a value from either.
        Dim sql As String = "Select tValue from tblValueList where tDescriptor = 'Type_Procedure' Or tDescriptor = 'Type_Basic'"
        Dim conEMED As SqlClient.SqlConnection = New SqlClient.SqlConnection(My.Settings.conEMED)
        Dim daEMED As New SqlDataAdapter(sql, conEMED)
        daEMED.Fill(ds, "tblValueList")
        Me.TblTariffGroupTableAdapter.Fill(Me.DsTariff_11.tblTariffGroup)
        Me.TblTariffGroupBindingSource.Sort = "tTariffCode"
        DataGridView1.Refresh()
    End Sub

    Private Sub TblTariffGroupBindingSource_CurrentItemChanged(sender As System.Object, e As System.EventArgs) Handles TblTariffGroupBindingSource.CurrentItemChanged
        If DsTariff_11.HasChanges = True Then
            ' Only rows in the Modified state are written; added or deleted rows are not sent
            ' here.
            If TblTariffGroupBindingSource.Current.Row.RowState.ToString = "Modified" Then

                Dim str As String = TblTariffGroupBindingSource.Current.item("tTariffCode").ToString
                Dim sql As String = "Update tblTariffGroup Set Type_Procedure = @Type_Procedure, Type_Basic = @Type_Basic where tTariffCode = @tTariffCode"
                Dim conEMED As SqlClient.SqlConnection = New SqlClient.SqlConnection(My.Settings.conEMED)
                Dim cmd As New SqlClient.SqlCommand(sql, conEMED)
                cmd.Parameters.AddWithValue("@Type_Procedure", TblTariffGroupBindingSource.Current.item("Type_Procedure").ToString)
                cmd.Parameters.AddWithValue("@Type_Basic", TblTariffGroupBindingSource.Current.item("Type_Basic").ToString)
                cmd.Parameters.AddWithValue("@tTariffCode", str)
                conEMED.Open()
                Try
                    cmd.ExecuteNonQuery()
                    toolStripStatusLabel1.Text = "Record " & str & " modified and saved"
                Finally
                    conEMED.Close()
                End Try

            End If
        End If
    End Sub

    Private Sub DataGridView1_CellValidating(sender As Object, e As System.Windows.Forms.DataGridViewCellValidatingEventArgs) Handles DataGridView1.CellValidating
        Dim cell As DataGridViewCell = Me.DataGridView1.CurrentCell
        ' Reordering columns by the user changes display order only, not a column's Index.
        If cell.ColumnIndex = tb_Procedure.Index Or cell.ColumnIndex = tb_Basic.Index Then
            Dim s As String = Me.DataGridView1.CurrentCell.EditedFormattedValue.ToString
            ' A blank entry skips the lookup and is accepted.
            If Not String.IsNullOrEmpty(s) Then
                ' Quotes are doubled so the text stays a literal in the filter; O'Neil becomes
                ' 'O''Neil'.
                Dim x = ds.Tables("tblValueList").Select("tValue = '" & s.Replace("'", "''") & "'")
                If x.length = 0 Then
                    ' Cancelling keeps the user in the cell until the value matches or is cleared.
                    e.Cancel = True
                    ToolStripStatusLabel1.Text = "Invalid value"
                End If
            End If
        End If
    End Sub
End Class
