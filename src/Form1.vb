' Declares an empty table adapter class, and a form whose category navigator validates and saves
' through a shared data set.
Namespace jaldalio_DBDataSetTableAdapters
    Public Class tbl_trasactions_salesTableAdapter

    End Class
End Namespace
Public Class Form1

    ''' <summary>
    ''' Hides the base Validate, so both navigator handlers call this version, which returns what
    ''' WriteActiveControl reports for the form.
    ''' </summary>
    Public Shadows Function Validate() As Boolean
        Return WriteActiveControl(Me)
    End Function

    Private Sub Tbl_catsBindingSource_ListChanged(ByVal sender As Object, ByVal e As System.ComponentModel.ListChangedEventArgs) Handles Tbl_catsBindingSource.ListChanged
        FollowListChange(sender, e)
    End Sub

    Private Sub Tbl_catsBindingNavigator_ItemClicked(ByVal sender As Object, ByVal e As ToolStripItemClickedEventArgs) Handles Tbl_catsBindingNavigator.ItemClicked
        Me.Validate()
    End Sub


    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)

        Dim Tbl_file_addressTableAdapter As New jaldalio_DBDataSetTableAdapters.tbl_file_addressTableAdapter
        Dim Tbl_file_addressDatatable As jaldalio.jaldalio_DBDataSet.tbl_file_addressDataTable = Tbl_file_addressTableAdapter.GetData
        Dim fileAddress As String

        ' An empty table ends the handler; otherwise only row zero's fileaddress is read.
        If Tbl_file_addressDatatable.Rows.Count = 0 Then Exit Sub
        fileAddress = Tbl_file_addressDatatable.Rows(0).Item("fileaddress")
        Dim imageColumn As New DataGridViewImageColumn()
        ' Image.FromFile throws if the path is missing or not an image.
        Dim picture As Image = Image.FromFile(fileAddress)
        picture.Dispose()
        imageColumn.HeaderText = "Image"
        imageColumn.Name = "img"


    End Sub

    Private Sub Tbl_file_addressDataGridView_Layout(sender As System.Object, e As System.Windows.Forms.LayoutEventArgs)
    End Sub

    Private Sub Tbl_file_addressDataGridView_RowPrePaint(sender As System.Object, e As System.Windows.Forms.DataGridViewRowPrePaintEventArgs)
    End Sub

    Private Sub DataRepeater1_ItemCloning(sender As System.Object, e As Microsoft.VisualBasic.PowerPacks.DataRepeaterItemCloneEventArgs)

    End Sub


    Private Sub Tbl_catsBindingNavigatorSaveItem_Click(sender As System.Object, e As System.EventArgs) Handles Tbl_catsBindingNavigatorSaveItem.Click
        Me.Validate()
        ' EndEdit commits the pending row edit into the data set before UpdateAll writes changes,
        ' so reversing them would skip the current edit.
        Me.Tbl_catsBindingSource.EndEdit()
        Me.TableAdapterManager.UpdateAll(Me.Jaldalio_DBDataSet)

    End Sub


End Class
