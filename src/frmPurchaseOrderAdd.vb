' Builds one purchase order on a form. Each item line is written to PurchaseOrderItem as soon as
' it is added and is mirrored as a row in dgrdItems. The order header goes into PurchaseOrder only
' on save, from the button or Ctrl+S; the save then refreshes frmPurchaseOrder's list, clears the
' grid and closes the form. Clicking a grid row switches the form from add mode to remove mode
' until that item is removed or the remove is cancelled. All handlers share the conn and str
' fields. On close, any rows left in the grid go to frmItemsInStock.TakeBackUnsaved.
Imports System.Data.OleDb
Public Class frmPurchaseOrderAdd

    ''' <summary>
    ''' One connection is shared by every handler. Each handler opens it only when it is closed, and
    ''' only a save or closing the form closes it, so it stays open after lookups, adds and removes.
    ''' </summary>
    Dim conn As New OleDbConnection("Provider=Microsoft.Jet.OLEDB.4.0;Data Source=|DataDirectory|\PharmacyPro12.mdb;Persist Security Info=True;Jet OLEDB:Database Password=YOUR_DB_PASSWORD")
    ''' <summary>
    ''' Holds the SQL text of whichever handler ran last; every handler assigns it before building
    ''' its command, so nothing carries over between calls.
    ''' </summary>
    Dim str As String
    Dim Flag As Boolean

    ''' <summary>
    ''' Blanks every TextBox and ComboBox that sits directly in the form's Controls collection;
    ''' controls nested inside panels or group boxes are not reached by this loop.
    ''' </summary>
    Public Sub clearAllFields()
        ' Errors from the late-bound Text assignment on an Object are skipped, so one failing
        ' control does not stop the rest from clearing.
        On Error Resume Next
        For Each ctrl As Object In Me.Controls
            If (TypeOf ctrl Is TextBox) Or (TypeOf ctrl Is ComboBox) Then
                ctrl.Text = ""
            End If
        Next
    End Sub

    Private Sub btnSelectVendor_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnSelectVendor.Click
        ' Opened modally as the default instance, so this handler waits until the vendor picker
        ' closes.
        frmPurchaseOrderAddSelectVendor.ShowDialog()
    End Sub

    Private Sub txtVendorNo_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtVendorNo.Click
        frmPurchaseOrderAddSelectVendor.ShowDialog()
    End Sub

    Private Sub txtVendorNo_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtVendorNo.TextChanged

    End Sub

    Private Sub txtItemNo_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtItemNo.Click
        frmPurchaseOrderAddSelectItem.ShowDialog()
    End Sub

    Private Sub txtItemNo_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles txtItemNo.KeyPress

        ' Only the Enter key (character code 13) runs the lookup; other keystrokes just edit the
        ' text.
        If Asc(e.KeyChar) = 13 Then
            Try
                If conn.State = ConnectionState.Closed Then
                    conn.Open()
                End If
                ' OleDb matches ? placeholders by position, so the parameter name added below is
                ' only a label.
                str = "Select * from Items Where ItemNo=?"
                Dim da As OleDbDataAdapter
                Dim dt As DataTable
                da = New OleDbDataAdapter(str, conn)
                da.SelectCommand.Parameters.AddWithValue("@ItemNo", txtItemNo.Text)
                dt = New DataTable
                da.Fill(dt)
                ' An unknown item number shows a message and empties the box, so the quantity box
                ' is not reached with a bad item.
                If dt.Rows.Count = 0 Then
                    MsgBox("No Item Exist With This Item No", MsgBoxStyle.Critical)
                    txtItemNo.Clear()
                Else
                    ' The fourth column (index 3) of the matching Items row fills the medicine
                    ' name, then focus moves to the quantity box ready for Enter there.
                    txtMEdicineName.Text = dt.Rows(0).Item(3)
                    txtOrderQty.Select()
                End If
            Catch ex As Exception

            End Try
        End If
    End Sub

    Private Sub txtItemNo_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtItemNo.TextChanged

    End Sub

    Private Sub btnSelect_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnSelect.Click
        frmPurchaseOrderAddSelectItem.ShowDialog()
    End Sub

    Private Sub btnAdd_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnAdd.Click
        Try


            If txtItemNo.Text = "" Then
                MsgBox("Please Enter Item No.", MsgBoxStyle.Critical)
                Exit Sub

            End If


            ' Only the exact text "0" is rejected here; "00" or " 0" passes this check.
            If txtOrderQty.Text = "0" Then
                MsgBox("Order Qty. Cannot Be Zero!", MsgBoxStyle.Critical)
                Exit Sub

            End If


            If txtOrderQty.Text = "" Then
                MsgBox("Please Enter Qty.", MsgBoxStyle.Critical)
                Exit Sub

            End If

            If MsgBox("Are You Sure To Add Items ? " & Chr(13) & "You Cannot Restore the Items Once You Add", MsgBoxStyle.YesNo + MsgBoxStyle.Question) = MsgBoxResult.Yes Then


                If conn.State = ConnectionState.Closed Then
                    conn.Open()
                End If

                ' The insert has no column list, so the four parameters must follow the table's
                ' column order: order number, item number, medicine name, quantity.
                str = "Insert into PurchaseOrderItem values(?,?,?,?)"
                Dim cmd As OleDbCommand
                cmd = New OleDbCommand(str, conn)
                cmd.Parameters.AddWithValue("@PurchaseOrderNo", txtPurchaseOrderNo.Text)
                cmd.Parameters.AddWithValue("@ItemNo", txtItemNo.Text)
                cmd.Parameters.AddWithValue("@MedicineName", txtMEdicineName.Text)
                cmd.Parameters.AddWithValue("@Qty", txtOrderQty.Text)
                ' The database row is written before the grid row; if this throws, the Catch shows
                ' the message and no grid row appears, so grid and table stay matched.
                cmd.ExecuteNonQuery()

                Dim myRow As Integer
                ' Rows.Add returns the new row's index, for example 0 for the first item in an
                ' empty grid; the round trip through ToString yields that same number.
                myRow = dgrdItems.Rows.Add()
                Dim myIndex As Integer
                myIndex = (myRow.ToString)

                dgrdItems.Item(0, myIndex).Value = txtItemNo.Text
                dgrdItems.Item(1, myIndex).Value = txtMEdicineName.Text
                dgrdItems.Item(2, myIndex).Value = txtOrderQty.Text
                txtItemNo.Text = ""
                txtMEdicineName.Clear()
                txtOrderQty.Clear()
                ' Focus returns to the item box so the next item can be entered straight away.
                txtItemNo.Select()


            Else
                MsgBox("The Process Was Cancelled", MsgBoxStyle.Information)
                ' On cancel nothing is written and the entry fields are emptied.
                txtItemNo.Text = ""
                txtMEdicineName.Clear()
                txtOrderQty.Clear()

            End If
        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.Critical)
        End Try

    End Sub

    Private Sub dgrdItems_CellContentClick(ByVal sender As System.Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles dgrdItems.CellContentClick

    End Sub

    Private Sub dgrdItems_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles dgrdItems.Click
        ' The buttons switch before the Try, so the form enters remove mode even if reading the
        ' row fails below.
        btnRemove.Enabled = True
        btnAdd.Enabled = False
        Try
            Dim i As Integer
            ' When there is no current row, CurrentRow is Nothing; the resulting exception is
            ' swallowed, which leaves the fields unchanged.
            i = dgrdItems.CurrentRow.Index
            txtItemNo.Text = dgrdItems.Item(0, i).Value
            txtMEdicineName.Text = dgrdItems.Item(1, i).Value
            txtOrderQty.Text = dgrdItems.Item(2, i).Value

        Catch ex As Exception

        End Try
    End Sub

    Private Sub frmPurchaseOrderAdd_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles Me.KeyDown
        ' Modifiers must equal Control exactly, so Ctrl+Shift+S does not save.
        If e.KeyCode = Keys.S And e.Modifiers = Keys.Control Then
            Try

                ' Steps from here to the end of this block repeat btnSave_Click, so a change to
                ' saving must be made in both places.
                If txtVendorNo.Text = "" Then
                    MsgBox("Please Select Vendor First!", MsgBoxStyle.Critical)
                    Exit Sub
                End If

                If txtDescription.Text = "" Then
                    ' An empty description is stored as "--" and is also written back into the
                    ' box.
                    txtDescription.Text = "--"
                End If

                If MsgBox("Are You Sure To Save Record?", MsgBoxStyle.YesNo + MsgBoxStyle.Question) = MsgBoxResult.Yes Then
                    ' The seven positional parameters must follow PurchaseOrder's column order;
                    ' the date pickers are stored as their displayed Text.
                    str = "Insert Into PurchaseOrder Values (?,?,?,?,?,?,?)"
                    Dim cmd As OleDbCommand
                    cmd = New OleDbCommand(str, conn)
                    cmd.Parameters.AddWithValue("@PurchaseOrderNo", txtPurchaseOrderNo.Text)
                    cmd.Parameters.AddWithValue("@OrderDate", dtpDate.Text)
                    cmd.Parameters.AddWithValue("@OrderMonth", dtpMonth.Text)
                    cmd.Parameters.AddWithValue("@VendorNo", txtVendorNo.Text)
                    cmd.Parameters.AddWithValue("@VendorName", txtVendorName.Text)
                    cmd.Parameters.AddWithValue("@Address", txtAddress.Text)
                    cmd.Parameters.AddWithValue("@Description", txtDescription.Text)
                    If conn.State = ConnectionState.Closed Then
                        conn.Open()
                    End If
                    cmd.ExecuteNonQuery()
                    conn.Close()
                    MsgBox("Records Saved Successfully!", MsgBoxStyle.Information)
                    ' Refills frmPurchaseOrder's PurchaseOrder table so the new order appears in
                    ' that form's list.
                    frmPurchaseOrder.PurchaseOrderTableAdapter.Fill(frmPurchaseOrder.PharmacyPro12DataSet.PurchaseOrder)
                    conn.Close()
                    clearAllFields()
                    ' The grid is emptied before Me.Close, so FormClosed finds no rows and the
                    ' items just saved are kept.
                    dgrdItems.Rows.Clear()
                    Me.Close()
                Else
                    MsgBox("Save Process Cancelled By User!", MsgBoxStyle.Exclamation)

                End If


            Catch ex As Exception
                MsgBox(ex.Message, MsgBoxStyle.Critical)

            End Try
        End If

        ' Ctrl+C asks for confirmation, addressing the user by the name shown on frmQuickLaunch.
        If e.KeyCode = Keys.C And e.Modifiers = Keys.Control Then
            If MsgBox(frmQuickLaunch.lblUserName.Text & ", Are You Sure To Close " & Me.Text & " ?", MsgBoxStyle.YesNo + MsgBoxStyle.Question) = MsgBoxResult.Yes Then
                Me.Close()
            End If
        End If
    End Sub

    Private Sub frmPurchaseOrderAdd_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' Remove stays disabled until a grid row is clicked, and focus starts on the vendor box
        ' because saving requires a vendor.
        btnRemove.Enabled = False
        txtVendorNo.Select()
    End Sub


    Private Sub btnRemove_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnRemove.Click
        Try


            If txtItemNo.Text = "" Then
                MsgBox("Please Enter Item No.", MsgBoxStyle.Critical)
                Exit Sub

            End If


            If txtOrderQty.Text = "" Then
                MsgBox("Please Enter Damage Qty.", MsgBoxStyle.Critical)
                Exit Sub

            End If

            ' The quantity is checked here but not used by the delete below; only the order number
            ' and item number pick the rows.
            If txtOrderQty.Text = "0" Then
                MsgBox("Order Qty. Cannot Be Zero", MsgBoxStyle.Critical)
                Exit Sub

            End If

            If MsgBox("Are You Sure To Remove Item ? " & Chr(13) & "You Cannot Restore the Items Once You Removed", MsgBoxStyle.YesNo + MsgBoxStyle.Question) = MsgBoxResult.Yes Then

                If conn.State = ConnectionState.Closed Then
                    conn.Open()

                End If

                ' The delete matches every PurchaseOrderItem row with this order number and item
                ' number, while only the current grid row is removed.
                str = "Delete * from PurchaseOrderItem Where ItemOrderNo=?  and ItemNo=?"
                Dim cmd As OleDbCommand
                cmd = New OleDbCommand(str, conn)
                cmd.Parameters.AddWithValue("@ItemOrderNo", txtPurchaseOrderNo.Text)
                cmd.Parameters.AddWithValue("@ItemNo", txtItemNo.Text)
                cmd.ExecuteNonQuery()
                ' Runs only after ExecuteNonQuery succeeds, so an error leaves the grid row in
                ' place and shows the message instead.
                dgrdItems.Rows.Remove(dgrdItems.CurrentRow)
                txtItemNo.Text = ""
                txtMEdicineName.Clear()
                txtOrderQty.Clear()
                btnRemove.Enabled = False
                ' Both the remove path and the cancel path return the form to add mode.
                btnAdd.Enabled = True

            Else
                MsgBox("The Process Was Cancelled", MsgBoxStyle.Information)
                txtItemNo.Text = ""
                txtMEdicineName.Clear()
                txtOrderQty.Clear()
                btnRemove.Enabled = False
                btnAdd.Enabled = True

            End If
        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.Critical)
        End Try
    End Sub

    ''' <summary>
    ''' Keep in step with the Ctrl+S branch of frmPurchaseOrderAdd_KeyDown, which repeats these
    ''' steps.
    ''' </summary>
    Private Sub btnSave_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnSave.Click
        Try

            If txtVendorNo.Text = "" Then
                MsgBox("Please Select Vendor First!", MsgBoxStyle.Critical)
                Exit Sub
            End If

            If txtDescription.Text = "" Then
                txtDescription.Text = "--"
            End If

            If MsgBox("Are You Sure To Save Record?", MsgBoxStyle.YesNo + MsgBoxStyle.Question) = MsgBoxResult.Yes Then
                str = "Insert Into PurchaseOrder Values (?,?,?,?,?,?,?)"
                Dim cmd As OleDbCommand
                cmd = New OleDbCommand(str, conn)
                cmd.Parameters.AddWithValue("@PurchaseOrderNo", txtPurchaseOrderNo.Text)
                cmd.Parameters.AddWithValue("@OrderDate", dtpDate.Text)
                cmd.Parameters.AddWithValue("@OrderMonth", dtpMonth.Text)
                cmd.Parameters.AddWithValue("@VendorNo", txtVendorNo.Text)
                cmd.Parameters.AddWithValue("@VendorName", txtVendorName.Text)
                cmd.Parameters.AddWithValue("@Address", txtAddress.Text)
                cmd.Parameters.AddWithValue("@Description", txtDescription.Text)
                If conn.State = ConnectionState.Closed Then
                    conn.Open()
                End If
                cmd.ExecuteNonQuery()
                ' The connection is closed once the header is written; later handlers reopen it
                ' only if they run while it is closed.
                conn.Close()
                MsgBox("Records Saved Successfully!", MsgBoxStyle.Information)
                frmPurchaseOrder.PurchaseOrderTableAdapter.Fill(frmPurchaseOrder.PharmacyPro12DataSet.PurchaseOrder)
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
    End Sub

    Private Sub btnClose_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnClose.Click
        If MsgBox(frmQuickLaunch.lblUserName.Text & ", Are You Sure To Close " & Me.Text & " ?", MsgBoxStyle.YesNo + MsgBoxStyle.Question) = MsgBoxResult.Yes Then
            Me.Close()
        End If
    End Sub

    ''' <summary>
    ''' Pressing Enter in the quantity box adds the line with the same checks and steps as
    ''' btnAdd_Click, so both must be changed together.
    ''' </summary>
    Private Sub txtOrderQty_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles txtOrderQty.KeyPress

        If Asc(e.KeyChar) = 13 Then

            Try

                If txtItemNo.Text = "" Then
                    MsgBox("Please Enter Item No.", MsgBoxStyle.Critical)
                    Exit Sub

                End If


                If txtOrderQty.Text = "0" Then
                    MsgBox("Order Qty. Cannot Be Zero!", MsgBoxStyle.Critical)
                    Exit Sub

                End If


                If txtOrderQty.Text = "" Then
                    MsgBox("Please Enter Qty.", MsgBoxStyle.Critical)
                    Exit Sub

                End If

                If MsgBox("Are You Sure To Add Items ? " & Chr(13) & "You Cannot Restore the Items Once You Add", MsgBoxStyle.YesNo + MsgBoxStyle.Question) = MsgBoxResult.Yes Then


                    If conn.State = ConnectionState.Closed Then
                        conn.Open()
                    End If

                    str = "Insert into PurchaseOrderItem values(?,?,?,?)"
                    Dim cmd As OleDbCommand
                    cmd = New OleDbCommand(str, conn)
                    cmd.Parameters.AddWithValue("@PurchaseOrderNo", txtPurchaseOrderNo.Text)
                    cmd.Parameters.AddWithValue("@ItemNo", txtItemNo.Text)
                    cmd.Parameters.AddWithValue("@MedicineName", txtMEdicineName.Text)
                    cmd.Parameters.AddWithValue("@Qty", txtOrderQty.Text)
                    cmd.ExecuteNonQuery()

                    Dim myRow As Integer
                    myRow = dgrdItems.Rows.Add()
                    Dim myIndex As Integer
                    ' Same index as returned by Rows.Add, for example 2 when the grid already
                    ' holds two rows.
                    myIndex = (myRow.ToString)

                    dgrdItems.Item(0, myIndex).Value = txtItemNo.Text
                    dgrdItems.Item(1, myIndex).Value = txtMEdicineName.Text
                    dgrdItems.Item(2, myIndex).Value = txtOrderQty.Text
                    txtItemNo.Text = ""
                    txtMEdicineName.Clear()
                    txtOrderQty.Clear()
                    ' Focus goes back to the item box so lookup, quantity and Enter can repeat for
                    ' the next line.
                    txtItemNo.Select()


                Else
                    MsgBox("The Process Was Cancelled", MsgBoxStyle.Information)
                    txtItemNo.Text = ""
                    txtMEdicineName.Clear()
                    txtOrderQty.Clear()

                End If
            Catch ex As Exception
                MsgBox(ex.Message, MsgBoxStyle.Critical)
            End Try


        End If
    End Sub

    Private Sub txtOrderQty_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtOrderQty.TextChanged

    End Sub

    Private Sub frmPurchaseOrderAdd_FormClosed(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosedEventArgs) Handles Me.FormClosed
        ' Save clears the grid, so rows still in it were added but never saved: they are taken back.
        If frmItemsInStock.TakeBackUnsaved(conn, dgrdItems, 2, 0, "Delete * from PurchaseOrderItem Where ItemOrderNo=?", txtPurchaseOrderNo.Text) Then clearAllFields()
        conn.Close()
    End Sub
End Class
