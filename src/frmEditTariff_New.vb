''' <summary>
''' Edits the tariff rows loaded for one scheme, start date and Tag value, and writes changes back
''' through the table adapter when OK is pressed. The caller sets xScheme, xStartDate and Tag before
''' the form loads, since Load reads them.
''' </summary>
Public Class frmEditTariff_New

    Public xScheme As String
    Public xStartDate As String

    Private Sub OK_Button_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles OK_Button.Click
        ' This is set before saving; a failed update sets Cancel, so the caller does not take it as saved.
        Me.DialogResult = System.Windows.Forms.DialogResult.OK
        Try
            ' Validate and EndEdit push the value still being typed into the bound row, so Update
            ' sees it.
            Me.Validate()
            Me.TblTariffBindingSource.EndEdit()
            Me.TblTariffTableAdapter.Update(Me.DsTariff_1.tblTariff)
        Catch ex As Exception
            MsgBox("There was a problem updating the database - " & vbCrLf & ex.Message)
            Me.DialogResult = System.Windows.Forms.DialogResult.Cancel
        End Try
        Me.Close()

    End Sub

    Private Sub Cancel_Button_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Cancel_Button.Click
        Me.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.Close()
    End Sub

    Private Sub TblTariffBindingNavigatorSaveItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)

    End Sub

    Private Sub frmEditTariff_New_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Try
            ' If xStartDate does not parse, the message shows and no rows are loaded.
            Me.TblTariffTableAdapter.FillBySpecificTariff(Me.DsTariff_1.tblTariff, Me.xScheme, DateTime.Parse(Me.xStartDate), CStr(Me.Tag))
        Catch ex As Exception
            MsgBox("Could not load the tariff - " & vbCrLf & ex.Message)
        End Try
    End Sub
End Class
