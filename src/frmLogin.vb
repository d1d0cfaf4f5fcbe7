Imports System.Data.OleDb

''' <summary>
''' The startup form: checks the user name and password against UserAccount, keeps the user name
''' in admin (frmQuickLaunch reads it) and opens the main window.
''' </summary>
Public Class frmLogin

    ''' <summary>
    ''' Nothing here opens this connection: Fill in btnLogin_Click opens it when it is closed and
    ''' closes it again afterwards.
    ''' </summary>
    Dim conn As New OleDb.OleDbConnection("Provider=Microsoft.Jet.OLEDB.4.0;Data Source=|DataDirectory|\PharmacyPro12.mdb;" & _
                                     "Persist Security Info=True;Jet OLEDB:Database Password=<DB_PASSWORD>")
    Dim str As String
    Public admin As String

    Private Sub btnLogin_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnLogin.Click
        Try
            ' OleDb matches the ? markers by position, not by the names given below, so the user
            ' name must be added before the password.
            str = "Select * from UserAccount Where UserName=? and Password=?"
            Dim da As OleDbDataAdapter = New OleDbDataAdapter(str, conn)
            da.SelectCommand.Parameters.AddWithValue("@UserName", txtUserName.Text)
            da.SelectCommand.Parameters.AddWithValue("@Password", txtPassword.Text)
            Dim dt As New DataTable
            da.Fill(dt)
            If dt.Rows.Count = 0 Then
                MsgBox("Invalid User Name or Password!", MsgBoxStyle.Critical, "Login Failed")
                ' On a failed match only the password is cleared and focused; the typed user name
                ' stays.
                txtPassword.Text = ""
                txtPassword.Select()
                Exit Sub
            End If
            admin = txtUserName.Text
            frmMain.Show()
            ' Hide keeps this startup form, and admin on it, alive while the main window runs;
            ' closing it would by default end the application.
            Me.Hide()
        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.Critical)
        End Try
    End Sub

    Private Sub btnClose_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnClose.Click
        Me.Close()
    End Sub

    Private Sub txtPassword_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles txtPassword.KeyPress
        ' Enter (character 13) in the password box logs in just as the button does.
        If Asc(e.KeyChar) = 13 Then
            btnLogin_Click(sender, e)
        End If
    End Sub
End Class
