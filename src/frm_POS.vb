''' <summary>
''' Runs a point-of-sale screen: a barcode typed into TextBox1 is looked up in tbl_items, and a
''' match is added to the sales grid at once, or its quantity is raised if the barcode is already
''' listed. The matched row is kept in FR1 between lookup and add. Each change to the grid is
''' followed by ShowTotal, which fills TextBox4. Saving writes a receipt, then one detail row per
''' grid line under that receipt's ID, and clears the screen.
''' </summary>
Public Class frm_POS

    ''' <summary>
    ''' Item row from the most recent barcode that matched; Button1_Click adds this row, not the one
    ''' it fetches itself.
    ''' </summary>
    Dim FR1 As jaldalio_DBDataSet.tbl_itemsRow

    Private Sub TextBox1_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles TextBox1.KeyPress
        ' Enter adds the current item; space saves the sale and is swallowed, so it never reaches
        ' the barcode box.
        If e.KeyChar = ControlChars.Cr Then Button1_Click(Nothing, Nothing)
        If e.KeyChar = Chr(32) Then Button3_Click(Nothing, Nothing) : e.Handled = True

    End Sub

    Private Sub TextBox1_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox1.TextChanged

        ' Clearing the box after an add fires this handler again; this check stops a lookup on the
        ' empty text.
        If TextBox1.Text = "" Then Exit Sub

        Try
            Label3.Text = ""
            Dim ad As New jaldalio.jaldalio_DBDataSetTableAdapters.tbl_itemsTableAdapter
            Dim dt As jaldalio_DBDataSet.tbl_itemsDataTable = ad.GetDataByBarcode(TextBox1.Text)
            ' An unknown barcode disables Button1, but Enter still calls the add, which then finds
            ' no row and shows the error label.
            If dt.Rows.Count = 0 Then
                TextBox2.Text = ""
                TextBox3.Text = ""
                Button1.Enabled = False
                Exit Sub
            End If


            Dim R1 As jaldalio_DBDataSet.tbl_itemsRow = dt.Rows(0)
            If dt.Rows.Count <> 0 Then
                TextBox2.Text = R1.Item_Description
                TextBox3.Text = R1.priceselling
                FR1 = R1
                Button1.Enabled = True
                ' A match is added straight away, so a scan needs no Enter key.
                Button1_Click(Nothing, Nothing)
            End If
        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.Critical, "Error")
        End Try


    End Sub

    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click

        Dim R1 As jaldalio_DBDataSet.tbl_itemsRow
        Try
            Dim ad As New jaldalio.jaldalio_DBDataSetTableAdapters.tbl_itemsTableAdapter
            Dim dt As jaldalio_DBDataSet.tbl_itemsDataTable = ad.GetDataByBarcode(TextBox1.Text)
            ' With no match, Rows(0) throws IndexOutOfRangeException before the count check, and
            ' the catch below puts the message in Label3.
            R1 = dt.Rows(0)
            If dt.Rows.Count = 0 Then Exit Sub
        Catch ex As IndexOutOfRangeException
            Label3.Text = "رقم الباركود خطأ"
            Exit Sub
        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.Critical, "Error")
            Exit Sub
        End Try

        R1 = FR1
        Dim i As Integer
        Dim f As Integer = -1
        ' Every row is scanned, so if a barcode were listed twice, the last one found gets the
        ' extra unit.
        For i = 0 To Tbl_trasactions_salesDataGridView.RowCount - 1
            If R1.Barcode = Tbl_trasactions_salesDataGridView.Rows(i).Cells("barcode").Value Then
                f = i
            End If
        Next
        If f = -1 Then
            ' A new line starts at quantity 1, so its total equals the selling price; pk_items and
            ' pricebuy are kept in the row for the save.
            Tbl_trasactions_salesDataGridView.Rows.Add(R1.Barcode, R1.Item_Description, 1, R1.priceselling, R1.priceselling, R1.pk_items, R1.pricebuy)
        Else
            Dim QTY As Long
            QTY = CType(Tbl_trasactions_salesDataGridView.Rows(f).Cells("QTY").Value, Long)
            ' Example: a line at quantity 2 and price 5 becomes quantity 3 with total 15.
            Tbl_trasactions_salesDataGridView.Rows(f).Cells("QTY").Value = QTY + 1
            Tbl_trasactions_salesDataGridView.Rows(f).Cells("Tprice").Value = Tbl_trasactions_salesDataGridView.Rows(f).Cells("QTY").Value * _
                                                                                                  Tbl_trasactions_salesDataGridView.Rows(f).Cells("selling_price").Value
        End If

        TextBox1.Text = ""
        TextBox1.Focus()
        TextBox2.Text = ""
        TextBox3.Text = ""
        ShowTotal()
    End Sub

    ' The total box shows the sum of the line totals.
    Private Sub ShowTotal()
        Dim t As Decimal
        For i As Integer = 0 To Tbl_trasactions_salesDataGridView.RowCount - 1

            t = t + Tbl_trasactions_salesDataGridView.Rows(i).Cells("Tprice").Value
        Next
        TextBox4.Text = t
    End Sub

    Private Sub Button2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button2.Click
        ' The blank new-entry row is no line, and cannot be removed.
        If Tbl_trasactions_salesDataGridView.SelectedRows.Count = 0 OrElse Tbl_trasactions_salesDataGridView.SelectedRows(0).IsNewRow Then Exit Sub
        Tbl_trasactions_salesDataGridView.Rows.Remove(Tbl_trasactions_salesDataGridView.SelectedRows(0))
        ShowTotal()


    End Sub

    Private Sub Button3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button3.Click
        Dim ad_postrans As New jaldalio.jaldalio_DBDataSetTableAdapters.tbl_ReciptsTableAdapter
        Try
            ' The receipt and its lines are written in one transaction, so a failed line leaves none of them.
            ad_postrans.Connection.Open()
            Dim tr As IDbTransaction = ad_postrans.Connection.BeginTransaction()
            ad_postrans.Insert(Now, TextBox4.Text, "", "Yes")
            ' The new receipt's ID is read back from the Lastre column of GetDataBy_last and
            ' becomes the receipt key of every detail row.
            Dim lastre As DataRow = ad_postrans.GetDataBy_last.Rows(0)
            Dim reciptID As Integer = lastre("Lastre")
            Dim ad_postransDetails As New jaldalio.jaldalio_DBDataSetTableAdapters.tbl_ReciptDetailsTableAdapter
            ad_postransDetails.Connection = ad_postrans.Connection
            Dim i As Integer

            ' RowCount - 2 leaves out the blank new-entry row; with only that row, no details are
            ' written, though the receipt still is.
            For i = 0 To Tbl_trasactions_salesDataGridView.RowCount - 2
                ad_postransDetails.Insert(Tbl_trasactions_salesDataGridView.Rows(i).Cells("barcode").Value, Tbl_trasactions_salesDataGridView.Rows(i).Cells("QTY").Value, Tbl_trasactions_salesDataGridView.Rows(i).Cells("selling_price").Value, _
                      Tbl_trasactions_salesDataGridView.Rows(i).Cells("buyprice").Value, reciptID, Tbl_trasactions_salesDataGridView.Rows(i).Cells("fkitems").Value)

            Next
            tr.Commit()
            ' The grid is cleared only after commit, so a failed save keeps the lines on screen.
            Tbl_trasactions_salesDataGridView.Rows.Clear()
            TextBox1.Text = ""
            TextBox4.Text = ""

        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.Critical, "Error")
        Finally
            ' Closing rolls back a save that failed.
            ad_postrans.Connection.Close()
        End Try


    End Sub

    Private Sub Button3_KeyPress(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles Button3.KeyPress

    End Sub
End Class
