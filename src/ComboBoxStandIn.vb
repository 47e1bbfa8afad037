' Stand-in for a ComboBox bound to a data source: when Mono fills its items from the list, it shows the
' first item's text but selects none (SelectedValue Nothing). Here, as under .NET, the item at the data
' source's position is selected.
Public Class ComboBoxStandIn
    Inherits ComboBox

    Protected Overrides Sub SetItemsCore(items As IList)
        MyBase.SetItemsCore(items)
        If Type.GetType("Mono.Runtime") IsNot Nothing AndAlso DataManager IsNot Nothing AndAlso SelectedIndex = -1 AndAlso DataManager.Position < Me.Items.Count Then SelectedIndex = DataManager.Position
    End Sub

End Class
