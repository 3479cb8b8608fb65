''' <summary>
''' Drives the point-of-sale form through its barcode box and buttons and checks the sale grid, the
''' total box and the saved receipts. xUnit makes a new instance for each test, so each test gets
''' its own form, shown in the constructor after the base constructor has built a new database.
''' Setting TextBox1.Text is enough to scan: a known barcode adds a line or counts a repeat and
''' clears the box.
''' </summary>
Public Class PosTests
    Inherits TestDatabase

    Private ReadOnly pos As New frm_POS()

    Public Sub New()
        pos.Show()
    End Sub

    Private Function GridRows() As List(Of DataGridViewRow)
        ' The grid's placeholder row for new input is left out, so only sale lines are counted.
        Return pos.Tbl_trasactions_salesDataGridView.Rows.Cast(Of DataGridViewRow)().Where(Function(r) Not r.IsNewRow).ToList()
    End Function

    <Fact>
    Public Sub ScanningAddsALineAndCountsRepeatsWithTheFractionInTheTotal()
        AddItem("111", "Tea", "2.50", 2)
        ' The box is cleared after each scan, so each of the three assignments is a new change
        ' that scans Tea again.
        For i As Integer = 1 To 3
            pos.TextBox1.Text = "111"
        Next
        Dim line As DataGridViewRow = GridRows().Single()
        Assert.Equal("Tea", line.Cells("Product_Decs").Value)
        Assert.Equal(3L, CLng(line.Cells("QTY").Value))
        ' 3 × 2.50 = 7.5: the fraction is kept in the line and in the total box.
        Assert.Equal(7.5, CDbl(line.Cells("Tprice").Value))
        Assert.Equal("7.5", pos.TextBox4.Text)
        Assert.Equal("", pos.TextBox1.Text)
    End Sub

    <Fact>
    Public Sub AnUnknownBarcodeAndEnterShowTheErrorLabelAndAddNothing()
        AddItem("111", "Tea", "2.50", 2)
        pos.TextBox1.Text = "999"
        ' Button1 stays disabled for a barcode that matches no item.
        Assert.False(pos.Button1.Enabled)
        ' Enter then shows the error text in Label3 and adds no line.
        Press(pos.TextBox1, Keys.Return)
        Assert.Equal("رقم الباركود خطأ", pos.Label3.Text)
        Assert.Empty(GridRows())
    End Sub

    <Fact>
    Public Sub RemoveItemTakesOutTheSelectedLineAndTheTotalAndTheSavedReceiptFollow()
        AddItem("111", "Tea", "2.50", 2)
        AddItem("222", "Milk", "4.75", 3)
        ' Three Tea and one Milk give two lines: Tea at 7.5 and Milk at 4.75.
        For Each barcode As String In {"111", "111", "111", "222"}
            pos.TextBox1.Text = barcode
        Next
        pos.Tbl_trasactions_salesDataGridView.ClearSelection()
        ' Row 1 is the Milk line, selected alone for removal.
        pos.Tbl_trasactions_salesDataGridView.Rows(1).Selected = True
        pos.Button2.PerformClick()
        Assert.Equal("111", GridRows().Single().Cells("Barcode").Value)
        ' Removing Milk takes the total from 12.25 down to 7.5.
        Assert.Equal("7.5", pos.TextBox4.Text)
        pos.Button3.PerformClick()
        Assert.Equal(7.5D, CDec(Query("SELECT ReciptTotal FROM tbl_Recipts").Rows(0)(0)))
    End Sub

    <Fact>
    Public Sub SpaceSavesTheReceiptAndALinePerGridRowThenClearsTheSale()
        Dim tea As Integer = AddItem("111", "Tea", "2.50", 2)
        Dim milk As Integer = AddItem("222", "Milk", "4", 3)
        ' A receipt saved beforehand, so the sale's own receipt is the one with ReciptID > 1.
        Execute("INSERT INTO tbl_Recipts (ReciptTotal, TableNo, Paid) VALUES (1, 'T1', 'No')")
        pos.TextBox1.Text = "111"
        pos.TextBox1.Text = "111"
        pos.TextBox1.Text = "111"
        pos.TextBox1.Text = "222"
        ' A quantity mistyped in the last line fails the save there: nothing of it is kept, and the save
        ' tried again once it is mended writes the receipt once.
        pos.Tbl_trasactions_salesDataGridView.Rows(1).Cells("QTY").Value = "one"
        ' Any modal message that the failing save shows is closed once it opens, so the click can
        ' return.
        AnswerDialog(Sub(message) message.Close())
        pos.Button3.PerformClick()
        ' Only the receipt inserted above remains, with no detail lines: the failed save kept
        ' nothing.
        Assert.Equal(1, Query("SELECT * FROM tbl_Recipts").Rows.Count)
        Assert.Equal(0, Query("SELECT * FROM tbl_ReciptDetails").Rows.Count)
        ' With the quantity mended to 1, Milk counts 4, and the total is 7.5 + 4 = 11.5.
        pos.Tbl_trasactions_salesDataGridView.Rows(1).Cells("QTY").Value = 1
        ' Space in the barcode box saves the sale.
        Press(pos.TextBox1, Keys.Space)

        Dim receipt As DataRow = Query("SELECT ReciptID, ReciptDate, ReciptTotal, TableNo, Paid FROM tbl_Recipts WHERE ReciptID > 1").Rows.Cast(Of DataRow)().Single()
        Assert.Equal(11.5D, CDec(receipt("ReciptTotal")))
        ' The receipt is dated today, has no table and is marked paid.
        Assert.Equal(Now.Date, CDate(receipt("ReciptDate")).Date)
        Assert.Equal("", receipt("TableNo"))
        Assert.Equal("Yes", receipt("Paid"))
        Dim lines As DataTable = Query("SELECT Barcode, ItemCount, ItemSellPrice, ItemBuyPrice, fk_receipt, fk_Item FROM tbl_ReciptDetails ORDER BY ReciptID")
        Assert.Equal(2, lines.Rows.Count)
        ' Each line carries the receipt's ID and the item key AddItem returned; counts and prices
        ' come back as floating-point numbers.
        Assert.Equal(New Object() {"111", 3.0, 2.5, 2.0, CInt(receipt("ReciptID")), tea}, lines.Rows(0).ItemArray)
        Assert.Equal(New Object() {"222", 1.0, 4.0, 3.0, CInt(receipt("ReciptID")), milk}, lines.Rows(1).ItemArray)
        Assert.Empty(GridRows())
        Assert.Equal("", pos.TextBox4.Text)

        ' The Space is not left in the box, so the next scan finds its item.
        Press(pos.TextBox1, Keys.D2, Keys.D2, Keys.D2)
        ' D2 three times types 222, so Milk is scanned into the now empty grid.
        Assert.Equal("Milk", GridRows().Single().Cells("Product_Decs").Value)
    End Sub

End Class
