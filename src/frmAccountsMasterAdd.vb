' Collects an account number, name and description and inserts them as one row into the
' AccountMaster table through OleDb. Saving can start from the Save button or from Ctrl+S, and
' both run the same steps: require a name, default the description, ask for confirmation, insert,
' refresh frmAccountsMaster's AccountMaster table, clear the fields and close. The form-level
' connection is opened only for the insert, is closed afterwards or on any error, and is disposed
' with the form. Pressing Enter in the number or name box moves focus to the next field.
Imports System.Data.OleDb
Public Class frmAccountsMasterAdd
    ''' <summary>
    ''' Both save paths share this single connection, so each path must leave it closed when it
    ''' finishes or fails.
    ''' </summary>
    Dim conn As New OleDbConnection(("Provider=Microsoft.Jet.OLEDB.4.0;Data Source=|DataDirectory|\PharmacyPro12.mdb;Persist Security Info=True;Jet OLEDB:Database Password=<database-password>"))
    Dim str As String
    Dim Flag As Boolean

    ''' <summary>
    ''' Only the form's direct child controls are visited. On Error Resume Next lets the loop
    ''' continue past any control whose Text cannot be set.
    ''' </summary>
    Public Sub clearAllFields()
        On Error Resume Next
        Dim c As Object
        For Each c In Controls
            If TypeOf c Is TextBox Or TypeOf c Is ComboBox Then
                c.Text = ""
            End If
        Next
    End Sub

    ''' <summary>
    ''' Ctrl+S runs the same save sequence as btnSave_Click, and Ctrl+C asks before closing. A
    ''' change to the save steps should be made in both places.
    ''' </summary>
    Private Sub frmAccountsMasterAdd_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles Me.KeyDown
        If e.KeyCode = Keys.S And e.Modifiers = Keys.Control Then
            Try
                ' An empty name stops the save before any prompt or database work. An empty
                ' description is stored as "--" instead. The account number is not checked here.
                If txtAccountName.Text = "" Then MsgBox("Account Name Cannot Be Empty!", MsgBoxStyle.Critical) : Exit Sub
                If txtDescription.Text = "" Then txtDescription.Text = "--"
                If MsgBox("Are You Sure To Save Record?", MsgBoxStyle.Question + MsgBoxStyle.YesNo) = MsgBoxResult.Yes Then
                    ' OleDb binds ? markers by position and ignores the parameter names, so the
                    ' three values must be added in table column order. For example, "101", "Cash"
                    ' and an empty description insert the row ("101", "Cash", "--").
                    str = "Insert Into AccountMaster Values (?, ?, ?)"

                    Dim cmd As New OleDbCommand(str, conn)
                    cmd.Parameters.AddWithValue("@AccountNo", txtAccountNo.Text)
                    cmd.Parameters.AddWithValue("@AccountName", txtAccountName.Text)
                    cmd.Parameters.AddWithValue("@Description", txtDescription.Text)
                    ' The connection is opened only when it is closed, so one that is already open
                    ' does not raise an error.
                    If conn.State = ConnectionState.Closed Then conn.Open()
                    cmd.ExecuteNonQuery()
                    conn.Close()
                    ' The new row shows up on frmAccountsMaster only because its dataset table is
                    ' refilled after the insert.
                    MsgBox("Records Saved Successfully!", MsgBoxStyle.Information)

                    'This line of code loads data into the 'PharmacyPro12DataSet.AccountMaster' table. You can move, or remove it, as needed.
                    frmAccountsMaster.AccountMasterTableAdapter.Fill(frmAccountsMaster.PharmacyPro12DataSet.AccountMaster)
                    conn.Close()
                    Call clearAllFields()

                    Me.Close()
                Else
                    MsgBox("Save Process Cancelled By User!", MsgBoxStyle.Exclamation)
                End If

            Catch ex As Exception
                ' Any failure, including a rejected insert, closes the connection so a later save
                ' can reopen it. The form stays open with its input kept.
                conn.Close()
                MsgBox(ex.Message, MsgBoxStyle.Critical)
            End Try
        End If
        If e.KeyCode = Keys.C And e.Modifiers = Keys.Control Then

            ' The prompt includes the user name from frmQuickLaunch and this form's caption.
            If MsgBox("" & frmQuickLaunch.lblUserName.Text & ", Are You Sure To Close " & Me.Text & " ?", MsgBoxStyle.YesNo + MsgBoxStyle.Question) = vbYes Then Me.Close()

        End If
    End Sub

    Private Sub frmAccountsMasterAdd_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load

    End Sub

    Private Sub frmAccountsMasterAdd_Disposed(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Disposed
        ' The connection is released here because it lives as long as the form.
        conn.Dispose()
    End Sub

    ''' <summary>
    ''' Mirrors the Ctrl+S branch of the KeyDown handler step for step.
    ''' </summary>
    Private Sub btnSave_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnSave.Click
        Try
            If txtAccountName.Text = "" Then MsgBox("Account Name Cannot Be Empty!", MsgBoxStyle.Critical) : Exit Sub
            If txtDescription.Text = "" Then txtDescription.Text = "--"
            If MsgBox("Are You Sure To Save Record?", MsgBoxStyle.Question + MsgBoxStyle.YesNo) = MsgBoxResult.Yes Then
                str = "Insert Into AccountMaster Values (?, ?, ?)"

                Dim cmd As New OleDbCommand(str, conn)
                cmd.Parameters.AddWithValue("@AccountNo", txtAccountNo.Text)
                cmd.Parameters.AddWithValue("@AccountName", txtAccountName.Text)
                cmd.Parameters.AddWithValue("@Description", txtDescription.Text)
                If conn.State = ConnectionState.Closed Then conn.Open()
                cmd.ExecuteNonQuery()
                conn.Close()
                MsgBox("Records Saved Successfully!", MsgBoxStyle.Information)

                'This line of code loads data into the 'PharmacyPro12DataSet.AccountMaster' table. You can move, or remove it, as needed.
                frmAccountsMaster.AccountMasterTableAdapter.Fill(frmAccountsMaster.PharmacyPro12DataSet.AccountMaster)
                conn.Close()
                Call clearAllFields()

                Me.Close()
            Else
                MsgBox("Save Process Cancelled By User!", MsgBoxStyle.Exclamation)
            End If

        Catch ex As Exception
            conn.Close()
            MsgBox(ex.Message, MsgBoxStyle.Critical)
        End Try
    End Sub

    Private Sub btnClose_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnClose.Click
        If MsgBox("" & frmQuickLaunch.lblUserName.Text & ", Are You Sure To Close " & Me.Text & " ?", MsgBoxStyle.YesNo + MsgBoxStyle.Question) = vbYes Then Me.Close()
    End Sub

    Private Sub txtAccountNo_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles txtAccountNo.KeyPress
        ' Character code 13 is Enter, which moves focus from the number to the name box.
        If Asc(e.KeyChar) = 13 Then txtAccountName.Select()
    End Sub

    Private Sub txtAccountNo_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtAccountNo.TextChanged

    End Sub

    Private Sub txtAccountName_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles txtAccountName.KeyPress
        ' Enter in the name box moves focus on to the description.
        If Asc(e.KeyChar) = 13 Then txtDescription.Select()
    End Sub

    Private Sub txtAccountName_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtAccountName.TextChanged

    End Sub
End Class
