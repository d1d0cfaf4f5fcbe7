''' <summary>
''' The account register: every voucher, those entered here and those that vendor payments and
''' sales returns write, in voucher order.
''' </summary>
Public Class frmAccountRegister

    ''' <summary>
    ''' Fills the typed data set that the grid is bound to; the add dialogs call this same Fill
    ''' after a save, so the new voucher appears here.
    ''' </summary>
    Private Sub frmAccountRegister_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Me.AccountRegisterTableAdapter.Fill(Me.PharmacyPro12DataSet.AccountRegister)
    End Sub

    Private Sub btnAddIncome_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnAddIncome.Click
        ' Modal on the form's default instance, so the dialog keeps its state between openings and
        ' this handler waits until it closes.
        frmAccountRegisterAddIncome.ShowDialog()
    End Sub

    Private Sub btnAddExpenses_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnAddExpenses.Click
        frmAccountRegisterAddExpenses.ShowDialog()
    End Sub

    Private Sub dgrdAccountRegister_DoubleClick(ByVal sender As Object, ByVal e As System.EventArgs) Handles dgrdAccountRegister.DoubleClick
        Try
            ' With no current row the exception lands in the empty Catch and nothing opens.
            Dim indexId As Integer = dgrdAccountRegister.CurrentRow.Index
            ' The columns follow the AccountRegister table's order.
            frmAccountRegisterEdit.txtReceiptNo.Text = dgrdAccountRegister.Item(0, indexId).Value
            ' The date pickers take the cell value through Text; a value that doesn't parse as a
            ' date throws and ends in the Catch below, before the dialog is shown.
            frmAccountRegisterEdit.dtpDate.Text = dgrdAccountRegister.Item(1, indexId).Value
            frmAccountRegisterEdit.dtpPeriod.Text = dgrdAccountRegister.Item(2, indexId).Value
            frmAccountRegisterEdit.dtpYear.Text = dgrdAccountRegister.Item(3, indexId).Value
            frmAccountRegisterEdit.txtAccountNo.Text = dgrdAccountRegister.Item(4, indexId).Value
            frmAccountRegisterEdit.txtAccountName.Text = dgrdAccountRegister.Item(5, indexId).Value
            frmAccountRegisterEdit.txtParticular.Text = dgrdAccountRegister.Item(6, indexId).Value
            frmAccountRegisterEdit.txtOpeningBal.Text = dgrdAccountRegister.Item(7, indexId).Value
            frmAccountRegisterEdit.txtAmount.Text = dgrdAccountRegister.Item(8, indexId).Value
            frmAccountRegisterEdit.txtExpense.Text = dgrdAccountRegister.Item(9, indexId).Value
            frmAccountRegisterEdit.txtClosingBal.Text = dgrdAccountRegister.Item(10, indexId).Value
            frmAccountRegisterEdit.txtDescription.Text = dgrdAccountRegister.Item(11, indexId).Value
            frmAccountRegisterEdit.ShowDialog()
        Catch ex As Exception
        End Try
    End Sub

    Private Sub btnClose_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnClose.Click
        ' The question starts with the text of frmQuickLaunch's user-name label; only Yes closes
        ' the register.
        If MsgBox("" & frmQuickLaunch.lblUserName.Text & ", Are You Sure To Close " & Me.Text & " ?", MsgBoxStyle.Question + MsgBoxStyle.YesNo) = MsgBoxResult.Yes Then
            Me.Close()
        End If
    End Sub
End Class
