Imports System.Reflection

''' <summary>The account register: income and expense vouchers, and the voucher view.</summary>
Public Class AccountRegisterTests
    Inherits Ui

    ''' <summary>Enters a voucher as the user does: the account from the select dialog, then Save.</summary>
    Private Sub Voucher(ByVal f As frmAccountRegisterAddIncome, ByVal amountBox As TextBox, ByVal particular As String, ByVal amount As String)
        ' Show loads the voucher form before its controls are used; the select-account click then
        ' raises the dialog handled by OnDialog in IncomeAndExpense.
        f.Show()
        Ui.Click(f.btnSelectAccount)
        f.txtParticular.Text = particular
        amountBox.Text = amount
        ' Both replies are set up before Save, since Save asks for a Yes before it stores the
        ' voucher and then shows an OK.
        Answer("Yes", "OK")
        Ui.Click(f.btnSave)
    End Sub

    ''' <summary>
    ''' Adds an income voucher of 500 and then an expense voucher of 200, both against the first
    ''' account in the select grid.
    ''' </summary>
    Private Sub IncomeAndExpense()
        ' The select-account dialogs: a click on the grid's first account (10001 Purchase), then Select.
        OnDialog = Sub(f)
                       Ui.Click(f.Controls("dgrdItems"))
                       CType(f.Controls("ToolStrip4"), ToolStrip).Items("btnSelect").PerformClick()
                   End Sub
        ' The register form is shown first so that its grid is open when the vouchers are saved
        ' and can be checked afterwards.
        Forms.frmAccountRegister.Show()
        Voucher(Forms.frmAccountRegisterAddIncome, Forms.frmAccountRegisterAddIncome.txtAmount, "Counter sales", "500")
        Voucher(Forms.frmAccountRegisterAddExpenses, Forms.frmAccountRegisterAddExpenses.txtExpense, "Shop rent", "200")
    End Sub

    ''' <summary>The register's rows: voucher, account, opening, income, expenses, closing.</summary>
    Private Function Register() As String()
        ' Reads the table directly, ordered by voucher number, so each row joins into one
        ' space-separated string that the tests compare.
        Dim rows = Query("Select VoucherNo, AccountNo, OpeningBal, Income, Expenses, ClosingBal From AccountRegister Order By VoucherNo")
        Return rows.Rows.Cast(Of DataRow)().Select(Function(r) String.Join(" ", r.ItemArray)).ToArray()
    End Function

    <Fact>
    Public Sub IncomeThenExpenseVouchersChainTheirBalances()
        Run(Sub()
                   IncomeAndExpense()
                   ' The register grid shows both vouchers before Run returns.
                   Assert.Equal(2, Forms.frmAccountRegister.dgrdAccountRegister.Rows.Count)
               End Sub)
        ' Voucher numbers start at 100001. The first voucher opens at 0 and closes at 0 + 500 =
        ' 500. The second opens at that 500 and closes at 500 − 200 = 300, so each voucher's
        ' opening balance is the closing balance before it.
        Assert.Equal({"100001 10001 0 500 0 500", "100002 10001 500 0 200 300"}, Register())
    End Sub

    <Fact>
    Public Sub VoucherWithNoAccountIsRefused()
        Run(Sub()
                   Forms.frmAccountRegisterAddIncome.Show()
                   Forms.frmAccountRegisterAddIncome.txtParticular.Text = "Counter sales"
                   Forms.frmAccountRegisterAddIncome.txtAmount.Text = "500"
                   ' Save is clicked with no account ever picked, so no confirmation reply is set
                   ' up.
                   Ui.Click(Forms.frmAccountRegisterAddIncome.btnSave)
               End Sub)
        ' The refusal is the only message, and the table stays empty.
        Assert.Equal({"Please Select Account First!"}, Messages)
        Assert.Empty(Register())
    End Sub

    <Fact>
    Public Sub ViewShowsTheChosenRow()
        Dim shown As String = Nothing
        Run(Sub()
                   IncomeAndExpense()
                   ' This replaces the select-account handler after the vouchers are in. It
                   ' records what the voucher view loaded, then closes it so the code that opened
                   ' it can go on.
                   OnDialog = Sub(f)
                                  Dim v = CType(f, frmAccountRegisterEdit)
                                  shown = String.Join(" ", v.txtReceiptNo.Text, v.txtParticular.Text, v.txtOpeningBal.Text, v.txtExpense.Text, v.txtClosingBal.Text)
                                  f.Close()
                              End Sub
                   Dim grid = Forms.frmAccountRegister.dgrdAccountRegister
                   ' Column 0 of row 1 is the second voucher, 100002.
                   grid.CurrentCell = grid.Item(0, 1)
                   ' OnDoubleClick is protected, so reflection raises the grid's DoubleClick event
                   ' the way a real double-click would.
                   GetType(Control).GetMethod("OnDoubleClick", BindingFlags.NonPublic Or BindingFlags.Instance).Invoke(grid, New Object() {EventArgs.Empty})
               End Sub)
        ' The view shows the expense voucher: opening 500, expense 200, closing 300.
        Assert.Equal("100002 Shop rent 500 200 300", shown)
    End Sub
End Class
