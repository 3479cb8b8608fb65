''' <summary>
''' Checks the item form against the database: its list, bound boxes and category drop-down show
''' saved rows, and adds, edits, deletes and attached image files are stored. OpenItems shows a new
''' form each time, so what it shows is read from the database. Files are attached through the
''' open-file dialog: AnswerOpenDialog arms a timer before Button1 is clicked, and the dialog is
''' answered once it shows modally. The attached files then appear in DataRepeater1, one copy of its
''' template per file, and a remark typed in a copy is stored by the form's Save.
''' </summary>
Public Class ItemsTests
    Inherits TestDatabase

    Private Shared Function OpenItems() As frm_Items
        Dim items As New frm_Items()
        items.Show()
        Return items
    End Function

    <Fact>
    Public Sub TheFormShowsSavedItemsAndSavesAnAddAnEditAndADelete()
        Execute("INSERT INTO tbl_cats (categories) VALUES ('Drinks'), ('Food')")
        ' fk_cat 2 is Food, the second category, which the drop-down must show; the selling price
        ' is given as text.
        Execute("INSERT INTO tbl_items (Barcode, Item_Description, fk_cat, priceselling, pricebuy) VALUES ('111', 'Tea', 2, '2.50', 2)")
        Dim items As frm_Items = OpenItems()
        Assert.Equal("Tea", items.ListBox1.GetItemText(items.ListBox1.Items.Cast(Of Object)().Single()))
        Assert.Equal("Tea", items.Item_DescriptionTextBox.Text)
        Assert.Equal("111", items.BarcodeTextBox.Text)
        Assert.Equal("Food", items.ComboBox1.Text)

        items.BindingNavigatorAddNewItem.PerformClick()
        Type(items.BarcodeTextBox, "222")
        Type(items.Item_DescriptionTextBox, "Milk")
        ' The drop-down is focused before the pick, as a user's pick would be; index 0 must store
        ' fk_cat 1, as the assertion below checks.
        items.ComboBox1.Focus()
        items.ComboBox1.SelectedIndex = 0
        Type(items.PricesellingTextBox, "4")
        items.SaveToolStripButton.PerformClick()
        items.Close()
        ' The selling price comes back as the text typed, so 4 is the string "4".
        Assert.Equal(New Object() {"222", "Milk", 1, "4"}, Query("SELECT Barcode, Item_Description, fk_cat, priceselling FROM tbl_items WHERE Barcode = '222'").Rows(0).ItemArray)

        items = OpenItems()
        ' Position 1 is Milk, the row added before.
        items.TblitemsBindingSource.Position = 1
        Type(items.Item_DescriptionTextBox, "Whole milk")
        items.SaveToolStripButton.PerformClick()
        ' A price typed and followed by a move to another row is kept.
        Type(items.PricesellingTextBox, "4.5")
        ' Moving to the previous row with a mouse click must first write the price still in the
        ' box to Milk.
        Click(items.BindingNavigatorMovePreviousItem)
        Click(items.SaveToolStripButton)
        ' Position 0 is Tea, which is deleted, leaving Milk alone.
        items.TblitemsBindingSource.Position = 0
        items.BindingNavigatorDeleteItem.PerformClick()
        items.SaveToolStripButton.PerformClick()
        items.Close()
        Assert.Equal(New Object() {"222", "Whole milk", "4.5"}, Query("SELECT Barcode, Item_Description, priceselling FROM tbl_items").Rows.Cast(Of DataRow)().Single().ItemArray)
    End Sub

    ' Answers the next open-file dialog as a user does: the file's path typed into its name box, then Open.
    Private Shared Sub AnswerOpenDialog(ByVal file As String)
        ' AnswerDialog waits for a modal form to open, so it is armed before the click that opens
        ' the dialog.
        AnswerDialog(Sub(dialog)
                         Dim controls As List(Of Control) = AllControls(dialog)
                         ' The editable combo box is taken as the name box, and the first button
                         ' whose text contains Open is clicked.
                         controls.OfType(Of ComboBox)().First(Function(c) c.DropDownStyle = ComboBoxStyle.DropDown).Text = file
                         controls.OfType(Of Button)().First(Function(b) b.Text.Contains("Open")).PerformClick()
                     End Sub)
    End Sub

    Private Shared Function AllControls(ByVal parent As Control) As List(Of Control)
        ' Each control is listed before its children, depth first, so every nested control of the
        ' dialog is searched.
        Return parent.Controls.Cast(Of Control)().SelectMany(Function(c) AllControls(c).Prepend(c)).ToList()
    End Function

    <Fact>
    Public Sub UploadedImagesShowSideBySideUnderTheirItemAndARemarkTypedUnderOneIsSaved()
        ' Two 4×4 PNG files are written into the test's own temporary folder for uploading.
        Dim files As New List(Of String)
        For Each name As String In {"a.png", "b.png"}
            files.Add(Path.Combine(folder, name))
            Using picture As New Drawing.Bitmap(4, 4)
                picture.Save(files.Last(), Drawing.Imaging.ImageFormat.Png)
            End Using
        Next
        ' With no items yet, there is no item to attach a file to, and nothing is stored.
        Dim items As frm_Items = OpenItems()
        ' The first row checked below belongs to Juice, so this attempt must have stored nothing.
        AnswerOpenDialog(files(0))
        items.Button1.PerformClick()
        items.Close()
        ' Milk is inserted straight into the table, so the reopened form starts with one saved
        ' item.
        AddItem("222", "Milk", "4", 3)
        items = OpenItems()
        items.BindingNavigatorAddNewItem.PerformClick()
        Type(items.BarcodeTextBox, "444")
        Type(items.Item_DescriptionTextBox, "Juice")
        Type(items.PricesellingTextBox, "3.5")
        ' Looked at Milk again before saving: the new item is committed then, and its key comes with Save.
        Click(items.BindingNavigatorMovePreviousItem)
        Click(items.BindingNavigatorMoveNextItem)
        ' Callbacks queued by the two moves run before Save.
        Application.DoEvents()
        items.SaveToolStripButton.PerformClick()
        ' Juice's key is read from the database, where Save put it.
        Dim juice As Integer = CInt(Query("SELECT pk_items FROM tbl_items WHERE Barcode = '444'").Rows(0)(0))
        For Each file As String In files
            ' Each file is attached to the current item, Juice.
            AnswerOpenDialog(file)
            items.Button1.PerformClick()
        Next
        ' The first file's row: its path, type image, form itemform, an empty record text, Juice's
        ' key and no remark.
        Assert.Equal(New Object() {files(0), "image", "itemform", "", juice, ""}, Query("SELECT fileaddress, filetype, file_form, file_record, fk_record, remarks FROM tbl_file_address ORDER BY pkfiladdress").Rows(0).ItemArray)

        Dim copies As List(Of Control) = items.DataRepeater1.Controls.Cast(Of Control)().ToList()
        Assert.Equal(files, copies.Select(Function(c) c.Controls.OfType(Of PictureBox)().Single().ImageLocation))
        ' The second copy starts at or past the first copy's right edge: the copies stand side by
        ' side.
        Assert.True(copies(1).Left >= copies(0).Right)
        ' The remark goes into the second copy's only text box and must reach that file's row
        ' before Save.
        Type(copies(1).Controls.OfType(Of TextBox)().Single(), "label side")
        items.SaveToolStripButton.PerformClick()
        Assert.Equal(New Object() {"", "label side"}, Query("SELECT remarks FROM tbl_file_address ORDER BY pkfiladdress").Rows.Cast(Of DataRow)().Select(Function(r) r(0)))

        items.TblitemsBindingSource.Position = 0
        ' Tea has no files, so moving to it must leave the repeater empty.
        Assert.Empty(items.DataRepeater1.Controls)
    End Sub

End Class
