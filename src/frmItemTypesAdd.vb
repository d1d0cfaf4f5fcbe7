' Lets the user add one item type record. The Save button and Ctrl+S run the same steps: check
' that a name is present, confirm with the user, insert the row through the form's connection,
' refresh the item types grid on frmItemTypes, and close. The Close button and Ctrl+C ask for
' confirmation before closing. The connection is opened only for the insert, and it is closed
' again after success or after any exception.
Imports System.Data.OleDb

Public Class frmItemTypesAdd

    Dim conn As New OleDb.OleDbConnection("Provider=Microsoft.Jet.OLEDB.4.0;Data Source=|DataDirectory|\PharmacyPro12.mdb;" & _
                                     "Persist Security Info=True;Jet OLEDB:Database Password=<DB_PASSWORD>")
    Dim str As String
    ''' <summary>
    ''' Set by textfieldsValidations. It becomes False when a required box is blank.
    ''' </summary>
    Dim Flag As Boolean

    ''' <summary>
    ''' Blanks each text box and combo box that sits directly on the form. Me.Controls lists only
    ''' direct children, so controls inside containers keep their text.
    ''' </summary>
    Public Sub clearAllFields()
        On Error Resume Next
        For Each ctrl In Me.Controls
            If TypeOf ctrl Is TextBox Or TypeOf ctrl Is ComboBox Then
                ctrl.Text = ""
            End If
        Next
    End Sub

    ''' <summary>
    ''' Returns True when validation fails, so callers go on only when it returns False. For
    ''' example, an empty name turns its box silver, shows the error and returns True. A filled name
    ''' resets the box to white and returns False.
    ''' </summary>
    Private Function textfieldsValidations() As Boolean
        Flag = True
        If txtName.Text = "" Then
            txtName.BackColor = Color.Silver
            Flag = False
        Else
            txtName.BackColor = Color.White
        End If

        If Flag = False Then
            MsgBox("Error! Please Fill-in The Highlighted Textfields! They Are Compulsory!", MsgBoxStyle.Critical, "Please Fill Highlighted Textfields")
            Return True
        Else
            Return False
        End If


    End Function

    Private Sub frmItemTypesAdd_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles Me.KeyDown
        ' Modifiers must equal Control exactly, so Ctrl+Shift+S does not save.
        If (e.KeyCode = Keys.S) And (e.Modifiers = Keys.Control) Then
            Try
                If textfieldsValidations() = False Then
                    ' Defaults the notes to "--" before the confirmation is shown, so the default
                    ' stays in the box even if the user cancels.
                    If txtAdditionalNotes.Text = "" Then txtAdditionalNotes.Text = "--"
                    If MsgBox("Are You Sure To Save Record?", MsgBoxStyle.YesNo Or MsgBoxStyle.Question) = MsgBoxResult.Yes Then
                        ' OleDb binds the positional ? markers in the order the parameters are
                        ' added and ignores their names. The three AddWithValue calls must
                        ' therefore follow the ItemTypes column order.
                        str = "Insert Into ItemTypes Values (?,?,?)"
                        Dim cmd As New OleDbCommand(str, conn)
                        cmd.Parameters.AddWithValue("@ItemTypeId", txtItemTypeId.Text)
                        cmd.Parameters.AddWithValue("@Name", txtName.Text)
                        cmd.Parameters.AddWithValue("@AdditionalNotes", txtAdditionalNotes.Text)
                        If (conn.State = ConnectionState.Closed) Then conn.Open()
                        cmd.ExecuteNonQuery()
                        conn.Close()
                        MsgBox("Records Saved Successfully!", MsgBoxStyle.Information)
                        ' Refills the ItemTypes table on the frmItemTypes default instance, so its
                        ' grid shows the new row after this form closes.
                        frmItemTypes.ItemTypesTableAdapter.Fill(frmItemTypes.PharmacyPro12DataSet.ItemTypes)
                        clearAllFields()
                        Me.Close()
                    Else
                        MsgBox("Save Process Cancelled By User!", MsgBoxStyle.Exclamation)
                    End If
                End If
            Catch ex As Exception
                ' Releases the connection if Open succeeded but the insert or a later step threw.
                conn.Close()
                MsgBox(ex.Message, MsgBoxStyle.Critical)
            End Try
        End If

        If (e.KeyCode = Keys.C) And (e.Modifiers = Keys.Control) Then
            ' Puts the user name from the quick launch form at the start of the prompt.
            If MsgBox("" & frmQuickLaunch.lblUserName.Text & ", Are You Sure To Close " & Me.Text & " ?", MsgBoxStyle.YesNo Or MsgBoxStyle.Question) = MsgBoxResult.Yes Then
                Me.Close()
            End If
        End If
    End Sub

    Private Sub frmItemTypesAdd_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        txtName.Select()
    End Sub

    Private Sub btnSave_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnSave.Click
        Try
            If textfieldsValidations() = False Then
                If txtAdditionalNotes.Text = "" Then txtAdditionalNotes.Text = "--"
                If MsgBox("Are You Sure To Save Record?", MsgBoxStyle.YesNo Or MsgBoxStyle.Question) = MsgBoxResult.Yes Then
                    str = "Insert Into ItemTypes Values (?,?,?)"
                    Dim cmd As New OleDbCommand(str, conn)
                    cmd.Parameters.AddWithValue("@ItemTypeId", txtItemTypeId.Text)
                    cmd.Parameters.AddWithValue("@Name", txtName.Text)
                    cmd.Parameters.AddWithValue("@AdditionalNotes", txtAdditionalNotes.Text)
                    If (conn.State = ConnectionState.Closed) Then conn.Open()
                    cmd.ExecuteNonQuery()
                    conn.Close()
                    MsgBox("Records Saved Successfully!", MsgBoxStyle.Information)
                    frmItemTypes.ItemTypesTableAdapter.Fill(frmItemTypes.PharmacyPro12DataSet.ItemTypes)
                    clearAllFields()
                    Me.Close()
                Else
                    MsgBox("Save Process Cancelled By User!", MsgBoxStyle.Exclamation)
                End If
            End If
        Catch ex As Exception
            conn.Close()
            MsgBox(ex.Message, MsgBoxStyle.Critical)
        End Try
    End Sub

    Private Sub btnClose_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnClose.Click

        If MsgBox("" & frmQuickLaunch.lblUserName.Text & ", Are You Sure To Close " & Me.Text & " ?", MsgBoxStyle.YesNo Or MsgBoxStyle.Question) = MsgBoxResult.Yes Then
            Me.Close()
        End If

    End Sub

    Private Sub txtName_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles txtName.KeyPress
        ' Character code 13 is Enter; pressing it in the name box moves focus to the notes box.
        If Asc(e.KeyChar) = 13 Then
            txtAdditionalNotes.Select()
        End If
    End Sub

    Private Sub txtName_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtName.TextChanged

    End Sub
End Class
