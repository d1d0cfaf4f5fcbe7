''' <summary>
''' Lets the user pick an account from a grid and copies the chosen row's first two cells, an
''' account number and a name, into frmAccountRegisterAddExpenses. AccountMaster is loaded into the
''' dataset when the form loads. A row is chosen either by double-clicking the grid, or by clicking
''' the grid and then the Select button. The Flag field links those two steps. Each path closes the
''' dialog on success, and on an error it shows a message and stays open.
''' </summary>
Public Class frmAccountRegisterAddExpensesSelectAccount

    Private Sub frmAccountRegisterAddExpensesSelectAccount_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Me.AccountMasterTableAdapter.Fill(Me.PharmacyPro12DataSet.AccountMaster)
    End Sub
    Private Sub dgrdItems_CellContentClick(ByVal sender As System.Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles dgrdItems.CellContentClick

    End Sub

    Private Sub dgrdItems_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles dgrdItems.Click
        ' Any click on the grid sets Flag, and nothing resets it, so later Select clicks use
        ' whatever row is current.
        Flag = True
    End Sub
    Private Sub dgrdItems_DoubleClick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles dgrdItems.DoubleClick
        ' With no current row, a message is shown and the dialog stays open.
        Try
            Dim a As Integer
            a = dgrdItems.CurrentRow.Index

            ' Cells are read by column position, so reordering the grid's columns changes which
            ' values are copied.
            Dim accNo As String = dgrdItems.Item(0, a).Value
            Dim accName As String = dgrdItems.Item(1, a).Value
            ' These assignments go to the default instance of frmAccountRegisterAddExpenses.
            frmAccountRegisterAddExpenses.txtAccountNo.Text = accNo
            frmAccountRegisterAddExpenses.txtAccountName.Text = accName

            Me.Close()
        Catch ex As Exception
            MsgBox("Could not select the account: " & ex.Message, MsgBoxStyle.Critical)
        End Try
    End Sub

    Dim Flag As Boolean
    Private Sub btnSelect_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnSelect.Click
        If Flag Then
            Try
                Dim a As Integer
                ' These are the same steps as the double-click handler, so keep the two in step
                ' when changing either.
                a = dgrdItems.CurrentRow.Index

                Dim accNo As String = dgrdItems.Item(0, a).Value
                Dim accName As String = dgrdItems.Item(1, a).Value
                frmAccountRegisterAddExpenses.txtAccountNo.Text = accNo
                frmAccountRegisterAddExpenses.txtAccountName.Text = accName

                Me.Close()
            Catch ex As Exception
                MsgBox("Could not select the account: " & ex.Message, MsgBoxStyle.Critical)
            End Try
        Else
            ' This message appears whenever the grid has not been clicked, even if a row is
            ' already current.
            MsgBox("No Record Selected!", MsgBoxStyle.Critical)
        End If
    End Sub

    Private Sub btnClose_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnClose.Click
        Me.Close()
    End Sub


End Class
