' Edits one account record. Ctrl+S or the Save button asks for confirmation, then runs a
' parameterized UPDATE on AccountMaster, matched on the account number box, that sets the name and
' description. On success it refills the AccountMaster table on frmAccountsMaster so that form
' shows the change, then clears the inputs and closes. If no row matches, it reports that and
' stays open. Ctrl+C and the Close button both ask before closing.
Imports System.Data.OleDb
Public Class frmAccountsMasterEdit
    ''' <summary>
    ''' Both save paths share this connection and open it only around the single ExecuteNonQuery.
    ''' The Catch blocks also close it, so a failed execute does not leave it open for the next
    ''' attempt.
    ''' </summary>
    Dim conn As New OleDbConnection("Provider=Microsoft.Jet.OLEDB.4.0;Data Source=|DataDirectory|\PharmacyPro12.mdb;Persist Security Info=True;Jet OLEDB:Database Password=<database-password>")
    Dim str As String
    Dim Flag As Boolean
    ''' <summary>
    ''' Only the form's direct child controls are visited, so boxes placed inside panels or group
    ''' boxes are not cleared. On Error Resume Next skips any control that fails and carries on.
    ''' </summary>
    Public Sub clearAllFields()
        On Error Resume Next
        For Each ctrl In Controls
            If TypeOf ctrl Is TextBox _
            Or TypeOf ctrl Is ComboBox Then
                ctrl.Text = ""
            End If
        Next
    End Sub

    Private Sub frmAccountsMasterEdit_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles Me.KeyDown
        ' Modifiers must equal Keys.Control exactly, so Ctrl+Shift+S does not trigger a save.
        If e.KeyCode = Keys.S And e.Modifiers = Keys.Control Then
            Try
                If MsgBox("Are You Sure To Save Record?", MsgBoxStyle.Question + MsgBoxStyle.YesNo) = vbYes Then
                    ' OleDb binds ? placeholders by position, not by the @ names. The three
                    ' AddWithValue calls must stay in the order name, description, account number.
                    str = "Update AccountMaster Set AccountName=?,Description=? " & _
                                                        "Where AccountNo=?"
                    Dim cmdAccount As New OleDbCommand(str, conn)
                    cmdAccount.Parameters.AddWithValue("@AccountName", Me.txtAccountName.Text)
                    cmdAccount.Parameters.AddWithValue("@Description", Me.txtDescription.Text)
                    ' An account number that matches no row raises no error, so the affected
                    ' row count is checked below.
                    cmdAccount.Parameters.AddWithValue("@AccountNo", Me.txtAccountNo.Text)
                    conn.Open()
                    Dim rowsAffected As Integer = cmdAccount.ExecuteNonQuery()
                    conn.Close()
                    If rowsAffected = 0 Then
                        MsgBox("No Record Found For This Account No!", MsgBoxStyle.Exclamation)
                        ' Exit Try skips the refresh and close, so the user can correct the
                        ' account number.
                        Exit Try
                    End If
                    MsgBox("Records Saved Successfully!", MsgBoxStyle.Information)
                    ' Refilling here, after a confirmed update, lets the list form show the edited
                    ' row.
                    frmAccountsMaster.AccountMasterTableAdapter.Fill(frmAccountsMaster.PharmacyPro12DataSet.AccountMaster)
                    Call clearAllFields()
                    Me.Close()
                Else
                    MsgBox("Save Process Cancelled By User!", MsgBoxStyle.Exclamation)
                    Exit Try
                End If
            Catch ex As Exception
                ' Close on a connection that is already closed does not throw, so this is fine
                ' even when Open itself failed.
                conn.Close()
                MsgBox(ex.Message, MsgBoxStyle.Critical)
            End Try
        End If

        If e.KeyCode = Keys.C And e.Modifiers = Keys.Control Then
            If MsgBox(frmQuickLaunch.lblUserName.Text & ", Are You Sure To Close " & Me.Text & " ?", MsgBoxStyle.Question + MsgBoxStyle.YesNo) = vbYes Then
                Me.Close()
            End If
        End If
    End Sub

    Private Sub frmAccountsMasterEdit_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
    End Sub

    Private Sub btnClose_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnClose.Click
        If MsgBox(frmQuickLaunch.lblUserName.Text & ", Are You Sure To Close " & Me.Text & " ?", MsgBoxStyle.Question + MsgBoxStyle.YesNo) = vbYes Then
            Me.Close()
        End If
    End Sub

    ''' <summary>
    ''' This duplicates the Ctrl+S path line for line, so any change to the query or its parameters
    ''' must be made in both places.
    ''' </summary>
    Private Sub btnSave_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnSave.Click
        Try
            If MsgBox("Are You Sure To Save Record?", MsgBoxStyle.Question + MsgBoxStyle.YesNo) = vbYes Then
                str = "Update AccountMaster Set AccountName=?,Description=? " & _
                                                    "Where AccountNo=?"
                Dim cmdAccount As New OleDbCommand(str, conn)
                cmdAccount.Parameters.AddWithValue("@AccountName", Me.txtAccountName.Text)
                cmdAccount.Parameters.AddWithValue("@Description", Me.txtDescription.Text)
                cmdAccount.Parameters.AddWithValue("@AccountNo", Me.txtAccountNo.Text)
                conn.Open()
                Dim rowsAffected As Integer = cmdAccount.ExecuteNonQuery()
                conn.Close()
                If rowsAffected = 0 Then
                    MsgBox("No Record Found For This Account No!", MsgBoxStyle.Exclamation)
                    Exit Try
                End If
                MsgBox("Records Saved Successfully!", MsgBoxStyle.Information)
                frmAccountsMaster.AccountMasterTableAdapter.Fill(frmAccountsMaster.PharmacyPro12DataSet.AccountMaster)
                Call clearAllFields()
                Me.Close()
            Else
                MsgBox("Save Process Cancelled By User!", MsgBoxStyle.Exclamation)
                Exit Try
            End If
        Catch ex As Exception
            conn.Close()
            MsgBox(ex.Message, MsgBoxStyle.Critical)
        End Try
    End Sub
End Class
