' Lists item types from the ItemTypes table in a grid filled through a typed table adapter, and
' lets the user add, edit or delete them. Adding finds the next id from the highest stored id and
' passes it to the add dialog. Double-clicking a row copies its cells into the edit dialog.
' Deleting runs a parameterised DELETE and refills the grid. The shared connection is opened by
' each handler only as needed and closed again, while Flag links a grid click to the delete
' button, which refuses to act until a row has been clicked.
Imports System.Data.OleDb
Public Class frmItemTypes
    ''' <summary>
    ''' Shared by all handlers; each one closes it again so the next handler's Closed check or Open
    ''' call succeeds.
    ''' </summary>
    Dim conn As New OleDbConnection("Provider=Microsoft.Jet.OLEDB.4.0;Data Source=|DataDirectory|\PharmacyPro12.mdb;Persist Security Info=True;Jet OLEDB:Database Password=YOUR_DB_PASSWORD")
    ''' <summary>
    ''' Reused to hold whichever SQL text the current handler is running.
    ''' </summary>
    Dim str As String
    ''' <summary>
    ''' Set by a grid click and cleared after a successful delete; the delete button checks it
    ''' first.
    ''' </summary>
    Dim Flag As Boolean
    Private Sub frmItemTypes_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles Me.KeyDown
        ' Ctrl+N runs the same next-id logic as ToolStripButton3, and Ctrl+C below asks the same
        ' close question as ToolStripButton2.
        If e.KeyCode = Keys.N And e.Modifiers = Keys.Control Then
            Try
                If conn.State = ConnectionState.Closed Then
                    conn.Open()
                End If
                str = "Select * from ItemTypes"
                Dim da As New OleDbDataAdapter(str, conn)
                Dim dt As New DataTable
                da.Fill(dt)
                ' An empty table starts numbering at 10001.
                If dt.Rows.Count = 0 Then
                    frmItemTypesAdd.txtItemTypeId.Text = "10001"
                    conn.Close()
                    frmItemTypesAdd.ShowDialog()
                Else
                    ' Descending order puts the highest id in the first row, so row 0, column 0
                    ' holds the current maximum.
                    str = "Select * from ItemTypes ORDER BY ItemTypesId DESC"
                    Dim da1 As New OleDbDataAdapter(str, conn)
                    Dim dt1 As New DataTable
                    da1.Fill(dt1)
                    ' The new id is the maximum plus one, e.g. a top id of 10005 gives 10006.
                    frmItemTypesAdd.txtItemTypeId.Text = Val(dt1.Rows(0).Item(0) + 1)
                    ' The connection is closed before the modal dialog opens, so it is not held
                    ' open while the dialog is shown.
                    conn.Close()
                    frmItemTypesAdd.ShowDialog()

                End If

            Catch ex As Exception
                MsgBox(ex.Message, MsgBoxStyle.Critical)
            End Try
        End If
        If e.KeyCode = Keys.C And e.Modifiers = Keys.Control Then
            If MsgBox("" & frmQuickLaunch.lblUserName.Text & _
                                                       ", Are You Sure To Close " & Me.Text & " ?", _
                              MsgBoxStyle.Question + MsgBoxStyle.YesNo) = MsgBoxResult.Yes Then
                Me.Close()
            End If
        End If
    End Sub

    Private Sub frmItemTypes_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' Loads all item types into the dataset bound to the grid; the delete handler calls this
        ' again to refresh it.
        Me.ItemTypesTableAdapter.Fill(Me.PharmacyPro12DataSet.ItemTypes)

    End Sub

    Private Sub Timer1_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Timer1.Tick
        ' Value is reset to 0 and then raised to 10 on every tick, so the check always passes: the
        ' first tick expands Expando1 and stops the timer.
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
            str = "Select * from ItemTypes"
            Dim da As New OleDbDataAdapter(str, conn)
            Dim dt As New DataTable
            da.Fill(dt)
            If dt.Rows.Count = 0 Then
                frmItemTypesAdd.txtItemTypeId.Text = "10001"
                conn.Close()
                frmItemTypesAdd.ShowDialog()
            Else
                str = "Select * from ItemTypes ORDER BY ItemTypesId DESC"
                Dim da1 As New OleDbDataAdapter(str, conn)
                Dim dt1 As New DataTable
                da1.Fill(dt1)
                frmItemTypesAdd.txtItemTypeId.Text = Val(dt1.Rows(0).Item(0) + 1)
                conn.Close()
                frmItemTypesAdd.ShowDialog()

            End If

        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.Critical)
        End Try
    End Sub

    Private Sub dgrdItemTypes_CellContentClick(ByVal sender As System.Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles dgrdItemTypes.CellContentClick

    End Sub

    Private Sub dgrdItemTypes_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles dgrdItemTypes.Click
        Flag = True
    End Sub

    Private Sub dgrdItemTypes_DoubleClick(ByVal sender As Object, ByVal e As System.EventArgs) Handles dgrdItemTypes.DoubleClick
        Try
            ' The current row's index selects cells 0, 1 and 2, which are copied as id, name and
            ' additional notes.
            Dim indexId As Integer = dgrdItemTypes.CurrentRow.Index
            frmItemTypesEdit.txtItemTypeId.Text = dgrdItemTypes.Item(0, indexId).Value
            frmItemTypesEdit.txtName.Text = dgrdItemTypes.Item(1, indexId).Value
            ' Convert.ToString turns a DBNull note into text rather than throwing on the
            ' assignment.
            frmItemTypesEdit.txtAdditionalNotes.Text = Convert.ToString(dgrdItemTypes.Item(2, indexId).Value)
            frmItemTypesEdit.ShowDialog()
        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.Critical)
        End Try

    End Sub

    Private Sub ToolStripButton2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripButton2.Click
        If MsgBox("" & frmQuickLaunch.lblUserName.Text & _
                                                       ", Are You Sure To Close " & Me.Text & " ?", _
                              MsgBoxStyle.Question + MsgBoxStyle.YesNo) = MsgBoxResult.Yes Then
            Me.Close()
        End If
    End Sub

    Private Sub ToolStripSplitButton2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripSplitButton2.Click
        Try
            ' Without a prior grid click nothing is deleted, and the user is told no record is
            ' selected.
            If Flag = True Then
                If MsgBox("Are You Sure To Delete Selected Record ?", MsgBoxStyle.Question + MsgBoxStyle.YesNo) = MsgBoxResult.Yes Then
                    conn.Open()
                    Dim cmd As OleDbCommand
                    Dim indexId As Integer
                    indexId = dgrdItemTypes.CurrentRow.Index
                    ' The id from column 0 of the current row fills the single ? placeholder.
                    str = "Delete From ItemTypes Where ItemTypesId=?"
                    cmd = New OleDbCommand(str, conn)
                    cmd.Parameters.AddWithValue("?", dgrdItemTypes.Item(0, indexId).Value)
                    cmd.ExecuteNonQuery()
                    conn.Close()
                    MsgBox("Record Deleted Successfully!", MsgBoxStyle.Information)
                    ' Refilling the dataset removes the deleted row from the grid; clearing Flag
                    ' then requires a new click before another delete.
                    Me.ItemTypesTableAdapter.Fill(Me.PharmacyPro12DataSet.ItemTypes)
                    Flag = False
                Else
                    MsgBox("Delete Process Cancelled By User!", MsgBoxStyle.Exclamation)
                End If
            Else
                MsgBox("No Record Selected!", MsgBoxStyle.Critical)
            End If
        Catch ex As Exception
            ' Closes the connection so that a failed delete does not leave it open for the next
            ' Open call.
            conn.Close()
            MsgBox(ex.Message, MsgBoxStyle.Critical)
        End Try

    End Sub
End Class
