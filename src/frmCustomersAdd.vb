Imports System.Data.OleDb
''' <summary>
''' Adds a row to Customer. frmCustomer fills txtCustomerNo with the next number before it opens
''' this dialog.
''' </summary>
Public Class frmCustomersAdd
    Dim conn As New OleDbConnection("Provider=Microsoft.Jet.OLEDB.4.0;Data Source=|DataDirectory|\PharmacyPro12.mdb;Persist Security Info=True;Jet OLEDB:Database Password=YOUR_DB_PASSWORD")
    Dim str As String
    Dim Flag As Boolean

    Public Sub clearAllFields()
        On Error Resume Next
        For Each scontrol As Object In Me.Controls
            If TypeOf (scontrol) Is TextBox Or TypeOf (scontrol) Is ComboBox Then
                scontrol.Text = ""
            End If
        Next
    End Sub

    ''' <summary>
    ''' Returns True when a required field (name or city) is empty, so callers only save on False.
    ''' </summary>
    Private Function textfieldsValidations() As Boolean
        Flag = True
        For Each box As TextBox In New TextBox() {txtCustomerName, txtCity}
            If box.Text = "" Then
                box.BackColor = Color.Silver
                Flag = False
            Else
                box.BackColor = Color.White
            End If
        Next
        If Flag = False Then
            MsgBox("Error! Please Fill-in The Highlighted Textfields! They Are Compulsory!", vbCritical, "Please Fill Highlighted Textfields")
            Return True
        Else
            Return False
        End If
    End Function

    ''' <summary>
    ''' The save steps of the Save button, Ctrl+S and Enter in the phone box. The insert has no
    ''' column list, so the values follow the Customer table's column order.
    ''' </summary>
    Private Sub SaveCustomer()
        If textfieldsValidations() = False Then
            Try
                If txtAddress.Text = "" Then txtAddress.Text = "--"
                If txtPhoneNo.Text = "" Then txtPhoneNo.Text = "--"
                If MsgBox("Are You Sure To Save Record?", MsgBoxStyle.Question + MsgBoxStyle.YesNo) = MsgBoxResult.Yes Then
                    str = "Insert Into Customer Values (?, ?, ?, ?, ?)"
                    Dim cmd As OleDbCommand = New OleDbCommand(str, conn)
                    cmd.Parameters.AddWithValue("?", Me.txtCustomerNo.Text)
                    cmd.Parameters.AddWithValue("?", Me.txtCustomerName.Text)
                    cmd.Parameters.AddWithValue("?", Me.txtAddress.Text)
                    cmd.Parameters.AddWithValue("?", Me.txtCity.Text)
                    cmd.Parameters.AddWithValue("?", Me.txtPhoneNo.Text)
                    If conn.State = ConnectionState.Closed Then conn.Open()
                    cmd.ExecuteNonQuery()
                    conn.Close()
                    MsgBox("Records Added Successfully!", MsgBoxStyle.Information)
                    frmCustomer.CustomerTableAdapter.Fill(frmCustomer.PharmacyPro12DataSet.Customer)
                    clearAllFields()
                    Me.Close()
                Else
                    MsgBox("Save Process Cancelled By User!", MsgBoxStyle.Exclamation)
                End If
            Catch ex As Exception
                MsgBox(ex.Message, MsgBoxStyle.Critical)
            End Try
        End If
    End Sub

    Private Sub frmCustomersAdd_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles Me.KeyDown
        If e.KeyCode = Keys.S And e.Modifiers = Keys.Control Then SaveCustomer()
        If e.KeyCode = Keys.C And e.Modifiers = Keys.Control Then
            If MsgBox("" & frmQuickLaunch.lblUserName.Text & ", Are You Sure To Close " & Me.Text & " ?", MsgBoxStyle.YesNo Or MsgBoxStyle.Question) = MsgBoxResult.Yes Then
                Me.Close()
            End If
        End If
    End Sub

    Private Sub frmCustomersAdd_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Me.txtCustomerName.Select()
    End Sub

    Private Sub btnSave_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnSave.Click
        SaveCustomer()
    End Sub

    Private Sub btnClose_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnClose.Click
        If MsgBox("" & frmQuickLaunch.lblUserName.Text & ", Are You Sure To Close " & Me.Text & " ?", MsgBoxStyle.YesNo Or MsgBoxStyle.Question) = MsgBoxResult.Yes Then
            Me.Close()
        End If
    End Sub

    ''' <summary>
    ''' Enter moves through name, address, city and phone, and saves from the phone box. The address
    ''' box is multiline, so Enter adds a line there.
    ''' </summary>
    Private Sub txtCustomerName_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles txtCustomerName.KeyPress
        If Asc(e.KeyChar) = 13 Then Me.txtAddress.Select()
    End Sub

    Private Sub txtCity_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles txtCity.KeyPress
        If Asc(e.KeyChar) = 13 Then Me.txtPhoneNo.Select()
    End Sub

    Private Sub txtPhoneNo_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles txtPhoneNo.KeyPress
        If Asc(e.KeyChar) = 13 Then SaveCustomer()
    End Sub
End Class
