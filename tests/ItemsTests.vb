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
        Execute("INSERT INTO tbl_items (Barcode, Item_Description, fk_cat, priceselling, pricebuy) VALUES ('111', 'Tea', 2, '2.50', 2)")
        Dim items As frm_Items = OpenItems()
        Assert.Equal("Tea", items.ListBox1.GetItemText(items.ListBox1.Items.Cast(Of Object)().Single()))
        Assert.Equal("Tea", items.Item_DescriptionTextBox.Text)
        Assert.Equal("111", items.BarcodeTextBox.Text)
        Assert.Equal("Food", items.ComboBox1.Text)

        items.BindingNavigatorAddNewItem.PerformClick()
        Type(items.BarcodeTextBox, "222")
        Type(items.Item_DescriptionTextBox, "Milk")
        items.ComboBox1.Focus()
        items.ComboBox1.SelectedIndex = 0
        Type(items.PricesellingTextBox, "4")
        items.SaveToolStripButton.PerformClick()
        items.Close()
        Assert.Equal(New Object() {"222", "Milk", 1, "4"}, Query("SELECT Barcode, Item_Description, fk_cat, priceselling FROM tbl_items WHERE Barcode = '222'").Rows(0).ItemArray)

        items = OpenItems()
        items.TblitemsBindingSource.Position = 1
        Type(items.Item_DescriptionTextBox, "Whole milk")
        items.SaveToolStripButton.PerformClick()
        items.TblitemsBindingSource.Position = 0
        items.BindingNavigatorDeleteItem.PerformClick()
        items.SaveToolStripButton.PerformClick()
        items.Close()
        Assert.Equal(New Object() {"222", "Whole milk"}, Query("SELECT Barcode, Item_Description FROM tbl_items").Rows.Cast(Of DataRow)().Single().ItemArray)
    End Sub

End Class
