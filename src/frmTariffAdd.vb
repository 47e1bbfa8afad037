Public Class frmTariffAdd

    'load
    Private Sub frmTariffAdd_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        LstHCPTypesTableAdapter2.Fill(DsTariffAdd.lstHCPTypes)
        ' When a tariff code is already filled in, the discipline is preselected from Tag, matched
        ' against Des1.
        If TextBox1.Text <> "" Then
            ComboBox1.SelectedValue = ComboBox1.Tag
        End If

        ts_AddNew_Click(ts_AddNew, Nothing)
    End Sub

    Private Sub frmTariffAdd_Validated(sender As Object, e As EventArgs) Handles MyBase.Validated
        Me.bsTariff.EndEdit()
        Me.TblTariffTableAdapter2.Update(Me.DsTariffAdd.tblTariff)
    End Sub


    ' Occurs when Saving the record -- Error Message 
    Private Sub DataGridView1_DataError(sender As Object, e As System.Windows.Forms.DataGridViewDataErrorEventArgs) Handles DataGridView1.DataError
        MsgBox("Ooops......  " & e.Exception.Message & " is incorrect")
    End Sub

    'Assign  Tariff No to New Record
    Private Sub DataGridView1_Enter(sender As Object, e As EventArgs) Handles DataGridView1.Enter
        ' Each time the grid gets focus, a new row is added and prefilled from the header fields,
        ' unless the current row has errors, as for Add Another.
        If DataGridView1.CurrentRow IsNot Nothing AndAlso DataGridView1.CurrentRow.ErrorText <> "" Then Exit Sub
        bsTariff.AddNew()
        DataGridView1.CurrentRow.Cells("dgv_Tariff").Value = TextBox1.Text
        DataGridView1.CurrentRow.Cells("dgv_Scheme").Value = TextBox3.Text
        DataGridView1.CurrentRow.Cells("dgv_TariffDescription").Value = TextBox2.Text
        DataGridView1.CurrentRow.Cells("dgv_Startdate").Value = DateTimePicker1.Value
        DataGridView1.CurrentRow.Cells("dgv_Enddate").Value = DateTimePicker2.Value
        DataGridView1.CurrentRow.Cells("dgv_Dicipline").Value = ComboBox1.SelectedValue
    End Sub

    'Copy Records
    Private Sub cmiCopy_Click(sender As Object, e As EventArgs) Handles cmiCopy.Click
        Try
            ' With no selected cells, the clipboard is left unchanged.
            If DataGridView1.GetCellCount(DataGridViewElementStates.Selected) <= 0 Then
                Return
            Else
                ' All selected cells, whole rows or not.
                Clipboard.SetDataObject(DataGridView1.GetClipboardContent)
            End If
        Catch ex As Exception

        End Try
    End Sub

    'Delete Records: saved rows leave tblTariff at the next Save Record
    Private Sub cmiDelete_Click(sender As Object, e As EventArgs) Handles cmiDelete.Click
        For Each r As DataGridViewRow In DataGridView1.SelectedRows.Cast(Of DataGridViewRow).Where(Function(x) Not x.IsNewRow).ToList()
            bsTariff.Remove(r.DataBoundItem)
        Next
    End Sub

    'Paste Records 
    Private Sub cmiPaste_Click(sender As Object, e As EventArgs) Handles cmiPaste.Click
        Try
            Dim copiedtext As String = Clipboard.GetText()

            ' A String argument is converted to its first character here, so rows split on the
            ' carriage return alone and every row after the first keeps a leading line feed, which
            ' TrimStart removes from the first pasted value.
            Dim rows() As String = copiedtext.Split(Environment.NewLine)
            Dim rowIndex As Integer = DataGridView1.SelectedCells(0).RowIndex
            Dim colIndex As Integer = DataGridView1.SelectedCells(0).ColumnIndex

            Dim columns() As String = Nothing
            Dim vis As Boolean
            Dim colnewIndex As Integer = 0

            For r = 0 To rows.Length - 1
                If rows(r) <> "" Then
                    columns = rows(r).Split(vbTab)
                    colnewIndex = colIndex

                    For c = 0 To columns.Length - 1
                        ' Fields beyond the last column are dropped.
                        If colnewIndex > (DataGridView1.ColumnCount - 1) Then Exit For
                        ' Pasting stops at the last grid row. No rows are added for extra clipboard
                        ' lines.
                        If rowIndex > (DataGridView1.Rows.Count - 1) Then Exit Sub

                        Dim cell As DataGridViewCell = DataGridView1(colnewIndex, rowIndex)
                        vis = DataGridView1.Columns(colnewIndex).Visible

                        ' The tariff code column's pasted field is consumed but never written, so the
                        ' header value stays. Pasting "S, T, D" at the scheme column puts S in the
                        ' scheme, skips T and puts D in the description.
                        If colnewIndex = dgv_Tariff.Index Then
                            vis = False
                            c += 1
                        End If

                        If vis = True Then
                            cell.Value = columns(c).TrimStart
                        Else
                            ' A hidden column does not consume a pasted field, so the same field goes
                            ' to the next visible column.
                            c -= 1
                        End If

                        colnewIndex += 1
                    Next

                    rowIndex += 1
                    bsTariff.EndEdit()
                    DataGridView1.EndEdit()
                End If
            Next

        Catch ex As Exception
            MsgBox("An paste error ocurred with the following message: " + ex.Message.ToUpper + ex.StackTrace)
        End Try

    End Sub


    'Saving  records via Save builtin save button on controls column
    Private Sub ts_Save_Click(sender As Object, e As EventArgs) Handles ts_Save.Click

        ' CheckErrors reads ErrorText once Validate has checked the current row.
        Me.Validate()
        Me.bsTariff.EndEdit()
        Dim Errors As Boolean = CheckErrors()

        If Errors = True Then
            MsgBox("Record has errors - Can not be saved at this time")
            Exit Sub
        Else
            Me.TblTariffTableAdapter2.Update(Me.DsTariffAdd.tblTariff)
            MsgBox("Record/s added")
        End If

    End Sub

    'validation 
    Private Sub DataGridView1_RowValidating(sender As Object, e As System.Windows.Forms.DataGridViewCellCancelEventArgs) Handles DataGridView1.RowValidating

        ' The hidden amount columns are set to 0 so they are not counted as empty below.
        bsTariff.Current.row.item("nSADAAmt") = 0
        bsTariff.Current.row.item("nCOIIDamt") = 0
        bsTariff.Current.row.item("nNVAamt") = 0

        Dim r As DataRow = bsTariff.Current.row
        Dim Ilength As Integer = r.ItemArray.Length
        Dim rownulls As Integer
        For ii As Integer = 0 To Ilength - 1
            ' Empty strings count as well as DBNull, across every column of the row. Any count
            ' blocks Add Another and Save through ErrorText.
            If Len(r.Item(ii).ToString()) = 0 Then
                rownulls += 1
                DataGridView1.CurrentRow.ErrorText = "This row contains " & rownulls & " errors."
            End If
        Next ii

        If rownulls = 0 Then
            DataGridView1.CurrentRow.ErrorText = ""
        End If

    End Sub

    'To avoid Null after the Add button is selected, it forces the Current Row to be valied for add next record
    Private Sub ts_AddNew_Click(sender As Object, e As EventArgs) Handles ts_AddNew.Click

        ' With no current row, such as before the grid has rows, nothing is added.
        If DataGridView1.CurrentRow Is Nothing Then
            Exit Sub
        ElseIf DataGridView1.CurrentRow.ErrorText = "" Then
            bsTariff.AddNew()
            DataGridView1.CurrentRow.Cells("dgv_Tariff").Value = TextBox1.Text
            DataGridView1.CurrentRow.Cells("dgv_Scheme").Value = TextBox3.Text
            DataGridView1.CurrentRow.Cells("dgv_TariffDescription").Value = TextBox2.Text
            DataGridView1.CurrentRow.Cells("dgv_Startdate").Value = DateTimePicker1.Value
            DataGridView1.CurrentRow.Cells("dgv_Enddate").Value = DateTimePicker2.Value
            DataGridView1.CurrentRow.Cells("dgv_Dicipline").Value = ComboBox1.SelectedValue
        Else
            MsgBox("The current row has errors which must be fixed before a new row can be added")
        End If

    End Sub

    'to check the Datagridview if it has errors before saving
    Private Function CheckErrors() As Boolean

        Dim i As Integer
        Dim dgv As DataGridView = DataGridView1
        Dim errorstatus As String = String.Empty

        For i = 0 To dgv.Rows.Count - 1
            If dgv.Rows(i).ErrorText <> "" Then
                errorstatus = "Error"
            End If
        Next i

        If errorstatus = "Error" Then
            Return True
        Else
            Return False
        End If

    End Function

    Private Sub AddNext()

        DataGridView1.CurrentRow.Cells("dgv_Tariff").Value = TextBox1.Text
        DataGridView1.CurrentRow.Cells("dgv_Scheme").Value = TextBox3.Text
        DataGridView1.CurrentRow.Cells("dgv_TariffDescription").Value = TextBox2.Text
        DataGridView1.CurrentRow.Cells("dgv_Startdate").Value = DateTimePicker1.Value
        DataGridView1.CurrentRow.Cells("dgv_Enddate").Value = DateTimePicker2.Value
        DataGridView1.CurrentRow.Cells("dgv_Dicipline").Value = ComboBox1.SelectedValue

    End Sub

    'Occurs when the keyboard is used instead of Add button to add record
    Private Sub DataGridView1_UserAddedRow(sender As Object, e As DataGridViewRowEventArgs) Handles DataGridView1.UserAddedRow
        ' A row added through the grid's new-row line gets the same header values as Add Another.
        AddNext()
    End Sub


End Class
