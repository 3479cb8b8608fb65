''' <summary>
''' Lists the tbl_cats rows of Jaldalio_DBDataSet in a grid through Tbl_catsBindingSource and writes
''' changes back through TableAdapterManager. Binding-source list changes go to FollowListChange,
''' and navigator clicks and saves first call this class's Validate.
''' </summary>
Public Class frm_category

    ''' <summary>
    ''' Shadows hides the Form's Validate, so only calls made through a frm_category reference reach
    ''' WriteActiveControl; a call through a Form-typed reference still runs the base method.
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

    Private Sub Tbl_catsBindingNavigatorSaveItem_Click(sender As Object, e As EventArgs)
        Me.Validate()
        Me.Tbl_catsBindingSource.EndEdit()
        Me.TableAdapterManager.UpdateAll(Me.Jaldalio_DBDataSet)

    End Sub

    Private Sub frm_category_Load(sender As Object, e As EventArgs) Handles MyBase.Load

        ' Mono's DataGridView holds an added row open for its new-entry row, and a Fill then leaves the
        ' grid empty; new categories come from the navigator's Add new.
        Me.Tbl_catsDataGridView.AllowUserToAddRows = False
        Me.Tbl_catsTableAdapter.Fill(Me.Jaldalio_DBDataSet.tbl_cats)
        Me.Tbl_catsTableAdapter.Fill(Me.Jaldalio_DBDataSet.tbl_cats)

    End Sub

    ''' <summary>
    ''' EndEdit commits the row edit still pending in the binding source to the dataset before
    ''' UpdateAll, otherwise that row's changes would not be sent.
    ''' </summary>
    Private Sub Tbl_catsBindingNavigatorSaveItem_Click_1(sender As Object, e As EventArgs) Handles Tbl_catsBindingNavigatorSaveItem.Click
        Me.Validate()
        Me.Tbl_catsBindingSource.EndEdit()
        Me.TableAdapterManager.UpdateAll(Me.Jaldalio_DBDataSet)

    End Sub
End Class
