Imports System.Data.OleDb
''' <summary>
''' Adds a row to TaxGroup. frmTaxGroups fills txtTaxId with the next code before it opens this
''' dialog.
''' </summary>
Public Class frmTaxGroupsAdd
    ''' <summary>
    ''' Opened only around the insert in SaveTaxGroup and closed straight after it.
    ''' </summary>
    Dim conn As New OleDbConnection("Provider=Microsoft.Jet.OLEDB.4.0;Data Source=|DataDirectory|\PharmacyPro12.mdb;Persist Security Info=True;Jet OLEDB:Database Password=YOUR_DB_PASSWORD")
    Dim str As String
    ''' <summary>
    ''' Set only inside textfieldsValidations, which resets it on every call.
    ''' </summary>
    Dim Flag As Boolean

    Public Sub clearAllFields()
        ' Any error on a control is skipped and the loop goes on to the next one.
        On Error Resume Next
        ' Only the form's direct children are visited, so boxes inside a panel or group box keep
        ' their text.
        For Each ctrl In Me.Controls
            If TypeOf ctrl Is TextBox Or TypeOf ctrl Is ComboBox Then
                ctrl.Text = ""
            End If
        Next
    End Sub

    ''' <summary>
    ''' Returns True when a required field (name or rate) is empty, so callers only save on False.
    ''' </summary>
    Private Function textfieldsValidations() As Boolean
        Flag = True
        ' The loop has no early exit, so both empty boxes turn silver in a single pass.
        For Each box As TextBox In New TextBox() {txtName, txtRate}
            If box.Text = "" Then
                box.BackColor = Color.Silver
                Flag = False
            Else
                ' A box that is now filled loses the silver left by an earlier failed try.
                box.BackColor = Color.White
            End If
        Next
        If Flag = False Then
            MsgBox("Error! Please Fill-in The Highlighted Textfields! They Are Compulsory!", MsgBoxStyle.Critical, "Please Fill Highlighted Textfields")
            ' The result is the opposite of what the name suggests: True means something is
            ' missing.
            Return True
        Else
            Return False
        End If
    End Function

    ''' <summary>
    ''' The save steps of the Save button and Ctrl+S. The ? markers bind by position, in the
    ''' TaxGroup column order: code, name, rate, description.
    ''' </summary>
    Private Sub SaveTaxGroup()
        Try
            If textfieldsValidations() = False Then
                ' Filling the notes with "--" when empty means the Description column is never
                ' written empty.
                If txtAdditionalNotes.Text = "" Then txtAdditionalNotes.Text = "--"
                If MsgBox("Are You Sure To Save Record?", MsgBoxStyle.YesNo Or MsgBoxStyle.Question) = MsgBoxResult.Yes Then
                    ' Four unnamed markers fill four columns, so the table must keep exactly this
                    ' column order.
                    str = "Insert Into TaxGroup Values (?,?,?,?)"
                    Dim cmd As New OleDbCommand(str, conn)
                    cmd.Parameters.AddWithValue("@TaxId", txtTaxId.Text)
                    cmd.Parameters.AddWithValue("@TaxName", txtName.Text)
                    cmd.Parameters.AddWithValue("@TaxRate", txtRate.Text)
                    cmd.Parameters.AddWithValue("@Description", txtAdditionalNotes.Text)
                    If (conn.State = ConnectionState.Closed) Then conn.Open()
                    cmd.ExecuteNonQuery()
                    conn.Close()
                    MsgBox("Records Saved Successfully!", MsgBoxStyle.Information)
                    ' Refills frmTaxGroups' list so that the new row shows there at once.
                    frmTaxGroups.TaxGroupTableAdapter.Fill(frmTaxGroups.PharmacyPro12DataSet.TaxGroup)
                    ' Clears every box, the code included, before closing, because the same form
                    ' instance is shown again next time.
                    clearAllFields()
                    Me.Close()
                Else
                    MsgBox("Save Process Cancelled By User!", MsgBoxStyle.Exclamation)
                End If
            End If
        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.Critical)
        End Try
    End Sub

    Private Sub frmTaxGroupsAdd_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles Me.KeyDown
        ' Modifiers must be Control alone, so Ctrl+Shift+S does nothing. Ctrl+C asks for
        ' confirmation before closing.
        If (e.KeyCode = Keys.S) And (e.Modifiers = Keys.Control) Then SaveTaxGroup()
        If (e.KeyCode = Keys.C) And (e.Modifiers = Keys.Control) Then
            If MsgBox("" & frmQuickLaunch.lblUserName.Text & ", Are You Sure To Close " & Me.Text & " ?", MsgBoxStyle.YesNo Or MsgBoxStyle.Question) = MsgBoxResult.Yes Then
                Me.Close()
            End If
        End If
    End Sub

    Private Sub frmTaxGroupsAdd_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' Focus starts on the name, the first of the two required boxes.
        txtName.Select()
    End Sub

    Private Sub btnSave_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnSave.Click
        SaveTaxGroup()
    End Sub

    Private Sub btnClose_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnClose.Click
        If MsgBox("" & frmQuickLaunch.lblUserName.Text & ", Are You Sure To Close " & Me.Text & " ?", MsgBoxStyle.YesNo Or MsgBoxStyle.Question) = MsgBoxResult.Yes Then
            Me.Close()
        End If
    End Sub

    ''' <summary>
    ''' Enter moves from the name to the rate and from the rate to the notes.
    ''' </summary>
    Private Sub txtName_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles txtName.KeyPress
        ' 13 is Enter. Together with txtRate_KeyPress, this walks through the required boxes to
        ' the notes.
        If Asc(e.KeyChar) = 13 Then txtRate.Select()
    End Sub

    Private Sub txtRate_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles txtRate.KeyPress
        If Asc(e.KeyChar) = 13 Then txtAdditionalNotes.Select()
    End Sub
End Class
