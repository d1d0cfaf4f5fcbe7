Imports System.Data.OleDb
''' <summary>
''' A purchase from a vendor. Each item added enters stock and is written to PurchaseItem at once,
''' as frmSalesReturnAdd does with its items; Save writes the Purchase row and adds its total to
''' what the store owes the vendor (Vendor.Amount, which frmVendorsPaymentAdd pays down).
''' </summary>
Public Class frmPurchaseInvoice
    Dim conn As New OleDbConnection("Provider=Microsoft.Jet.OLEDB.4.0;Data Source=|DataDirectory|\PharmacyPro12.mdb;Persist Security Info=True;Jet OLEDB:Database Password=YOUR_DB_PASSWORD")
    Dim str As String
    ''' <summary>
    ''' Grand total, amount plus both taxes, recomputed on each Add; Save writes it to Purchase and
    ''' adds it to Vendor.Amount. As an Integer it holds the sum as a whole number, so 69.55 is kept
    ''' as 70.
    ''' </summary>
    Private Total As Integer

    ''' <summary>
    ''' Loads the store's tax rates (columns 10 and 12 of StoreInfo) and numbers the invoice: the
    ''' highest PurchaseNo plus one, 10001 for the first.
    ''' </summary>
    Private Sub frmPurchaseInvoice_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' One Try covers both steps: if no StoreInfo row matches the company name on frmMain,
        ' dt.Rows(0) throws, the message shows and the invoice number is left empty.
        Try
            str = "Select * from StoreInfo Where StoreName=?"
            Dim da As New OleDbDataAdapter(str, conn)
            da.SelectCommand.Parameters.AddWithValue("@StoreName", frmMain.lblCompanyName.Text)
            Dim dt As New DataTable()
            da.Fill(dt)
            txtTaxRate.Text = dt.Rows(0).Item(10)
            txtAdditionalTaxRate.Text = dt.Rows(0).Item(12)

            ' Sorted descending, so row 0 holds the highest PurchaseNo; a highest of 10007 gives
            ' 10008.
            str = "Select * from Purchase ORDER BY PurchaseNo DESC"
            Dim da1 As New OleDbDataAdapter(str, conn)
            Dim dt1 As New DataTable()
            da1.Fill(dt1)
            If dt1.Rows.Count = 0 Then
                txtPurchaseNo.Text = "10001"
            Else
                txtPurchaseNo.Text = Val(dt1.Rows(0).Item(0) + 1)
            End If
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    ''' <summary>Enter looks up the typed vendor number in Vendor.</summary>
    Private Sub txtVendorNo_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles txtVendorNo.KeyPress
        ' Only Enter runs the lookup; other keys type as usual.
        If Asc(e.KeyChar) = 13 Then
            Try
                str = "Select * from Vendor Where VendorNo=?"
                Dim da As New OleDbDataAdapter(str, conn)
                da.SelectCommand.Parameters.AddWithValue("@VendorNo", txtVendorNo.Text)
                Dim dt As New DataTable()
                da.Fill(dt)
                If dt.Rows.Count = 0 Then
                    MsgBox("No Vendor Exist With This Vendor No.", MsgBoxStyle.Critical)
                    ' Both the number and the name are cleared, and Save refuses while the vendor
                    ' name is empty.
                    txtVendorNo.Clear()
                    txtVendorName.Clear()
                Else
                    txtVendorName.Text = dt.Rows(0).Item(1)
                    ' The address shown joins Vendor columns 2 and 3 with a comma; Save stores it
                    ' as one value.
                    txtAddress.Text = dt.Rows(0).Item(2) & ", " & dt.Rows(0).Item(3)
                    ' Focus moves on to the item number, the next step of entry.
                    txtItemNo.Select()
                End If
            Catch ex As Exception
                MsgBox(ex.Message, MsgBoxStyle.Critical)
            End Try
        End If
    End Sub

    ''' <summary>
    ''' Enter looks up the typed item in Items: columns 3, 6 and 8 are the medicine name, the cost
    ''' price and the quantity available.
    ''' </summary>
    Private Sub txtItemNo_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles txtItemNo.KeyPress
        If Asc(e.KeyChar) = 13 Then
            Try
                str = "Select * from Items Where ItemNo=?"
                Dim da As New OleDbDataAdapter(str, conn)
                da.SelectCommand.Parameters.AddWithValue("@ItemNo", txtItemNo.Text)
                Dim dt As New DataTable()
                da.Fill(dt)
                If dt.Rows.Count = 0 Then
                    MsgBox("No Item Exist With This Item No", MsgBoxStyle.Critical)
                    txtItemNo.Clear()
                Else
                    ' The price shown is the cost price, so the purchase is valued and the stock
                    ' revalued at the item's current cost.
                    txtMEdicineName.Text = dt.Rows(0).Item(3)
                    txtPrice.Text = dt.Rows(0).Item(6)
                    txtQtyInStock.Text = dt.Rows(0).Item(8)
                    ' Focus moves to the quantity, whose TextChanged handler fills the quantity
                    ' left, stock value and item amount from these boxes.
                    txtQty.Select()
                End If
            Catch ex As Exception
                MsgBox(ex.Message, MsgBoxStyle.Critical)
            End Try
        End If
    End Sub

    ''' <summary>
    ''' The quantity bought is added to the stock, valued at cost price: stock 40, purchase 10, cost
    ''' 2.5 gives 50 in stock, stock value 125 and amount 25.
    ''' </summary>
    Private Sub txtQty_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtQty.TextChanged
        txtQtyLeft.Text = Val(txtQtyInStock.Text) + Val(txtQty.Text)
        txtStockValue.Text = Val(txtQtyLeft.Text) * Val(txtPrice.Text)
        txtItemAmount.Text = Val(txtQty.Text) * Val(txtPrice.Text)
    End Sub

    Private Sub btnAdd_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnAdd.Click
        Try
            ' The medicine name is filled by the item lookup, so an empty one means no item has
            ' been found since the last Add.
            If txtMEdicineName.Text = "" Then
                MsgBox("Please Enter Item No.", MsgBoxStyle.Critical)
                Exit Sub
            End If
            ' Val reads text that is not a number as 0, so such a quantity is refused too.
            If Val(txtQty.Text) = 0 Then
                MsgBox("Purchase Qty Cannot Be Zero!", MsgBoxStyle.Critical)
                Exit Sub
            End If
            If MsgBox("Are You Sure To Add Items ? " & Chr(13) & "You Cannot Restore the Items Once You Add", MsgBoxStyle.Question + MsgBoxStyle.YesNo) = vbYes Then
                If conn.State = ConnectionState.Closed Then
                    conn.Open()
                End If
                ' Stock and stock value are written as txtQty_TextChanged computed them, not
                ' recomputed here.
                str = "Update Items set QtyAvailable=?,StockValue=? where ItemNo=?"
                Dim cmd As New OleDbCommand(str, conn)
                cmd.Parameters.AddWithValue("@QtyAvailable", txtQtyLeft.Text)
                cmd.Parameters.AddWithValue("@StockValue", txtStockValue.Text)
                cmd.Parameters.AddWithValue("@ItemNo", txtItemNo.Text)
                ' The item enters stock and PurchaseItem before the invoice is saved; if the form
                ' closes without Save, FormClosing takes both back.
                cmd.ExecuteNonQuery()

                ' Six values in PurchaseItem column order.
                str = "Insert into PurchaseItem values(?,?,?,?,?,?)"
                cmd = New OleDbCommand(str, conn)
                ' Item rows are keyed by the invoice number on screen, the same number Save writes
                ' as PurchaseNo and the one FormClosing deletes by.
                cmd.Parameters.AddWithValue("@ItemPurchaseNo", txtPurchaseNo.Text)
                cmd.Parameters.AddWithValue("@ItemNo", txtItemNo.Text)
                cmd.Parameters.AddWithValue("@MedicineName", txtMEdicineName.Text)
                cmd.Parameters.AddWithValue("@Qty", txtQty.Text)
                cmd.Parameters.AddWithValue("@Price", txtPrice.Text)
                cmd.Parameters.AddWithValue("@ItemAmount", txtItemAmount.Text)
                cmd.ExecuteNonQuery()
                conn.Close()

                ' Grid columns are item number, name, quantity, price and amount; FormClosing
                ' reads the item number from column 0 and the quantity from column 2.
                dgrdItems.Rows.Add(txtItemNo.Text, txtMEdicineName.Text, txtQty.Text, txtPrice.Text, txtItemAmount.Text)
                ' Running totals: items of 25 and 40 make 65; at tax rates 5 and 2 the taxes are
                ' 3.25 and 1.3, and Total is 69.55 held as 70.
                txtAmount.Text = Val(txtAmount.Text) + Val(txtItemAmount.Text)
                txtTax.Text = Val(txtAmount.Text) * Val(txtTaxRate.Text) / 100
                txtAdditionalTax.Text = Val(txtAmount.Text) * Val(txtAdditionalTaxRate.Text) / 100
                Total = Val(txtAmount.Text) + Val(txtTax.Text) + Val(txtAdditionalTax.Text)
                txtTotalAmount.Text = Total
            Else
                MsgBox("The Process Was Cancelled", MsgBoxStyle.Information)
            End If
            ' The entry boxes clear whether or not the add went ahead. Clearing the quantity fires
            ' txtQty_TextChanged after the stock box is empty, so quantity left and stock value
            ' show 0.
            txtItemNo.Clear()
            txtMEdicineName.Clear()
            txtQtyInStock.Clear()
            txtQty.Clear()
            txtPrice.Clear()
            txtItemAmount.Clear()
        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.Critical)
        End Try
    End Sub

    Private Sub btnSave_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnSave.Click
        Try
            ' A vendor must have been found by the vendor lookup before saving.
            If txtVendorName.Text = "" Then
                MsgBox("Please Select Vendor First!", MsgBoxStyle.Critical)
                Exit Sub
            End If
            If MsgBox("Are You Sure To Save Record?", MsgBoxStyle.Question + MsgBoxStyle.YesNo) = vbYes Then
                ' Eleven values in Purchase column order; the tenth, the discount, is always 0.
                str = "Insert Into Purchase Values (?,?,?,?,?,?,?,?,?,'0',?)"
                Dim cmd As New OleDbCommand(str, conn)
                cmd.Parameters.AddWithValue("@PurchaseNo", txtPurchaseNo.Text)
                cmd.Parameters.AddWithValue("@PurchaseDate", dtpDate.Text)
                cmd.Parameters.AddWithValue("@Period", dtpMonth.Text)
                cmd.Parameters.AddWithValue("@Vendor", txtVendorNo.Text)
                cmd.Parameters.AddWithValue("@VendorName", txtVendorName.Text)
                cmd.Parameters.AddWithValue("@Address", txtAddress.Text)
                ' Amount and the two taxes go in as numbers through Val; the other values are the
                ' box texts.
                cmd.Parameters.AddWithValue("@Amount", Val(txtAmount.Text))
                cmd.Parameters.AddWithValue("@Tax", Val(txtTax.Text))
                cmd.Parameters.AddWithValue("@AdditionalTax", Val(txtAdditionalTax.Text))
                cmd.Parameters.AddWithValue("@TotalAmount", Total)
                ' Add closes the connection after each item, so it is opened again here if needed.
                If conn.State = ConnectionState.Closed Then
                    conn.Open()
                End If
                cmd.ExecuteNonQuery()

                ' Adds the grand total to what the store owes the vendor: owed 500 and a total of
                ' 70 gives 570.
                str = "Update Vendor Set Amount=Amount+? Where VendorNo=?"
                cmd = New OleDbCommand(str, conn)
                cmd.Parameters.AddWithValue("@Amount", Total)
                cmd.Parameters.AddWithValue("@VendorNo", txtVendorNo.Text)
                cmd.ExecuteNonQuery()
                conn.Close()
                MsgBox("Records Saved Successfully!", MsgBoxStyle.Information)
                ' Clearing the grid before Close is what keeps FormClosing from taking the saved
                ' items back out of stock.
                dgrdItems.Rows.Clear()
                Me.Close()
            Else
                MsgBox("Save Process Cancelled By User!", MsgBoxStyle.Exclamation)
            End If
        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.Critical)
        End Try
    End Sub

    Private Sub btnClose_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnClose.Click
        ' Asks before closing; unsaved items in the grid are taken back when the form closes.
        If MsgBox("" & frmQuickLaunch.lblUserName.Text & ", Are You Sure To Close " & Me.Text & " ?", MsgBoxStyle.Question + MsgBoxStyle.YesNo) = vbYes Then
            Me.Close()
        End If
    End Sub

    ''' <summary>
    ''' Runs on every close, from Save, Close or the window itself; sign -1 takes each grid row's
    ''' quantity back off stock, and the invoice's PurchaseItem rows are deleted.
    ''' </summary>
    Private Sub frmPurchaseInvoice_FormClosing(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosingEventArgs) Handles Me.FormClosing
        ' Save clears the grid, so rows still in it were added but never saved: they are taken back.
        frmItemsInStock.TakeBackUnsaved(conn, dgrdItems, 2, -1, "Delete * From PurchaseItem Where ItemPurchaseNo=?", txtPurchaseNo.Text)
    End Sub
End Class
