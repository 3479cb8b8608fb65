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

        Private _dataSource As System.Windows.Forms.BindingSource
        ' Raises Reset when the binding source changes its list, as when its parent moves to another row.
        Private WithEvents _sourceList As System.ComponentModel.IBindingList
        ' The rows shown; a row added or removed here builds the copies again.
        Private WithEvents _rows As System.ComponentModel.IBindingList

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
                _sourceList = _dataSource
                BuildItems()
            End Set
        End Property

        Private Sub ListChanged(ByVal sender As Object, ByVal e As System.ComponentModel.ListChangedEventArgs) Handles _sourceList.ListChanged, _rows.ListChanged
            ' An edit in place or a change of the list's properties leaves the copies as they are.
            Select Case e.ListChangedType
                Case System.ComponentModel.ListChangedType.Reset, System.ComponentModel.ListChangedType.ItemAdded, System.ComponentModel.ListChangedType.ItemDeleted, System.ComponentModel.ListChangedType.ItemMoved
                    BuildItems()
            End Select
        End Sub

        ' The rows of the binding source. Where it shows a relation of another binding source's current
        ' row, Mono's BindingSource.List is the parent's list, so the related rows are read from that row.
        Private Function RowsOfSource() As System.ComponentModel.IBindingList
            Dim parent As System.Windows.Forms.BindingSource = TryCast(_dataSource.DataSource, System.Windows.Forms.BindingSource)
            If parent Is Nothing OrElse String.IsNullOrEmpty(_dataSource.DataMember) Then Return _dataSource
            If parent.Current Is Nothing Then Return Nothing
            Return System.Windows.Forms.ListBindingHelper.GetListItemProperties(parent).Find(_dataSource.DataMember, True).GetValue(parent.Current)
        End Function

        Private Sub BuildItems()
            For Each old As System.Windows.Forms.Control In Me.Controls.Cast(Of System.Windows.Forms.Control)().ToList()
                old.Dispose()
            Next
            _rows = If(_dataSource Is Nothing, Nothing, RowsOfSource())
            If _rows Is Nothing Then Exit Sub
            Dim size As System.Drawing.Size = ItemTemplate.Size
            For i As Integer = 0 To _rows.Count - 1
                ' Each copy has a binding context of its own, whose position over the rows is its row.
                Dim item As New System.Windows.Forms.Panel()
                item.BindingContext = New System.Windows.Forms.BindingContext()
                item.Size = size
                If LayoutStyle = DataRepeaterLayoutStyles.Horizontal Then
                    item.Location = New System.Drawing.Point(i * size.Width, 0)
                Else
                    item.Location = New System.Drawing.Point(0, i * size.Height)
                End If
                Dim position As System.Windows.Forms.BindingManagerBase = item.BindingContext(_rows)
                For Each template As System.Windows.Forms.Control In ItemTemplate.Controls
                    item.Controls.Add(CopyOf(template, _rows, position))
                Next
                position.Position = i
                Me.Controls.Add(item)
            Next
        End Sub

        ' A new control of the template's type with the template's set properties, its bindings
        ' pointed at the rows through the copy's own position.
        Private Shared Function CopyOf(ByVal template As System.Windows.Forms.Control, ByVal rows As System.Collections.IList, ByVal position As System.Windows.Forms.BindingManagerBase) As System.Windows.Forms.Control
            Dim copy As System.Windows.Forms.Control = CType(System.Activator.CreateInstance(template.GetType()), System.Windows.Forms.Control)
            For Each p As System.ComponentModel.PropertyDescriptor In System.ComponentModel.TypeDescriptor.GetProperties(template)
                If Not p.IsReadOnly AndAlso p.SerializationVisibility = System.ComponentModel.DesignerSerializationVisibility.Visible AndAlso p.ShouldSerializeValue(template) Then
                    p.SetValue(copy, p.GetValue(template))
                End If
            Next
            For Each b As System.Windows.Forms.Binding In template.DataBindings
                Dim own As New System.Windows.Forms.Binding(b.PropertyName, rows, b.BindingMemberInfo.BindingField, b.FormattingEnabled)
                ' The value typed in a copy is written to its row at once, where the form's Save finds it.
                AddHandler own.BindingComplete, Sub(sender As Object, e As System.Windows.Forms.BindingCompleteEventArgs)
                                                    If e.BindingCompleteContext = System.Windows.Forms.BindingCompleteContext.DataSourceUpdate Then position.EndCurrentEdit()
                                                End Sub
                copy.DataBindings.Add(own)
            Next
            Return copy
        End Function

    End Class

End Namespace
