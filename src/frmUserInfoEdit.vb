Imports System.Data.OleDb
Public Class frmUserInfoEdit
    ''' <summary>
    ''' One connection serves all three save paths; each opens it only when closed, so a connection
    ''' left open by an earlier failed save is reused rather than reopened.
    ''' </summary>
    Dim conn As New OleDbConnection("Provider=Microsoft.Jet.OLEDB.4.0;Data Source=|DataDirectory|\PharmacyPro12.mdb;Persist Security Info=True;Jet OLEDB:Database Password=YOUR_DB_PASSWORD")
    ''' <summary>
    ''' Holds the UPDATE text that each save path builds just before making its command.
    ''' </summary>
    Dim str As String
    Dim Flag As Boolean
#Region "Navigation Key Event"
    ''' <summary>
    ''' Enter moves focus along the chain user name, full name, designation, password, confirm
    ''' password; pressing Enter in the confirm box then saves.
    ''' </summary>
    Private Sub txtUserName_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles txtUserName.KeyPress
        ' Enter arrives as a carriage return, so Asc gives 13, which equals Keys.Enter (13); any
        ' other key just types as normal.
        If Asc(e.KeyChar) = Keys.Enter Then
            txtFirstName.Select()
        End If
    End Sub

    Private Sub txtUserName_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtUserName.TextChanged

    End Sub

    Private Sub txtFirstName_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles txtFirstName.KeyPress
        If Asc(e.KeyChar) = Keys.Enter Then
            cboDesignation.Select()
        End If
    End Sub

    Private Sub txtFirstName_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtFirstName.TextChanged

    End Sub

    Private Sub cboDesignation_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles cboDesignation.KeyPress

    End Sub

    ''' <summary>
    ''' The designation combo has no Enter step, so picking an item is what moves focus on to the
    ''' password box.
    ''' </summary>
    Private Sub cboDesignation_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles cboDesignation.SelectedIndexChanged
        txtPassword.Select()
    End Sub

    Private Sub txtPassword_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles txtPassword.KeyPress
        If Asc(e.KeyChar) = Keys.Enter Then
            txtConfirmPassword.Select()
        End If
    End Sub

    Private Sub txtPassword_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtPassword.TextChanged

    End Sub

    ''' <summary>
    ''' This is one of three save paths, along with Ctrl+S and the Save button, and all three run
    ''' the same steps.
    ''' </summary>
    Private Sub txtConfirmPassword_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles txtConfirmPassword.KeyPress
        If Asc(e.KeyChar) = Keys.Enter Then
            Try
                If MsgBox("Are You Sure To Save Record ?", MsgBoxStyle.Question + MsgBoxStyle.YesNo) = MsgBoxResult.Yes Then
                    ' A save that throws skips conn.Close, so on the next try the connection may
                    ' still be open and must not be opened a second time.
                    If conn.State = ConnectionState.Closed Then
                        conn.Open()
                    End If

                    ' OleDb binds ? markers by position, not by name, so the parameters must be
                    ' added in this order. For example, full name "J Smith", designation "Clerk"
                    ' and user "jsmith" fill the three markers left to right. The command sets
                    ' only FullName and Designation, and the row is chosen by UserName.
                    str = "Update UserAccount Set FullName=?,Designation=? Where UserName=?"
                    Dim cmd As New OleDbCommand(str, conn)
                    cmd.Parameters.AddWithValue("@FullName", txtFirstName.Text)
                    cmd.Parameters.AddWithValue("@Designation", cboDesignation.Text)
                    cmd.Parameters.AddWithValue("@UserName", txtUserName.Text)
                    ' If this call throws, control jumps to the Catch, and the success message,
                    ' close, refresh and form close are all skipped.
                    cmd.ExecuteReader()
                    MsgBox("Records Save Successfully", MsgBoxStyle.Information)
                    ' Closing before the refill means the list form reloads through its own table
                    ' adapter rather than this connection.
                    conn.Close()

                    ' Refilling frmUserInfo's UserAccount table lets the list form show the edited
                    ' row once this dialog closes.
                    Call frmUserInfo.UserAccountTableAdapter.Fill(frmUserInfo.PharmacyPro12DataSet.UserAccount)
                    Me.Close()


                Else
                    MsgBox("Save Process Cancelled By User!", MsgBoxStyle.Exclamation)
                End If

            Catch ex As Exception
                MsgBox(ex.Message, MsgBoxStyle.Critical)
            End Try
        End If
    End Sub
#End Region

#Region "Button Click Event"
    Private Sub btnClose_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnClose.Click
        ' The prompt begins with the user name shown on frmQuickLaunch's label, then the form
        ' caption. For example, "admin" and "Edit User" give "admin, Are You Sure To Close Edit
        ' User ?".
        If MsgBox("" & frmQuickLaunch.lblUserName.Text & ", Are You Sure To Close " & Me.Text & " ?", MsgBoxStyle.Question + MsgBoxStyle.YesNo) = MsgBoxResult.Yes Then
            Me.Close()
        End If
    End Sub

#End Region

    ''' <summary>
    ''' Ctrl+S saves, by the same steps as the Enter path, and Ctrl+C asks before closing; both
    ''' shortcuts run only when the form receives the key.
    ''' </summary>
    Private Sub frmUserInfoEdit_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles Me.KeyDown
        ' Modifiers must be exactly Control, so Ctrl+Shift+S does not match this test.
        If e.KeyCode = Keys.S And e.Modifiers = Keys.Control Then
            Try
                If MsgBox("Are You Sure To Save Record ?", MsgBoxStyle.Question + MsgBoxStyle.YesNo) = MsgBoxResult.Yes Then
                    If conn.State = ConnectionState.Closed Then
                        conn.Open()
                    End If

                    str = "Update UserAccount Set FullName=?,Designation=? Where UserName=?"
                    Dim cmd As New OleDbCommand(str, conn)
                    cmd.Parameters.AddWithValue("@FullName", txtFirstName.Text)
                    cmd.Parameters.AddWithValue("@Designation", cboDesignation.Text)
                    cmd.Parameters.AddWithValue("@UserName", txtUserName.Text)
                    cmd.ExecuteReader()
                    MsgBox("Records Saved Successfully", MsgBoxStyle.Information)
                    conn.Close()

                    Call frmUserInfo.UserAccountTableAdapter.Fill(frmUserInfo.PharmacyPro12DataSet.UserAccount)
                    Me.Close()

                Else
                    MsgBox("Save Process Cancelled By User!", MsgBoxStyle.Exclamation)
                End If

            Catch ex As Exception
                MsgBox(ex.Message, MsgBoxStyle.Critical)
            End Try
        End If

        ' This test is separate from the save branch, but a save closes the form, so in practice
        ' only one of the two branches acts per key press.
        If e.KeyCode = Keys.C And e.Modifiers = Keys.Control Then
            If MsgBox("" & frmQuickLaunch.lblUserName.Text & ", Are You Sure To Close " & Me.Text & " ?", MsgBoxStyle.Question + MsgBoxStyle.YesNo) = MsgBoxResult.Yes Then
                Me.Close()
            End If
        End If
    End Sub

    Private Sub frmUserInfoEdit_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' Focus starts on the user name box so the Enter chain begins at its first field.
        Me.txtUserName.Select()


    End Sub

    Private Sub frmUserInfoEdit_FormClosed(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosedEventArgs) Handles Me.FormClosed
        ' A failed save leaves the shared connection open, so it is closed when the dialog closes.
        conn.Close()
    End Sub

    ''' <summary>
    ''' This matches the Enter and Ctrl+S paths step for step, so a change to the update must be
    ''' made in all three places.
    ''' </summary>
    Private Sub btnSave_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnSave.Click
        Try
            If MsgBox("Are You Sure To Save Record ?", MsgBoxStyle.Question + MsgBoxStyle.YesNo) = MsgBoxResult.Yes Then
                If conn.State = ConnectionState.Closed Then
                    conn.Open()
                End If

                str = "Update UserAccount Set FullName=?,Designation=? Where UserName=?"
                Dim cmd As New OleDbCommand(str, conn)
                cmd.Parameters.AddWithValue("@FullName", txtFirstName.Text)
                cmd.Parameters.AddWithValue("@Designation", cboDesignation.Text)
                cmd.Parameters.AddWithValue("@UserName", txtUserName.Text)
                cmd.ExecuteReader()
                MsgBox("Records Save Successfully", MsgBoxStyle.Information)
                conn.Close()

                Call frmUserInfo.UserAccountTableAdapter.Fill(frmUserInfo.PharmacyPro12DataSet.UserAccount)
                Me.Close()


            Else
                MsgBox("Save Process Cancelled By User!", MsgBoxStyle.Exclamation)
            End If

        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.Critical)
        End Try
    End Sub
End Class
