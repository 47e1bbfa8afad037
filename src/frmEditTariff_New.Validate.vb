' Stand-in for ContainerControl.Validate, which Mono leaves unimplemented ("not yet implemented"):
' writes the active control's bound values to the data source, as validating it does under .NET.
Partial Class frmEditTariff_New

    Public Shadows Function Validate() As Boolean
        If Type.GetType("Mono.Runtime") Is Nothing Then Return MyBase.Validate()
        If Me.ActiveControl IsNot Nothing Then
            For Each b As Binding In Me.ActiveControl.DataBindings
                b.WriteValue()
            Next
        End If
        Return True
    End Function

End Class
