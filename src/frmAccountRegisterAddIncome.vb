Imports System.Data.OleDb
''' <summary>
''' An income voucher in the account register. frmAccountRegisterAddExpenses is the same screen
''' with the amount entered under Expenses.
''' </summary>
Public Class frmAccountRegisterAddIncome
    ''' <summary>
    ''' One connection per form, opened just before each query or insert and closed right after it.
    ''' </summary>
    Dim conn As New OleDbConnection("Provider=Microsoft.Jet.OLEDB.4.0;Data Source=|DataDirectory|\PharmacyPro12.mdb;Persist Security Info=True;Jet OLEDB:Database Password=YOUR_DB_PASSWORD")
    Dim str As String

    ''' <summary>
    ''' Blanks each TextBox that is a direct child of the form; boxes inside panels or group boxes
    ''' are not reached, and any error is stepped over.
    ''' </summary>
    Public Sub clearAllFields()
        On Error Resume Next
        Dim Element As Object
        For Each Element In Me.Controls
            If TypeOf Element Is TextBox Then
                Element.Text = ""
            End If
        Next
    End Sub

    ''' <summary>
    ''' Each time the screen opens it takes the next voucher number and the last entry's closing
    ''' balance, as frmVendorsPaymentAdd does for its register entry.
    ''' </summary>
    Private Sub frmAccountRegisterAddIncome_VisibleChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.VisibleChanged
        ' VisibleChanged also fires when the dialog hides, and only a show reads the table; Close
        ' after ShowDialog hides the default instance without disposing it, so Load would not run
        ' again, but this handler does.
        If Not Visible Then Exit Sub
        Try
            If conn.State = ConnectionState.Closed Then
                conn.Open()
            End If
            ' Descending order puts the highest voucher first, so row 0 holds the latest entry.
            str = "Select * From AccountRegister ORDER BY VoucherNo DESC"
            Dim adp As New OleDbDataAdapter(str, conn)
            Dim dt As New DataTable()
            adp.Fill(dt)
            conn.Close()
            If dt.Rows.Count = 0 Then
                ' An empty register starts at voucher 100001 with a zero opening balance.
                txtReceiptNo.Text = "100001"
                txtOpeningBal.Text = "0"
            Else
                ' Column 0 is VoucherNo and column 10 is ClosingBal, in the insert's column order:
                ' if the top row is voucher 100005 closing at 750, the new voucher is 100006
                ' opening at 750.
                txtReceiptNo.Text = Val(dt.Rows(0).Item(0) + 1)
                txtOpeningBal.Text = dt.Rows(0).Item(10)
            End If
        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.Critical)
        End Try
    End Sub

    Protected Overridable Sub btnSelectAccount_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnSelectAccount.Click
        frmAccountRegisterAddIncomeSelectAccount.ShowDialog()
    End Sub

    Private Sub txtAmount_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtAmount.TextChanged, txtExpense.TextChanged, txtOpeningBal.TextChanged
        ' Shared by the three boxes, so any edit recomputes the balance; Val reads an empty or
        ' non-numeric box as 0, so opening 750, income 200 and an empty expense give 950.
        txtClosingBal.Text = Val(txtOpeningBal.Text) + Val(txtAmount.Text) - Val(txtExpense.Text)
    End Sub

    Private Sub btnSave_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnSave.Click
        Try
            If txtAccountNo.Text = "" Then
                MsgBox("Please Select Account First!", MsgBoxStyle.Critical)
                Exit Sub
            End If
            If txtParticular.Text = "" Then
                MsgBox("Enter Particular!", MsgBoxStyle.Critical)
                Exit Sub
            End If
            ' Only one of the two amount boxes is shown.
            If Val(txtAmount.Text) + Val(txtExpense.Text) <= 0 Then
                MsgBox("Amount Cannot Be Zero Or Less Than Zero!", MsgBoxStyle.Critical)
                Exit Sub
            End If
            ' An empty remark is stored as "--".
            If txtDescription.Text = "" Then
                txtDescription.Text = "--"
            End If
            If MsgBox("Are You Sure To Save Record?", MsgBoxStyle.Question + MsgBoxStyle.YesNo) = MsgBoxResult.Yes Then
                ' OleDb binds the ? markers by position and ignores the names, so the twelve
                ' values must be added in the table's column order.
                str = "Insert Into AccountRegister Values (?,?,?,?,?,?,?,?,?,?,?,?)"
                Dim cmd As New OleDbCommand(str, conn)
                cmd.Parameters.AddWithValue("@VoucherNo", txtReceiptNo.Text)
                ' Date, period and fiscal year all come from the one picker: the date as
                ' "yyyy/MM/dd", the year with the full month name, and the four-digit year.
                cmd.Parameters.AddWithValue("@VDate", Format(dtpDate.Value, "yyyy/MM/dd"))
                cmd.Parameters.AddWithValue("@Period", Format(dtpDate.Value, "yyyy/MMMM"))
                cmd.Parameters.AddWithValue("@FiscalYear", Format(dtpDate.Value, "yyyy"))
                cmd.Parameters.AddWithValue("@AccountNo", txtAccountNo.Text)
                cmd.Parameters.AddWithValue("@AccountName", txtAccountName.Text)
                cmd.Parameters.AddWithValue("@Particular", txtParticular.Text)
                ' The money fields pass through Val, so text such as "12abc" is stored as 12.
                cmd.Parameters.AddWithValue("@OpeningBal", Val(txtOpeningBal.Text))
                cmd.Parameters.AddWithValue("@Income", Val(txtAmount.Text))
                cmd.Parameters.AddWithValue("@Expenses", Val(txtExpense.Text))
                cmd.Parameters.AddWithValue("@ClosingBal", Val(txtClosingBal.Text))
                cmd.Parameters.AddWithValue("@Remark", txtDescription.Text)
                If conn.State = ConnectionState.Closed Then
                    conn.Open()
                End If
                cmd.ExecuteNonQuery()
                conn.Close()
                MsgBox("Records Saved Successfully!", MsgBoxStyle.Information)
                ' Refills frmAccountRegister's grid so that the new voucher shows once this dialog
                ' closes.
                frmAccountRegister.AccountRegisterTableAdapter.Fill(frmAccountRegister.PharmacyPro12DataSet.AccountRegister)
                ' Clearing before Close lets the next opening take a fresh voucher number and
                ' balance in VisibleChanged.
                clearAllFields()
                Me.Close()
            Else
                MsgBox("Save Process Cancelled By User!", MsgBoxStyle.Exclamation)
            End If
        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.Critical)
        End Try
    End Sub

    Private Sub btnClose_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnClose.Click
        If MsgBox("" & frmQuickLaunch.lblUserName.Text & ", Are You Sure To Close " & Me.Text & " ?", MsgBoxStyle.Question + MsgBoxStyle.YesNo) = MsgBoxResult.Yes Then
            Me.Close()
        End If
    End Sub
End Class
