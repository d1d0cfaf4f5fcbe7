' Edits one item type record, keyed by the hidden id text box. Ctrl+S and the Save button run the
' same steps: check the name, default empty notes to "--", ask for confirmation, run a
' parameterised UPDATE, refill the list on frmItemTypes, then clear and close. Ctrl+C and the
' Close button ask before closing. Both save paths share the one connection and the str and Flag
' fields, so a change to either path must be copied to the other.
Imports System.Data.OleDb

Public Class frmItemTypesEdit

    ''' <summary>
    ''' Opened just before each UPDATE and closed right after it. The Catch blocks also close it, so
    ''' a failed save does not leave it open for the next try.
    ''' </summary>
    Dim conn As New OleDbConnection("Provider=Microsoft.Jet.OLEDB.4.0;Data Source=|DataDirectory|\PharmacyPro12.mdb;Persist Security Info=True;Jet OLEDB:Database Password=<DB_PASSWORD>")
    Dim str As String
    Dim Flag As Boolean



    Public Sub clearAllFields()
        ' Errors from setting Text are ignored and the loop carries on. Controls holds only direct
        ' children, so boxes inside panels or group boxes are not cleared.
        On Error Resume Next
        Dim ctrl As Object
        For Each ctrl In Controls

            If TypeOf ctrl Is TextBox Or TypeOf ctrl Is ComboBox Then
                ctrl.Text = ""
            End If
        Next

    End Sub

#Region "Functions"

    ''' <summary>
    ''' The return value is inverted: True means validation failed. For example, an empty name turns
    ''' the box silver, shows the message and returns True, so callers save only on False. A name of
    ''' only spaces is not "" and passes.
    ''' </summary>
    Private Function textfieldsValidations() As Boolean

        Flag = True


        If (txtName.Text = "") Then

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

#End Region

#Region "KeyDown CTRL S CTRL C"
    Private Sub frmItemTypesEdit_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles Me.KeyDown
        ' Modifiers must equal Control alone, so Ctrl+Shift+S does not save.
        If e.KeyCode = Keys.S And e.Modifiers = Keys.Control Then
            Try
                If (textfieldsValidations() = False) Then
                    ' The "--" is written before the confirmation prompt, so it stays in the box
                    ' even if the user cancels.
                    If (txtAdditionalNotes.Text = "") Then
                        txtAdditionalNotes.Text = "--"
                    End If

                    If MsgBox("Are You Sure To Save Record?", MsgBoxStyle.YesNo + MsgBoxStyle.Question) = MsgBoxResult.Yes Then
                        ' OleDb binds ? placeholders by position and ignores the parameter names.
                        ' The AddWithValue calls must stay in the order Name, Notes, ItemTypesId.
                        str = "Update ItemTypes Set Name=?,Notes=? Where ItemTypesId=?"
                        Dim Acmd As New OleDbCommand(str, conn)
                        Acmd.Parameters.AddWithValue("@Name", txtName.Text)
                        Acmd.Parameters.AddWithValue("@Notes", txtAdditionalNotes.Text)
                        Acmd.Parameters.AddWithValue("@ItemTypesId", txtItemTypeId.Text)
                        conn.Open()
                        ' The reader that comes back is not used. Closing the connection on the
                        ' next line ends it.
                        Acmd.ExecuteReader()
                        conn.Close()
                        MsgBox("Records Saved Successfully!", MsgBoxStyle.Information)
                        ' Refills the default frmItemTypes instance so its list shows the edited
                        ' row.
                        frmItemTypes.ItemTypesTableAdapter.Fill(frmItemTypes.PharmacyPro12DataSet.ItemTypes)
                        Call clearAllFields()
                        Me.Close()
                    Else
                        MsgBox("Save Process Cancelled By User!", MsgBoxStyle.Exclamation)
                    End If
                End If
            Catch ex As Exception
                conn.Close()
                MsgBox(ex.Message, MsgBoxStyle.Critical)
            End Try
        End If
        '""---------------------------------------END CTRL S-------------------------------------""

        '""----------------------------CTRL C IS CLOSED FOR THIS FORM-------------------------""
        If e.KeyCode = Keys.C And e.Modifiers = Keys.Control Then
            ' Puts the user name from frmQuickLaunch's label in front of the prompt.
            If MsgBox("" & frmQuickLaunch.lblUserName.Text & ", Are You Sure To Close " & Me.Text & " ?", MsgBoxStyle.Question + MsgBoxStyle.YesNo) = MsgBoxResult.Yes Then
                Me.Close()
            End If
        End If
        '""--------------------------END CTRL C FOR THIS FORM---------------------------------""
    End Sub

#End Region

    Private Sub frmItemTypesEdit_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load

    End Sub

    Private Sub txtName_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles txtName.KeyPress
        ' Enter (code 13) moves focus from the name to the notes box.
        If Asc(e.KeyChar) = 13 Then 'Asc Function Here Converts Key Pressed To Decimal Values which refer to ASCII chars
            txtAdditionalNotes.Select() 'If Is enter Key Focus is given to next control
        End If
    End Sub

    Private Sub txtName_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtName.TextChanged

    End Sub



    ''' <summary>
    ''' Runs the same sequence as the Ctrl+S branch in frmItemTypesEdit_KeyDown.
    ''' </summary>
    Private Sub btnSave_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnSave.Click
        Try
            If (textfieldsValidations() = False) Then
                If (txtAdditionalNotes.Text = "") Then
                    txtAdditionalNotes.Text = "--"
                End If

                If MsgBox("Are You Sure To Save Record?", MsgBoxStyle.YesNo + MsgBoxStyle.Question) = MsgBoxResult.Yes Then
                    str = "Update ItemTypes Set Name=?,Notes=? Where ItemTypesId=?"
                    Dim Acmd As New OleDbCommand(str, conn)
                    Acmd.Parameters.AddWithValue("@Name", txtName.Text)
                    Acmd.Parameters.AddWithValue("@Notes", txtAdditionalNotes.Text)
                    Acmd.Parameters.AddWithValue("@ItemTypesId", txtItemTypeId.Text)
                    conn.Open()
                    Acmd.ExecuteReader()
                    conn.Close()
                    MsgBox("Records Saved Successfully!", MsgBoxStyle.Information)
                    frmItemTypes.ItemTypesTableAdapter.Fill(frmItemTypes.PharmacyPro12DataSet.ItemTypes)
                    Call clearAllFields()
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
        ' Uses the same close prompt as Ctrl+C.
        If MsgBox("" & frmQuickLaunch.lblUserName.Text & ", Are You Sure To Close " & Me.Text & " ?", MsgBoxStyle.Question + MsgBoxStyle.YesNo) = MsgBoxResult.Yes Then
            Me.Close()
        End If
    End Sub
End Class
