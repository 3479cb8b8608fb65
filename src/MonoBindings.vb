' What Windows Forms does and Mono's Windows Forms does not, on which the forms' Add new, Save and moves
' from row to row rest. Each form's Validate, its navigator's ItemClicked and its binding source's
' ListChanged hand on to these.
Module MonoBindings

    ' Mono's ContainerControl.Validate validates nothing, and Mono's CurrencyManager writes nothing before it
    ' moves to another row, so the value still in the focused box or grid cell would not reach its row before
    ' Save or a move: it is written here.
    Friend Function WriteActiveControl(ByVal form As ContainerControl) As Boolean
        Dim active As Control = form.ActiveControl
        If TypeOf active Is IDataGridViewEditingControl Then active = CType(active, IDataGridViewEditingControl).EditingControlDataGridView
        If TypeOf active Is DataGridView Then CType(active, DataGridView).EndEdit()
        If active IsNot Nothing Then
            For Each b As Binding In active.DataBindings
                b.WriteValue()
            Next
        End If
        Return True
    End Function

    ' Mono's BindingSource.AddNew leaves Position on the row that was current; here it moves to the new row.
    ' Mono's DataView raises ItemAdded again when the added row is committed, for which Mono's DataGridView adds
    ' a blank row: a Reset, once the grid is done with the event at hand, builds the grid's rows again.
    ' And when the current row changes (as a grid cell is committed), Mono's CurrencyManager does not show its
    ' new values in the bound controls: they are read here.
    ' A row added is not in its table until it is committed, so a value written to it raises no ItemChanged:
    ' its bound controls read it when the value changes, and do not write their old value back over a grid cell.
    ' And when the list is reset, Mono's CurrencyManager begins an edit of the current row that lasts until another
    ' row is current, and a cell committed to it raises no ItemChanged, so its box keeps the old value to write
    ' back: that edit is ended here.
    Friend Sub FollowListChange(ByVal sender As Object, ByVal e As System.ComponentModel.ListChangedEventArgs)
        Dim source As BindingSource = sender
        If e.ListChangedType = System.ComponentModel.ListChangedType.ItemAdded Then
            If source(e.NewIndex).IsNew Then
                source.Position = e.NewIndex
                For Each b As Binding In source.CurrencyManager.Bindings
                    System.ComponentModel.TypeDescriptor.GetProperties(source.Current)(b.BindingMemberInfo.BindingField).AddValueChanged(source.Current, Sub(row, args) If row Is source.Current Then b.ReadValue())
                Next
            Else
                Threading.SynchronizationContext.Current.Post(Sub(state) source.ResetBindings(False), Nothing)
            End If
        ElseIf e.ListChangedType = System.ComponentModel.ListChangedType.ItemChanged AndAlso e.NewIndex = source.Position Then
            For Each b As Binding In source.CurrencyManager.Bindings
                b.ReadValue()
            Next
        ElseIf e.ListChangedType = System.ComponentModel.ListChangedType.Reset Then
            source.CurrencyManager.EndCurrentEdit()
        End If
    End Sub

End Module
