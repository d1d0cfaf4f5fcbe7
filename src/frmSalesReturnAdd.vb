' Records a customer's return against an earlier sale. The user picks a sales invoice, then items
' from it; each added item raises that item's stock in Items, writes a SalesReturnItem row, adds a
' grid row and updates the running amount and tax boxes. Removing a clicked grid row lowers the
' stock again and deletes the matching item rows. Saving, by button or Ctrl+S, inserts the
' SalesReturn header and then an AccountRegister voucher. All handlers share one connection and
' pass state through the text boxes, so an invoice lookup must come before the item lookup, and
' the item lookup before add.
Imports System.Data.OleDb
Public Class frmSalesReturnAdd
    ''' <summary>
    ''' Shared by every handler, each of which opens it only when its State is Closed; only the save
    ''' paths and FormClosed close it, so it normally stays open between lookups, and Load relies on
    ''' Fill opening and closing it by itself.
    ''' </summary>
    Dim conn As OleDbConnection = New OleDbConnection("Provider=Microsoft.Jet.OLEDB.4.0;Data Source=|DataDirectory|\PharmacyPro12.mdb;Persist Security Info=True;Jet OLEDB:Database Password=<database-password>")
    ''' <summary>
    ''' Holds the SQL text of whichever command is being built; it is always assigned just before
    ''' use, so no value carries over between handlers.
    ''' </summary>
    Dim str As String
    Private Flag As Boolean
    ''' <summary>
    ''' Holds the grand total as a whole number: the Double sum assigned to it is rounded, so 100 +
    ''' 5.25 + 0.5 = 105.75 is stored as 106.
    ''' </summary>
    Private Total As Integer
    ''' <summary>
    ''' Walks only the form's direct Controls collection, so text boxes nested inside containers are
    ''' not reached; On Error Resume Next makes any control that fails get skipped instead of
    ''' stopping the loop.
    ''' </summary>
    Sub clearAllFields()
        On Error Resume Next
        For Each ctrls In Controls
            If TypeOf ctrls Is TextBox Or TypeOf ctrls Is ComboBox Then
                ctrls.Text = ""
            End If
        Next
    End Sub
    ''' <summary>
    ''' Opens the sales picker modally, so this handler returns only after that dialog has closed.
    ''' </summary>
    Private Sub CloudStartMenuButton1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CloudStartMenuButton1.Click
        frmSalesReturnAddSelectSales.ShowDialog()
    End Sub

    ''' <summary>
    ''' Acts only on Enter (character code 13): looks the typed number up in Sales and, if found and
    ''' no SalesReturn row already has it as SalesReturnNo, copies the sale's details into the
    ''' header boxes; every exception is swallowed, so a failed lookup shows no message.
    ''' </summary>
    Private Sub txtPurchaseInvoiceNo_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles txtPurchaseInvoiceNo.KeyPress
        If Asc(e.KeyChar) = 13 Then
            Try
                If conn.State = ConnectionState.Closed Then
                    conn.Open()
                End If
                str = "Select * from Sales Where SalesNo=?"
                Dim da As New OleDbDataAdapter(str, conn)
                da.SelectCommand.Parameters.AddWithValue("@SalesNo", txtPurchaseInvoiceNo.Text)
                Dim dt As New DataTable()
                da.Fill(dt)
                ' An unknown number is cleared so the user can type again; the header boxes keep
                ' whatever they held before.
                If (dt.Rows.Count = 0) Then
                    MsgBox("No Sales Invoice Exist!", MsgBoxStyle.Critical)
                    txtPurchaseInvoiceNo.Clear()
                Else
                    If conn.State = ConnectionState.Closed Then
                        conn.Open()
                    End If
                    str = "Select * from SalesReturn Where SalesReturnNo=?"
                    Dim da1 As New OleDbDataAdapter(str, conn)
                    da1.SelectCommand.Parameters.AddWithValue("@SalesReturnNo", txtPurchaseInvoiceNo.Text)
                    Dim dt1 As New DataTable()
                    da1.Fill(dt1)
                    If (dt1.Rows.Count = 0) Then
                        ' Columns are read by position, so this depends on the Sales column order:
                        ' index 0 back into the number box, 1 the sale date, 3 to 5 the customer
                        ' number, name and address; index 2 is not used.
                        txtPurchaseInvoiceNo.Text = dt.Rows(0).Item(0)
                        dtpPurchaseDate.Text = dt.Rows(0).Item(1)
                        txtVendorNo.Text = dt.Rows(0).Item(3)
                        txtVendorName.Text = dt.Rows(0).Item(4)
                        txtAddress.Text = dt.Rows(0).Item(5)

                    Else
                        ' On this branch the header boxes are left unchanged.
                        MsgBox("This Sales Number Already Returned", MsgBoxStyle.Critical)
                    End If

                End If
            Catch ex As Exception
            End Try
        End If
    End Sub

    Private Sub txtPurchaseInvoiceNo_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtPurchaseInvoiceNo.TextChanged

    End Sub

    ''' <summary>
    ''' Checks only that the invoice box is not empty, not that the invoice lookup succeeded, before
    ''' opening the item picker.
    ''' </summary>
    Private Sub btnSelect_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnSelect.Click
        If txtPurchaseInvoiceNo.Text = "" Then
            MsgBox("Select Sales Invoice No First!", MsgBoxStyle.Critical)
        Else
            frmSalesReturnAddSelectItem.ShowDialog()

        End If
    End Sub

    Private Sub dgrdItems_CellContentClick(ByVal sender As System.Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles dgrdItems.CellContentClick

    End Sub

    ''' <summary>
    ''' Adds one returned item. It validates the item box and quantity, asks for confirmation,
    ''' updates Items, inserts the SalesReturnItem row, mirrors the item in the grid, recomputes the
    ''' totals and clears the item boxes. A No answer also clears the item boxes, so the item has to
    ''' be looked up again before retrying.
    ''' </summary>
    Private Sub btnAdd_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnAdd.Click
        Dim cmd As OleDbCommand
        Dim cmd2 As OleDbCommand
        Dim currentCount As Integer
        Try
            If (txtItemNo.Text = "") Then
                MsgBox("Please Enter Item No.", MsgBoxStyle.Critical)
                Exit Sub
            End If
            If txtPurchaseQty.Text = "" Then
                MsgBox("Please Enter Qty.", MsgBoxStyle.Critical)
                Exit Sub
            End If
            If txtPurchaseQty.Text = "0" Then
                MsgBox("Sales Return Qty Cannot Be Zero!", MsgBoxStyle.Critical)
                Exit Sub
            End If

            If MsgBox("Are You Sure To Add Items ? " & Chr(13) & "You Cannot Restore the Items Once You Add", MsgBoxStyle.Question + MsgBoxStyle.YesNo) = vbYes Then
                If conn.State = ConnectionState.Closed Then
                    conn.Open()
                End If
                ' The parameters are positional, so their order must match the question marks.
                ' QtyAvailable receives txtQtyLeft as prepared by txtPurchaseQty_TextChanged, so
                ' the stock goes up by the returned quantity. The select dialogs and the item
                ' lookup fill the quantity before the stock, so it is prepared again here.
                txtPurchaseQty_TextChanged(sender, e)
                str = "Update Items set QtyAvailable=?,StockValue=? where ItemNo=(?)"
                cmd = New OleDbCommand(str, conn)
                cmd.Parameters.AddWithValue("@QtyAvailable", txtQtyLeft.Text)
                ' StockValue is QtyLeft times txtCP, the Items cost price read by the item lookup,
                ' e.g. 45 × 2.5 = 112.5, while the return line below uses txtCostPrice, the price
                ' from the sale.
                cmd.Parameters.AddWithValue("@StockValue", txtStockValue.Text)
                cmd.Parameters.AddWithValue("@ItemNo", txtItemNo.Text)
                cmd.ExecuteReader()

                ' No column list is given, so the seven values must match the SalesReturnItem
                ' column count and order: return number, item number, manufacturer, name,
                ' quantity, price, amount.
                str = "Insert into SalesReturnItem values(?,?,?,?,?,?,?)"
                cmd2 = New OleDbCommand(str, conn)
                cmd2.Parameters.AddWithValue("@ItemReturnNo", txtPurchaseReturnNo.Text)
                cmd2.Parameters.AddWithValue("@ItemNo", txtItemNo.Text)
                cmd2.Parameters.AddWithValue("@MfgName", txtMfgName.Text)
                cmd2.Parameters.AddWithValue("@MedicineName", txtMEdicineName.Text)
                cmd2.Parameters.AddWithValue("@Qty", txtPurchaseQty.Text)
                cmd2.Parameters.AddWithValue("@Price", txtCostPrice.Text)
                cmd2.Parameters.AddWithValue("@Amount", txtItemAmount.Text)
                cmd2.ExecuteNonQuery()

                ' Rows.Add returns the new row's index; columns 0 to 4 receive item number, name,
                ' quantity, price and amount, the same layout dgrdItems_Click reads back.
                Dim i As Integer = dgrdItems.Rows.Add
                currentCount = CInt(i.ToString())

                dgrdItems.Item(0, currentCount).Value = txtItemNo.Text
                dgrdItems.Item(1, currentCount).Value = txtMEdicineName.Text
                dgrdItems.Item(2, currentCount).Value = txtPurchaseQty.Text
                dgrdItems.Item(3, currentCount).Value = txtCostPrice.Text
                dgrdItems.Item(4, currentCount).Value = txtItemAmount.Text

                ' Val treats an empty box as 0. Example: amount 200 plus item 50 gives 250; at tax
                ' rate 5 the tax is 12.5; at additional rate 1 it is 2.5; Total becomes 265.
                txtAmount.Text = Val(txtAmount.Text) + Val(txtItemAmount.Text)
                txtTax.Text = Val(txtAmount.Text * txtTaxRate.Text / 100)
                txtAdditionalTax.Text = Val(txtAmount.Text * txtAdditionalTaxRate.Text / 100)
                Total = Val(txtAmount.Text) + Val(txtTax.Text) + Val(txtAdditionalTax.Text)
                txtTotalAmount.Text = Total
                ' txtPurchaseQty is cleared before txtQtyLeft and txtItemAmount because clearing
                ' it fires txtPurchaseQty_TextChanged, which writes those boxes; clearing them
                ' afterwards leaves them empty. txtCP, txtMfgName and txtStockValue keep their
                ' values.
                txtItemNo.Text = ""
                txtMEdicineName.Clear()
                txtQtyInStock.Clear()
                txtPurchaseQty.Clear()
                txtQtyLeft.Clear()
                txtCostPrice.Clear()
                txtItemAmount.Clear()

            Else
                MsgBox("The Process Was Cancelled", MsgBoxStyle.Information)
                txtItemNo.Text = ""
                txtMEdicineName.Clear()
                txtQtyInStock.Clear()
                txtPurchaseQty.Clear()
                txtQtyLeft.Clear()
                txtCostPrice.Clear()
                txtItemAmount.Clear()

            End If
        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.Critical)
        End Try
    End Sub

    ''' <summary>
    ''' Recomputes the add-side figures whenever the quantity text changes, including when code sets
    ''' or clears it. QtyLeft is stock plus quantity, StockValue is QtyLeft times txtCP, and
    ''' ItemAmount is quantity times txtCostPrice. Example: stock 40, quantity 5, txtCP 2.5,
    ''' txtCostPrice 3 gives 45, 112.5 and 15. A text that cannot convert throws, and the catch
    ''' leaves the later boxes unchanged.
    ''' </summary>
    Private Sub txtPurchaseQty_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtPurchaseQty.TextChanged
        Try
            ' Val makes an empty stock box count as 0, so QtyLeft then equals the quantity alone.
            txtQtyLeft.Text = Val(txtQtyInStock.Text) + Val(txtPurchaseQty.Text)
            txtStockValue.Text = Val(txtQtyLeft.Text * txtCP.Text)
            txtItemAmount.Text = Val(txtPurchaseQty.Text * txtCostPrice.Text)
        Catch ex As Exception

        End Try
    End Sub

    ''' <summary>
    ''' Acts only on Enter. It finds this item in the selected sale's SalesItem rows, fills the item
    ''' boxes with the sold values, including the full sold quantity as the return quantity, and
    ''' then reads the item's current QtyAvailable and CostPrice from Items.
    ''' </summary>
    Private Sub txtItemNo_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles txtItemNo.KeyPress
        If Asc(e.KeyChar) = 13 Then
            If txtPurchaseInvoiceNo.Text = "" Then
                MsgBox("Select Sales Invoice First!", MsgBoxStyle.Critical)
                txtPurchaseInvoiceNo.Clear()
                Exit Sub

            End If
            Try
                If conn.State = ConnectionState.Closed Then
                    conn.Open()
                End If
                str = "Select * from SalesItem Where ItemSalesNo=? and ItemNo=?"
                Dim ad As New OleDbDataAdapter(str, conn)
                ad.SelectCommand.Parameters.AddWithValue("@ItemSalesNo", txtPurchaseInvoiceNo.Text)
                ad.SelectCommand.Parameters.AddWithValue("@ItemNo", txtItemNo.Text)
                Dim dt As New DataTable()
                ad.Fill(dt)
                ' An item not sold on this invoice is cleared and nothing else changes.
                If (dt.Rows.Count = 0) Then
                    MsgBox("Item No. Does Not Exist in Current Sales", MsgBoxStyle.Critical)
                    txtItemNo.Clear()
                Else
                    ' Read by position: indexes 1 to 6 give item number, manufacturer, name,
                    ' quantity, price and amount; index 0 is not read.
                    txtItemNo.Text = dt.Rows(0).Item(1)
                    txtMfgName.Text = dt.Rows(0).Item(2)
                    txtMEdicineName.Text = dt.Rows(0).Item(3)
                    txtPurchaseQty.Text = dt.Rows(0).Item(4)
                    txtCostPrice.Text = dt.Rows(0).Item(5)
                    txtItemAmount.Text = dt.Rows(0).Item(6)

                    If conn.State = ConnectionState.Closed Then
                        conn.Open()
                    End If
                    str = "Select QtyAvailable,CostPrice From Items Where ItemNo=?"
                    Dim ad1 As New OleDbDataAdapter(str, conn)
                    ' If Items has no row for this number, Rows(0) throws and the catch shows the
                    ' message; the sale fields stay filled, but stock and txtCP keep their earlier
                    ' values.
                    ad1.SelectCommand.Parameters.AddWithValue("@ItemNo", dt.Rows(0).Item(1))
                    Dim dt1 As New DataTable()
                    ad1.Fill(dt1)

                    txtQtyInStock.Text = dt1.Rows(0).Item(0)
                    txtCP.Text = dt1.Rows(0).Item(1)
                End If
            Catch ex As Exception
                MsgBox(ex.Message, MsgBoxStyle.Critical)
            End Try
        End If
    End Sub

    Private Sub txtItemNo_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtItemNo.TextChanged

    End Sub

    ''' <summary>
    ''' Reverses an added item for the grid row loaded by dgrdItems_Click, which must have filled
    ''' the item boxes and fetched the current stock. It lowers the stock, deletes the matching
    ''' SalesReturnItem rows, removes the grid's current row and subtracts the amount from the
    ''' totals. The grid row removed is CurrentRow, so the selection must still be the row that was
    ''' clicked.
    ''' </summary>
    Private Sub btnRemove_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnRemove.Click
        Dim cmd As OleDbCommand
        Dim cmd2 As OleDbCommand
        Try
            If txtItemNo.Text = "" Then
                MsgBox("Please Enter Item No.", MsgBoxStyle.Critical)
                Exit Sub
            End If
            If txtPurchaseQty.Text = "" Then
                MsgBox("Please Enter Qty.", MsgBoxStyle.Critical)
                Exit Sub
            End If
            If txtPurchaseQty.Text = "0" Then
                MsgBox("Sales Qty Cannot Be Zero!", MsgBoxStyle.Critical)
                Exit Sub
            End If
            If MsgBox("Are You Sure To Add Items ? " & Chr(13) & "You Cannot Restore the Items Once You Add", MsgBoxStyle.Question + MsgBoxStyle.YesNo) = vbYes Then
                Try

                    ' Computed here rather than through txtPurchaseQty_TextChanged, which would
                    ' add the quantity: stock 45 minus quantity 5 writes back 40. Errors are
                    ' swallowed and leave the earlier box values.
                    txtQtyLeft.Text = Val(txtQtyInStock.Text) - Val(txtPurchaseQty.Text)
                    txtStockValue.Text = Val(txtQtyLeft.Text * txtCP.Text)
                    txtItemAmount.Text = Val(txtPurchaseQty.Text * txtCostPrice.Text)
                Catch ex As Exception
                End Try

                If conn.State = ConnectionState.Closed Then
                    conn.Open()
                End If
                str = "Update Items set QtyAvailable=?,StockValue=? where ItemNo=(?)"
                cmd = New OleDbCommand(str, conn)
                cmd.Parameters.AddWithValue("@QtyAvailable", txtQtyLeft.Text)
                cmd.Parameters.AddWithValue("@StockValue", txtStockValue.Text)
                cmd.Parameters.AddWithValue("@ItemNo", txtItemNo.Text)
                cmd.ExecuteReader()

                ' Matches on both the return number and the item number, so other items of the
                ' same return are kept.
                str = "Delete * From SalesReturnItem Where ItemReturnNo=? And ItemNo=?"
                cmd2 = New OleDbCommand(str, conn)
                cmd2.Parameters.AddWithValue("@ItemReturnNo", txtPurchaseReturnNo.Text)
                cmd2.Parameters.AddWithValue("@ItemNo", txtItemNo.Text)
                cmd2.ExecuteNonQuery()

                dgrdItems.Rows.Remove(dgrdItems.CurrentRow)


                ' Example: amount 250 minus item 50 gives 200; at 5 and 1 percent the taxes become
                ' 10 and 2, so the total is 212.
                txtAmount.Text = Val(txtAmount.Text) - Val(txtItemAmount.Text)
                txtTax.Text = Val(txtAmount.Text * txtTaxRate.Text / 100)
                txtAdditionalTax.Text = Val(txtAmount.Text * txtAdditionalTaxRate.Text / 100)
                Total = Val(txtAmount.Text) + Val(txtTax.Text) + Val(txtAdditionalTax.Text)
                txtTotalAmount.Text = Total
                txtItemNo.Text = ""
                txtMEdicineName.Clear()
                txtQtyInStock.Clear()
                txtPurchaseQty.Clear()
                txtQtyLeft.Clear()
                txtCostPrice.Clear()
                txtItemAmount.Clear()

            Else
                MsgBox("The Process Was Cancelled", MsgBoxStyle.Information)
                txtItemNo.Text = ""
                txtMEdicineName.Clear()
                txtQtyInStock.Clear()
                txtPurchaseQty.Clear()
                txtQtyLeft.Clear()
                txtCostPrice.Clear()
                txtItemAmount.Clear()

            End If
        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.Critical)
        End Try
    End Sub

    ''' <summary>
    ''' Loads the clicked grid row into the item boxes, fetches that item's current stock and cost
    ''' price from Items, and enables Remove. A failed Items lookup is swallowed on its own, so the
    ''' grid values still load.
    ''' </summary>
    Private Sub dgrdItems_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles dgrdItems.Click
        Try
            Dim i As Integer
            i = dgrdItems.CurrentRow.Index

            txtItemNo.Text = dgrdItems.Item(0, i).Value
            Try
                If conn.State = ConnectionState.Closed Then
                    conn.Open()
                End If
                str = "Select QtyAvailable,CostPrice From Items Where ItemNo=?"
                Dim ad1 As New OleDbDataAdapter(str, conn)
                ad1.SelectCommand.Parameters.AddWithValue("@ItemNo", dgrdItems.Item(0, i).Value)
                Dim dt1 As New DataTable()
                ad1.Fill(dt1)

                ' Stock and txtCP are set before the quantity below, so the TextChanged recompute
                ' fired by setting the quantity already sees them; the amount it computes is then
                ' replaced by the grid's value.
                txtQtyInStock.Text = dt1.Rows(0).Item(0)
                txtCP.Text = dt1.Rows(0).Item(1)
            Catch ex As Exception

            End Try
            txtMEdicineName.Text = dgrdItems.Item(1, i).Value
            txtPurchaseQty.Text = dgrdItems.Item(2, i).Value
            txtCostPrice.Text = dgrdItems.Item(3, i).Value
            txtItemAmount.Text = dgrdItems.Item(4, i).Value

            btnRemove.Enabled = True
        Catch ex As Exception
        End Try
    End Sub

    Private Sub frmSalesReturnAdd_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles Me.KeyDown
        ' Ctrl+S must be pressed with Ctrl alone, since Modifiers is compared for equality; this
        ' block repeats btnSave_Click step for step, so a change to saving has to be made in both
        ' places.
        If e.KeyCode = Keys.S And e.Modifiers = Keys.Control Then
            Try
                If txtVendorNo.Text = "" Then
                    MsgBox("Please Select Customer First!", MsgBoxStyle.Critical)
                    Exit Sub
                End If
                If txtDescription.Text = "" Then
                    ' A placeholder is written so the description column never receives an empty
                    ' string.
                    txtDescription.Text = "--"
                End If

                If MsgBox("Are You Sure To Save Record?", MsgBoxStyle.Question + MsgBoxStyle.YesNo) = vbYes Then

                    ' Fourteen columns with the ninth fixed as '--', so the thirteen parameters
                    ' below must follow the remaining columns in table order.
                    str = "Insert Into SalesReturn Values (?,?,?,?,?,?,?,?,'--',?,?,?,?,?)"
                    Dim cmd As New OleDbCommand(str, conn)
                    cmd.Parameters.AddWithValue("@SalesReturnNo", txtPurchaseReturnNo.Text)
                    cmd.Parameters.AddWithValue("@ReturnDate", dtpDate.Text)
                    cmd.Parameters.AddWithValue("@SalesNo", txtPurchaseInvoiceNo.Text)
                    cmd.Parameters.AddWithValue("@SalesDate", dtpPurchaseDate.Text)
                    cmd.Parameters.AddWithValue("@Month", dtpMonth.Text)
                    cmd.Parameters.AddWithValue("@CustomerNo", txtVendorNo.Text)
                    cmd.Parameters.AddWithValue("@CustomerName", txtVendorName.Text)
                    cmd.Parameters.AddWithValue("@Address", txtAddress.Text)
                    cmd.Parameters.AddWithValue("@Amount", txtAmount.Text)
                    cmd.Parameters.AddWithValue("@Tax", txtTax.Text)
                    cmd.Parameters.AddWithValue("@AdditionalTax", txtAdditionalTax.Text)
                    cmd.Parameters.AddWithValue("@TotalAmount", txtTotalAmount.Text)
                    cmd.Parameters.AddWithValue("@Description", txtDescription.Text)
                    If conn.State = ConnectionState.Closed Then
                        conn.Open()
                    End If
                    cmd.ExecuteNonQuery()
                    conn.Close()


                    '----------------------Account registeration----------------------------------------------
                    If conn.State = ConnectionState.Closed Then
                        conn.Open()
                    End If
                    str = "Select * from AccountRegister"
                    Dim da As New OleDbDataAdapter(str, conn)
                    Dim dt As New DataTable()
                    da.Fill(dt)
                    ' An empty register starts at voucher 100001 with opening balance 0. Otherwise
                    ' the highest VoucherNo row supplies the next number, its value + 1, and its
                    ' index 10, which is where the insert below places ClosingBalance, becomes the
                    ' new opening balance.
                    If (dt.Rows.Count = 0) Then
                        txtVoucherNo.Text = "100001"
                        txtOpeningBalance.Text = "0"
                    Else

                        str = "Select * From AccountRegister ORDER BY VoucherNo DESC"
                        Dim ad As New OleDbDataAdapter(str, conn)
                        Dim dt1 As New DataTable()
                        ad.Fill(dt1)

                        txtVoucherNo.Text = Val(dt1.Rows(0).Item(0) + 1)
                        txtOpeningBalance.Text = dt1.Rows(0).Item(10)
                    End If

                    ' Twelve columns: four parameters, two fixed texts, Particulars and
                    ' OpeningBalance, a fixed '0', Debit, ClosingBalance and '--'. Example: last
                    ' voucher 100007 closing at 5000 with a return total of 265 gives voucher
                    ' 100008 with debit 265 and closing 4735.
                    str = "Insert Into AccountRegister Values (?,?,?,?,'10004','Sales Return',?,?,'0',?,?,'--')"
                    cmd = New OleDbCommand(str, conn)
                    cmd.Parameters.AddWithValue("@VoucherNo", txtVoucherNo.Text)
                    ' The voucher date fields are formatted from the clock, not taken from the
                    ' return date picker.
                    cmd.Parameters.AddWithValue("@VoucherDate", Format(Now, "yyyy/MM/dd"))
                    cmd.Parameters.AddWithValue("@VoucherMonth", Format(Now, "yyyy/MMMM"))
                    cmd.Parameters.AddWithValue("@VoucherYear", Format(Now, "yyyy"))
                    cmd.Parameters.AddWithValue("@Particulars", "Customer Return From " & txtVendorName.Text & " Sales Return No: " & txtPurchaseInvoiceNo.Text)
                    cmd.Parameters.AddWithValue("@OpeningBalance", txtOpeningBalance.Text)
                    cmd.Parameters.AddWithValue("@Debit", txtTotalAmount.Text)
                    cmd.Parameters.AddWithValue("@ClosingBalance", CStr(Val(txtOpeningBalance.Text) - Val(txtTotalAmount.Text)))
                    cmd.ExecuteNonQuery()
                    conn.Close()
                    '-------------------------------------------------------------------------

                    MsgBox("Records Saved Successfully!", MsgBoxStyle.Information)
                    ' Refreshes frmSalesReturn's SalesReturn table so its list shows the new
                    ' header. The grid must be cleared before Me.Close, since FormClosed runs
                    ' during Close and acts on any remaining row.
                    frmSalesReturn.SalesReturnTableAdapter.Fill(frmSalesReturn.PharmacyPro12DataSet.SalesReturn)
                    conn.Close()
                    Call clearAllFields()
                    dgrdItems.Rows.Clear()
                    Me.Close()
                Else
                    MsgBox("Save Process Cancelled By User!", MsgBoxStyle.Exclamation)
                End If
            Catch ex As Exception
                MsgBox(ex.Message, MsgBoxStyle.Critical)
            End Try

        End If
        If e.KeyCode = Keys.C And e.Modifiers = Keys.Control Then
            ' Ctrl+C asks for confirmation using the user name shown on frmQuickLaunch, the same
            ' prompt as btnClose_Click.
            If MsgBox("" & frmQuickLaunch.lblUserName.Text & ", Are You Sure To Close " & Me.Text & " ?", MsgBoxStyle.Question + MsgBoxStyle.YesNo) = vbYes Then
                Me.Close()
            End If
        End If
    End Sub

    ''' <summary>
    ''' Reads both tax rates from the StoreInfo row whose name matches frmMain's company label,
    ''' columns 10 and 12. With no such row, Rows(0) throws, the message is shown and both rate
    ''' boxes stay empty.
    ''' </summary>
    Private Sub frmSalesReturnAdd_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Try
            str = "Select * from StoreInfo Where StoreName=?"
            Dim da As New OleDbDataAdapter(str, conn)
            da.SelectCommand.Parameters.AddWithValue("@StoreName", frmMain.lblCompanyName.Text)
            Dim dt As New DataTable()
            da.Fill(dt)

            txtTaxRate.Text = dt.Rows(0).Item(10)
            txtAdditionalTaxRate.Text = dt.Rows(0).Item(12)
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    Private Sub btnClose_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnClose.Click
        ' Nothing is closed or saved unless the user answers Yes.
        If MsgBox("" & frmQuickLaunch.lblUserName.Text & ", Are You Sure To Close " & Me.Text & " ?", MsgBoxStyle.Question + MsgBoxStyle.YesNo) = vbYes Then
            Me.Close()
        End If
    End Sub

    ''' <summary>
    ''' Same save sequence as the Ctrl+S branch of frmSalesReturnAdd_KeyDown. Only the customer
    ''' number is checked before the two inserts run.
    ''' </summary>
    Private Sub btnSave_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnSave.Click
        Try
            If txtVendorNo.Text = "" Then
                MsgBox("Please Select Customer First!", MsgBoxStyle.Critical)
                Exit Sub
            End If
            If txtDescription.Text = "" Then
                txtDescription.Text = "--"
            End If

            If MsgBox("Are You Sure To Save Record?", MsgBoxStyle.Question + MsgBoxStyle.YesNo) = vbYes Then

                str = "Insert Into SalesReturn Values (?,?,?,?,?,?,?,?,'--',?,?,?,?,?)"
                Dim cmd As New OleDbCommand(str, conn)
                cmd.Parameters.AddWithValue("@SalesReturnNo", txtPurchaseReturnNo.Text)
                cmd.Parameters.AddWithValue("@ReturnDate", dtpDate.Text)
                cmd.Parameters.AddWithValue("@SalesNo", txtPurchaseInvoiceNo.Text)
                cmd.Parameters.AddWithValue("@SalesDate", dtpPurchaseDate.Text)
                cmd.Parameters.AddWithValue("@Month", dtpMonth.Text)
                cmd.Parameters.AddWithValue("@CustomerNo", txtVendorNo.Text)
                cmd.Parameters.AddWithValue("@CustomerName", txtVendorName.Text)
                cmd.Parameters.AddWithValue("@Address", txtAddress.Text)
                cmd.Parameters.AddWithValue("@Amount", txtAmount.Text)
                cmd.Parameters.AddWithValue("@Tax", txtTax.Text)
                cmd.Parameters.AddWithValue("@AdditionalTax", txtAdditionalTax.Text)
                cmd.Parameters.AddWithValue("@TotalAmount", txtTotalAmount.Text)
                cmd.Parameters.AddWithValue("@Description", txtDescription.Text)
                If conn.State = ConnectionState.Closed Then
                    conn.Open()
                End If
                cmd.ExecuteNonQuery()
                ' Each insert closes the connection when it finishes, and the next step reopens it
                ' through the State check.
                conn.Close()

                '-----------------Account Registration----------------------------------------------------------------
                If conn.State = ConnectionState.Closed Then
                    conn.Open()
                End If
                str = "Select * from AccountRegister"
                Dim da As New OleDbDataAdapter(str, conn)
                Dim dt As New DataTable()
                da.Fill(dt)
                ' Same voucher numbering as the Ctrl+S path: 100001 and 0 on an empty register,
                ' otherwise the highest voucher + 1 and that row's index 10 as the opening
                ' balance.
                If (dt.Rows.Count = 0) Then
                    txtVoucherNo.Text = "100001"
                    txtOpeningBalance.Text = "0"
                Else

                    str = "Select * From AccountRegister ORDER BY VoucherNo DESC"
                    Dim ad As New OleDbDataAdapter(str, conn)
                    Dim dt1 As New DataTable()
                    ad.Fill(dt1)

                    txtVoucherNo.Text = Val(dt1.Rows(0).Item(0) + 1)
                    txtOpeningBalance.Text = dt1.Rows(0).Item(10)
                End If

                str = "Insert Into AccountRegister Values (?,?,?,?,'10004','Sales Return',?,?,'0',?,?,'--')"
                cmd = New OleDbCommand(str, conn)
                cmd.Parameters.AddWithValue("@VoucherNo", txtVoucherNo.Text)
                cmd.Parameters.AddWithValue("@VoucherDate", Format(Now, "yyyy/MM/dd"))
                cmd.Parameters.AddWithValue("@VoucherMonth", Format(Now, "yyyy/MMMM"))
                cmd.Parameters.AddWithValue("@VoucherYear", Format(Now, "yyyy"))
                cmd.Parameters.AddWithValue("@Particulars", "Customer Return From " & txtVendorName.Text & " Sales Return No: " & txtPurchaseInvoiceNo.Text)
                cmd.Parameters.AddWithValue("@OpeningBalance", txtOpeningBalance.Text)
                cmd.Parameters.AddWithValue("@Debit", txtTotalAmount.Text)
                ' The closing balance is opening minus the return total, e.g. 5000 - 265 = 4735,
                ' stored as text.
                cmd.Parameters.AddWithValue("@ClosingBalance", CStr(Val(txtOpeningBalance.Text) - Val(txtTotalAmount.Text)))
                cmd.ExecuteNonQuery()
                conn.Close()

                '-------------------------------------------------------------------------------------------------

                MsgBox("Records Saved Successfully!", MsgBoxStyle.Information)
                frmSalesReturn.SalesReturnTableAdapter.Fill(frmSalesReturn.PharmacyPro12DataSet.SalesReturn)
                conn.Close()
                ' Clearing the fields and the grid before Me.Close leaves FormClosed nothing to
                ' act on after a successful save.
                Call clearAllFields()
                dgrdItems.Rows.Clear()
                Me.Close()
            Else
                MsgBox("Save Process Cancelled By User!", MsgBoxStyle.Exclamation)
            End If
        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.Critical)
        End Try

    End Sub

    Private Sub frmSalesReturnAdd_FormClosed(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosedEventArgs) Handles Me.FormClosed
        ' Save clears the grid, so rows still in it were added but never saved: they are taken back.
        If frmItemsInStock.TakeBackUnsaved(conn, dgrdItems, 2, -1, "Delete * From SalesReturnItem Where ItemReturnNo=?", txtPurchaseReturnNo.Text) Then clearAllFields()
        ' The shared connection is closed only after TakeBackUnsaved has been given it, so that
        ' call can still use it.
        conn.Close()
    End Sub
End Class
