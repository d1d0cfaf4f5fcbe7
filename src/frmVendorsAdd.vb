' Adds one vendor record to the Vendor table of the pharmacy Access database. Pressing Ctrl+S,
' pressing Enter in the balance box and clicking Save all run the same path. That path checks the
' two compulsory fields, fills defaults for the optional ones and asks for confirmation. It then
' inserts six positional values and refills the vendor list's dataset on frmVendors before
' clearing and closing the form. The single conn field is opened only for the insert and closed
' right after, and closed again when the form closes.
Imports System.Data
Imports System.Data.OleDb
Imports System.Windows.Forms.Control


Public Class frmVendorsAdd
    ''' <summary>
    ''' Shared by all three save paths; each path opens it only when it is closed, so it cannot be
    ''' opened twice.
    ''' </summary>
    Dim conn As New OleDbConnection("Provider=Microsoft.Jet.OLEDB.4.0;Data Source=|DataDirectory|\PharmacyPro12.mdb;Persist Security Info=True;Jet OLEDB:Database Password=YOUR_DB_PASSWORD")
    Dim str As String
    Dim Flag As Boolean

    ''' <summary>
    ''' Only direct children in Me.Controls are visited, so boxes inside a panel or group box keep
    ''' their text. On Error Resume Next skips any control whose Text cannot be set.
    ''' </summary>
    Public Sub clearAllFields()
        On Error Resume Next
        For Each scontrol As Object In Me.Controls
            If TypeOf (scontrol) Is TextBox Or TypeOf (scontrol) Is ComboBox Then
                scontrol.Text = ""
            End If
        Next
    End Sub

    ''' <summary>
    ''' Returns True when validation fails, so callers save only on False. Example: name "X Traders"
    ''' and city "" turn the city box silver and the name box white, then show the message and
    ''' return True, so nothing is saved.
    ''' </summary>
    Private Function textfieldsValidations() As Boolean
        Flag = True
        If Me.txtVendorName.Text = "" Then
            Me.txtVendorName.BackColor = Color.Silver
            Flag = False
        Else
            Me.txtVendorName.BackColor = Color.White
        End If
        If Me.txtCity.Text = "" Then
            Me.txtCity.BackColor = Color.Silver
            Flag = False
        Else
            Me.txtCity.BackColor = Color.White
        End If
        ' Both fields are checked before this test, so every empty compulsory box is highlighted
        ' at once rather than only the first one.
        If Flag = False Then
            MsgBox("Error! Please Fill-in The Highlighted Textfields! They Are Compulsory!", vbCritical, "Please Fill Highlighted Textfields")
            Return True
        Else
            Return False
        End If
    End Function

    ''' <summary>
    ''' OleDb ignores parameter names and binds each ? marker by position. Because the insert has no
    ''' column list, these six additions must stay in the Vendor table's column order.
    ''' </summary>
    Private Sub AddVendorParameters(ByVal cmd As OleDbCommand)
        cmd.Parameters.AddWithValue("?", Me.txtVendorNo.Text)
        cmd.Parameters.AddWithValue("?", Me.txtVendorName.Text)
        cmd.Parameters.AddWithValue("?", Me.txtAddress.Text)
        cmd.Parameters.AddWithValue("?", Me.txtCity.Text)
        cmd.Parameters.AddWithValue("?", Me.txtPhoneNo.Text)
        ' The balance is parsed with the invariant culture, so "1250.50" gives 1250.50 whatever
        ' the PC's regional settings. Text such as "abc" throws before any insert, and the
        ' caller's Catch reports the error.
        cmd.Parameters.AddWithValue("?", Decimal.Parse(Me.txtBalAmount.Text, Globalization.CultureInfo.InvariantCulture))
    End Sub

    Private Sub frmDamageStockAdd_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles Me.KeyDown
        ' Comparing Modifiers to Keys.Control matches Ctrl alone, so Ctrl+Shift+S does not save.
        If e.KeyCode = Keys.S And e.Modifiers = Keys.Control Then
            If textfieldsValidations() = False Then
                Try
                    ' Defaults are written into the boxes before the confirmation, so they stay
                    ' visible if the user then cancels.
                    If txtAddress.Text = "" Then
                        txtAddress.Text = "--"
                    End If
                    If txtPhoneNo.Text = "" Then
                        txtPhoneNo.Text = "--"
                    End If
                    If txtBalAmount.Text = "" Then
                        txtBalAmount.Text = "0.00"
                    End If
                    If MsgBox("Are You Sure To Save Record?", MsgBoxStyle.Question + MsgBoxStyle.YesNo) = MsgBoxResult.Yes Then
                        str = "Insert Into Vendor Values (?, ?, ?, ?, ?, ?)"
                        Dim cmd As OleDbCommand = New OleDbCommand(str, conn)
                        AddVendorParameters(cmd)
                        If conn.State = ConnectionState.Closed Then conn.Open()
                        ' If this throws, the connection stays open until FormClosed closes it.
                        cmd.ExecuteNonQuery()
                        conn.Close()
                        MsgBox("Records Added Successfully!", MsgBoxStyle.Information)
                        ' Refills frmVendors' Vendor table so that the new row appears in that
                        ' list once this form closes.
                        frmVendors.VendorTableAdapter.Fill(frmVendors.PharmacyPro12DataSet.Vendor)
                        clearAllFields()
                        Me.Close()
                    Else
                        MsgBox("Save Process Cancelled By User!", MsgBoxStyle.Exclamation)
                    End If
                Catch ex As Exception
                    MsgBox(ex.Message, MsgBoxStyle.Critical)
                End Try
            End If
        End If
        ' Ctrl+C closes the form after a prompt that uses the logged-in user name shown on
        ' frmQuickLaunch.
        If e.KeyCode = Keys.C And e.Modifiers = Keys.Control Then
            If MsgBox("" & frmQuickLaunch.lblUserName.Text & ", Are You Sure To Close " & Me.Text & " ?", MsgBoxStyle.YesNo Or MsgBoxStyle.Question) = MsgBoxResult.Yes Then
                Me.Close()
            End If
        End If
    End Sub

    Private Sub frmVendorsAdd_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Me.txtVendorName.Select()
    End Sub

    Private Sub frmVendorsAdd_FormClosed(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosedEventArgs) Handles Me.FormClosed
        ' Closes a connection left open when an insert threw after the open.
        conn.Close()
    End Sub

    Private Sub btnClose_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnClose.Click
        If MsgBox("" & frmQuickLaunch.lblUserName.Text & ", Are You Sure To Close " & Me.Text & " ?", MsgBoxStyle.YesNo Or MsgBoxStyle.Question) = MsgBoxResult.Yes Then
            Me.Close()
        End If
    End Sub

    ''' <summary>
    ''' Enter moves focus through the fields: name to address, city to phone, phone to balance.
    ''' </summary>
    Private Sub txtVendorName_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles txtVendorName.KeyPress
        If Asc(e.KeyChar) = 13 Then
            Me.txtAddress.Select()
        End If
    End Sub

    Private Sub txtVendorName_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtVendorName.TextChanged

    End Sub

    Private Sub txtCity_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles txtCity.KeyPress
        If Asc(e.KeyChar) = 13 Then
            Me.txtPhoneNo.Select()
        End If
    End Sub

    Private Sub txtCity_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtCity.TextChanged

    End Sub

    Private Sub txtPhoneNo_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles txtPhoneNo.KeyPress
        If Asc(e.KeyChar) = 13 Then
            Me.txtBalAmount.Select()
        End If
    End Sub

    Private Sub txtPhoneNo_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtPhoneNo.TextChanged

    End Sub

    Private Sub txtBalAmount_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles txtBalAmount.KeyPress
        ' Enter in the last field saves the record; it runs the same steps as Ctrl+S and the Save
        ' button.
        If Asc(e.KeyChar) = 13 Then
            If textfieldsValidations() = False Then
                Try
                    If txtAddress.Text = "" Then
                        txtAddress.Text = "--"
                    End If
                    If txtPhoneNo.Text = "" Then
                        txtPhoneNo.Text = "--"
                    End If
                    If txtBalAmount.Text = "" Then
                        txtBalAmount.Text = "0.00"
                    End If
                    If MsgBox("Are You Sure To Save Record?", MsgBoxStyle.Question + MsgBoxStyle.YesNo) = MsgBoxResult.Yes Then
                        str = "Insert Into Vendor Values (?, ?, ?, ?, ?, ?)"
                        Dim cmd As OleDbCommand = New OleDbCommand(str, conn)
                        AddVendorParameters(cmd)
                        If conn.State = ConnectionState.Closed Then conn.Open()
                        cmd.ExecuteNonQuery()
                        conn.Close()
                        MsgBox("Records Added Successfully!", MsgBoxStyle.Information)
                        frmVendors.VendorTableAdapter.Fill(frmVendors.PharmacyPro12DataSet.Vendor)
                        clearAllFields()
                        Me.Close()
                    Else
                        MsgBox("Save Process Cancelled By User!", MsgBoxStyle.Exclamation)
                    End If
                Catch ex As Exception
                    MsgBox(ex.Message, MsgBoxStyle.Critical)
                End Try
            End If
        End If
    End Sub

    Private Sub txtBalAmount_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtBalAmount.TextChanged

    End Sub

    ''' <summary>
    ''' The Save button runs the same validation, defaulting, confirmation, insert and refresh
    ''' sequence as the keyboard paths.
    ''' </summary>
    Private Sub btnSave_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnSave.Click
        If textfieldsValidations() = False Then
            Try
                If txtAddress.Text = "" Then
                    txtAddress.Text = "--"
                End If
                If txtPhoneNo.Text = "" Then
                    txtPhoneNo.Text = "--"
                End If
                If txtBalAmount.Text = "" Then
                    txtBalAmount.Text = "0.00"
                End If
                If MsgBox("Are You Sure To Save Record?", MsgBoxStyle.Question + MsgBoxStyle.YesNo) = MsgBoxResult.Yes Then
                    str = "Insert Into Vendor Values (?, ?, ?, ?, ?, ?)"
                    Dim cmd As OleDbCommand = New OleDbCommand(str, conn)
                    AddVendorParameters(cmd)
                    If conn.State = ConnectionState.Closed Then conn.Open()
                    cmd.ExecuteNonQuery()
                    conn.Close()
                    MsgBox("Records Added Successfully!", MsgBoxStyle.Information)
                    frmVendors.VendorTableAdapter.Fill(frmVendors.PharmacyPro12DataSet.Vendor)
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
End Class
