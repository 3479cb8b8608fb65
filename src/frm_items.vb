Public Class frm_Items

    Public Shadows Function Validate() As Boolean
        Return WriteActiveControl(Me)
    End Function

    Private Sub TblitemsBindingSource_ListChanged(ByVal sender As Object, ByVal e As System.ComponentModel.ListChangedEventArgs) Handles TblitemsBindingSource.ListChanged
        FollowListChange(sender, e)
    End Sub

    Private Sub BindingNavigator1_ItemClicked(ByVal sender As Object, ByVal e As ToolStripItemClickedEventArgs) Handles BindingNavigator1.ItemClicked
        Me.Validate()
    End Sub

    Private Sub Items_form_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' Mono's BindingSource drops a DataMember set before its DataSource while the form initializes;
        ' the Images tab lists the current item's images through this relation.
        Me.TblitemstblfileaddressBindingSource.DataMember = "tbl_items_tbl_file_address"
        Me.Tbl_file_addressTableAdapter.Fill(Me.Jaldalio_DBDataSet.tbl_file_address)
        Me.Tbl_file_addressTableAdapter.Fill(Me.Jaldalio_DBDataSet.tbl_file_address)
        Me.Tbl_catsTableAdapter.Fill(Me.Jaldalio_DBDataSet.tbl_cats)
        Me.Tbl_itemsTableAdapter.Fill(Me.Jaldalio_DBDataSet.tbl_items)

    End Sub

    Private Sub SaveToolStripButton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles SaveToolStripButton.Click
        'Validate the data that will be saved
        Me.Validate()
        'End editing the form and bind  correctly
        Me.TblitemsBindingSource.EndEdit()
        Me.Tbl_file_addressBindingSource.EndEdit()
        ' Only item and file-address changes are written. No categories adapter is set on the
        ' manager.
        Me.TableAdapterManager.UpdateAll(Me.Jaldalio_DBDataSet)
        ' Save reads a new item's key back, and Mono's binding source lists the item's images again only when
        ' the position changes; ending its initialization lists them for the key the item has now.
        CType(Me.TblitemstblfileaddressBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        Button1.Enabled = True
    End Sub

    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        'open dialog box for file selection
        Dim O As New OpenFileDialog

        O.InitialDirectory = "C:\My Documents"
        If O.ShowDialog() <> DialogResult.OK Then Exit Sub

        Dim P As String = O.FileName

        'current row
        Dim itemRow As jaldalio_DBDataSet.tbl_itemsRow


        'pk
        Dim itemKey As Object
        Dim ta As New jaldalio.jaldalio_DBDataSetTableAdapters.tbl_file_addressTableAdapter

        ' Requires a current item row; with no items there is none to attach the file to.
        If Me.TblitemsBindingSource.Current Is Nothing Then Exit Sub
        itemRow = CType(Me.TblitemsBindingSource.Current, DataRowView).Row
        itemKey = itemRow.pk_items
        ' A negative key marks an item added but not yet saved. Refilling loads its database key,
        ' and MoveLast assumes the saved row is last in fill order.
        If itemRow.pk_items < 0 Then
            'fill grid by the saved record and move pointer to last position

            Me.Tbl_itemsTableAdapter.Fill(Me.Jaldalio_DBDataSet.tbl_items)
            Me.TblitemsBindingSource.MoveLast()
        End If

        itemRow = CType(Me.TblitemsBindingSource.Current, DataRowView).Row
        itemKey = itemRow.pk_items

        ' The insert goes straight to the database, not the DataSet, so the fill below is what
        ' makes the new thumbnail appear.
        ta.Insert(P, "image", "itemform", "", itemKey, "")

        Me.Tbl_file_addressTableAdapter.Fill(Me.Jaldalio_DBDataSet.tbl_file_address)

    End Sub

    Private Sub BindingNavigatorAddNewItem_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles BindingNavigatorAddNewItem.Click
        ' Image upload stays disabled until Save, so files are not attached to an unsaved item.
        Button1.Enabled = False

    End Sub

    Private Sub Button2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button2.Click
        'Show the categories form
        frm_category.Show()

    End Sub


    Private Sub ComboBox1_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles ComboBox1.Click


    End Sub

    Private Sub ComboBox1_DropDown(ByVal sender As Object, ByVal e As System.EventArgs) Handles ComboBox1.DropDown
        'Refreshing categories list to load newly added categories
        Me.Tbl_catsTableAdapter.Fill(Me.Jaldalio_DBDataSet.tbl_cats)
    End Sub

End Class
