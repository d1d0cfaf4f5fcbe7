' Lets the user pick an account from a grid loaded from the AccountMaster table and copies the
' current row's first two cells, account number and name, into frmAccountRegisterAddIncome before
' closing. A double-click on the grid selects at once, while the Select button acts only after the
' grid has been clicked.
Imports System.Windows.Forms

Public Class frmAccountRegisterAddIncomeSelectAccount
    ''' <summary>
    ''' Set by any grid click and never reset, so after one click it stays true while this form is
    ''' open.
    ''' </summary>
    Dim Flag As Boolean

    Private Sub frmAccountRegisterAddIncomeSelectAccount_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' Loads the AccountMaster rows into the dataset when the form opens.
        Me.AccountMasterTableAdapter.Fill(Me.PharmacyPro12DataSet.AccountMaster)

    End Sub

    Private Sub dgrdItems_CellContentClick(ByVal sender As System.Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles dgrdItems.CellContentClick

    End Sub

    Private Sub dgrdItems_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles dgrdItems.Click
        Flag = True
    End Sub

    Private Sub dgrdItems_DoubleClick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles dgrdItems.DoubleClick
        ' On an empty grid CurrentRow is Nothing; the error is shown and the window stays open.
        Try
            Dim rownumber As Integer
            rownumber = dgrdItems.CurrentRow.Index
            Dim accountNo As String = dgrdItems.Item(0, rownumber).Value
            Dim accountName As String = dgrdItems.Item(1, rownumber).Value
            ' Writes to the default instance of frmAccountRegisterAddIncome, so the values appear
            ' on whichever copy of that form the default instance refers to.
            frmAccountRegisterAddIncome.txtAccountNo.Text = accountNo
            frmAccountRegisterAddIncome.txtAccountName.Text = accountName
            Me.Close()
        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.Critical)
        End Try
    End Sub

    Private Sub btnSelect_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnSelect.Click
        ' Without an earlier grid click, this shows "No Record Selected!" even if the grid has a
        ' current row.
        If Flag = True Then
            Try
                Dim rownumber As Integer
                rownumber = dgrdItems.CurrentRow.Index
                Dim accountNo As String = dgrdItems.Item(0, rownumber).Value
                Dim accountName As String = dgrdItems.Item(1, rownumber).Value
                frmAccountRegisterAddIncome.txtAccountNo.Text = accountNo
                frmAccountRegisterAddIncome.txtAccountName.Text = accountName
                Me.Close()
            Catch ex As Exception
                MsgBox(ex.Message, MsgBoxStyle.Critical)
            End Try
        Else
            MsgBox("No Record Selected!", MsgBoxStyle.Critical)
        End If

    End Sub

    Private Sub btnClose_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnClose.Click
        Me.Close()
    End Sub
End Class
