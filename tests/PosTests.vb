Public Class PosTests
    Inherits TestDatabase

    Private ReadOnly pos As New frm_POS()

    Public Sub New()
        pos.Show()
    End Sub

    Private Function GridRows() As List(Of DataGridViewRow)
        Return pos.Tbl_trasactions_salesDataGridView.Rows.Cast(Of DataGridViewRow)().Where(Function(r) Not r.IsNewRow).ToList()
    End Function

    <Fact>
    Public Sub ScanningAddsALineAndCountsRepeatsWithTheFractionInTheTotal()
        AddItem("111", "Tea", "2.50", 2)
        For i As Integer = 1 To 3
            pos.TextBox1.Text = "111"
        Next
        Dim line As DataGridViewRow = GridRows().Single()
        Assert.Equal("Tea", line.Cells("Product_Decs").Value)
        Assert.Equal(3L, CLng(line.Cells("QTY").Value))
        Assert.Equal(7.5, CDbl(line.Cells("Tprice").Value))
        Assert.Equal("7.5", pos.TextBox4.Text)
        Assert.Equal("", pos.TextBox1.Text)
    End Sub

End Class
