' Stand-in for the DataRepeater of Microsoft's Visual Basic PowerPacks, which no package registry serves.
' It holds only what jaldalio calls: for each row of DataSource it shows one copy of ItemTemplate's
' controls, side by side or one under another, with each copy's bindings pointed at its own row.
Namespace Global.Microsoft.VisualBasic.PowerPacks

    Public Enum DataRepeaterLayoutStyles
        Vertical = 0
        Horizontal = 1
    End Enum

    Public Class DataRepeaterItemCloneEventArgs
        Inherits System.EventArgs
    End Class

    Public Class DataRepeater
        Inherits System.Windows.Forms.Panel

        Private WithEvents _dataSource As System.Windows.Forms.BindingSource

        Public ReadOnly Property ItemTemplate As New System.Windows.Forms.Panel()

        Public Property LayoutStyle As DataRepeaterLayoutStyles

        Public Sub New()
            Me.AutoScroll = True
        End Sub

        Public Property DataSource() As Object
            Get
                Return _dataSource
            End Get
            Set(ByVal value As Object)
                _dataSource = value
                BuildItems()
            End Set
        End Property

        Private Sub ListChanged(ByVal sender As Object, ByVal e As System.ComponentModel.ListChangedEventArgs) Handles _dataSource.ListChanged
            ' A new list (another current item), a row added, removed or moved builds the copies again;
            ' an edit in place or a change of the list's properties leaves them as they are.
            Select Case e.ListChangedType
                Case System.ComponentModel.ListChangedType.Reset, System.ComponentModel.ListChangedType.ItemAdded, System.ComponentModel.ListChangedType.ItemDeleted, System.ComponentModel.ListChangedType.ItemMoved
                    BuildItems()
            End Select
        End Sub

        Private Sub BuildItems()
            For Each old As System.Windows.Forms.Control In Me.Controls.Cast(Of System.Windows.Forms.Control)().ToList()
                old.Dispose()
            Next
            If _dataSource Is Nothing Then Exit Sub
            Dim rows As System.Collections.IList = _dataSource.List
            Dim size As System.Drawing.Size = ItemTemplate.Size
            For i As Integer = 0 To rows.Count - 1
                ' Each copy has a binding context of its own, whose position over the rows is its row.
                Dim item As New System.Windows.Forms.Panel()
                item.BindingContext = New System.Windows.Forms.BindingContext()
                item.Size = size
                If LayoutStyle = DataRepeaterLayoutStyles.Horizontal Then
                    item.Location = New System.Drawing.Point(i * size.Width, 0)
                Else
                    item.Location = New System.Drawing.Point(0, i * size.Height)
                End If
                Dim position As System.Windows.Forms.BindingManagerBase = item.BindingContext(rows)
                position.Position = i
                Me.Controls.Add(item)
                For Each template As System.Windows.Forms.Control In ItemTemplate.Controls
                    Dim copy As System.Windows.Forms.Control = CopyOf(template)
                    ' Bound once it stands in its item, so that each value is pushed to it once.
                    item.Controls.Add(copy)
                    For Each b As System.Windows.Forms.Binding In template.DataBindings
                        Dim own As New System.Windows.Forms.Binding(b.PropertyName, rows, b.BindingMemberInfo.BindingField, b.FormattingEnabled)
                        ' The value typed in a copy is written to its row at once, where the form's Save finds it.
                        AddHandler own.BindingComplete, Sub(sender As Object, e As System.Windows.Forms.BindingCompleteEventArgs)
                                                            If e.BindingCompleteContext = System.Windows.Forms.BindingCompleteContext.DataSourceUpdate Then position.EndCurrentEdit()
                                                        End Sub
                        copy.DataBindings.Add(own)
                    Next
                Next
            Next
        End Sub

        ' A new control of the template's type with the template's set properties.
        Private Shared Function CopyOf(ByVal template As System.Windows.Forms.Control) As System.Windows.Forms.Control
            Dim copy As System.Windows.Forms.Control = CType(System.Activator.CreateInstance(template.GetType()), System.Windows.Forms.Control)
            For Each p As System.ComponentModel.PropertyDescriptor In System.ComponentModel.TypeDescriptor.GetProperties(template)
                If Not p.IsReadOnly AndAlso p.SerializationVisibility = System.ComponentModel.DesignerSerializationVisibility.Visible AndAlso p.ShouldSerializeValue(template) Then
                    p.SetValue(copy, p.GetValue(template))
                End If
            Next
            Return copy
        End Function

    End Class

End Namespace
