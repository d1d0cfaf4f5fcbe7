' Records a damaged-stock adjustment. Each added item is taken off the Items table at once and
' written as a DamageStockItem row under the adjustment id. Save then writes the DamageStock
' header with the running total. Entering an item number fills its cost and stock from Items, and
' txtDamageQty_TextChanged keeps quantity left, stock value and line amount in step as the damaged
' quantity is typed. Clicking a grid row switches to remove mode, where btnRemove_Click gives the
' summed quantity back to Items and deletes that item's rows. All handlers share one connection
' and one SQL string field, and the Flag field lets code fill the damaged quantity without the
' over-quantity check.
Imports System
Imports System.Data.OleDb
Public Class frmDamageStockAdd
    ''' <summary>
    ''' Single connection shared by every handler. Each handler opens it only when it is closed, and
    ''' Save and FormClosed close it, so a later handler reopens it on demand.
    ''' </summary>
    Dim conn As New OleDbConnection("Provider=Microsoft.Jet.OLEDB.4.0;Data Source=|DataDirectory|\PharmacyPro12.mdb;Persist Security Info=True;Jet OLEDB:Database Password=<database-password>")
    ''' <summary>
    ''' SQL text shared by the handlers. It is overwritten before every command, so it carries
    ''' nothing from one call to the next.
    ''' </summary>
    Dim str As String
    ''' <summary>
    ''' Blanks every TextBox and ComboBox on the form. Me.Controls lists only top-level controls, so
    ''' fields inside container controls are not reached, and On Error Resume Next carries on past
    ''' any control whose Text cannot be set.
    ''' </summary>
    Sub clearAllFields()
        On Error Resume Next

        For Each ctrl As Object In Me.Controls
            If TypeOf ctrl Is TextBox Or TypeOf ctrl Is ComboBox Then
                ctrl.Text = ""
            End If
        Next
    End Sub
    Private Sub frmDamageStockAdd_KeyDown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles MyBase.KeyDown
        ' The test needs Control as the only modifier, so Ctrl+Shift+S does not match.
        If e.KeyCode = Keys.S And e.Modifiers = Keys.Control Then
            'this code save record using keyboard key CTRL+S
            Try
                If txtDescription.Text = "" Then txtDescription.Text = "--"
                ' The confirm, insert, refresh and close steps below are the same as in
                ' btnSave_Click.
                If MsgBox("Are You Sure To Save Record?", MsgBoxStyle.YesNo + MsgBoxStyle.Question) = MsgBoxResult.Yes Then
                    str = "Insert Into DamageStock Values (?,?,?,?,?)"
                    Dim cmd As New OleDbCommand(str, conn)
                    cmd.Parameters.AddWithValue("?", txtAdjustmentId.Text)
                    cmd.Parameters.AddWithValue("?", dtpDate.Text)
                    cmd.Parameters.AddWithValue("?", txtDescription.Text)
                    cmd.Parameters.AddWithValue("?", txtEnteredBy.Text)
                    cmd.Parameters.AddWithValue("?", txtTotalAmount.Text)
                    If conn.State = ConnectionState.Closed Then conn.Open()
                    cmd.ExecuteNonQuery()
                    conn.Close()
                    MsgBox("Records Saved Successfully!", MsgBoxStyle.Information)
                    frmDamageStock.DamageStockTableAdapter.Fill(frmDamageStock.PharmacyPro12DataSet.DamageStock)
                    conn.Close()
                    clearAllFields()
                    dgrdItems.Rows.Clear()
                    Me.Close()
                Else
                    MsgBox("Save Process Cancelled By User!", MsgBoxStyle.Exclamation)
                End If
            Catch ex As Exception
                MsgBox(ex.Message, MsgBoxStyle.Critical)
            End Try
        End If
        ' Ctrl+C asks to close, using the user name shown on frmQuickLaunch.
        If e.KeyCode = Keys.C And e.Modifiers = Keys.Control Then
            'This code close the form using keyboard key CTRL+C
            If MsgBox("" & frmQuickLaunch.lblUserName.Text & ", Are You Sure To Close " & Me.Text & " ?", vbYesNo + vbQuestion) = MsgBoxResult.Yes Then Me.Close()
        End If
    End Sub

    Private Sub frmDamageStockAdd_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' The entered-by name is copied from the user label on frmQuickLaunch.
        txtEnteredBy.Text = frmQuickLaunch.lblUserName.Text
        ' The form starts in add mode. Remove mode is turned on only by clicking a grid row.
        btnRemove.Enabled = False
        txtQtyLeft.Clear()
        txtStockValue.Clear()
    End Sub
    Dim Flag As Boolean
    Private Sub txtItemNo_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtItemNo.Click
        ' Clicking the item number box and btnSelect both open the same item picker as a modal
        ' dialog.
        frmDamageStockAddSelectItem.ShowDialog()

    End Sub

    Private Sub txtItemNo_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles txtItemNo.KeyPress
        ' Enter (character code 13) starts the lookup of the typed item number in Items.
        If Asc(e.KeyChar) = 13 Then
            Try
                If conn.State = ConnectionState.Closed Then conn.Open()
                str = "Select * from Items Where ItemNo=?"
                Dim adpt As New OleDbDataAdapter(str, conn)
                adpt.SelectCommand.Parameters.AddWithValue("?", txtItemNo.Text)
                Dim dt As New DataTable
                adpt.Fill(dt)
                ' When no item matches, the message appears but the earlier fields keep their
                ' values.
                If dt.Rows.Count = 0 Then
                    MsgBox("No Items In Stock With This Item No.", vbCritical)
                Else

                    ' Columns are read by position (3, 6, 8 and 10), so these reads depend on the
                    ' column order of Items.
                    txtMEdicineName.Text = dt.Rows(0).Item(3)
                    txtCOstPrice.Text = dt.Rows(0).Item(6)
                    txtQtyAvailable.Text = dt.Rows(0).Item(8)
                    txtStockValue.Text = dt.Rows(0).Item(10)
                    ' Focus moves to the damaged quantity so it can be typed next.
                    txtDamageQty.Select()
                End If
            Catch ex As Exception
                ' Any failure clears every field the lookup fills, plus the damaged quantity.
                txtMEdicineName.Clear()
                txtCOstPrice.Clear()
                txtQtyAvailable.Clear()
                txtStockValue.Clear()
                txtDamageQty.Clear()
                MsgBox(ex.Message, vbCritical)
            End Try
        End If
    End Sub

    Private Sub txtItemNo_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtItemNo.TextChanged
    End Sub

    ''' <summary>
    ''' Recomputes the derived fields each time the damaged quantity changes. For example, 20
    ''' available, damage 5 and cost 3 give 15 left, a stock value of 45 and an amount of 15.
    ''' </summary>
    Private Sub txtDamageQty_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtDamageQty.TextChanged
        Try
            ' Val turns empty or non-numeric text into 0. With 20 available, typing 25 shows the
            ' message and clears the box. The Clear runs this handler again with 0, which resets
            ' quantity left to 20 and amount to 0. Flag skips the check when code fills the box.
            If Not Flag AndAlso Val(txtDamageQty.Text) > Val(txtQtyAvailable.Text) Then
                MsgBox("Damage Qty Cannot BE More Than Qty Available!", vbCritical)
                txtDamageQty.Clear()
                Exit Sub
            End If
            txtQtyLeft.Text = Val(txtQtyAvailable.Text) - Val(txtDamageQty.Text)
            ' Each text box is converted with Val before multiplying, so an empty cost price
            ' counts as 0.
            txtStockValue.Text = Val(txtQtyLeft.Text) * Val(txtCOstPrice.Text)
            ' This line amount is what Add adds to txtTotalAmount and what Remove subtracts from
            ' it.
            txtAmount.Text = Val(txtDamageQty.Text) * Val(txtCOstPrice.Text)
        Catch ex As Exception

        End Try


    End Sub

    ''' <summary>
    ''' Takes the damaged quantity off Items and records the line in one transaction, then adds the
    ''' line to the grid and the running total. The values written are the text boxes already
    ''' computed by txtDamageQty_TextChanged.
    ''' </summary>
    Private Sub btnAdd_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnAdd.Click
        ' Declared outside the Try so the catch can roll back when a command fails after
        ' BeginTransaction.
        Dim tran As OleDbTransaction = Nothing
        Try
            ' Nothing is written unless both the item number and the damaged quantity are
            ' non-empty.
            If txtItemNo.Text = "" Then
                MsgBox("Please Enter Item No.", MsgBoxStyle.Critical)
                Exit Sub
            End If
            If txtDamageQty.Text = "" Then
                MsgBox("Please Enter Damage Qty.", MsgBoxStyle.Critical)
                Exit Sub
            End If
            If txtReason.Text = "" Then txtReason.Text = "--"
            If MsgBox("Are You Sure To Add Items ? " & vbCr & "You Cannot Restore the Items Once You Add", vbYesNo + vbQuestion) = MsgBoxResult.Yes Then
                If conn.State = ConnectionState.Closed Then conn.Open()
                tran = conn.BeginTransaction()
                str = "Update Items set QtyAvailable=?,StockValue=? where ItemNo=(?)"
                Dim cmd As New OleDbCommand(str, conn)
                cmd.Parameters.AddWithValue("?", txtQtyLeft.Text)
                cmd.Parameters.AddWithValue("?", txtStockValue.Text)
                cmd.Parameters.AddWithValue("?", txtItemNo.Text)
                ' Each command must carry tran, because OleDb rejects a command on a connection
                ' with a pending local transaction unless the command is enlisted in it.
                cmd.Transaction = tran
                cmd.ExecuteNonQuery()
                ' Seven values go in by position: adjustment id, item no, name, cost, damaged
                ' quantity, amount and reason. They must follow the DamageStockItem column order.
                str = "Insert into DamageStockItem values(?,?,?,?,?,?,?)"
                Dim cmd1 As New OleDbCommand(str, conn)
                cmd1.Parameters.AddWithValue("?", txtAdjustmentId.Text)
                cmd1.Parameters.AddWithValue("?", txtItemNo.Text)
                cmd1.Parameters.AddWithValue("?", txtMEdicineName.Text)
                cmd1.Parameters.AddWithValue("?", txtCOstPrice.Text)
                cmd1.Parameters.AddWithValue("?", txtDamageQty.Text)
                cmd1.Parameters.AddWithValue("?", txtAmount.Text)
                cmd1.Parameters.AddWithValue("?", txtReason.Text)
                cmd1.Transaction = tran
                cmd1.ExecuteNonQuery()
                tran.Commit()
                ' Clearing tran after Commit stops the catch from rolling back a committed
                ' transaction if a later grid step throws.
                tran = Nothing
                ' For example, a total of 30 plus a new amount of 15 gives 45. btnRemove_Click
                ' subtracts from the same box, and Save stores it.
                txtTotalAmount.Text = Val(txtTotalAmount.Text) + Val(txtAmount.Text)
                ' Grid columns 0 to 4 hold item no, name, cost, damaged quantity and amount.
                ' dgrdItems_Click, the remove loop and FormClosed read them by these indexes.
                Dim index As Integer = dgrdItems.Rows.Add()
                dgrdItems.Item(0, index).Value = txtItemNo.Text
                dgrdItems.Item(1, index).Value = txtMEdicineName.Text
                dgrdItems.Item(2, index).Value = txtCOstPrice.Text
                dgrdItems.Item(3, index).Value = txtDamageQty.Text
                dgrdItems.Item(4, index).Value = txtAmount.Text
                txtItemNo.Text = ""
                txtMEdicineName.Clear()
                ' Clearing txtDamageQty runs its TextChanged handler, which refills quantity left,
                ' stock value and amount. Those boxes are cleared afterwards, so they end up
                ' empty.
                txtDamageQty.Clear()
                txtCOstPrice.Clear()
                txtQtyLeft.Clear()
                txtAmount.Clear()
                txtStockValue.Clear()
                txtReason.Clear()
                txtQtyAvailable.Clear()
                txtItemNo.Select()
            Else
                ' Nothing was written on cancel. The fields are cleared, but txtQtyAvailable keeps
                ' its value.
                MsgBox("The Process Was Cancelled", vbInformation)
                txtItemNo.Text = ""
                txtMEdicineName.Clear()
                txtDamageQty.Clear()
                txtCOstPrice.Clear()
                txtQtyLeft.Clear()
                txtAmount.Clear()
                txtStockValue.Clear()
                txtReason.Clear()
            End If
        Catch ex As Exception
            ' Rolls back only while a transaction is open. Validation exits and failures before
            ' BeginTransaction leave tran as Nothing.
            If tran IsNot Nothing Then tran.Rollback()
            MsgBox(ex.Message, vbCritical)
        End Try
    End Sub

    Private Sub btnRemove_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnRemove.Click
        Try

            ' The restored values are first computed from the fields dgrdItems_Click filled. For
            ' example, 40 available plus 10 damaged at a cost of 2.5 gives 50 left and a stock
            ' value of 125. These values stand if the database holds no rows for the item.
            txtQtyLeft.Text = Val(txtQtyAvailable.Text) + Val(txtDamageQty.Text)
            txtStockValue.Text = Val(txtQtyLeft.Text) * Val(txtCOstPrice.Text)
            If txtItemNo.Text = "" Then
                MsgBox("Please Enter Item No.", MsgBoxStyle.Critical)
                Exit Sub
            End If
            If txtDamageQty.Text = "" Then
                MsgBox("Please Enter Damage Qty.", MsgBoxStyle.Critical)
                Exit Sub
            End If
            If txtReason.Text = "" Then txtReason.Text = "--"
            If MsgBox("Are You Sure To Remove Item ? " & vbCr & "You Cannot Restore the Items Once You Removed", vbYesNo + vbQuestion) = MsgBoxResult.Yes Then
                If conn.State = ConnectionState.Closed Then conn.Open()
                ' Every row of this item in this adjustment is deleted below, so the stock and the
                ' total are restored by the summed quantity and amount of those rows.
                str = "Select Sum(DamageQty), Sum(Amount) From DamageStockItem Where ItemAdjustmentId=? and ItemNo=?"
                Dim daSum As New OleDbDataAdapter(str, conn)
                daSum.SelectCommand.Parameters.AddWithValue("?", txtAdjustmentId.Text)
                daSum.SelectCommand.Parameters.AddWithValue("?", txtItemNo.Text)
                Dim dtSum As New DataTable
                daSum.Fill(dtSum)
                ' An aggregate with no matching rows still returns one row whose sums are null. So
                ' Rows(0) exists, and the null check decides whether the form values are replaced.
                If Not IsDBNull(dtSum.Rows(0).Item(0)) Then
                    ' Flag stops the over-quantity check, since the summed quantity may be larger
                    ' than what is now in stock. The TextChanged handler still overwrites the
                    ' amount, which is why the summed amount is set after it.
                    Flag = True
                    txtDamageQty.Text = dtSum.Rows(0).Item(0)
                    Flag = False
                    txtAmount.Text = dtSum.Rows(0).Item(1)
                    ' Recomputed here because the TextChanged handler worked out available minus
                    ' damaged, while the stock needs available plus damaged.
                    txtQtyLeft.Text = Val(txtQtyAvailable.Text) + Val(txtDamageQty.Text)
                    txtStockValue.Text = Val(txtQtyLeft.Text) * Val(txtCOstPrice.Text)
                End If
                str = "Update Items set QtyAvailable=?,StockValue=? where ItemNo=(?)"
                Dim cmd As New OleDbCommand(str, conn)
                cmd.Parameters.AddWithValue("?", txtQtyLeft.Text)
                cmd.Parameters.AddWithValue("?", txtStockValue.Text)
                cmd.Parameters.AddWithValue("?", txtItemNo.Text)
                cmd.ExecuteNonQuery()
                ' Deletes the same rows that were summed above, so the stock and the total are
                ' restored by exactly what is removed.
                str = "Delete * from DamageStockItem Where ItemAdjustmentId=?  and ItemNo=?"
                Dim cmd1 As New OleDbCommand(str, conn)
                cmd1.Parameters.AddWithValue("?", txtAdjustmentId.Text)
                cmd1.Parameters.AddWithValue("?", txtItemNo.Text)
                cmd1.ExecuteNonQuery()
                ' For example, a total of 45 minus a removed amount of 15 gives 30.
                txtTotalAmount.Text = Val(txtTotalAmount.Text) - Val(txtAmount.Text)
                ' Removes every row of this item, as the database rows were all deleted above.
                For i As Integer = dgrdItems.Rows.Count - 1 To 0 Step -1
                    If Not dgrdItems.Rows(i).IsNewRow AndAlso Convert.ToString(dgrdItems.Item(0, i).Value) = txtItemNo.Text Then
                        dgrdItems.Rows.RemoveAt(i)
                    End If
                Next
                txtItemNo.Text = ""
                txtMEdicineName.Clear()
                txtDamageQty.Clear()
                txtCOstPrice.Clear()
                txtQtyLeft.Clear()
                txtAmount.Clear()
                txtStockValue.Clear()
                txtReason.Clear()
                ' Returns to add mode, the same state Load sets.
                btnRemove.Enabled = False
                btnAdd.Enabled = True
            Else
                MsgBox("The Process Was Cancelled", vbInformation)
                txtItemNo.Text = ""
                txtMEdicineName.Clear()
                txtDamageQty.Clear()
                txtCOstPrice.Clear()
                txtQtyLeft.Clear()
                txtAmount.Clear()
                txtStockValue.Clear()
                txtReason.Clear()
                btnRemove.Enabled = False
                btnAdd.Enabled = True
            End If
        Catch ex As Exception
            MsgBox(ex.Message, vbCritical)
        End Try
    End Sub

    Private Sub dgrdItems_CellContentClick(ByVal sender As System.Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles dgrdItems.CellContentClick
    End Sub

    ''' <summary>
    ''' Clicking a row switches the form to remove mode. The stock quantity is read fresh from Items
    ''' because the grid row holds only the damaged quantity. The TextChanged check is skipped while
    ''' the row's damaged quantity is filled, as that quantity was already taken from the stock.
    ''' </summary>
    Private Sub dgrdItems_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles dgrdItems.Click
        btnRemove.Enabled = True
        btnAdd.Enabled = False
        Try
            Dim idx As Integer
            ' CurrentRow is Nothing when the grid has no current row, and the catch then restores
            ' add mode.
            idx = dgrdItems.CurrentRow.Index
            txtItemNo.Text = dgrdItems.Item(0, idx).Value
            If conn.State = ConnectionState.Closed Then conn.Open()
            str = "Select QtyAvailable From Items Where ItemNo=?"
            Dim adpt As New OleDbDataAdapter(str, conn)
            adpt.SelectCommand.Parameters.AddWithValue("?", CStr(dgrdItems.Item(0, idx).Value))
            Dim dt As New DataTable
            adpt.Fill(dt)
            ' If the item no longer exists, Rows(0) throws and the catch leaves the remaining
            ' fields as they were and turns remove mode off.
            txtQtyAvailable.Text = dt.Rows(0).Item(0)
            txtMEdicineName.Text = dgrdItems.Item(1, idx).Value
            txtCOstPrice.Text = dgrdItems.Item(2, idx).Value
            Flag = True
            txtDamageQty.Text = dgrdItems.Item(3, idx).Value
            Flag = False
            ' The amount is set after the damaged quantity because the TextChanged handler
            ' recomputes it from quantity and cost.
            txtAmount.Text = dgrdItems.Item(4, idx).Value
        Catch ex As Exception
            ' Flag is reset in case the exception came between setting it and clearing it.
            Flag = False
            btnRemove.Enabled = False
            btnAdd.Enabled = True
            MsgBox(ex.Message, vbCritical)
        End Try
    End Sub

    ''' <summary>
    ''' Writes only the adjustment header with the running total, because btnAdd_Click has already
    ''' stored the items.
    ''' </summary>
    Private Sub btnSave_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnSave.Click
        Try
            If txtDescription.Text = "" Then txtDescription.Text = "--"
            If MsgBox("Are You Sure To Save Record?", MsgBoxStyle.YesNo + MsgBoxStyle.Question) = MsgBoxResult.Yes Then
                ' Five values go in by position: adjustment id, the displayed date text,
                ' description, entered by and total. They must follow the DamageStock column
                ' order.
                str = "Insert Into DamageStock Values (?,?,?,?,?)"
                Dim cmd As New OleDbCommand(str, conn)
                cmd.Parameters.AddWithValue("?", txtAdjustmentId.Text)
                cmd.Parameters.AddWithValue("?", dtpDate.Text)
                cmd.Parameters.AddWithValue("?", txtDescription.Text)
                cmd.Parameters.AddWithValue("?", txtEnteredBy.Text)
                cmd.Parameters.AddWithValue("?", txtTotalAmount.Text)
                ' The connection opens only after the command is built, and it closes right after
                ' the insert.
                If conn.State = ConnectionState.Closed Then conn.Open()
                cmd.ExecuteNonQuery()
                conn.Close()
                MsgBox("Records Saved Successfully!", MsgBoxStyle.Information)
                ' Refills the DamageStock table on frmDamageStock through its own table adapter,
                ' so the new header appears there.
                frmDamageStock.DamageStockTableAdapter.Fill(frmDamageStock.PharmacyPro12DataSet.DamageStock)
                conn.Close()
                clearAllFields()
                ' The grid is emptied before Me.Close raises FormClosed, so the saved rows are not
                ' treated as unsaved.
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
        'This code close the form 
        If MsgBox("" & frmQuickLaunch.lblUserName.Text & ", Are You Sure To Close " & Me.Text & " ?", vbYesNo + vbQuestion) = MsgBoxResult.Yes Then Me.Close()
    End Sub

    Private Sub btnSelect_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnSelect.Click
        frmDamageStockAddSelectItem.ShowDialog()
    End Sub

    Private Sub frmDamageStockAdd_FormClosed(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosedEventArgs) Handles MyBase.FormClosed
        ' Save clears the grid, so rows still in it were added but never saved: they are taken back.
        If frmItemsInStock.TakeBackUnsaved(conn, dgrdItems, 3, 1, "Delete * from DamageStockItem Where ItemAdjustmentId=?", txtAdjustmentId.Text) Then clearAllFields()
        ' The shared connection is closed last, after TakeBackUnsaved has used it.
        conn.Close()
    End Sub
End Class
