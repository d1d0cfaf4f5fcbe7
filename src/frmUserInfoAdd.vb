Imports System.Data.OleDb
''' <summary>
''' Collects a new user's user name, first name, designation and password, checks the user name
''' against the UserAccount table, and inserts the account as a row of four values. A user name
''' check, run by Enter in the user name box or by btnSelect, enables btnSave only when no row
''' matches. Any later edit to the user name disables btnSave again, so every save needs a fresh
''' check. Saving can start from Enter in the confirm box, from Ctrl+S or from btnSave. Each path
''' tests that the passwords match, then the required fields, asks for confirmation, inserts the
''' row, reloads frmUserInfo's UserAccount table and closes the form. All database work shares the
''' single conn field, which is opened on demand and closed in each Finally.
''' </summary>
Public Class frmUserInfoAdd

#Region "Variable declaration"
    ''' <summary>
    ''' The form keeps one connection for its whole lifetime. Each handler that uses it opens it
    ''' only when it is Closed and closes it again in Finally, so it is not left open between
    ''' events.
    ''' </summary>
    Dim conn As New OleDbConnection("Provider=Microsoft.Jet.OLEDB.4.0;Data Source=|DataDirectory|\PharmacyPro12.mdb;Persist Security Info=True;Jet OLEDB:Database Password=<database-password>")
    ''' <summary>
    ''' Holds the SQL text, which is reassigned before each query or insert.
    ''' </summary>
    Dim str As String
    ''' <summary>
    ''' Holds the result of the latest textfieldsValidations run; it becomes False as soon as any
    ''' required field is empty.
    ''' </summary>
    Dim Flag As Boolean
#End Region

#Region "Coding part"
    ''' <summary>
    ''' Blanks every TextBox and ComboBox that sits directly in Me.Controls; controls nested inside
    ''' panels or group boxes are not reached. Setting Text through an Object variable is late
    ''' bound, and On Error Resume Next skips any control that rejects the assignment.
    ''' </summary>
    Public Sub clearAllFields()
        On Error Resume Next
        Dim obj As Object
        For Each obj In Me.Controls
            If TypeOf obj Is TextBox Or TypeOf obj Is ComboBox Then obj.Text = ""
        Next
    End Sub
    ''' <summary>
    ''' Checks the five required inputs in turn, shading each empty one Silver and setting each
    ''' filled one back to White, so every run repaints all five. Returns True when something is
    ''' missing, after showing one message, and False when all are filled; callers save only on
    ''' False. Example: if only the two password boxes are empty, both turn Silver, Flag becomes
    ''' False and the result is True.
    ''' </summary>
    Private Function textfieldsValidations() As Boolean
        Flag = True
        If txtFirstName.Text = "" Then
            txtFirstName.BackColor = Color.Silver
            Flag = False
        Else
            txtFirstName.BackColor = Color.White
        End If
        If txtUserName.Text = "" Then
            txtUserName.BackColor = Color.Silver
            Flag = False
        Else
            txtUserName.BackColor = Color.White
        End If
        If txtPassword.Text = "" Then
            txtPassword.BackColor = Color.Silver
            Flag = False
        Else
            txtPassword.BackColor = Color.White
        End If
        If txtConfirmPassword.Text = "" Then
            txtConfirmPassword.BackColor = Color.Silver
            Flag = False
        Else
            txtConfirmPassword.BackColor = Color.White
        End If
        If cboDesignation.Text = "" Then
            cboDesignation.BackColor = Color.Silver
            Flag = False
        Else
            cboDesignation.BackColor = Color.White
        End If
        If Flag = False Then
            MsgBox("Error! Please Fill-in The Highlighted Textfields! They Are Compulsory!", MsgBoxStyle.Critical + MsgBoxStyle.OkOnly, "Please Fill Highlighted Textfields")
            Return True
        Else : Return False
        End If
    End Function
