' Stand-in for BindingSource.AddNew, which under Mono leaves Position where it was: as under .NET,
' Position moves to the added item. Mono moves to a first item before a bound grid shows it, so the
' grid is then reset to show it. And when the item's edit is committed, Mono's DataView reports the
' item as added a second time, which is passed on as a change of that item.
' CurrentItemChanged (frmTariffGroup saves the row it leaves on it): Mono raises it for a change of the
' current item only while that item is the first one bound; here it is raised once for every change
' of the item at Position, as under .NET.
Public Class BindingSourceStandIn
    Inherits BindingSource

    Private shown As Integer
    Private raised As Boolean

    Public Sub New(container As System.ComponentModel.IContainer)
        MyBase.New(container)
    End Sub

    Public Overrides Function AddNew() As Object
        Dim item As Object = MyBase.AddNew()
        If Count = 1 AndAlso Type.GetType("Mono.Runtime") IsNot Nothing Then ResetBindings(False)
        Position = IndexOf(item)
        Return item
    End Function

    Protected Overrides Sub OnListChanged(e As System.ComponentModel.ListChangedEventArgs)
        If Type.GetType("Mono.Runtime") IsNot Nothing AndAlso e.ListChangedType = System.ComponentModel.ListChangedType.ItemAdded AndAlso Count = shown Then
            e = New System.ComponentModel.ListChangedEventArgs(System.ComponentModel.ListChangedType.ItemChanged, e.NewIndex)
        End If
        shown = Count
        raised = False
        MyBase.OnListChanged(e)
        If Type.GetType("Mono.Runtime") IsNot Nothing AndAlso e.ListChangedType = System.ComponentModel.ListChangedType.ItemChanged AndAlso e.NewIndex = Position AndAlso Not raised Then OnCurrentItemChanged(EventArgs.Empty)
    End Sub

    Protected Overrides Sub OnCurrentItemChanged(e As EventArgs)
        raised = True
        MyBase.OnCurrentItemChanged(e)
    End Sub

End Class
