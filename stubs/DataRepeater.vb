' Stand-in for the DataRepeater of Microsoft's Visual Basic PowerPacks, which no package registry serves.
' It holds only what jaldalio calls: for each item of DataSource it shows one copy of ItemTemplate's
' controls, side by side or one under another, with each copy's bindings pointed at its own item.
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

        Private WithEvents _list As System.ComponentModel.IBindingList
        Private _dataSource As Object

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
                _list = TryCast(value, System.ComponentModel.IBindingList)
                BuildItems()
            End Set
        End Property

        Private Sub _list_ListChanged(ByVal sender As Object, ByVal e As System.ComponentModel.ListChangedEventArgs) Handles _list.ListChanged
            ' An edit in place leaves the copies as they are; a row added, removed or a new list builds them again.
            If e.ListChangedType <> System.ComponentModel.ListChangedType.ItemChanged Then BuildItems()
        End Sub

        Private Sub BuildItems()
            For Each old As System.Windows.Forms.Control In Me.Controls.Cast(Of System.Windows.Forms.Control)().ToList()
                old.Dispose()
            Next
            Dim items As System.Collections.IList = TryCast(_dataSource, System.Collections.IList)
            If items Is Nothing Then Exit Sub
            Dim size As System.Drawing.Size = ItemTemplate.Size
            For i As Integer = 0 To items.Count - 1
                Dim item As New System.Windows.Forms.Panel()
                item.Size = size
                If LayoutStyle = DataRepeaterLayoutStyles.Horizontal Then
                    item.Location = New System.Drawing.Point(i * size.Width, 0)
                Else
                    item.Location = New System.Drawing.Point(0, i * size.Height)
                End If
                For Each template As System.Windows.Forms.Control In ItemTemplate.Controls
                    item.Controls.Add(CopyOf(template, items(i)))
                Next
                Me.Controls.Add(item)
            Next
        End Sub

        ' A new control of the template's type with the template's set properties, its bindings
        ' pointed at the one item instead of the list.
        Private Shared Function CopyOf(ByVal template As System.Windows.Forms.Control, ByVal item As Object) As System.Windows.Forms.Control
            Dim copy As System.Windows.Forms.Control = CType(System.Activator.CreateInstance(template.GetType()), System.Windows.Forms.Control)
            For Each p As System.ComponentModel.PropertyDescriptor In System.ComponentModel.TypeDescriptor.GetProperties(template)
                If Not p.IsReadOnly AndAlso p.SerializationVisibility = System.ComponentModel.DesignerSerializationVisibility.Visible AndAlso p.ShouldSerializeValue(template) Then
                    p.SetValue(copy, p.GetValue(template))
                End If
            Next
            For Each b As System.Windows.Forms.Binding In template.DataBindings
                Dim own As New System.Windows.Forms.Binding(b.PropertyName, item, b.BindingMemberInfo.BindingField, b.FormattingEnabled)
                ' The value typed in a copy is written to its row at once, where the form's Save finds it.
                AddHandler own.BindingComplete, Sub(sender As Object, e As System.Windows.Forms.BindingCompleteEventArgs)
                                                    If e.BindingCompleteContext = System.Windows.Forms.BindingCompleteContext.DataSourceUpdate Then CType(item, System.ComponentModel.IEditableObject).EndEdit()
                                                End Sub
                copy.DataBindings.Add(own)
            Next
            Return copy
        End Function

    End Class

End Namespace
