' Two things that Windows Forms does and Mono's Windows Forms does not, on which the forms' Add new
' and Save rest. Each form's Validate and its binding source's ListChanged hand on to these.
Module MonoBindings

    ' Mono's ContainerControl.Validate validates nothing, so the value still in the focused box would
    ' not reach its row before Save: it is written here.
    Friend Function WriteActiveControl(ByVal form As ContainerControl) As Boolean
        If form.ActiveControl IsNot Nothing Then
            For Each b As Binding In form.ActiveControl.DataBindings
                b.WriteValue()
            Next
        End If
        Return True
    End Function

    ' Mono's BindingSource.AddNew leaves Position on the row that was current; here it moves to the new row.
    Friend Sub MoveToAddedRow(ByVal sender As Object, ByVal e As System.ComponentModel.ListChangedEventArgs)
        Dim source As BindingSource = sender
        If e.ListChangedType = System.ComponentModel.ListChangedType.ItemAdded AndAlso source(e.NewIndex).IsNew Then source.Position = e.NewIndex
    End Sub

End Module
