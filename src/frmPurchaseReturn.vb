Imports System.Data.OleDb
''' <summary>
''' Returns items of one purchase invoice to its vendor. Each item added leaves stock and is
''' written to PurchaseReturnItem at once, as frmSalesReturnAdd does with its items; Save writes the
''' PurchaseReturn row and takes its total off what the store owes the vendor (Vendor.Amount).
''' </summary>
Public Class frmPurchaseReturn
    Dim conn As New OleDbConnection("Provider=Microsoft.Jet.OLEDB.4.0;Data Source=|DataDirectory|\PharmacyPro12.mdb;Persist Security Info=True;Jet OLEDB:Database Password=YOUR_DB_PASSWORD")
    Dim str As String
    ''' <summary>
    ''' Grand total of the return, amount plus both taxes, recomputed on each Add; Save writes it
    ''' and subtracts it from Vendor.Amount. As an Integer it is kept as a whole number.
    ''' </summary>
    Private Total As Integer
    ''' <summary>The item's cost price in Items, which values the stock left.</summary>
    Private CostPrice As Double

    ''' <summary>
    ''' Loads the store's tax rates (columns 10 and 12 of StoreInfo) and numbers the return: the
    ''' highest PurchaseReturnNo plus one, 10001 for the first.
    ''' </summary>
    Private Sub frmPurchaseReturn_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' As in the purchase invoice, one Try covers both steps: with no StoreInfo row for the
        ' company name, dt.Rows(0) throws and the return number stays empty.
        Try
            str = "Select * from StoreInfo Where StoreName=?"
            Dim da As New OleDbDataAdapter(str, conn)
            da.SelectCommand.Parameters.AddWithValue("@StoreName", frmMain.lblCompanyName.Text)
            Dim dt As New DataTable()
            da.Fill(dt)
            txtTaxRate.Text = dt.Rows(0).Item(10)
            txtAdditionalTaxRate.Text = dt.Rows(0).Item(12)

            ' Sorted descending, so row 0 holds the highest PurchaseReturnNo.
            str = "Select * from PurchaseReturn ORDER BY PurchaseReturnNo DESC"
            Dim da1 As New OleDbDataAdapter(str, conn)
            Dim dt1 As New DataTable()
            da1.Fill(dt1)
            If dt1.Rows.Count = 0 Then
                txtPurchaseReturnNo.Text = "10001"
            Else
                ' A highest return number of 10003 gives 10004.
                txtPurchaseReturnNo.Text = Val(dt1.Rows(0).Item(0) + 1)
            End If
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' Enter looks up the typed purchase invoice; columns 1, 3, 4 and 5 of Purchase are its date,
    ''' vendor number, vendor name and address. An invoice is returned once.
    ''' </summary>
    Private Sub txtPurchaseInvoiceNo_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles txtPurchaseInvoiceNo.KeyPress
        If Asc(e.KeyChar) = 13 Then
            Try
                ' Both lookups run before the checks: the invoice itself, and any PurchaseReturn
                ' row that already names it.
                str = "Select * from Purchase Where PurchaseNo=?"
                Dim da As New OleDbDataAdapter(str, conn)
                da.SelectCommand.Parameters.AddWithValue("@PurchaseNo", txtPurchaseInvoiceNo.Text)
                Dim dt As New DataTable()
                da.Fill(dt)
                str = "Select * from PurchaseReturn Where PurchaseNo=?"
                Dim da1 As New OleDbDataAdapter(str, conn)
                da1.SelectCommand.Parameters.AddWithValue("@PurchaseNo", txtPurchaseInvoiceNo.Text)
                Dim dt1 As New DataTable()
                da1.Fill(dt1)
                If dt.Rows.Count = 0 Then
                    MsgBox("No Purchase Invoice Exist!", MsgBoxStyle.Critical)
                    txtPurchaseInvoiceNo.Clear()
                ElseIf dt1.Rows.Count > 0 Then
                    MsgBox("This Purchase Invoice No Already Returned", MsgBoxStyle.Critical)
                    txtPurchaseInvoiceNo.Clear()
                Else
                    ' Filling the vendor number is what lets the item lookup and Save go ahead.
                    txtPurchaseDate.Text = dt.Rows(0).Item(1)
                    txtVendorNo.Text = dt.Rows(0).Item(3)
                    txtVendorName.Text = dt.Rows(0).Item(4)
                    txtAddress.Text = dt.Rows(0).Item(5)
                    txtItemNo.Select()
                End If
            Catch ex As Exception
                MsgBox(ex.Message, MsgBoxStyle.Critical)
            End Try
        End If
    End Sub

    ''' <summary>
    ''' Enter looks up the typed item within the selected purchase (columns 2 to 4 of PurchaseItem
    ''' are the medicine name, quantity and price), then its stock and cost price in Items. The
    ''' stock is filled before the quantity, so the quantity's handler sees it.
    ''' </summary>
    Private Sub txtItemNo_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles txtItemNo.KeyPress
        If Asc(e.KeyChar) = 13 Then
            ' The vendor number stands for a found invoice; without it no item can be looked up.
            If txtVendorNo.Text = "" Then
                MsgBox("Select Purchase Invoice First!", MsgBoxStyle.Critical)
                Exit Sub
            End If
            Try
                ' Only an item on the chosen invoice's PurchaseItem rows can be returned.
                str = "Select * from PurchaseItem Where ItemPurchaseNo=? and ItemNo=?"
                Dim da As New OleDbDataAdapter(str, conn)
                da.SelectCommand.Parameters.AddWithValue("@ItemPurchaseNo", txtPurchaseInvoiceNo.Text)
                da.SelectCommand.Parameters.AddWithValue("@ItemNo", txtItemNo.Text)
                Dim dt As New DataTable()
                da.Fill(dt)
                If dt.Rows.Count = 0 Then
                    MsgBox("Item No. Does Not Exist in Current Purchase", MsgBoxStyle.Critical)
                    txtItemNo.Clear()
                Else
                    str = "Select QtyAvailable,CostPrice From Items Where ItemNo=?"
                    Dim da1 As New OleDbDataAdapter(str, conn)
                    da1.SelectCommand.Parameters.AddWithValue("@ItemNo", txtItemNo.Text)
                    Dim dt1 As New DataTable()
                    da1.Fill(dt1)
                    ' Needs the item to have a row in Items; with none, dt1.Rows(0) throws and the
                    ' Catch shows the message.
                    txtQtyInStock.Text = dt1.Rows(0).Item(0)
                    CostPrice = Val(dt1.Rows(0).Item(1))
                    ' Name and price come from the purchase line, so the return is priced at what
                    ' was paid, while the stock left is valued at CostPrice from Items.
                    txtMEdicineName.Text = dt.Rows(0).Item(2)
                    txtPrice.Text = dt.Rows(0).Item(4)
                    ' The quantity bought is proposed as the quantity to return; setting it fires
                    ' txtQty_TextChanged, so 10 bought with 50 in stock shows 40 left.
                    txtQty.Text = dt.Rows(0).Item(3)
                    txtQty.Select()
                End If
            Catch ex As Exception
                MsgBox(ex.Message, MsgBoxStyle.Critical)
            End Try
        End If
    End Sub

    ''' <summary>
    ''' A quantity beyond the stock is refused and cleared. Otherwise the returned quantity leaves
    ''' stock: stock 50, return 10, cost 2.5, price 2.5 gives 40 left, stock value 100, amount 25.
    ''' </summary>
    Private Sub txtQty_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtQty.TextChanged
        ' The cap is the stock on hand, not the quantity bought: stock 8 and quantity 10 is
        ' refused. Clearing the box fires this handler again with 0, which passes and shows the
        ' full stock as left.
        If Val(txtQty.Text) > Val(txtQtyInStock.Text) Then
            MsgBox("Return Qty Cannot Be More Than Qty Available!", MsgBoxStyle.Critical)
            txtQty.Clear()
            Exit Sub
        End If
        txtQtyLeft.Text = Val(txtQtyInStock.Text) - Val(txtQty.Text)
        txtStockValue.Text = Val(txtQtyLeft.Text) * CostPrice
        txtItemAmount.Text = Val(txtQty.Text) * Val(txtPrice.Text)
    End Sub

    Private Sub btnAdd_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnAdd.Click
        Try
            ' An empty medicine name means no item has been found since the last Add.
            If txtMEdicineName.Text = "" Then
                MsgBox("Please Enter Item No.", MsgBoxStyle.Critical)
                Exit Sub
            End If
            ' Val reads non-numbers as 0, so those are refused too.
            If Val(txtQty.Text) = 0 Then
                MsgBox("Purchase Return Qty Cannot Be Zero!", MsgBoxStyle.Critical)
                Exit Sub
            End If
            If MsgBox("Are You Sure To Add Items ? " & Chr(13) & "You Cannot Restore the Items Once You Add", MsgBoxStyle.Question + MsgBoxStyle.YesNo) = vbYes Then
                If conn.State = ConnectionState.Closed Then
                    conn.Open()
                End If
                ' Writes the quantity left and stock value that txtQty_TextChanged computed; the
                ' stock drops at once, before the return is saved.
                str = "Update Items set QtyAvailable=?,StockValue=? where ItemNo=?"
                Dim cmd As New OleDbCommand(str, conn)
                cmd.Parameters.AddWithValue("@QtyAvailable", txtQtyLeft.Text)
                cmd.Parameters.AddWithValue("@StockValue", txtStockValue.Text)
                cmd.Parameters.AddWithValue("@ItemNo", txtItemNo.Text)
                cmd.ExecuteNonQuery()

                ' Six values in PurchaseReturnItem column order.
                str = "Insert into PurchaseReturnItem values(?,?,?,?,?,?)"
                cmd = New OleDbCommand(str, conn)
                ' Item rows are keyed by the return number on screen, which Save writes as
                ' PurchaseReturnNo and FormClosing deletes by.
                cmd.Parameters.AddWithValue("@PurchaseReturnItemNo", txtPurchaseReturnNo.Text)
                cmd.Parameters.AddWithValue("@ItemNo", txtItemNo.Text)
                cmd.Parameters.AddWithValue("@MedicineName", txtMEdicineName.Text)
                cmd.Parameters.AddWithValue("@Qty", txtQty.Text)
                cmd.Parameters.AddWithValue("@Price", txtPrice.Text)
                cmd.Parameters.AddWithValue("@ItemAmount", txtItemAmount.Text)
                cmd.ExecuteNonQuery()
                conn.Close()

                ' Column 2 holds the quantity and column 0 the item number, which FormClosing
                ' reads to put the stock back.
                dgrdItems.Rows.Add(txtItemNo.Text, txtMEdicineName.Text, txtQty.Text, txtPrice.Text, txtItemAmount.Text)
                ' Running totals: returns of 25 and 15 make 40; at rates 5 and 2 the taxes are 2
                ' and 0.8, and Total is 42.8 held as 43.
                txtAmount.Text = Val(txtAmount.Text) + Val(txtItemAmount.Text)
                txtTax.Text = Val(txtAmount.Text) * Val(txtTaxRate.Text) / 100
                txtAdditionalTax.Text = Val(txtAmount.Text) * Val(txtAdditionalTaxRate.Text) / 100
                Total = Val(txtAmount.Text) + Val(txtTax.Text) + Val(txtAdditionalTax.Text)
                txtTotalAmount.Text = Total
            Else
                MsgBox("The Process Was Cancelled", MsgBoxStyle.Information)
            End If
            ' The boxes clear whether or not the add went ahead. The stock box clears before the
            ' quantity, so the quantity handler passes its check with 0 and shows 0 left and a
            ' stock value of 0.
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
            ' Save needs a found invoice, known by its vendor number.
            If txtVendorNo.Text = "" Then
                MsgBox("Select Purchase Invoice First!", MsgBoxStyle.Critical)
                Exit Sub
            End If
            ' A blank description is stored as "--".
            If txtDescription.Text = "" Then
                txtDescription.Text = "--"
            End If
            If MsgBox("Are You Sure To Save Record?", MsgBoxStyle.Question + MsgBoxStyle.YesNo) = vbYes Then
                ' Thirteen values in PurchaseReturn column order.
                str = "Insert Into PurchaseReturn Values (?,?,?,?,?,?,?,?,?,?,?,?,?)"
                Dim cmd As New OleDbCommand(str, conn)
                cmd.Parameters.AddWithValue("@PurchaseReturnNo", txtPurchaseReturnNo.Text)
                cmd.Parameters.AddWithValue("@ReturnDate", dtpDate.Text)
                cmd.Parameters.AddWithValue("@Period", dtpMonth.Text)
                cmd.Parameters.AddWithValue("@PurchaseNo", txtPurchaseInvoiceNo.Text)
                cmd.Parameters.AddWithValue("@PurchaseDate", txtPurchaseDate.Text)
                cmd.Parameters.AddWithValue("@VendorNo", txtVendorNo.Text)
                cmd.Parameters.AddWithValue("@VendorName", txtVendorName.Text)
                cmd.Parameters.AddWithValue("@Address", txtAddress.Text)
                ' Amount, taxes and notes go in as the box texts, unlike the purchase invoice,
                ' which passes the amount and taxes through Val.
                cmd.Parameters.AddWithValue("@AmountReturn", txtAmount.Text)
                cmd.Parameters.AddWithValue("@Tax", txtTax.Text)
                cmd.Parameters.AddWithValue("@AdditionalTax", txtAdditionalTax.Text)
                cmd.Parameters.AddWithValue("@TotalAmountReturn", Total)
                cmd.Parameters.AddWithValue("@Notes", txtDescription.Text)
                ' Add closes the connection after each item, so it may need opening again.
                If conn.State = ConnectionState.Closed Then
                    conn.Open()
                End If
                cmd.ExecuteNonQuery()

                ' Takes the return's total off what the store owes the vendor: owed 570 and a
                ' return of 43 gives 527.
                str = "Update Vendor Set Amount=Amount-? Where VendorNo=?"
                cmd = New OleDbCommand(str, conn)
                cmd.Parameters.AddWithValue("@Amount", Total)
                cmd.Parameters.AddWithValue("@VendorNo", txtVendorNo.Text)
                cmd.ExecuteNonQuery()
                conn.Close()
                MsgBox("Records Saved Successfully!", MsgBoxStyle.Information)
                ' Clearing the grid before Close keeps FormClosing from putting the returned items
                ' back in stock.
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
        ' Asks before closing; unsaved items still in the grid go back into stock when the form
        ' closes.
        If MsgBox("" & frmQuickLaunch.lblUserName.Text & ", Are You Sure To Close " & Me.Text & " ?", MsgBoxStyle.Question + MsgBoxStyle.YesNo) = vbYes Then
            Me.Close()
        End If
    End Sub

    ''' <summary>
    ''' Runs on every close; sign 1 adds each grid row's quantity back to stock, and the return's
    ''' PurchaseReturnItem rows are deleted.
    ''' </summary>
    Private Sub frmPurchaseReturn_FormClosing(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosingEventArgs) Handles Me.FormClosing
        ' Save clears the grid, so rows still in it were added but never saved: they are taken back.
        frmItemsInStock.TakeBackUnsaved(conn, dgrdItems, 2, 1, "Delete * From PurchaseReturnItem Where PurchaseReturnItemNo=?", txtPurchaseReturnNo.Text)
    End Sub
End Class
