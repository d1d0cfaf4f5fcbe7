' Edits an existing damage-stock adjustment: Load fills the grid with that adjustment's
' DamageStockItem rows, Add writes a new damaged item and lowers its stock in Items, and Remove
' deletes an item's rows and puts the stock back. Load filters by txtAdjustmentId, so that box
' must already hold the id when the form loads. Clicking a grid row puts the form in remove mode
' (Add off, Remove on), and Remove or its cancel switches back. txtTotalAmount changes with each
' add and remove, and Save (button or Ctrl+S) writes only the description and that total to
' DamageStock.
Imports System.Data.OleDb

''' <summary>
''' One connection serves every handler. Each handler opens it only when closed, and it is closed
''' again after a save and when the form closes.
''' </summary>
Public Class frmDamageStockEdit_Admin
    ''' <summary>
    ''' Jet provider against the .mdb in the application's data directory.
    ''' </summary>
    Dim conn As New OleDbConnection("Provider=Microsoft.Jet.OLEDB.4.0;Data Source=|DataDirectory|\PharmacyPro12.mdb;Persist Security Info=True;Jet OLEDB:Database Password=YOUR_DB_PASSWORD")
    ''' <summary>
    ''' Each handler sets this to its SQL text just before building a command.
    ''' </summary>
    Dim str As String
    Dim Flag As Boolean

    ''' <summary>
    ''' Only controls directly on the form are visited, so boxes inside containers keep their text;
    ''' On Error Resume Next skips any control that refuses the assignment.
    ''' </summary>
    Sub clearAllFields()
        On Error Resume Next

        For Each OpCtrl In Controls 'for each object in the controls of the form
            If TypeOf OpCtrl Is TextBox Or TypeOf OpCtrl Is ComboBox Then 'append if statement to check the type of OpCtrl
                OpCtrl.Text = "" 'Clear your control
            End If
        Next
    End Sub

    ''' <summary>
    ''' Ctrl+S repeats btnSave's logic and Ctrl+C repeats btnClose's.
    ''' </summary>
    Private Sub frmDamageStockEdit_Admin_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles Me.KeyDown

        ' Modifiers must equal Control exactly, so Ctrl+Shift+S does not save.
        If e.KeyCode = Keys.S And e.Modifiers = Keys.Control Then 'save
            Try

                ' A blank description becomes "--" before the confirmation, so the box keeps "--"
                ' even if the user then cancels.
                If Me.txtDescription.Text = "" Then

                    Me.txtDescription.Text = "--"

                End If

                If MsgBox("Are You Sure To Save Record?", MsgBoxStyle.YesNo + MsgBoxStyle.Question) = MsgBoxResult.Yes Then
                    ' OleDb binds ? markers by position, not by the @ names, so the parameters
                    ' must be added as Description, TotalAmount, AdjustmentId.
                    str = "Update DamageStock Set Description=?,TotalAmount=? Where AdjustmentId=?"


                    Dim comm As New OleDbCommand(str, conn)
                    comm.Parameters.AddWithValue("@Description", txtDescription.Text)
                    comm.Parameters.AddWithValue("@TotalAmount", txtTotalAmount.Text)
                    comm.Parameters.AddWithValue("@AdjustmentId", txtAdjustmentId.Text)
                    If conn.State = ConnectionState.Closed Then
                        conn.Open()
                    End If

                    comm.ExecuteReader()

                    conn.Close()

                    MsgBox("Records Saved Successfully!", MsgBoxStyle.Information)

                    ' Refreshes the list form's DamageStock table so the new description and total
                    ' show there after this form closes.
                    frmDamageStock.DamageStockTableAdapter.Fill(frmDamageStock.PharmacyPro12DataSet.DamageStock)

                    conn.Close()

                    ' Fields are cleared before closing.
                    Me.clearAllFields()
                    Me.Close()
                Else
                    MsgBox("Save Process Cancelled By User!", MsgBoxStyle.Exclamation)
                    Exit Try
                End If

            Catch ex As Exception
                MsgBox(ex.Message, MsgBoxStyle.Critical)
            End Try


        End If


        If e.KeyCode = Keys.C And e.Modifiers = Keys.Control Then


            ' The prompt addresses the user by the name shown on frmQuickLaunch.
            If MsgBox("" & frmQuickLaunch.lblUserName.Text & ", Are You Sure To Close " & Me.Text & " ?", MsgBoxStyle.YesNo + MsgBoxStyle.Question) = MsgBoxResult.Yes Then

                Me.Close()

            End If
        End If


    End Sub

    ''' <summary>
    ''' The connection opened here stays open for the later handlers until a save or the form
    ''' closes.
    ''' </summary>
    Private Sub frmDamageStockEdit_Admin_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Me.Load
        Try

            If conn.State = ConnectionState.Closed Then
                conn.Open()
            End If

            Dim viewadapter As OleDbDataAdapter
            viewadapter = New OleDbDataAdapter("Select * from DamageStockItem where ItemAdjustmentId=?", conn)
            viewadapter.SelectCommand.Parameters.AddWithValue("@ItemAdjustmentId", txtAdjustmentId.Text)
            Dim viewData As DataSet = New DataSet
            viewadapter.Fill(viewData, "DamageStockItem")
            ' The grid is bound to this DataTable itself, which is why btnAdd can cast DataSource
            ' back to DataTable and append to it.
            dgrdItems.DataSource = viewData.Tables(0)
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
        ' Remove stays disabled until a grid row is clicked and loads an item to remove.
        btnRemove.Enabled = False
        txtQtyLeft.Clear()
    End Sub

    Private Sub frmDamageStockEdit_Admin_FormClosed(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosedEventArgs) Handles Me.FormClosed
        ' Runs on every close, whether the connection is open or not.
        conn.Close()
    End Sub

    Private Sub txtItemNo_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtItemNo.Click
        ' Shown modally, so this handler waits until the selection dialog closes.
        frmDamageStockEdit_AdminSelectItem.ShowDialog()
    End Sub

    Private Sub txtItemNo_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles txtItemNo.KeyPress

    End Sub

    Private Sub txtItemNo_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtItemNo.TextChanged

    End Sub

    ''' <summary>
    ''' Recomputes the figures for adding damage, which takes stock away. Example: 40 in stock, 5
    ''' damaged, cost 2.50 gives 35 left, stock value 87.50 and amount 12.50. If a box is empty or
    ''' not numeric, CDbl throws and the last two boxes are cleared.
    ''' </summary>
    Private Sub txtDamageQty_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtDamageQty.TextChanged
        Try
            ' Val gives 0 for blank or non-numeric text and never throws, so qty left still
            ' updates when a later CDbl line fails.
            txtQtyLeft.Text = Val(txtQtyAvailable.Text) - Val(txtDamageQty.Text)
            txtStockValue.Text = Val(CDbl(txtQtyLeft.Text) * CDbl(Me.txtCOstPrice.Text))
            txtAmount.Text = Val(CDbl(txtDamageQty.Text) * CDbl(Me.txtCOstPrice.Text))
        Catch ex As Exception
            txtStockValue.Clear()
            txtAmount.Clear()

        End Try

    End Sub

    Private Sub btnAdd_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnAdd.Click
        Try
            ' Item number and damage quantity are required; Exit Try leaves without touching the
            ' database.
            If Me.txtItemNo.Text = "" Then
                MsgBox("Please Enter Item No.", MsgBoxStyle.Critical)
                Exit Try
            End If

            If Me.txtDamageQty.Text = "" Then
                MsgBox("Please Enter Damage Qty.", MsgBoxStyle.Critical)
                Exit Try
            End If

            If Me.txtReason.Text = "" Then

                Me.txtReason.Text = "--"

            End If

            ' Chr(Keys.Enter) is a carriage return, putting the warning on a second line.
            If MsgBox("Are You Sure To Add Items ? " & Chr(Keys.Enter) & "You Cannot Restore the Items Once You Add", MsgBoxStyle.YesNo + MsgBoxStyle.Question) = MsgBoxResult.Yes Then

                If conn.State = ConnectionState.Closed Then
                    conn.Open()
                End If

                ' The new quantity and stock value are the absolute figures computed on the form
                ' from txtQtyAvailable, not a subtraction done in SQL.
                str = "Update Items set QtyAvailable=?,StockValue=? where ItemNo=(?)"
                Dim comm As New OleDbCommand(str, conn)
                comm.Parameters.AddWithValue("@QtyAvailable", Me.txtQtyLeft.Text)
                comm.Parameters.AddWithValue("@StockValue", Me.txtStockValue.Text)
                comm.Parameters.AddWithValue("@ItemNo", Me.txtItemNo.Text)
                ' The stock update and the item insert commit together; on any failure both are
                ' rolled back and the error is rethrown to the outer Catch, which shows it, so the
                ' total and grid below are left unchanged.
                Dim trans As OleDbTransaction = conn.BeginTransaction()
                Try
                comm.Transaction = trans
                comm.ExecuteNonQuery()
                ' No column list, so the seven values must match the table's columns in this
                ' order: adjustment id, item no, name, cost, damage qty, amount, reason.
                str = "Insert into DamageStockItem values(?,?,?,?,?,?,?)"
                Dim comm1 As New OleDbCommand(str, conn)
                comm1.Parameters.AddWithValue("@ItemAdjustmentId", txtAdjustmentId.Text)
                comm1.Parameters.AddWithValue("@ItemNo", txtItemNo.Text)
                comm1.Parameters.AddWithValue("@MedicineName", txtMEdicineName.Text)
                comm1.Parameters.AddWithValue("@CostPrice", txtCOstPrice.Text)
                comm1.Parameters.AddWithValue("@DamageQty", txtDamageQty.Text)
                comm1.Parameters.AddWithValue("@Amount", txtAmount.Text)
                comm1.Parameters.AddWithValue("@Reason", txtReason.Text)
                comm1.Transaction = trans
                comm1.ExecuteNonQuery()
                trans.Commit()
                Catch
                    trans.Rollback()
                    Throw
                End Try
                ' Running total in the box only, e.g. 100 + 12.50 gives 112.50; it reaches the
                ' database on save.
                txtTotalAmount.Text = Val(txtTotalAmount.Text) + Val(txtAmount.Text)

                ' The grid is bound to the DamageStockItem table loaded at start, so the new row is
                ' added to that table in the same column order as the insert above.
                CType(dgrdItems.DataSource, DataTable).Rows.Add(txtAdjustmentId.Text, txtItemNo.Text, txtMEdicineName.Text, txtCOstPrice.Text, txtDamageQty.Text, txtAmount.Text, txtReason.Text)
                ' Entry boxes are cleared for the next item; this branch also clears
                ' txtQtyAvailable, which the cancel branch leaves.
                txtItemNo.Text = ""
                txtMEdicineName.Clear()
                txtDamageQty.Clear()
                txtCOstPrice.Clear()
                txtQtyLeft.Clear()
                txtAmount.Clear()
                txtStockValue.Clear()
                txtReason.Clear()
                txtQtyAvailable.Clear()


            Else
                ' Nothing is written on cancel; only the entry boxes are cleared.
                MsgBox("The Process Was Cancelled", MsgBoxStyle.Information)
                Me.txtItemNo.Text = ""
                Me.txtMEdicineName.Clear()
                Me.txtDamageQty.Clear()
                Me.txtCOstPrice.Clear()
                Me.txtQtyLeft.Clear()
                Me.txtAmount.Clear()
                Me.txtStockValue.Clear()
                Me.txtReason.Clear()
            End If

        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.Critical)
        End Try
    End Sub

    Private Sub btnRemove_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnRemove.Click
        Try
            ' Stock is restored by adding back the damaged quantity of the clicked row, e.g. 35
            ' available + 5 damaged gives 40, valued at 40 × cost. These figures are kept if the
            ' sum below finds no rows.
            txtQtyLeft.Text = Val(txtQtyAvailable.Text) + Val(txtDamageQty.Text)
            txtStockValue.Text = Val(txtQtyLeft.Text) * Val(txtCOstPrice.Text)

            If Me.txtItemNo.Text = "" Then
                MsgBox("Please Enter Item No.", MsgBoxStyle.Critical)
                Exit Try
            End If

            If Me.txtDamageQty.Text = "" Then
                MsgBox("Please Enter Damage Qty.", MsgBoxStyle.Critical)
                Exit Try
            End If

            If Me.txtReason.Text = "" Then

                Me.txtReason.Text = "--"

            End If

            If MsgBox("Are You Sure To Remove Item ? " & Chr(Keys.Enter) & "You Cannot Restore the Items Once You Removed", MsgBoxStyle.YesNo + MsgBoxStyle.Question) = MsgBoxResult.Yes Then

                If conn.State = ConnectionState.Closed Then
                    conn.Open()
                End If

                ' Every row of this item in this adjustment is deleted below, so the stock and the
                ' total are restored by the summed quantity and amount of those rows.
                str = "Select Sum(DamageQty), Sum(Amount) From DamageStockItem Where ItemAdjustmentId=? and ItemNo=?"
                Dim daSum As OleDbDataAdapter = New OleDbDataAdapter(str, conn)
                daSum.SelectCommand.Parameters.AddWithValue("@ItemAdjustmentId", txtAdjustmentId.Text)
                daSum.SelectCommand.Parameters.AddWithValue("@ItemNo", txtItemNo.Text)
                Dim dtSum As DataTable = New DataTable
                daSum.Fill(dtSum)
                ' Sum always returns one row, holding DBNull when nothing matches. Example: two
                ' rows of the item with quantities 5 and 3 and amounts 12.50 and 7.50 give 8 and
                ' 20, so 35 available becomes 43.
                If Not IsDBNull(dtSum.Rows(0).Item(0)) Then
                    txtDamageQty.Text = dtSum.Rows(0).Item(0)
                    txtAmount.Text = dtSum.Rows(0).Item(1)
                    txtQtyLeft.Text = Val(txtQtyAvailable.Text) + Val(txtDamageQty.Text)
                    txtStockValue.Text = Val(txtQtyLeft.Text) * Val(txtCOstPrice.Text)
                End If

                str = "Update Items set QtyAvailable=?,StockValue=? where ItemNo=(?)"
                Dim comm As New OleDbCommand(str, conn)
                comm.Parameters.AddWithValue("@QtyAvailable", Me.txtQtyLeft.Text)
                comm.Parameters.AddWithValue("@StockValue", Me.txtStockValue.Text)
                comm.Parameters.AddWithValue("@ItemNo", Me.txtItemNo.Text)
                ' Stock is written back before the item's rows are deleted.
                comm.ExecuteReader()
                str = "Delete * from DamageStockItem Where ItemAdjustmentId=? and ItemNo=?"
                Dim comm1 As New OleDbCommand(str, conn)
                comm1.Parameters.AddWithValue("@ItemAdjustmentId", txtAdjustmentId.Text)
                comm1.Parameters.AddWithValue("@ItemNo", txtItemNo.Text)
                comm1.ExecuteNonQuery()
                ' The total drops by the summed amount, e.g. 112.50 − 20 gives 92.50.
                txtTotalAmount.Text = Val(txtTotalAmount.Text) - Val(txtAmount.Text)

                ' Removes every row of this item from the grid's bound table; the database rows
                ' were already deleted above.
                For i As Integer = dgrdItems.Rows.Count - 1 To 0 Step -1
                    ' Column 1 holds ItemNo, following the insert order. The loop runs backwards
                    ' so each removal does not shift rows still to be checked, and the blank new
                    ' row is skipped.
                    If Not dgrdItems.Rows(i).IsNewRow AndAlso Convert.ToString(dgrdItems.Item(1, i).Value) = txtItemNo.Text Then
                        dgrdItems.Rows.RemoveAt(i)
                    End If
                Next
                Me.txtItemNo.Text = ""
                Me.txtMEdicineName.Clear()
                Me.txtDamageQty.Clear()
                Me.txtCOstPrice.Clear()
                Me.txtQtyLeft.Clear()
                Me.txtAmount.Clear()
                Me.txtStockValue.Clear()
                Me.txtReason.Clear()
                ' Back to add mode.
                btnRemove.Enabled = False
                btnAdd.Enabled = True


            Else
                MsgBox("The Process Was Cancelled", MsgBoxStyle.Information)
                Me.txtItemNo.Text = ""
                Me.txtMEdicineName.Clear()
                Me.txtDamageQty.Clear()
                Me.txtCOstPrice.Clear()
                Me.txtQtyLeft.Clear()
                Me.txtAmount.Clear()
                Me.txtStockValue.Clear()
                Me.txtReason.Clear()
                btnRemove.Enabled = False
                btnAdd.Enabled = True
            End If


        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.Critical)
        End Try
    End Sub

    Private Sub dgrdItems_CellContentClick(ByVal sender As System.Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles dgrdItems.CellContentClick

    End Sub

    ''' <summary>
    ''' Buttons switch to remove mode first, so the switch happens even if reading the row fails
    ''' below.
    ''' </summary>
    Private Sub dgrdItems_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles dgrdItems.Click

        btnRemove.Enabled = True
        btnAdd.Enabled = False
        Try

            Dim rowIndex As Integer
            ' With no current row, as in an empty grid, this throws and the Catch shows the
            ' message.
            rowIndex = dgrdItems.CurrentRow.Index

            txtItemNo.Text = dgrdItems.Item(1, rowIndex).Value

            If conn.State = ConnectionState.Closed Then
                conn.Open()
            End If

            ' The grid has no stock column, so the current stock is read from Items. If the item
            ' is missing, Rows(0) throws and the Catch reports it.
            str = "Select QtyAvailable From Items Where ItemNo=?"
            Dim da As OleDbDataAdapter = New OleDbDataAdapter(str, conn)
            da.SelectCommand.Parameters.AddWithValue("@ItemNo", dgrdItems.Item(1, rowIndex).Value)
            Dim dt As DataTable = New DataTable
            da.Fill(dt)
            txtQtyAvailable.Text = dt.Rows(0).Item(0)

            ' Grid columns are read by index in the insert's order: 2 name, 3 cost, 4 damage qty,
            ' 5 amount.
            txtMEdicineName.Text = dgrdItems.Item(2, rowIndex).Value
            txtCOstPrice.Text = dgrdItems.Item(3, rowIndex).Value
            txtDamageQty.Text = dgrdItems.Item(4, rowIndex).Value
            txtAmount.Text = dgrdItems.Item(5, rowIndex).Value

        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.Critical)
        End Try

    End Sub

    ''' <summary>
    ''' Only the header description and total are written here; item rows and stock changes were
    ''' already saved by Add and Remove, and cancelling this prompt does not undo them.
    ''' </summary>
    Private Sub btnSave_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnSave.Click

        Try

            If Me.txtDescription.Text = "" Then

                Me.txtDescription.Text = "--"

            End If

            If MsgBox("Are You Sure To Save Record?", MsgBoxStyle.YesNo + MsgBoxStyle.Question) = MsgBoxResult.Yes Then
                str = "Update DamageStock Set Description=?,TotalAmount=? Where AdjustmentId=?"


                Dim comm As New OleDbCommand(str, conn)
                comm.Parameters.AddWithValue("@Description", txtDescription.Text)
                comm.Parameters.AddWithValue("@TotalAmount", txtTotalAmount.Text)
                comm.Parameters.AddWithValue("@AdjustmentId", txtAdjustmentId.Text)
                If conn.State = ConnectionState.Closed Then
                    conn.Open()
                End If

                comm.ExecuteReader()

                conn.Close()

                MsgBox("Records Saved Successfully!", MsgBoxStyle.Information)

                ' Refreshes the list form's data, as the Ctrl+S path does.
                frmDamageStock.DamageStockTableAdapter.Fill(frmDamageStock.PharmacyPro12DataSet.DamageStock)

                conn.Close()

                Me.clearAllFields()
                Me.Close()
            Else
                MsgBox("Save Process Cancelled By User!", MsgBoxStyle.Exclamation)
                Exit Try
            End If

        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.Critical)
        End Try

    End Sub

    Private Sub btnClose_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnClose.Click
        ' Closing asks for confirmation using the name from frmQuickLaunch.
        If MsgBox("" & frmQuickLaunch.lblUserName.Text & ", Are You Sure To Close " & Me.Text & " ?", MsgBoxStyle.YesNo + MsgBoxStyle.Question) = MsgBoxResult.Yes Then
            Me.Close()
        End If
    End Sub

    Private Sub btnSelect_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnSelect.Click
        ' Opens the same modal selection dialog as clicking the item box.
        frmDamageStockEdit_AdminSelectItem.ShowDialog()
    End Sub
End Class
