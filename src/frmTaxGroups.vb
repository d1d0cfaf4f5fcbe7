' Shows the TaxGroup table in a grid and starts add, edit and delete actions for it. Load fills
' the bound dataset through the table adapter. The add paths (Ctrl+N and a toolbar button) read
' the table through the shared OleDb connection to propose the next TaxId before showing the add
' dialog. A grid click sets Flag, which delete requires before it runs a parameterized DELETE and
' refills the grid. Double-click copies the current row's first four cells into the edit dialog.
Imports System.Data.OleDb
Public Class frmTaxGroups
    Dim conn As New OleDbConnection("Provider=Microsoft.Jet.OLEDB.4.0;Data Source=|DataDirectory|\PharmacyPro12.mdb;Persist Security Info=True;Jet OLEDB:Database Password=YOUR_DB_PASSWORD")
    ''' <summary>
    ''' Reused by every handler for the SQL text it is about to run.
    ''' </summary>
    Dim str As String
    ''' <summary>
    ''' Starts False, becomes True on a grid click, and is cleared after a delete is confirmed or
    ''' cancelled, so each delete needs a fresh click.
    ''' </summary>
    Dim Flag As Boolean

    Private Sub frmTaxGroups_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles Me.KeyDown
        'Shortcut key for add new record
        If e.KeyCode = Keys.N And e.Modifiers = Keys.Control Then
            Try
                ' The connection is shared and may still be open from an earlier action, so it is
                ' opened only when closed.
                If conn.State = ConnectionState.Closed Then
                    conn.Open()
                End If
                'Check database table is empty or not
                str = "Select * from TaxGroup"
                Dim da As New OleDbDataAdapter(str, conn)
                Dim dt As New DataTable
                da.Fill(dt)
                ' An empty table makes the first proposed id 10001.
                If dt.Rows.Count = 0 Then
                    frmTaxGroupsAdd.txtTaxId.Text = "10001"
                    frmTaxGroupsAdd.ShowDialog()
                Else
                    str = "Select * from TaxGroup ORDER BY TaxId DESC"
                    Dim da1 As New OleDbDataAdapter(str, conn)
                    Dim dt1 As New DataTable
                    da1.Fill(dt1)
                    ' Rows are sorted by TaxId descending, so the first column of the top row is
                    ' taken as the highest id and one is added, e.g. 10007 gives 10008.
                    frmTaxGroupsAdd.txtTaxId.Text = Val(dt1.Rows(0)(0) + 1)
                    frmTaxGroupsAdd.ShowDialog()
                End If
            Catch ex As Exception
                MsgBox(ex.Message, MsgBoxStyle.Critical)
            End Try
        End If
        If e.KeyCode = Keys.C And e.Modifiers = Keys.Control Then
            ' Ctrl+C asks for confirmation, addressing the user by the name shown on the quick
            ' launch form.
            If MsgBox("" + frmQuickLaunch.lblUserName.Text + ", " + "Are You Sure To Close " + Me.Text + " ?", MsgBoxStyle.Question + MsgBoxStyle.YesNo) = MsgBoxResult.Yes Then
                Me.Close()
            End If
        End If
    End Sub
    Private Sub frmTaxGroups_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Me.TaxGroupTableAdapter.Fill(Me.PharmacyPro12DataSet.TaxGroup)
    End Sub

    Private Sub Timer1_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Timer1.Tick
        ' The value is reset to 0 and then raised to 10, so the check below holds on the first
        ' tick, which expands the panel and stops the timer.
        ProgressBar1.Value = 0
        ProgressBar1.Value = ProgressBar1.Value + 10
        If ProgressBar1.Value = 10 Then
            Expando1.Collapsed = False
            Timer1.Stop()
        End If
    End Sub

    Private Sub ToolStripButton3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripButton3.Click
        Try
            If conn.State = ConnectionState.Closed Then
                conn.Open()
            End If
            'Check database table is empty or not
            str = "Select * from TaxGroup"
            Dim da As New OleDbDataAdapter(str, conn)
            Dim dt As New DataTable
            da.Fill(dt)
            If dt.Rows.Count = 0 Then
                frmTaxGroupsAdd.txtTaxId.Text = "10001"
                frmTaxGroupsAdd.ShowDialog()
            Else
                str = "Select * from TaxGroup ORDER BY TaxId DESC"
                Dim da1 As New OleDbDataAdapter(str, conn)
                Dim dt1 As New DataTable
                da1.Fill(dt1)
                ' Same numbering rule as the Ctrl+N path: 10001 for an empty table, otherwise the
                ' top TaxId plus one.
                frmTaxGroupsAdd.txtTaxId.Text = Val(dt1.Rows(0)(0) + 1)
                frmTaxGroupsAdd.ShowDialog()
            End If
        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.Critical)
        End Try
    End Sub

    Private Sub dgrdTaxGroup_CellContentClick(ByVal sender As System.Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles dgrdTaxGroup.CellContentClick

    End Sub

    Private Sub dgrdTaxGroup_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles dgrdTaxGroup.Click
        Flag = True
    End Sub

    Private Sub dgrdTaxGroup_DoubleClick(ByVal sender As Object, ByVal e As System.EventArgs) Handles dgrdTaxGroup.DoubleClick
        Try
            ' With no current row this throws, and the catch below reports the error in a message
            ' box.
            Dim i As Integer = dgrdTaxGroup.CurrentRow.Index
            ' Grid columns 0 to 3 are assumed to hold id, name, rate and notes, in that order.
            frmTaxGroupsEdit.txtTaxId.Text = Convert.ToString(dgrdTaxGroup.Item(0, i).Value)
            frmTaxGroupsEdit.txtName.Text = Convert.ToString(dgrdTaxGroup.Item(1, i).Value)
            frmTaxGroupsEdit.txtRate.Text = Convert.ToString(dgrdTaxGroup.Item(2, i).Value)
            frmTaxGroupsEdit.txtAdditionalNotes.Text = Convert.ToString(dgrdTaxGroup.Item(3, i).Value)
            frmTaxGroupsEdit.ShowDialog()
        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.Critical)
        End Try
    End Sub


    Private Sub ToolStripButton2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripButton2.Click
        If MsgBox("" + frmQuickLaunch.lblUserName.Text + ", " + "Are You Sure To Close " + Me.Text + " ?", MsgBoxStyle.Question + MsgBoxStyle.YesNo) = MsgBoxResult.Yes Then
            Me.Close()
        End If
    End Sub

    Private Sub ToolStripSplitButton2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripSplitButton2.Click
        Try
            If Flag = True Then
                ' The row deleted is the grid's current row when the button is pressed.
                Dim i As Integer = dgrdTaxGroup.CurrentRow.Index
                If MsgBox("Are You Sure To Delete Selected Record ?", MsgBoxStyle.Question + MsgBoxStyle.YesNo) = MsgBoxResult.Yes Then
                    If conn.State = ConnectionState.Closed Then
                        conn.Open()
                    End If
                    ' OleDb binds "?" placeholders by position, so the parameter name added below
                    ' is only a label.
                    str = "Delete From TaxGroup Where TaxId=?"
                    Dim CMD As New OleDbCommand(str, conn)
                    CMD.Parameters.AddWithValue("@TaxId", Convert.ToString(dgrdTaxGroup.Item(0, i).Value))
                    CMD.ExecuteNonQuery()
                    MsgBox("Record Deleted Successfully!", MsgBoxStyle.Information)
                    ' The connection is closed again after the delete, so the next action reopens
                    ' it.
                    conn.Close()
                    'call data table
                    Me.TaxGroupTableAdapter.Fill(Me.PharmacyPro12DataSet.TaxGroup)
                    Flag = False
                Else
                    MsgBox("Delete Peocess Cancelled By User", MsgBoxStyle.Exclamation)
                    Flag = False
                End If
            Else
                MsgBox("No Record Selected!", MsgBoxStyle.Critical)
            End If
        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.Critical)
        End Try
    End Sub

    Private Sub frmTaxGroups_FormClosed(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosedEventArgs) Handles Me.FormClosed
        ' Closes the shared connection in case an add or edit path left it open.
        conn.Close()
    End Sub
End Class
