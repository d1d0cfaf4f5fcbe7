''' <summary>
''' An expense voucher: frmAccountRegisterAddIncome's screen with the amount under Expenses and
''' the account picked with frmAccountRegisterAddExpensesSelectAccount.
''' </summary>
Public Class frmAccountRegisterAddExpenses

    Protected Overrides Sub btnSelectAccount_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        frmAccountRegisterAddExpensesSelectAccount.ShowDialog()
    End Sub
End Class