#End Region

    Private Sub txtUserName_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles txtUserName.KeyPress
        ' Key code 13 is Enter; all other keys pass through untouched.
        If Asc(e.KeyChar) = 13 Then
            Try
                If txtUserName.Text = "" Then
                    MsgBox("Please Enter User Name", MsgBoxStyle.Critical)
                    Exit Sub
                End If
                If conn.State = ConnectionState.Closed Then conn.Open()
                ' OleDb binds parameters by position, so the "?" name is ignored and the one value
                ' fills the one placeholder; the typed text is not pasted into the SQL.
                str = "select * from UserAccount where UserName=?"
                Dim oda As New OleDbDataAdapter(str, conn)
                oda.SelectCommand.Parameters.AddWithValue("?", txtUserName.Text)
                Dim dt As New DataTable
                oda.Fill(dt)
                ' No matching row means the name is free. Example: typing a new name and pressing
                ' Enter turns the label blue, enables btnSave and moves focus to the first name.
                ' An existing name turns the label red, keeps btnSave disabled and returns focus
                ' to the user name for another try.
                If dt.Rows.Count = 0 Then
                    lblError.Text = "" & txtUserName.Text & " is Available.."
                    lblError.ForeColor = Color.Blue
                    btnSave.Enabled = True
                    txtFirstName.Select()
                Else
                    lblError.Text = "" & txtUserName.Text & " is Not Available.. Please Try Another"
                    lblError.ForeColor = Color.Red
                    btnSave.Enabled = False
                    txtUserName.Select()
                End If
            Catch ex As Exception
                MsgBox(ex.Message)
            Finally
                conn.Close()
            End Try
        End If
    End Sub

    ''' <summary>
    ''' Any edit, even a single character, voids the earlier availability result, so the name must
    ''' be checked again before saving is possible.
    ''' </summary>
    Private Sub txtUserName_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtUserName.TextChanged
        btnSave.Enabled = False
    End Sub
    Private Sub txtFirstName_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles txtFirstName.KeyPress
        If Asc(e.KeyChar) = 13 Then
            cboDesignation.Select()
        End If
    End Sub

    Private Sub txtFirstName_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtFirstName.TextChanged
    End Sub
    Private Sub cboDesignation_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles cboDesignation.KeyPress
    End Sub

    Private Sub cboDesignation_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cboDesignation.SelectedIndexChanged
        ' Choosing a designation moves focus straight to the password box. This continues the
        ' Enter-driven order: user name, first name, designation, password, confirm.
        Me.txtPassword.Select()
    End Sub
    Private Sub txtPassword_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles txtPassword.KeyPress
        If Asc(e.KeyChar) = 13 Then
            Me.txtConfirmPassword.Select()
        End If
    End Sub
   
    Private Sub txtPassword_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtPassword.TextChanged
  
    End Sub

    Private Sub txtConfirmPassword_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles txtConfirmPassword.KeyPress
         ' Enter here acts as a save shortcut; btnSave.Enabled serves as the sign that the current
         ' user name passed the availability check.
         If Asc(e.KeyChar) = 13 Then
            Try
                If btnSave.Enabled = False Then
                    MsgBox("Please Check User Name Availability First", MsgBoxStyle.Critical)
                    Exit Sub
                End If
                ' The match test runs before the required-field check, so two empty password boxes
                ' pass here and are caught by textfieldsValidations instead.
                If txtPassword.Text <> txtConfirmPassword.Text Then
                    MsgBox("Error! The Passwords You Provided Do Not Match", MsgBoxStyle.Critical, "Password Mismatch!")
                    Exit Sub
                End If
                If textfieldsValidations() = False Then
                    If MsgBox("Are You Sure To Save Record ?", MsgBoxStyle.Question + MsgBoxStyle.YesNo) = MsgBoxResult.Yes Then
                        If conn.State = ConnectionState.Closed Then conn.Open()
                        ' The values are positional, so the four parameters must stay in the
                        ' table's column order: user name, first name, designation, password.
                        str = "Insert Into UserAccount Values (?,?,?,?)"
                        Dim cmd As New OleDbCommand(str, conn)
                        cmd.Parameters.AddWithValue("?", txtUserName.Text)
                        cmd.Parameters.AddWithValue("?", txtFirstName.Text)
                        cmd.Parameters.AddWithValue("?", cboDesignation.Text)
                        cmd.Parameters.AddWithValue("?", txtPassword.Text)
                        cmd.ExecuteNonQuery()
                        MsgBox("Records Saved Successfully", MsgBoxStyle.Information)
                        ' The connection is closed before clearAllFields and Me.Close; the Close
                        ' in Finally that follows has no effect on a connection that is already
                        ' closed.
                        conn.Close()
                        clearAllFields()
                        ' Reloads the UserAccount table held by frmUserInfo's default instance, so
                        ' the new account appears there before this form closes.
                        frmUserInfo.UserAccountTableAdapter.Fill(frmUserInfo.PharmacyPro12DataSet.UserAccount)
                        Me.Close()
                    Else
                        MsgBox("Save Process Cancelled By User!", MsgBoxStyle.OkOnly + MsgBoxStyle.Exclamation)
                    End If
                End If
            Catch ex As Exception
                MsgBox(ex.Message, MsgBoxStyle.OkOnly + MsgBoxStyle.Critical)
            Finally
                conn.Close()
            End Try
        End If
    End Sub

    Private Sub txtConfirmPassword_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtConfirmPassword.TextChanged

    End Sub

    Private Sub btnClose_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnClose.Click
        ' The prompt includes the name shown in frmQuickLaunch's lblUserName; only Yes closes the
        ' form.
        If MsgBox("" & frmQuickLaunch.lblUserName.Text & ", Are You Sure To Close " & Me.Text & " ?", MsgBoxStyle.Question + MsgBoxStyle.YesNo) = MsgBoxResult.Yes Then
            Me.Close()
        End If
    End Sub

    Private Sub frmUserInfoAdd_KeyDown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles Me.KeyDown
        ' Ctrl+S runs the same checks and insert as Enter in the confirm box. e.Modifiers must
        ' equal Control exactly, so Ctrl+Shift+S does nothing.
        If e.KeyCode = Keys.S And e.Modifiers = Keys.Control Then
            Try
                If btnSave.Enabled = False Then
                    MsgBox("Please Check User Name Availability First", MsgBoxStyle.Critical)
                    Exit Sub
                End If
                If txtPassword.Text <> txtConfirmPassword.Text Then
                    MsgBox("Error! The Passwords You Provided Do Not Match", MsgBoxStyle.Critical, "Password Mismatch!")
                    Exit Sub
                End If
                If textfieldsValidations() = False Then
                    If MsgBox("Are You Sure To Save Record ?", MsgBoxStyle.Question + MsgBoxStyle.YesNo) = MsgBoxResult.Yes Then
                        If conn.State = ConnectionState.Closed Then conn.Open()
                        str = "Insert Into UserAccount Values (?,?,?,?)"
                        Dim cmd As New OleDbCommand(str, conn)
                        cmd.Parameters.AddWithValue("?", txtUserName.Text)
                        cmd.Parameters.AddWithValue("?", txtFirstName.Text)
                        cmd.Parameters.AddWithValue("?", cboDesignation.Text)
                        cmd.Parameters.AddWithValue("?", txtPassword.Text)
                        cmd.ExecuteNonQuery()
                        MsgBox("Records Saved Successfully", MsgBoxStyle.Information)
                        conn.Close()
                        clearAllFields()
                        frmUserInfo.UserAccountTableAdapter.Fill(frmUserInfo.PharmacyPro12DataSet.UserAccount)
                        Me.Close()
                    Else
                        MsgBox("Save Process Cancelled By User!", MsgBoxStyle.OkOnly + MsgBoxStyle.Exclamation)
                    End If
                End If
            Catch ex As Exception
                MsgBox(ex.Message, MsgBoxStyle.OkOnly + MsgBoxStyle.Critical)
            Finally
                conn.Close()
            End Try
        End If
        ' Ctrl+C asks the same close question as btnClose.
        If e.KeyCode = Keys.C And e.Modifiers = Keys.Control Then
            If MsgBox("" & frmQuickLaunch.lblUserName.Text & ", Are You Sure To Close " & Me.Text & " ?", MsgBoxStyle.Question + MsgBoxStyle.YesNo) = MsgBoxResult.Yes Then
                Me.Close()
            End If
        End If
    End Sub

    Private Sub frmUserInfoAdd_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' Save starts disabled, so no insert can happen until a user name check succeeds.
        btnSave.Enabled = False
        lblError.Text = ""
        txtUserName.Select()
    End Sub

    ''' <summary>
    ''' Runs the same availability query as Enter in the user name box, but leaves focus where it
    ''' is.
    ''' </summary>
    Private Sub btnSelect_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnSelect.Click
        Try
            If txtUserName.Text = "" Then
                MsgBox("Please Enter User Name", MsgBoxStyle.Critical)
                Exit Sub
            End If
            If conn.State = ConnectionState.Closed Then conn.Open()
            str = "select * from UserAccount where UserName=?"
            Dim oda As New OleDbDataAdapter(str, conn)
            oda.SelectCommand.Parameters.AddWithValue("?", txtUserName.Text)
            Dim dt As New DataTable
            oda.Fill(dt)
            If dt.Rows.Count = 0 Then
                lblError.Text = "" & txtUserName.Text & " is Available.."
                lblError.ForeColor = Color.Blue
                btnSave.Enabled = True
            Else
                lblError.Text = "" & txtUserName.Text & " is Not Available.. Please Try Another"
                lblError.ForeColor = Color.Red
                btnSave.Enabled = False
            End If
        Catch ex As Exception
            MsgBox(ex.Message)
        Finally
            conn.Close()
        End Try
    End Sub

    ''' <summary>
    ''' There is no Enabled test here because the button can only be clicked after a successful
    ''' check. Otherwise the steps match the other two save paths, except that Using disposes the
    ''' command.
    ''' </summary>
    Private Sub btnSave_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnSave.Click
        Try
            If txtPassword.Text <> txtConfirmPassword.Text Then
                MsgBox("Error! The Passwords You Provided Do Not Match", MsgBoxStyle.Critical, "Password Mismatch!")
                Exit Sub
            End If
            If textfieldsValidations() = False Then
                If MsgBox("Are You Sure To Save Record ?", MsgBoxStyle.Question + MsgBoxStyle.YesNo) = MsgBoxResult.Yes Then
                    If conn.State = ConnectionState.Closed Then conn.Open()
                    str = "Insert Into UserAccount Values (?,?,?,?)"
                    Using cmd As New OleDbCommand(str, conn)
                    cmd.Parameters.AddWithValue("?", txtUserName.Text)
                    cmd.Parameters.AddWithValue("?", txtFirstName.Text)
                    cmd.Parameters.AddWithValue("?", cboDesignation.Text)
                    cmd.Parameters.AddWithValue("?", txtPassword.Text)
                    cmd.ExecuteNonQuery()
                    End Using
                    MsgBox("Records Saved Successfully", MsgBoxStyle.Information)
                    conn.Close()
                    clearAllFields()
                    frmUserInfo.UserAccountTableAdapter.Fill(frmUserInfo.PharmacyPro12DataSet.UserAccount)
                    Me.Close()
                Else
                    MsgBox("Save Process Cancelled By User!", MsgBoxStyle.OkOnly + MsgBoxStyle.Exclamation)
                End If
            End If
        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.OkOnly + MsgBoxStyle.Critical)
        Finally
            conn.Close()
        End Try
    End Sub
End Class
