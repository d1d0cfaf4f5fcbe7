' Records a payment to a vendor and posts it to the account register. The user picks a vendor
' through a modal picker, and typing the amount paid recomputes the balance. The Save button and
' Ctrl+S run the same sequence. That sequence validates the input, asks for confirmation, inserts
' a VendorPayment row and overwrites the vendor's Amount with the balance. It then appends an
' AccountRegister entry numbered after the latest voucher, refreshes the payment list form, clears
' the fields and closes. Every database step uses the one shared connection field, opening it when
' closed and closing it after the step.
Imports System.Data.OleDb
Imports System.Data
Public Class frmVendorsPaymentAdd
    ''' <summary>
    ''' Shared by every save step. Each step opens it only when its state is Closed, and closes it
    ''' once its statement has run.
    ''' </summary>
    Dim conn As New OleDbConnection("Provider=Microsoft.Jet.OLEDB.4.0;Data Source=|DataDirectory|\PharmacyPro12.mdb;Persist Security Info=True;Jet OLEDB:Database Password=YOUR_DB_PASSWORD")
    ''' <summary>
    ''' Holds the SQL text of the statement being built. Each save step overwrites it before
    ''' creating its command.
    ''' </summary>
    Dim str As String
    Dim Flag As Boolean
    Public Sub clearAllFields()
        ' Errors from any control are skipped, so the loop carries on to the remaining controls.
        On Error Resume Next
        Dim Element As Object
        ' Only direct children of the form are visited. Text boxes or combo boxes placed inside a
        ' panel or group box keep their text.
        For Each Element In Me.Controls
            If TypeOf Element Is TextBox Or TypeOf Element Is ComboBox Then
                ' Element is typed Object, so Text is resolved at run time.
                Element.Text = ""

            End If
        Next
    End Sub
    ''' <summary>
    ''' Opens the vendor picker modally, so this form waits until it closes. Saving is refused while
    ''' txtVendorNo is empty.
    ''' </summary>
    Private Sub btnSelectVendor_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnSelectVendor.Click
        frmVendorsPaymentAddSelectVendor.ShowDialog()
    End Sub
    Private Sub txtAmountPaid_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtAmountPaid.TextChanged
        Try
            ' Val reads leading digits and turns empty text into 0. With 5000 to pay and 1200
            ' typed, the balance shows 3800. Clearing the paid box shows the full 5000. The
            ' balance is recomputed only when the paid amount changes, not when the amount to pay
            ' does.
            txtBalanceAmount.Text = Val(txtAmountToPay.Text) - Val(txtAmountPaid.Text)
        Catch ex As Exception

        End Try
    End Sub
    ''' <summary>
    ''' Ctrl+S repeats the save sequence of btnSave_Click, and Ctrl+C the close prompt of
    ''' btnClose_Click, so a change to one must be copied to the other. While a child control has
    ''' focus, the form sees these keys only if its KeyPreview is enabled.
    ''' </summary>
    Private Sub frmVendorsPaymentAdd_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles Me.KeyDown
        ' Modifiers must equal Control exactly, so Ctrl+Shift+S does not save.
        If e.KeyCode = Keys.S And e.Modifiers = Keys.Control Then
            Try
                If txtVendorNo.Text = "" Then
                    MsgBox("Please Select Vendor First!", MsgBoxStyle.Critical)
                    Exit Sub
                End If
                If txtDescription.Text = "" Then
                    txtDescription.Text = "--"
                End If
                ' The <= 0 test converts the text to a number implicitly. Text that is not numeric
                ' throws, and the Catch below shows the conversion message instead of saving.
                If txtAmountPaid.Text = "" Then
                    MsgBox("Enter Amount Paid!", MsgBoxStyle.Critical)
                    Exit Sub
                ElseIf txtAmountPaid.Text <= 0 Then
                    MsgBox("Amount Paid Cannot Be Zero Or Less Than Zero!", MsgBoxStyle.Critical)
                    Exit Sub
                End If
                If txtChequeNo.Text = "" Then
                    MsgBox("Enter Cheque Or Credit/Debit Card Number!", MsgBoxStyle.Critical)
                    Exit Sub
                End If
                If MsgBox("Are You Sure To Save Record?", MsgBoxStyle.Question + MsgBoxStyle.YesNo) = MsgBoxResult.Yes Then
                    ' OleDb binds the ? markers by position and ignores the @ names. The twelve
                    ' values below must therefore stay in VendorPayment column order.
                    str = "Insert Into VendorPayment Values (?,?,?,?,?,?,?,?,?,?,?,?)"
                    Dim cmd As New OleDbCommand(str, conn)
                    cmd.Parameters.AddWithValue("@PaymentId", txtPaymentId.Text)
                    cmd.Parameters.AddWithValue("@PaymentDate", dtpDate.Text)
                    cmd.Parameters.AddWithValue("@Period", dtpPeriod.Text)
                    cmd.Parameters.AddWithValue("@VendorNo", txtVendorNo.Text)
                    cmd.Parameters.AddWithValue("@VendorName", txtVendorName.Text)
                    cmd.Parameters.AddWithValue("@Address", txtAddress.Text)
                    cmd.Parameters.AddWithValue("@AmountToPay", txtAmountToPay.Text)
                    cmd.Parameters.AddWithValue("@AmountPaid", txtAmountPaid.Text)
                    cmd.Parameters.AddWithValue("@BalanceAmount", txtBalanceAmount.Text)
                    cmd.Parameters.AddWithValue("@PaymentMode", cmbPaymentMode.Text)
                    cmd.Parameters.AddWithValue("@ChequeNo", txtChequeNo.Text)
                    cmd.Parameters.AddWithValue("@Description", txtDescription.Text)
                    If conn.State = ConnectionState.Closed Then
                        conn.Open()
                    End If
                    cmd.ExecuteNonQuery()
                    conn.Close()
                    If conn.State = ConnectionState.Closed Then
                        conn.Open()
                    End If
                    'Update Vendors Records
                    str = "Update Vendor Set Amount=? Where VendorNo=?"
                    Dim customerUpdate As OleDbCommand = New OleDbCommand(str, conn)
                    customerUpdate.Parameters.AddWithValue("@Amount", txtBalanceAmount.Text)
                    customerUpdate.Parameters.AddWithValue("@VendorNo", txtVendorNo.Text)
                    customerUpdate.ExecuteReader()
                    conn.Close()
                    'AccountRegister Check If null or Not
                    If conn.State = ConnectionState.Closed Then
                        conn.Open()
                    End If
                    str = "Select * from AccountRegister"
                    Dim cmdAcontRegOPRecCheck As New OleDbDataAdapter(str, conn)
                    Dim tblAcontRegOPRecCheck As New DataTable()
                    cmdAcontRegOPRecCheck.Fill(tblAcontRegOPRecCheck)
                    If tblAcontRegOPRecCheck.Rows.Count = 0 Then
                        txtVoucherNo.Text = 100001
                        txtOpeningBalance.Text = "0"
                    Else
                        str = "Select * From AccountRegister ORDER BY VoucherNo DESC"
                        Dim adp = New OleDbDataAdapter(str, conn)
                        Dim dt = New DataTable()
                        adp.Fill(dt)
                        txtVoucherNo.Text = Val(dt.Rows(0).Item(0) + 1)
                        txtOpeningBalance.Text = dt.Rows(0).Item(10)
                    End If
                    str = "Insert Into AccountRegister Values (?,?,?,?,'10001','Purchase',?,?,'0',?,?,?)"
                    Dim cmdAcontRegITEM As New OleDbCommand(str, conn)
                    cmdAcontRegITEM.Parameters.AddWithValue("@VoucherNo", txtVoucherNo.Text)
                    cmdAcontRegITEM.Parameters.AddWithValue("@EntryDate", Format(Now, "yyyy/MM/dd"))
                    cmdAcontRegITEM.Parameters.AddWithValue("@EntryMonth", Format(Now, "yyyy/MMMM"))
                    cmdAcontRegITEM.Parameters.AddWithValue("@EntryYear", Format(Now, "yyyy"))
                    cmdAcontRegITEM.Parameters.AddWithValue("@Particulars", "Vendor Payment To " & txtVendorName.Text)
                    cmdAcontRegITEM.Parameters.AddWithValue("@OpeningBalance", txtOpeningBalance.Text)
                    cmdAcontRegITEM.Parameters.AddWithValue("@AmountPaid", txtAmountPaid.Text)
                    cmdAcontRegITEM.Parameters.AddWithValue("@ClosingBalance", Val(txtOpeningBalance.Text) - Val(txtAmountPaid.Text))
                    cmdAcontRegITEM.Parameters.AddWithValue("@Description", txtDescription.Text)
                    cmdAcontRegITEM.ExecuteNonQuery()
                    conn.Close()
                    MsgBox("Records Added Successfully!", MsgBoxStyle.Information)
                    frmVendorsPayment.VendorPaymentTableAdapter.Fill(frmVendorsPayment.PharmacyPro12DataSet.VendorPayment)
                    clearAllFields()
                    Me.Close()
                Else
                    MsgBox("Save Process Cancelled By User!", MsgBoxStyle.Exclamation)
                End If
            Catch ex As Exception
                ' Any exception from validation or from a database step lands here. Rows written
                ' by steps before the failing one stay in the database.
                MsgBox(ex.Message, MsgBoxStyle.Critical)
            End Try
        End If
        If e.KeyCode = Keys.C And e.Modifiers = Keys.Control Then
            If MsgBox("" & frmQuickLaunch.lblUserName.Text & ", Are You Sure To Close " & Me.Text & " ?", MsgBoxStyle.Question + MsgBoxStyle.YesNo) = MsgBoxResult.Yes Then
                Me.Close()
            End If
        End If
    End Sub
    Private Sub frmVendorsPaymentAdd_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

    End Sub
    ''' <summary>
    ''' Clicking the vendor number box opens the same picker as btnSelectVendor.
    ''' </summary>
    Private Sub txtVendorNo_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtVendorNo.Click
        frmVendorsPaymentAddSelectVendor.ShowDialog()
    End Sub
    Private Sub txtVendorNo_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtVendorNo.TextChanged

    End Sub
    Private Sub cmbPaymentMode_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmbPaymentMode.SelectedIndexChanged
        ' Only Cash fills the number box. Switching back to another mode clears "N/A".
        If cmbPaymentMode.Text = "Cash" Then
            ' The "N/A" value passes the non-empty number check at save, so cash payments need no
            ' cheque or card number.
            txtChequeNo.Text = "N/A"
        ElseIf txtChequeNo.Text = "N/A" Then
            txtChequeNo.Text = ""
        End If
    End Sub
    ''' <summary>
    ''' The prompt starts with the name read from frmQuickLaunch's user label. Answering No leaves
    ''' the form open.
    ''' </summary>
    Private Sub btnClose_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnClose.Click
        If MsgBox("" & frmQuickLaunch.lblUserName.Text & ", Are You Sure To Close " & Me.Text & " ?", MsgBoxStyle.Question + MsgBoxStyle.YesNo) = MsgBoxResult.Yes Then
            Me.Close()
        End If
    End Sub
    ''' <summary>
    ''' Writes in a fixed order: payment row, then vendor amount, then register entry. Each
    ''' statement takes effect on its own. If a later step throws, the earlier rows remain and only
    ''' the message is shown.
    ''' </summary>
    Private Sub btnSave_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnSave.Click
        Try
            If txtVendorNo.Text = "" Then
                MsgBox("Please Select Vendor First!", MsgBoxStyle.Critical)
                Exit Sub
            End If
            ' A blank description becomes "--" before anything is written, and that value goes
            ' into both the payment row and the register entry.
            If txtDescription.Text = "" Then
                txtDescription.Text = "--"
            End If
            If txtAmountPaid.Text = "" Then
                MsgBox("Enter Amount Paid!", MsgBoxStyle.Critical)
                Exit Sub
            ElseIf txtAmountPaid.Text <= 0 Then
                MsgBox("Amount Paid Cannot Be Zero Or Less Than Zero!", MsgBoxStyle.Critical)
                Exit Sub
            End If
            ' Cash payments reach here with "N/A" already set by the payment mode handler.
            If txtChequeNo.Text = "" Then
                MsgBox("Enter Cheque Or Credit/Debit Card Number!", MsgBoxStyle.Critical)
                Exit Sub
            End If
            If MsgBox("Are You Sure To Save Record?", MsgBoxStyle.Question + MsgBoxStyle.YesNo) = MsgBoxResult.Yes Then
                ' The dates go in as the pickers' displayed text, not as DateTime values.
                str = "Insert Into VendorPayment Values (?,?,?,?,?,?,?,?,?,?,?,?)"
                Dim cmd As New OleDbCommand(str, conn)
                cmd.Parameters.AddWithValue("@PaymentId", txtPaymentId.Text)
                cmd.Parameters.AddWithValue("@PaymentDate", dtpDate.Text)
                cmd.Parameters.AddWithValue("@Period", dtpPeriod.Text)
                cmd.Parameters.AddWithValue("@VendorNo", txtVendorNo.Text)
                cmd.Parameters.AddWithValue("@VendorName", txtVendorName.Text)
                cmd.Parameters.AddWithValue("@Address", txtAddress.Text)
                cmd.Parameters.AddWithValue("@AmountToPay", txtAmountToPay.Text)
                cmd.Parameters.AddWithValue("@AmountPaid", txtAmountPaid.Text)
                cmd.Parameters.AddWithValue("@BalanceAmount", txtBalanceAmount.Text)
                cmd.Parameters.AddWithValue("@PaymentMode", cmbPaymentMode.Text)
                cmd.Parameters.AddWithValue("@ChequeNo", txtChequeNo.Text)
                cmd.Parameters.AddWithValue("@Description", txtDescription.Text)
                If conn.State = ConnectionState.Closed Then
                    conn.Open()
                End If
                cmd.ExecuteNonQuery()
                conn.Close()
                ' Reopened because the insert above closed it.
                If conn.State = ConnectionState.Closed Then
                    conn.Open()
                End If

                'Update Vendors Records
                str = "Update Vendor Set Amount=? Where VendorNo=?"
                ' Sets the vendor's Amount to this payment's balance, replacing the stored value
                ' rather than subtracting from it.
                Dim customerUpdate As OleDbCommand = New OleDbCommand(str, conn)
                customerUpdate.Parameters.AddWithValue("@Amount", txtBalanceAmount.Text)
                customerUpdate.Parameters.AddWithValue("@VendorNo", txtVendorNo.Text)
                customerUpdate.ExecuteReader()
                conn.Close()

                'AccountRegister Check If null or Not
                If conn.State = ConnectionState.Closed Then
                    conn.Open()
                End If
                ' An empty AccountRegister starts voucher numbering at 100001 with an opening
                ' balance of 0.
                str = "Select * from AccountRegister"
                Dim cmdAcontRegOPRecCheck As New OleDbDataAdapter(str, conn)
                Dim tblAcontRegOPRecCheck As New DataTable()
                cmdAcontRegOPRecCheck.Fill(tblAcontRegOPRecCheck)
                If tblAcontRegOPRecCheck.Rows.Count = 0 Then
                    txtVoucherNo.Text = 100001
                    txtOpeningBalance.Text = "0"
                Else
                    ' The highest VoucherNo row comes first. Its first column plus one becomes the
                    ' new voucher number. Its value at column index 10, the position where the
                    ' insert below writes the closing balance, becomes the new opening balance.
                    ' For example, a last voucher 100005 closing at 5000 gives voucher 100006
                    ' opening at 5000.
                    str = "Select * From AccountRegister ORDER BY VoucherNo DESC"
                    Dim adp = New OleDbDataAdapter(str, conn)
                    Dim dt = New DataTable()
                    adp.Fill(dt)
                    txtVoucherNo.Text = Val(dt.Rows(0).Item(0) + 1)
                    txtOpeningBalance.Text = dt.Rows(0).Item(10)
                End If
                ' Positions 5, 6 and 9 are fixed literals. The nine ? markers take the parameters
                ' below in order, which puts the closing balance at index 10 for the next save to
                ' read.
                str = "Insert Into AccountRegister Values (?,?,?,?,'10001','Purchase',?,?,'0',?,?,?)"
                Dim cmdAcontRegITEM As New OleDbCommand(str, conn)
                cmdAcontRegITEM.Parameters.AddWithValue("@VoucherNo", txtVoucherNo.Text)
                ' Entry date, month and year come from the system clock at save time, not from
                ' dtpDate.
                cmdAcontRegITEM.Parameters.AddWithValue("@EntryDate", Format(Now, "yyyy/MM/dd"))
                cmdAcontRegITEM.Parameters.AddWithValue("@EntryMonth", Format(Now, "yyyy/MMMM"))
                cmdAcontRegITEM.Parameters.AddWithValue("@EntryYear", Format(Now, "yyyy"))
                cmdAcontRegITEM.Parameters.AddWithValue("@Particulars", "Vendor Payment To " & txtVendorName.Text)
                cmdAcontRegITEM.Parameters.AddWithValue("@OpeningBalance", txtOpeningBalance.Text)
                cmdAcontRegITEM.Parameters.AddWithValue("@AmountPaid", txtAmountPaid.Text)
                ' Closing balance is opening minus amount paid, for example 5000 - 1200 = 3800. It
                ' goes negative when more is paid than the opening balance.
                cmdAcontRegITEM.Parameters.AddWithValue("@ClosingBalance", Val(txtOpeningBalance.Text) - Val(txtAmountPaid.Text))
                cmdAcontRegITEM.Parameters.AddWithValue("@Description", txtDescription.Text)
                cmdAcontRegITEM.ExecuteNonQuery()
                conn.Close()
                MsgBox("Records Added Successfully!", MsgBoxStyle.Information)
                ' Reloads the payment list on frmVendorsPayment's default instance, so the new row
                ' shows there after this form closes.
                frmVendorsPayment.VendorPaymentTableAdapter.Fill(frmVendorsPayment.PharmacyPro12DataSet.VendorPayment)
                clearAllFields()
                Me.Close()
            Else
                MsgBox("Save Process Cancelled By User!", MsgBoxStyle.Exclamation)
            End If
        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.Critical)
        End Try
    End Sub
End Class
