' Edits one stock item in an Access database and writes the changes back with a parameterized
' UPDATE keyed on the item number. On load it fills the item-type and manufacturer lookup lists
' and selects the values from the current row of the stock list form's grid. Enter key presses and
' combo selections move focus through the fields in entry order, and changes to quantity or cost
' price recompute the stock value. Saving, by button or Ctrl+S, fills defaults into optional
' fields, checks the required fields, asks for confirmation and runs the update. After a
' successful update it reloads the stock list's Items table and closes the form.
Imports System.Data.OleDb

Public Class frmItemsInStockEdit
    ''' <summary>
    ''' Shared by both save paths: each opens it only when it is closed and closes it again in a
    ''' Finally block, so it is not left open between saves.
    ''' </summary>
    Dim conn As New OleDbConnection("Provider=Microsoft.Jet.OLEDB.4.0;Data Source=|DataDirectory|\PharmacyPro12.mdb;Persist Security Info=True;Jet OLEDB:Database Password=<database-password>")
    ''' <summary>
    ''' Holds the UPDATE text, which is assigned just before each save and used only to build that
    ''' save's command.
    ''' </summary>
    Dim str As String
    ''' <summary>
    ''' Set by textfieldsValidations, which starts it as True and sets it to False for every empty
    ''' required field it finds.
    ''' </summary>
    Dim Flag As Boolean
    ''' <summary>
    ''' Blanks every TextBox and ComboBox that is a direct child of the form; controls placed inside
    ''' a panel or group box belong to that container's Controls collection and are not reached. On
    ''' Error Resume Next keeps one failing assignment from stopping the loop.
    ''' </summary>
    Public Sub clearAllFields()
        On Error Resume Next
        Dim ctl As Object
        For Each ctl In Me.Controls
            ' Because ctl is declared as Object, the Text assignment below is late-bound and works
            ' for both control types.
            If TypeOf ctl Is TextBox Or TypeOf ctl Is ComboBox Then
                ctl.Text = ""
            End If
        Next ctl
    End Sub
    ''' <summary>
    ''' Returns True when at least one required field is empty, so callers go on only when it
    ''' returns False. It checks every field without stopping early, so all empty fields are
    ''' highlighted at once. Filled fields are reset to White, which clears highlights left by an
    ''' earlier failed attempt.
    ''' </summary>
    Private Function textfieldsValidations() As Boolean
        Flag = True
        If cmbItemTypes.Text = "" Then
            cmbItemTypes.BackColor = Color.Silver
            Flag = False
        Else
            cmbItemTypes.BackColor = Color.White
        End If

        If txtMEdicineName.Text = "" Then
            txtMEdicineName.BackColor = Color.Silver
            Flag = False
        Else
            txtMEdicineName.BackColor = Color.White
        End If


        If txtBatchNo.Text = "" Then
            txtBatchNo.BackColor = Color.Silver
            Flag = False
        Else
            txtBatchNo.BackColor = Color.White
        End If

        If txtCostPrice.Text = "" Then
            txtCostPrice.BackColor = Color.Silver
            Flag = False
        Else
            txtCostPrice.BackColor = Color.White
        End If

        If txtSellingPrice.Text = "" Then
            txtSellingPrice.BackColor = Color.Silver
            Flag = False
        Else
            txtSellingPrice.BackColor = Color.White
        End If

        If txtQtyAvailable.Text = "" Then
            txtQtyAvailable.BackColor = Color.Silver
            Flag = False
        Else
            txtQtyAvailable.BackColor = Color.White
        End If
        If dtpExpiry.Text = "" Then
            dtpExpiry.BackColor = Color.Silver
            Flag = False
        Else
            dtpExpiry.BackColor = Color.White
        End If
        ' The message is shown here, so callers show nothing more when the check fails.
        If Flag = False Then
            MsgBox("Error! Please Fill-in The Highlighted Textfields! They Are Compulsory!", MsgBoxStyle.Critical, "Please Fill Highlighted Textfields")
            Return True
        Else
            Return False
        End If
    End Function
    ''' <summary>
    ''' Ctrl+S repeats the Save button's sequence, and Ctrl+C asks before closing. Each test
    ''' compares Modifiers with Control alone, so a combination such as Ctrl+Shift+S does not match.
    ''' </summary>
    Private Sub frmItemsInStockEdit_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles Me.KeyDown
        If e.KeyCode = Keys.S And e.Modifiers = Keys.Control Then
            Try
                ' These defaults are written before validation so that blank optional fields never
                ' block a save. If validation then fails, the defaults stay visible in their
                ' boxes.
                If txtAdditionalNotes.Text = "" Then
                    txtAdditionalNotes.Text = "--"
                End If
                If cmbManufacturer.Text = "" Then
                    cmbManufacturer.Text = "--"
                End If
                If txtLocation.Text = "" Then
                    txtLocation.Text = "0"
                End If
                If textfieldsValidations() = False Then
                    ' The prompt is addressed by the user name shown on the quick launch form.
                    If (MsgBox(frmQuickLaunch.lblUserName.Text & ", Are You Sure To Save The Record", MsgBoxStyle.Question Or MsgBoxStyle.YesNo)) = MsgBoxResult.Yes Then
                        str = "Update Items Set ItemTypes=?,ManufacturerName=?,MedicineName=?,BatchNo=?,MedicineLocation=?,CostPrice=?,SellPrice=?,QtyAvailable=?," & _
                            "ExpiryDate=?,StockValue=?,AdditionalNotes=? Where ItemNo=?"
                        ' The state check opens the connection only when it is closed.
                        If conn.State = ConnectionState.Closed Then
                            conn.Open()
                        End If
                        ' OleDb binds ? placeholders by position, not by name. The AddWithValue
                        ' calls must therefore stay in the same order as the columns in the SQL,
                        ' with the item number last for the WHERE clause.
                        Dim cmd As New OleDbCommand(str, conn)
                        cmd.Parameters.AddWithValue("?", cmbItemTypes.Text)
                        cmd.Parameters.AddWithValue("?", cmbManufacturer.Text)
                        cmd.Parameters.AddWithValue("?", txtMEdicineName.Text)
                        cmd.Parameters.AddWithValue("?", txtBatchNo.Text)
                        cmd.Parameters.AddWithValue("?", txtLocation.Text)
                        cmd.Parameters.AddWithValue("?", txtCostPrice.Text)
                        cmd.Parameters.AddWithValue("?", txtSellingPrice.Text)
                        cmd.Parameters.AddWithValue("?", txtQtyAvailable.Text)
                        cmd.Parameters.AddWithValue("?", dtpExpiry.Text)
                        cmd.Parameters.AddWithValue("?", txtStockValue.Text)
                        cmd.Parameters.AddWithValue("?", txtAdditionalNotes.Text)
                        cmd.Parameters.AddWithValue("?", txtItemNo.Text)
                        ' Zero affected rows means that no row has this ItemNo. Return leaves the
                        ' form open with its values, and Finally still closes the connection.
                        If cmd.ExecuteNonQuery() = 0 Then
                            MsgBox("No Record Was Updated! The Item Number Was Not Found.", MsgBoxStyle.Critical)
                            Return
                        End If
                        conn.Close()
                        clearAllFields()
                        MsgBox("Records Updated Successfully!", MsgBoxStyle.Information)
                        ' The stock list's Items table is reloaded so its grid shows the edited
                        ' values before this form closes.
                        frmItemsInStock.ItemsTableAdapter.Fill(frmItemsInStock.PharmacyPro12DataSet.Items)
                        Me.Close()
                    Else
                        ' Answering No clears the fields but leaves the form open.
                        MsgBox("No Modifications Have Taken Place!", MsgBoxStyle.OkOnly Or MsgBoxStyle.Information, "No Modifications!")
                        clearAllFields()
                    End If
                End If
            Catch ex As Exception
                ' Any exception from opening the connection, running the update or the refill is
                ' shown here, and the form stays open.
                MsgBox(ex.Message, MsgBoxStyle.Critical)
            Finally
                conn.Close()
            End Try
        End If
        If e.KeyCode = Keys.C And e.Modifiers = Keys.Control Then
            If (MsgBox("" & frmQuickLaunch.lblUserName.Text & ", Are You Sure To Close " & Text & " ?", MsgBoxStyle.Question Or MsgBoxStyle.YesNo)) = MsgBoxResult.Yes Then
                Me.Close()
            End If
        End If
    End Sub

    ''' <summary>
    ''' Precondition: the stock list grid must have a current row when this form loads; otherwise
    ''' CurrentRow is Nothing and reading Cells throws. The values are taken from grid cells 1 and 2
    ''' by position.
    ''' </summary>
    Private Sub frmItemsInStockEdit_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Me.Load
        Me.ItemTypesTableAdapter.Fill(Me.PharmacyPro12DataSet.ItemTypes)
        Me.ManufacturerTableAdapter.Fill(Me.PharmacyPro12DataSet.Manufacturer)
        ' The two lists have their rows only now, so the row's type and manufacturer are chosen here.
        cmbItemTypes.Text = frmItemsInStock.dgrdItems.CurrentRow.Cells(1).Value
        cmbManufacturer.Text = frmItemsInStock.dgrdItems.CurrentRow.Cells(2).Value
    End Sub

    Private Sub btnClose_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnClose.Click
        If (MsgBox("" & frmQuickLaunch.lblUserName.Text & ", Are You Sure To Close " & Text & " ?", MsgBoxStyle.Question Or MsgBoxStyle.YesNo)) = MsgBoxResult.Yes Then
            Me.Close()
        End If
    End Sub

    ''' <summary>
    ''' Choosing an item type moves focus to the manufacturer list, and choosing a manufacturer
    ''' moves it to the medicine name. This continues the entry order that the Enter handlers below
    ''' carry on.
    ''' </summary>
    Private Sub cmbItemTypes_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles cmbItemTypes.SelectedIndexChanged
        cmbManufacturer.Select()
    End Sub

    Private Sub cmbManufacturer_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmbManufacturer.SelectedIndexChanged
        txtMEdicineName.Select()
    End Sub

    Private Sub txtMEdicineName_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles txtMEdicineName.KeyPress
        ' The Enter key char has code 13, which equals Keys.Enter. Enter therefore moves focus to
        ' the batch number, and the handlers below continue through location, cost, selling price,
        ' quantity, expiry and notes.
        If Asc(e.KeyChar) = Keys.Enter Then
            txtBatchNo.Select()
        End If
    End Sub

    Private Sub txtMEdicineName_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtMEdicineName.TextChanged

    End Sub

    Private Sub txtBatchNo_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles txtBatchNo.KeyPress
        If Asc(e.KeyChar) = Keys.Enter Then
            txtLocation.Select()
        End If
    End Sub

    Private Sub txtBatchNo_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtBatchNo.TextChanged

    End Sub

    Private Sub txtLocation_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles txtLocation.KeyPress
        If Asc(e.KeyChar) = Keys.Enter Then
            txtCostPrice.Select()
        End If
    End Sub

    Private Sub txtLocation_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtLocation.TextChanged

    End Sub

    ''' <summary>
    ''' Enter on cost price recomputes the stock value once more before focus moves to the selling
    ''' price.
    ''' </summary>
    Private Sub txtCostPrice_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles txtCostPrice.KeyPress
        If Asc(e.KeyChar) = Keys.Enter Then
            Try
                ' The string operands of * are converted to Double, so a quantity of "10" and a
                ' cost of "2.5" give 25. An empty or non-numeric box makes the conversion throw,
                ' and the empty Catch leaves the stock value at its last result.
                Me.txtStockValue.Text = Val(txtQtyAvailable.Text * txtCostPrice.Text)
            Catch ex As Exception
            End Try
            txtSellingPrice.Select()
        End If
    End Sub

    ''' <summary>
    ''' Recomputes on each edit of the cost, so the stock value follows typing without needing
    ''' Enter.
    ''' </summary>
    Private Sub txtCostPrice_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtCostPrice.TextChanged
        Try
            Me.txtStockValue.Text = Val(txtQtyAvailable.Text * txtCostPrice.Text)
        Catch ex As Exception
        End Try
    End Sub


    Private Sub txtSellingPrice_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles txtSellingPrice.KeyPress
        If Asc(e.KeyChar) = Keys.Enter Then
            txtQtyAvailable.Select()
        End If
    End Sub

    Private Sub txtSellingPrice_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtSellingPrice.TextChanged

    End Sub

    Private Sub txtQtyAvailable_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles txtQtyAvailable.KeyPress
        If Asc(e.KeyChar) = Keys.Enter Then
            Try
                Me.txtStockValue.Text = Val(txtQtyAvailable.Text * txtCostPrice.Text)
            Catch ex As Exception
            End Try
            dtpExpiry.Select()
        End If
    End Sub

    ''' <summary>
    ''' Applies the same recompute when the quantity changes, so the stock value reflects whichever
    ''' of the two fields changed last.
    ''' </summary>
    Private Sub txtQtyAvailable_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtQtyAvailable.TextChanged
        Try
            Me.txtStockValue.Text = Val(txtQtyAvailable.Text * txtCostPrice.Text)
        Catch ex As Exception
        End Try
    End Sub

    Private Sub dtpExpiry_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles dtpExpiry.KeyPress
        If Asc(e.KeyChar) = Keys.Enter Then
            txtAdditionalNotes.Select()
        End If
    End Sub

    Private Sub dtpExpiry_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles dtpExpiry.ValueChanged

    End Sub

    ''' <summary>
    ''' Runs the same sequence as the Ctrl+S branch of the KeyDown handler; the two copies are
    ''' identical, so a change to one belongs in the other as well.
    ''' </summary>
    Private Sub btnSave_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnSave.Click
        Try
            If txtAdditionalNotes.Text = "" Then
                txtAdditionalNotes.Text = "--"
            End If
            If cmbManufacturer.Text = "" Then
                cmbManufacturer.Text = "--"
            End If
            If txtLocation.Text = "" Then
                txtLocation.Text = "0"
            End If
            ' Continues only when no required field is empty; on failure the highlights and
            ' message come from the check itself.
            If textfieldsValidations() = False Then
                If (MsgBox(frmQuickLaunch.lblUserName.Text & ", Are You Sure To Save The Record", MsgBoxStyle.Question Or MsgBoxStyle.YesNo)) = MsgBoxResult.Yes Then
                    str = "Update Items Set ItemTypes=?,ManufacturerName=?,MedicineName=?,BatchNo=?,MedicineLocation=?,CostPrice=?,SellPrice=?,QtyAvailable=?," & _
                        "ExpiryDate=?,StockValue=?,AdditionalNotes=? Where ItemNo=?"
                    ' The state check opens the connection only when it is closed.
                    If conn.State = ConnectionState.Closed Then
                        conn.Open()
                    End If
                    Dim cmd As New OleDbCommand(str, conn)
                    cmd.Parameters.AddWithValue("?", cmbItemTypes.Text)
                    cmd.Parameters.AddWithValue("?", cmbManufacturer.Text)
                    cmd.Parameters.AddWithValue("?", txtMEdicineName.Text)
                    cmd.Parameters.AddWithValue("?", txtBatchNo.Text)
                    cmd.Parameters.AddWithValue("?", txtLocation.Text)
                    cmd.Parameters.AddWithValue("?", txtCostPrice.Text)
                    cmd.Parameters.AddWithValue("?", txtSellingPrice.Text)
                    cmd.Parameters.AddWithValue("?", txtQtyAvailable.Text)
                    cmd.Parameters.AddWithValue("?", dtpExpiry.Text)
                    cmd.Parameters.AddWithValue("?", txtStockValue.Text)
                    cmd.Parameters.AddWithValue("?", txtAdditionalNotes.Text)
                    cmd.Parameters.AddWithValue("?", txtItemNo.Text)
                    ' A return of 0 means no row matched txtItemNo. The early Return skips the
                    ' clear, the refill and the close, while Finally still runs.
                    If cmd.ExecuteNonQuery() = 0 Then
                        MsgBox("No Record Was Updated! The Item Number Was Not Found.", MsgBoxStyle.Critical)
                        Return
                    End If
                    conn.Close()
                    clearAllFields()
                    MsgBox("Records Updated Successfully!", MsgBoxStyle.Information)
                    ' The stock list's data set is refilled so its grid is current when focus
                    ' returns to it.
                    frmItemsInStock.ItemsTableAdapter.Fill(frmItemsInStock.PharmacyPro12DataSet.Items)
                    Me.Close()
                Else
                    MsgBox("No Modifications Have Taken Place!", MsgBoxStyle.OkOnly Or MsgBoxStyle.Information, "No Modifications!")
                    clearAllFields()
                End If
            End If
        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.Critical)
        Finally
            ' Runs on every exit path, including the early Return and exceptions. Closing a
            ' connection that is already closed does not throw.
            conn.Close()
        End Try
    End Sub
End Class
