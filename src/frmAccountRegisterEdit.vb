''' <summary>
''' Asks the user to confirm before this form closes.
''' </summary>
Public Class frmAccountRegisterEdit

    Private Sub btnClose_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnClose.Click
        ' The prompt greets the user by the name shown on frmQuickLaunch; answering No leaves the
        ' form open.
        If MsgBox("" & frmQuickLaunch.lblUserName.Text & ", Are You Sure To Close " & Me.Text & " ?", MsgBoxStyle.Question + MsgBoxStyle.YesNo) = MsgBoxResult.Yes Then
            Me.Close()
        End If
    End Sub
End Class
