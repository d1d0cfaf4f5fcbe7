Imports System.Data.OleDb
''' <summary>
''' A sale to a customer. Each item added leaves stock and is written to SalesItem at once, as
''' frmSalesReturnAdd does with its items; Save writes the Sales row.
''' </summary>
Public Class frmSalesInvoice
    ''' <summary>
    ''' Shared by every query on the form. The data adapters open and close it around Fill on their
    ''' own, while the commands in btnAdd_Click and btnSave_Click open it only when it is closed and
    ''' close it after their last write.
    ''' </summary>
    Dim conn As New OleDbConnection("Provider=Microsoft.Jet.OLEDB.4.0;Data Source=|DataDirectory|\PharmacyPro12.mdb;Persist Security Info=True;Jet OLEDB:Database Password=YOUR_DB_PASSWORD")
    ''' <summary>
    ''' Holds the SQL text of whichever query is being built. Each handler sets it before use, so no
    ''' value carries over between handlers.
    ''' </summary>
    Dim str As String
    ''' <summary>
    ''' Declared Integer, so the Double sum assigned in btnAdd_Click is rounded to the nearest whole
    ''' number, with halves going to even: 26.75 becomes 27 and 16.5 becomes 16.
    ''' </summary>
    Private Total As Integer

    ''' <summary>
    ''' Loads the store's tax rates (columns 10 and 12 of StoreInfo) and numbers the invoice: the
    ''' highest SalesNo plus one, 10001 for the first.
    ''' </summary>
    Private Sub frmSalesInvoice_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Try
            str = "Select * from StoreInfo Where StoreName=?"
            Dim da As New OleDbDataAdapter(str, conn)
            ' OleDb binds the ? markers by position, so the parameter name is only a label. The
            ' store is picked by the company name shown on frmMain.
            da.SelectCommand.Parameters.AddWithValue("@StoreName", frmMain.lblCompanyName.Text)
            Dim dt As New DataTable()
            da.Fill(dt)
            ' If no StoreInfo row has that name, Rows(0) throws and the Catch shows the message.
            ' The invoice number and seller below are then left empty.
            txtTaxRate.Text = dt.Rows(0).Item(10)
            txtAdditionalTaxRate.Text = dt.Rows(0).Item(12)

            ' Sorted descending so that row 0 carries the highest number, which is read as
            ' Item(0).
            str = "Select * from Sales ORDER BY SalesNo DESC"
            Dim da1 As New OleDbDataAdapter(str, conn)
            Dim dt1 As New DataTable()
            da1.Fill(dt1)
            If dt1.Rows.Count = 0 Then
                txtSalesNo.Text = "10001"
            Else
                ' The 1 is added to the field before Val runs, so a top SalesNo of 10057 gives
                ' 10058.
                txtSalesNo.Text = Val(dt1.Rows(0).Item(0) + 1)
            End If
            txtSoldBy.Text = frmLogin.admin
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    ''' <summary>Enter looks up the typed customer number in Customer.</summary>
    Private Sub txtCustomerNo_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles txtCustomerNo.KeyPress
        ' 13 is the carriage return that Enter sends; other keys type normally.
        If Asc(e.KeyChar) = 13 Then
            Try
                str = "Select * from Customer Where CustomerNo=?"
                Dim da As New OleDbDataAdapter(str, conn)
                da.SelectCommand.Parameters.AddWithValue("@CustomerNo", txtCustomerNo.Text)
                Dim dt As New DataTable()
                da.Fill(dt)
                If dt.Rows.Count = 0 Then
                    MsgBox("No Customer Exist With This Customer No.", MsgBoxStyle.Critical)
                    txtCustomerNo.Clear()
                    txtCustomerName.Clear()
                Else
                    ' Column 1 is the name, and columns 2 and 3 are joined with ", " to make the
                    ' address. Focus then moves on to the item number.
                    txtCustomerName.Text = dt.Rows(0).Item(1)
                    txtAddress.Text = dt.Rows(0).Item(2) & ", " & dt.Rows(0).Item(3)
                    txtItemNo.Select()
                End If
            Catch ex As Exception
                MsgBox(ex.Message, MsgBoxStyle.Critical)
            End Try
        End If
    End Sub

    ''' <summary>
    ''' Enter looks up the typed item in Items: columns 2, 3, 6, 7 and 8 are the manufacturer, the
    ''' medicine name, the cost price, the selling price and the quantity available.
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
                    MsgBox("No Items In Stock With This Item No.", MsgBoxStyle.Critical)
                    ' Only the number is cleared, so the boxes filled by an earlier lookup keep
                    ' their values.
                    txtItemNo.Clear()
                Else
                    txtMfgName.Text = dt.Rows(0).Item(2)
                    txtMEdicineName.Text = dt.Rows(0).Item(3)
                    txtCP.Text = dt.Rows(0).Item(6)
                    txtPrice.Text = dt.Rows(0).Item(7)
                    txtQtyInStock.Text = dt.Rows(0).Item(8)
                    ' Typing a quantity now fires txtQty_TextChanged, which fills in the quantity
                    ' left, the stock value and the line amount.
                    txtQty.Select()
                End If
            Catch ex As Exception
                MsgBox(ex.Message, MsgBoxStyle.Critical)
            End Try
        End If
    End Sub

    ''' <summary>
    ''' A quantity beyond the stock is refused and cleared. Otherwise the stock left is valued at
    ''' cost price and the line at selling price: stock 40, sale 5, cost 2.5, price 3 gives 35 left,
    ''' stock value 87.5 and amount 15.
    ''' </summary>
    Private Sub txtQty_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtQty.TextChanged
        ' Val turns empty or non-numeric text into 0. Clearing the box fires this handler again
        ' with 0, which sets the quantity left to the full stock and the line amount to 0.
        If Val(txtQty.Text) > Val(txtQtyInStock.Text) Then
            MsgBox("Sales Qty Cannot Be More Than Qty Available!", MsgBoxStyle.Critical)
            txtQty.Clear()
            Exit Sub
        End If
        txtQtyLeft.Text = Val(txtQtyInStock.Text) - Val(txtQty.Text)
        txtStockValue.Text = Val(txtQtyLeft.Text) * Val(txtCP.Text)
        txtItemAmount.Text = Val(txtQty.Text) * Val(txtPrice.Text)
    End Sub

    Private Sub btnAdd_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnAdd.Click
        Try
            ' The medicine name is filled only by a successful item lookup, so an empty name means
            ' no item was found.
            If txtMEdicineName.Text = "" Then
                MsgBox("Please Enter Item No.", MsgBoxStyle.Critical)
                Exit Sub
            End If
            ' A quantity above the stock never reaches this point, because txtQty_TextChanged has
            ' already cleared it.
            If Val(txtQty.Text) = 0 Then
                MsgBox("Sales Qty Cannot Be Zero!", MsgBoxStyle.Critical)
                Exit Sub
            End If
            ' Chr(13) breaks the prompt into two lines.
            If MsgBox("Are You Sure To Add Items ? " & Chr(13) & "You Cannot Restore the Items Once You Add", MsgBoxStyle.Question + MsgBoxStyle.YesNo) = vbYes Then
                If conn.State = ConnectionState.Closed Then
                    conn.Open()
                End If
                ' Stock is lowered before the SalesItem row is written, in two separate commands.
                ' If the insert throws, the Catch shows the message and the stock change stays.
                str = "Update Items set QtyAvailable=?,StockValue=? where ItemNo=?"
                Dim cmd As New OleDbCommand(str, conn)
                ' Values are added in the order of the ? markers: the quantity left, the stock
                ' value, then the item number used in the Where.
                cmd.Parameters.AddWithValue("@QtyAvailable", txtQtyLeft.Text)
                cmd.Parameters.AddWithValue("@StockValue", txtStockValue.Text)
                cmd.Parameters.AddWithValue("@ItemNo", txtItemNo.Text)
                cmd.ExecuteNonQuery()

                ' Seven values in SalesItem column order.
                str = "Insert into SalesItem values(?,?,?,?,?,?,?)"
                ' The new command runs on the same open connection, which is closed only after
                ' both writes.
                cmd = New OleDbCommand(str, conn)
                cmd.Parameters.AddWithValue("@ItemSalesNo", txtSalesNo.Text)
                cmd.Parameters.AddWithValue("@ItemNo", txtItemNo.Text)
                cmd.Parameters.AddWithValue("@MfgName", txtMfgName.Text)
                cmd.Parameters.AddWithValue("@MedicineName", txtMEdicineName.Text)
                cmd.Parameters.AddWithValue("@Qty", txtQty.Text)
                cmd.Parameters.AddWithValue("@Price", txtPrice.Text)
                cmd.Parameters.AddWithValue("@ItemAmount", txtItemAmount.Text)
                cmd.ExecuteNonQuery()
                conn.Close()

                ' Columns are filled in order: item number, medicine name, quantity, price,
                ' amount. The FormClosing call names indexes 2 and 1, which are the quantity and
                ' the medicine name.
                dgrdItems.Rows.Add(txtItemNo.Text, txtMEdicineName.Text, txtQty.Text, txtPrice.Text, txtItemAmount.Text)
                ' The same totals as frmSalesReturnAdd: tax on the whole running amount, and a
                ' whole-number total.
                txtAmount.Text = Val(txtAmount.Text) + Val(txtItemAmount.Text)
                ' Both taxes are worked out afresh from the new running amount. Amounts of 15 and
                ' then 10 give 25; rates of 5 and 2 give taxes of 1.25 and 0.5, so Total is 26.75
                ' rounded to 27.
                txtTax.Text = Val(txtAmount.Text) * Val(txtTaxRate.Text) / 100
                txtAdditionalTax.Text = Val(txtAmount.Text) * Val(txtAdditionalTaxRate.Text) / 100
                Total = Val(txtAmount.Text) + Val(txtTax.Text) + Val(txtAdditionalTax.Text)
                txtTotalAmount.Text = Total
            Else
                MsgBox("The Process Was Cancelled", MsgBoxStyle.Information)
            End If
            ' These clears run after both Yes and No, so a cancelled item must be looked up again.
            txtItemNo.Clear()
            txtMfgName.Clear()
            txtMEdicineName.Clear()
            txtQtyInStock.Clear()
            ' Clearing the quantity fires txtQty_TextChanged while the stock box is already empty.
            ' That sets the quantity left, the stock value and the line amount to 0.
            txtQty.Clear()
            txtPrice.Clear()
            txtItemAmount.Clear()
        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.Critical)
        End Try
    End Sub

    Private Sub btnSave_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnSave.Click
        Try
            ' The customer name is filled only by a customer lookup, so an invoice cannot be saved
            ' without one.
            If txtCustomerName.Text = "" Then
                MsgBox("Please Select Customer First!", MsgBoxStyle.Critical)
                Exit Sub
            End If
            If MsgBox("Are You Sure To Save Record?", MsgBoxStyle.Question + MsgBoxStyle.YesNo) = vbYes Then
                ' Twelve values in Sales column order; the eleventh, the discount, is always 0.
                str = "Insert Into Sales Values (?,?,?,?,?,?,?,?,?,?,'0',?)"
                ' The parameters fill the eleven ? markers in order and skip the literal '0', so
                ' the total lands in the last column.
                Dim cmd As New OleDbCommand(str, conn)
                cmd.Parameters.AddWithValue("@SalesNo", txtSalesNo.Text)
                cmd.Parameters.AddWithValue("@SalesDate", dtpDate.Text)
                ' The month picker's text becomes Period. frmReportsViewer.KeepMonths later reads
                ' it back and keeps a row only when this text parses as "yyyy/MMMM".
                cmd.Parameters.AddWithValue("@Period", dtpMonth.Text)
                cmd.Parameters.AddWithValue("@Customer", txtCustomerNo.Text)
                cmd.Parameters.AddWithValue("@CustomerName", txtCustomerName.Text)
                cmd.Parameters.AddWithValue("@Address", txtAddress.Text)
                cmd.Parameters.AddWithValue("@SoldBy", txtSoldBy.Text)
                cmd.Parameters.AddWithValue("@Amount", txtAmount.Text)
                cmd.Parameters.AddWithValue("@Tax", txtTax.Text)
                cmd.Parameters.AddWithValue("@AdditionalTax", txtAdditionalTax.Text)
                cmd.Parameters.AddWithValue("@TotalAmount", txtTotalAmount.Text)
                If conn.State = ConnectionState.Closed Then
                    conn.Open()
                End If
                ' btnAdd_Click has already written the SalesItem rows for this number; this adds
                ' the matching Sales row.
                cmd.ExecuteNonQuery()
                conn.Close()
                MsgBox("Records Saved Successfully!", MsgBoxStyle.Information)
                ' This must come before Me.Close. FormClosing takes back whatever rows remain in
                ' the grid, so leaving them would undo the stock of a saved invoice.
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
        ' Closing without saving still goes through FormClosing, which takes back every item
        ' already added.
        If MsgBox("" & frmQuickLaunch.lblUserName.Text & ", Are You Sure To Close " & Me.Text & " ?", MsgBoxStyle.Question + MsgBoxStyle.YesNo) = vbYes Then
            Me.Close()
        End If
    End Sub

    ''' <summary>
    ''' Runs on every close, including the one after Save, when the grid is already empty.
    ''' </summary>
    Private Sub frmSalesInvoice_FormClosing(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosingEventArgs) Handles Me.FormClosing
        ' Save clears the grid, so rows still in it were added but never saved: they are taken back.
        frmItemsInStock.TakeBackUnsaved(conn, dgrdItems, 2, 1, "Delete * From SalesItem Where ItemSalesNo=?", txtSalesNo.Text)
    End Sub
End Class
