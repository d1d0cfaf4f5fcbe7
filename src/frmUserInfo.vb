''' <summary>
''' The list of user accounts. frmUserInfoAdd and frmUserInfoEdit refill it after a save.
''' </summary>
Public Class frmUserInfo
    ''' <summary>
    ''' KeyPreview is on, so Ctrl+N and Ctrl+C reach the form while the grid has focus; they repeat
    ''' the Add New and Close buttons.
    ''' </summary>
    Private Sub frmUserInfo_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles Me.KeyDown
        If e.KeyCode = Keys.N And e.Modifiers = Keys.Control Then ToolStripButton3_Click(sender, e)
        If e.KeyCode = Keys.C And e.Modifiers = Keys.Control Then ToolStripButton2_Click(sender, e)
    End Sub

    Private Sub frmUserInfo_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Me.UserAccountTableAdapter.Fill(Me.PharmacyPro12DataSet.UserAccount)
    End Sub

    Private Sub ToolStripButton3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripButton3.Click
        frmUserInfoAdd.ShowDialog()
    End Sub

    ''' <summary>
    ''' Columns 0 to 3 are UserName, FullName, Designation and the hidden Password, in the grid's
    ''' order. An error, such as a DBNull cell, ends the handler silently.
    ''' </summary>
    Private Sub dgrdUserInfo_DoubleClick(ByVal sender As Object, ByVal e As System.EventArgs) Handles dgrdUserInfo.DoubleClick
        Try
            Dim i As Integer = dgrdUserInfo.CurrentRow.Index
            frmUserInfoEdit.txtUserName.Text = dgrdUserInfo.Item(0, i).Value
            frmUserInfoEdit.txtFirstName.Text = dgrdUserInfo.Item(1, i).Value
            frmUserInfoEdit.cboDesignation.Text = dgrdUserInfo.Item(2, i).Value
            frmUserInfoEdit.txtPassword.Text = dgrdUserInfo.Item(3, i).Value
            frmUserInfoEdit.txtConfirmPassword.Text = dgrdUserInfo.Item(3, i).Value
            frmUserInfoEdit.ShowDialog()
        Catch ex As Exception
        End Try
    End Sub

    Private Sub ToolStripButton2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripButton2.Click
        If MsgBox("" & frmQuickLaunch.lblUserName.Text & ", Are You Sure To Close " & Me.Text & " ?", MsgBoxStyle.Question + MsgBoxStyle.YesNo) = MsgBoxResult.Yes Then
            Me.Close()
        End If
    End Sub
End Class
