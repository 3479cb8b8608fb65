''' <summary>
''' Drives the category, vendor, item, Form1 and upload forms through their controls and checks what
''' the database holds afterwards. Rows are seeded with Execute, a form is shown, edits go through
''' Type, EditCell, Press and Click or PerformClick, and Categories or Query then reads the saved
''' tables back. Type and EditCell leave the last value still in its focused box or open cell
''' editor, so every Save clicked after them also checks that such a pending value is stored. A form
''' made again after Close shows what the first one saved.
''' </summary>
Public Class DataFormsTests
    Inherits TestDatabase

    ''' <summary>
    ''' Category names ordered by key, so an edited row keeps its place among them, as the expected
    ''' arrays below assume.
    ''' </summary>
    Private Function Categories() As String()
        Return Query("SELECT categories FROM tbl_cats ORDER BY pkcat").Rows.Cast(Of DataRow)().Select(Function(r) CStr(r(0))).ToArray()
    End Function

    <Fact>
    Public Sub CategoriesFormListsAndSavesAnAddAnEditAndADelete()
        Execute("INSERT INTO tbl_cats (categories) VALUES ('Drinks'), ('Food')")
        Dim cats As New frm_category()
        cats.Show()
        ' The grid's placeholder row for new input is not counted, which leaves the two seeded
        ' rows.
        Assert.Equal(2, cats.Tbl_catsDataGridView.Rows.Cast(Of DataGridViewRow)().Count(Function(r) Not r.IsNewRow))
        ' After Show the first row, Drinks, is current in the bound box.
        Assert.Equal("Drinks", cats.CategoriesTextBox.Text)
        Type(cats.CategoriesTextBox, "Hot drinks")
        ' Save is clicked with the focus still in the box, so the edit has to be taken from the
        ' box before the save.
        cats.Tbl_catsBindingNavigatorSaveItem.PerformClick()
        For Each added As String In {"Sweets", "Nuts"}
            ' Each pass saves its row at once, so every Add new after the first starts from a row
            ' already stored.
            cats.BindingNavigatorAddNewItem.PerformClick()
            Type(cats.CategoriesTextBox, added)
            cats.Tbl_catsBindingNavigatorSaveItem.PerformClick()
        Next
        ' Callbacks queued by the adds run before the grid is counted, so the count sees the grid
        ' after any rebuild they cause; a blank extra row would make it 5.
        Application.DoEvents()
        Assert.Equal(4, cats.Tbl_catsDataGridView.Rows.Count)
        cats.Close()
        ' Hot drinks took Drinks' place, and the two added names follow Food.
        Assert.Equal({"Hot drinks", "Food", "Sweets", "Nuts"}, Categories())

        cats = New frm_category()
        cats.Show()
        ' Position 1 is Food, the row the delete takes out.
        cats.Tbl_catsBindingSource.Position = 1
        cats.BindingNavigatorDeleteItem.PerformClick()
        ' The delete reaches the database only through this Save.
        cats.Tbl_catsBindingNavigatorSaveItem.PerformClick()
        Assert.Equal({"Hot drinks", "Sweets", "Nuts"}, Categories())
    End Sub

    ' Edits a grid cell as a user does: the cell made current, its editor opened and typed in.
    Private Shared Sub EditCell(ByVal grid As DataGridView, ByVal row As Integer, ByVal text As String)
        ' Cells(1) is the name column in both grids edited here, as the assertions on categories
        ' and vendor names show.
        grid.CurrentCell = grid.Rows(row).Cells(1)
        grid.BeginEdit(True)
        ' Only the editor's text changes here; the cell keeps its old value until the edit is
        ' committed.
        grid.EditingControl.Text = text
    End Sub

    ' On a form just shown, the first row's cell edited and left with Enter, then the second row's edited and Save
    ' clicked while in it.
    Private Shared Sub EditCellsAndSave(ByVal grid As DataGridView, ByVal save As ToolStripItem, ByVal first As String, ByVal second As String)
        EditCell(grid, 0, first)
        ' Enter in the editor commits the first cell, as a user's Enter does.
        Press(grid.EditingControl, Keys.Return)
        EditCell(grid, 1, second)
        ' The second cell is still in edit when Save is clicked with the mouse, so Save itself
        ' must commit it.
        Click(save)
    End Sub

    <Fact>
    Public Sub GridCellsLeftWithEnterOrStillInEditWhenSaveIsClickedAreSaved()
        Execute("INSERT INTO tbl_cats (categories) VALUES ('Drinks'), ('Food')")
        Execute("INSERT INTO tbl_vendors (vendorname) VALUES ('Nile Trading'), ('Delta Foods')")
        Dim cats As New frm_category()
        cats.Show()
        EditCellsAndSave(cats.Tbl_catsDataGridView, cats.Tbl_catsBindingNavigatorSaveItem, "Tea", "Sweets")
        Assert.Equal({"Tea", "Sweets"}, Categories())
        ' A row added with Add new, its cell typed into and left with Enter.
        Click(cats.BindingNavigatorAddNewItem)
        ' Row 2 is the row Add new made after the two seeded ones.
        EditCell(cats.Tbl_catsDataGridView, 2, "Nuts")
        Press(cats.Tbl_catsDataGridView.EditingControl, Keys.Return)
        ' The new row's cell was committed with Enter, so this Save must store Nuts as a third
        ' row.
        Click(cats.Tbl_catsBindingNavigatorSaveItem)
        Assert.Equal({"Tea", "Sweets", "Nuts"}, Categories())
        Dim vendors As New frm_vendors()
        vendors.Show()
        ' The vendor grid goes through the same two edits.
        EditCellsAndSave(vendors.Tbl_vendorsDataGridView, vendors.Tbl_vendorsBindingNavigatorSaveItem, "Nile", "Delta")
        Assert.Equal({"Nile", "Delta"}, Query("SELECT vendorname FROM tbl_vendors ORDER BY pk_vendors").Rows.Cast(Of DataRow)().Select(Function(r) r(0)))
    End Sub

    <Fact>
    Public Sub Form1SavesACategoryAddedAndThenEdited()
        Dim form As New Form1()
        form.Show()
        ' With an empty table, Add new makes the first row; it is saved, renamed and saved again,
        ' and must stay one row holding the last name.
        form.BindingNavigatorAddNewItem.PerformClick()
        Type(form.CategoriesTextBox, "Drinks")
        form.Tbl_catsBindingNavigatorSaveItem.PerformClick()
        Type(form.CategoriesTextBox, "Hot drinks")
        form.Tbl_catsBindingNavigatorSaveItem.PerformClick()
        Assert.Equal({"Hot drinks"}, Categories())
    End Sub

    <Fact>
    Public Sub VendorsFormShowsAndSavesAnAddAnEditAndADelete()
        ' The vendor starts with a phone number so the bound box has a value to show and later to
        ' change.
        Execute("INSERT INTO tbl_vendors (vendorname, Tel_no) VALUES ('Nile Trading', '111')")
        Dim vendors As New frm_vendors()
        vendors.Show()
        Assert.Equal("Nile Trading", vendors.Tbl_vendorsDataGridView.Rows(0).Cells(1).Value)
        Assert.Equal("111", vendors.Tel_noTextBox.Text)
        ' Tel_no is left untouched for the new vendor and must be stored as NULL, as the DBNull
        ' below checks.
        vendors.BindingNavigatorAddNewItem.PerformClick()
        Type(vendors.VendornameTextBox, "Delta Foods")
        Type(vendors.EmailTextBox, "sales@delta.example")
        Type(vendors.Mob_no2TextBox, "0100")
        vendors.Tbl_vendorsBindingNavigatorSaveItem.PerformClick()
        vendors.BindingNavigatorAddNewItem.PerformClick()
        Type(vendors.VendornameTextBox, "Cairo Supply")
        vendors.Tbl_vendorsBindingNavigatorSaveItem.PerformClick()
        Application.DoEvents()
        ' Three vendors: the seeded one and the two added.
        Assert.Equal(3, vendors.Tbl_vendorsDataGridView.Rows.Count)
        vendors.Close()
        Assert.Equal(New Object() {"Delta Foods", DBNull.Value, "sales@delta.example", "0100"}, Query("SELECT vendorname, Tel_no, email, Mob_no2 FROM tbl_vendors WHERE vendorname = 'Delta Foods'").Rows(0).ItemArray)

        vendors = New frm_vendors()
        vendors.Show()
        ' On the fresh form the first vendor is current, so the new number goes to Nile Trading.
        Type(vendors.Tel_noTextBox, "222")
        vendors.Tbl_vendorsBindingNavigatorSaveItem.PerformClick()
        ' Position 1 is Delta Foods, which is deleted.
        vendors.Tbl_vendorsBindingSource.Position = 1
        vendors.BindingNavigatorDeleteItem.PerformClick()
        vendors.Tbl_vendorsBindingNavigatorSaveItem.PerformClick()
        ' IFNULL turns Cairo Supply's missing number into an empty string, so each row compares as
        ' one text.
        Assert.Equal({"Nile Trading|222", "Cairo Supply|"}, Query("SELECT vendorname || '|' || IFNULL(Tel_no, '') FROM tbl_vendors").Rows.Cast(Of DataRow)().Select(Function(r) r(0)))
    End Sub

    <Fact>
    Public Sub ThePlusButtonOpensCategoriesAndTheDropDownThenOffersTheNewOne()
        Dim items As New frm_Items()
        items.Show()
        items.Button2.PerformClick()
        Dim cats As frm_category = Application.OpenForms.OfType(Of frm_category)().Single()
        Assert.True(cats.Visible)
        cats.BindingNavigatorAddNewItem.PerformClick()
        Type(cats.CategoriesTextBox, "Sweets")
        cats.Tbl_catsBindingNavigatorSaveItem.PerformClick()
        ' Saving a category alone does not fill the drop-down; it is still empty until opened.
        Assert.Empty(items.ComboBox1.Items)
        ' OnDropDown is raised by reflection, as opening the list does, after which the list must
        ' hold the saved category.
        Raise(items.ComboBox1, "OnDropDown", EventArgs.Empty)
        Assert.Equal({"Sweets"}, items.ComboBox1.Items.Cast(Of Object)().Select(Function(c) items.ComboBox1.GetItemText(c)))
    End Sub

    <Fact>
    Public Sub UploadfilesOpensWithItsControls()
        Dim form As New uploadfiles()
        form.Show()
        ' Each of these controls must be visible once the form is shown.
        Assert.All(New Control() {form.txtInput, form.pictBarcode, form.Button1, form.txtWeight, form.Button2}, Sub(c) Assert.True(c.Visible))
    End Sub

End Class
