Imports System.Data.OleDb
''' <summary>
''' The list of accounts. frmAccountsMasterAdd and frmAccountsMasterEdit refill it after a save.
''' </summary>
Public Class frmAccountsMaster
    Dim conn As New OleDbConnection("Provider=Microsoft.Jet.OLEDB.4.0;Data Source=|DataDirectory|\PharmacyPro12.mdb;Persist Security Info=True;Jet OLEDB:Database Password=YOUR_DB_PASSWORD")
    Dim str As String

    ''' <summary>
    ''' KeyPreview is on, so Ctrl+N and Ctrl+C reach the form while the grid has focus; they repeat
    ''' the Add New and Close buttons.
    ''' </summary>
    Private Sub frmAccountsMaster_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles Me.KeyDown
        If e.KeyCode = Keys.N And e.Modifiers = Keys.Control Then ToolStripButton3_Click(sender, e)
        If e.KeyCode = Keys.C And e.Modifiers = Keys.Control Then ToolStripButton2_Click(sender, e)
    End Sub

    Private Sub frmAccountsMaster_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Me.AccountMasterTableAdapter.Fill(Me.PharmacyPro12DataSet.AccountMaster)
    End Sub

    ''' <summary>
    ''' The next account number is the highest AccountNo plus one; an empty table starts at 10001.
    ''' </summary>
    Private Sub ToolStripButton3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripButton3.Click
        Try
            If conn.State = ConnectionState.Closed Then
                conn.Open()
            End If
            str = "Select * from AccountMaster ORDER BY AccountNo DESC"
            Dim da As New OleDbDataAdapter(str, conn)
            Dim dt As New DataTable
            da.Fill(dt)
            conn.Close()
            If dt.Rows.Count = 0 Then
                frmAccountsMasterAdd.txtAccountNo.Text = "10001"
            Else
                frmAccountsMasterAdd.txtAccountNo.Text = Val(dt.Rows(0).Item(0) + 1)
            End If
            frmAccountsMasterAdd.ShowDialog()
        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.Critical)
        End Try
    End Sub

    ''' <summary>
    ''' Columns 0 to 2 are AccountNo, AccountName and Description, in the grid's order.
    ''' </summary>
    Private Sub dgrdAccountsMaster_DoubleClick(ByVal sender As Object, ByVal e As System.EventArgs) Handles dgrdAccountsMaster.DoubleClick
        Try
            Dim i As Integer = dgrdAccountsMaster.CurrentRow.Index
            frmAccountsMasterEdit.txtAccountNo.Text = dgrdAccountsMaster.Item(0, i).Value
            frmAccountsMasterEdit.txtAccountName.Text = dgrdAccountsMaster.Item(1, i).Value
            frmAccountsMasterEdit.txtDescription.Text = dgrdAccountsMaster.Item(2, i).Value
            frmAccountsMasterEdit.ShowDialog()
        Catch ex As Exception
        End Try
    End Sub

    Private Sub ToolStripButton2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripButton2.Click
        If MsgBox("" & frmQuickLaunch.lblUserName.Text & ", Are You Sure To Close " & Me.Text & " ?", MsgBoxStyle.Question + MsgBoxStyle.YesNo) = MsgBoxResult.Yes Then
            Me.Close()
        End If
    End Sub
End Class
