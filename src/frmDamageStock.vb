Imports System.Data.OleDb
''' <summary>
''' Lists damage-stock adjustments and opens three dialogs from the list. Add New opens
''' frmDamageStockAdd with the next adjustment id, a double-click opens frmDamageStockEdit, and the
''' Edit button opens frmDamageStockEdit_Admin. Load shows that button only when frmMain's
''' designation box reads Administrator. Each dialog's boxes are filled here before its ShowDialog.
''' </summary>
Public Class frmDamageStock
    ''' <summary>
    ''' Opened only for the next-id query, and closed before the add dialog opens.
    ''' </summary>
    Dim conn As New OleDbConnection("Provider=Microsoft.Jet.OLEDB.4.0;Data Source=|DataDirectory|\PharmacyPro12.mdb;Persist Security Info=True;Jet OLEDB:Database Password=YOUR_DB_PASSWORD")
    Dim str As String

    Private Sub frmDamageStock_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles Me.KeyDown
        ' KeyPreview is on: Ctrl+N repeats Add New and Ctrl+C repeats Close.
        If e.KeyCode = Keys.N And e.Modifiers = Keys.Control Then btnAddNew_Click(sender, e)
        If e.KeyCode = Keys.C And e.Modifiers = Keys.Control Then btnClose_Click(sender, e)
    End Sub

    Private Sub frmDamageStock_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' Fills the data set that the grid is bound to.
        Me.DamageStockTableAdapter.Fill(Me.PharmacyPro12DataSet.DamageStock)
        ' Editing a saved adjustment is offered only to an Administrator.
        btnEdit.Visible = (frmMain.txtdesig.Text = "Administrator")
    End Sub

    ''' <summary>
    ''' An empty DamageStock table starts numbering at 10001; otherwise the highest AdjustmentId
    ''' plus one is proposed.
    ''' </summary>
    Private Sub btnAddNew_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnAddNew.Click
        Try
            If conn.State = ConnectionState.Closed Then
                conn.Open()
            End If
            ' Descending order puts the highest AdjustmentId in row 0.
            str = "Select * from DamageStock ORDER BY AdjustmentId DESC"
            Dim da As New OleDbDataAdapter(str, conn)
            Dim dt As New DataTable
            da.Fill(dt)
            If dt.Rows.Count = 0 Then
                frmDamageStockAdd.txtAdjustmentId.Text = "10001"
            Else
                ' Item(0) plus one, read through Val: a top id of 10005 proposes 10006.
                frmDamageStockAdd.txtAdjustmentId.Text = Val(dt.Rows(0).Item(0) + 1)
            End If
            ' Closing here, before ShowDialog, keeps the connection shut while the dialog is in
            ' use.
            conn.Close()
            frmDamageStockAdd.ShowDialog()
        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.Critical)
        End Try
    End Sub

    Private Sub btnClose_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnClose.Click
        ' Only Yes closes; the prompt starts with the text of frmQuickLaunch's user-name label.
        If MsgBox("" + frmQuickLaunch.lblUserName.Text + ", Are You Sure To Close " + Me.Text + " ?", MsgBoxStyle.YesNo + MsgBoxStyle.Question) = MsgBoxResult.Yes Then
            Me.Close()
        End If
    End Sub

    ''' <summary>
    ''' A double-click shows the adjustment with its items. Grid columns are read by position:
    ''' AdjustmentId, AdjustmentDate, Description, EnteredBy, TotalAmount.
    ''' </summary>
    Private Sub dgrdDamageStock_DoubleClick(ByVal sender As Object, ByVal e As System.EventArgs) Handles dgrdDamageStock.DoubleClick
        Try
            ' With no current row the exception is caught and nothing opens; a date cell that
            ' dtpDate can't parse also ends here without a message.
            Dim index As Integer = dgrdDamageStock.CurrentRow.Index
            frmDamageStockEdit.txtAdjustmentId.Text = dgrdDamageStock.Item(0, index).Value
            frmDamageStockEdit.dtpDate.Text = dgrdDamageStock.Item(1, index).Value
            frmDamageStockEdit.txtDescription.Text = dgrdDamageStock.Item(2, index).Value
            frmDamageStockEdit.txtEnteredBy.Text = dgrdDamageStock.Item(3, index).Value
            frmDamageStockEdit.txtTotalAmount.Text = dgrdDamageStock.Item(4, index).Value
            frmDamageStockEdit.ShowDialog()
        Catch ex As Exception
        End Try
    End Sub

    Private Sub btnEdit_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnEdit.Click
        Try
            ' The same five columns, by position, fill the Administrator dialog.
            Dim index As Integer = dgrdDamageStock.CurrentRow.Index
            frmDamageStockEdit_Admin.txtAdjustmentId.Text = dgrdDamageStock.Item(0, index).Value
            frmDamageStockEdit_Admin.dtpDate.Text = dgrdDamageStock.Item(1, index).Value
            frmDamageStockEdit_Admin.txtDescription.Text = dgrdDamageStock.Item(2, index).Value
            frmDamageStockEdit_Admin.txtEnteredBy.Text = dgrdDamageStock.Item(3, index).Value
            frmDamageStockEdit_Admin.txtTotalAmount.Text = dgrdDamageStock.Item(4, index).Value
            frmDamageStockEdit_Admin.ShowDialog()
        Catch ex As Exception
            ' Any exception in the block shows this message, not only a missing row.
            MsgBox("No Record Selected", MsgBoxStyle.Critical)
        End Try
    End Sub
End Class
