''' <summary>
''' Shows the vendors table in a bound grid with a binding navigator. Load fills the dataset's
''' tbl_vendors table, every navigator click runs the form's Validate, and Save ends the current
''' edit and writes all dataset changes back through the table adapter manager.
''' </summary>
Public Class frm_vendors

    ''' <summary>
    ''' Shadows hides the base Form.Validate, so only calls made through a frm_vendors reference,
    ''' such as Me here, reach this version.
    ''' </summary>
    Public Shadows Function Validate() As Boolean
        Return WriteActiveControl(Me)
    End Function

    Private Sub Tbl_vendorsBindingSource_ListChanged(ByVal sender As Object, ByVal e As System.ComponentModel.ListChangedEventArgs) Handles Tbl_vendorsBindingSource.ListChanged
        FollowListChange(sender, e)
    End Sub

    Private Sub Tbl_vendorsBindingNavigator_ItemClicked(ByVal sender As Object, ByVal e As ToolStripItemClickedEventArgs) Handles Tbl_vendorsBindingNavigator.ItemClicked
        ' Runs on every navigator button click, and the Boolean result is discarded.
        Me.Validate()
    End Sub

    Private Sub Tbl_vendorsBindingNavigatorSaveItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        Me.Validate()
        Me.Tbl_vendorsBindingSource.EndEdit()
        Me.TableAdapterManager.UpdateAll(Me.Jaldalio_DBDataSet)

    End Sub

    Private Sub Vendors_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' Mono's DataGridView holds an added row open for its new-entry row, and a Fill then leaves the
        ' grid empty; new vendors come from the navigator's Add new.
        Me.Tbl_vendorsDataGridView.AllowUserToAddRows = False
        Me.Tbl_vendorsTableAdapter.Fill(Me.Jaldalio_DBDataSet.tbl_vendors)
        Me.Tbl_vendorsTableAdapter.Fill(Me.Jaldalio_DBDataSet.tbl_vendors)

    End Sub

    ''' <summary>
    ''' This is the save handler bound to the navigator's save button through its Handles clause.
    ''' </summary>
    Private Sub Tbl_vendorsBindingNavigatorSaveItem_Click_1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Tbl_vendorsBindingNavigatorSaveItem.Click
        Me.Validate()
        ' EndEdit commits the binding source's pending row into the DataTable, so UpdateAll sees
        ' that row as changed.
        Me.Tbl_vendorsBindingSource.EndEdit()
        Me.TableAdapterManager.UpdateAll(Me.Jaldalio_DBDataSet)

    End Sub
End Class
