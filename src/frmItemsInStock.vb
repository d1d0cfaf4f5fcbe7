Imports System.Data.OleDb
Public Class frmItemsInStock
    Dim conn As New OleDbConnection("Provider=Microsoft.Jet.OLEDB.4.0;Data Source=|DataDirectory|\PharmacyPro12.mdb;Persist Security Info=True;Jet OLEDB:Database Password=YOUR_DB_PASSWORD")
    Dim str As String
    Dim Flag As Boolean

    ''' <summary>
    ''' Takes back an entry closed without saving. The entry screens clear their grid when they
    ''' save, so rows still in grid were added and never saved: each row's quantity, in column
    ''' qtyColumn, goes back to the stock it came from (sign 1 adds it, -1 takes it off, 0 leaves
    ''' the stock), valued again at the item's cost price, and the rows that deleteSql finds by id
    ''' are deleted. Returns True when there were rows to take back.
    ''' </summary>
    Friend Shared Function TakeBackUnsaved(ByVal conn As OleDbConnection, ByVal grid As DataGridView, ByVal qtyColumn As Integer, ByVal sign As Integer, ByVal deleteSql As String, ByVal id As String) As Boolean
        If grid.Rows.Count = 0 Then Return False
        Try
            If conn.State = ConnectionState.Closed Then conn.Open()
            For Each row As DataGridViewRow In grid.Rows
                If sign = 0 Then Exit For
                Dim da As New OleDbDataAdapter("Select QtyAvailable, CostPrice From Items Where ItemNo=?", conn)
                da.SelectCommand.Parameters.AddWithValue("?", CStr(row.Cells(0).Value))
                Dim dt As New DataTable
                da.Fill(dt)
                Dim qty As Double = Val(dt.Rows(0).Item(0)) + sign * Val(row.Cells(qtyColumn).Value)
                Dim cmd As New OleDbCommand("Update Items set QtyAvailable=?,StockValue=? where ItemNo=?", conn)
                cmd.Parameters.AddWithValue("?", CStr(qty))
                cmd.Parameters.AddWithValue("?", CStr(qty * Val(dt.Rows(0).Item(1))))
                cmd.Parameters.AddWithValue("?", CStr(row.Cells(0).Value))
                cmd.ExecuteNonQuery()
            Next
            Dim cmd1 As New OleDbCommand(deleteSql, conn)
            cmd1.Parameters.AddWithValue("?", id)
            cmd1.ExecuteNonQuery()
            grid.Rows.Clear()
        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.Critical)
        End Try
        conn.Close()
        Return True
    End Function

    Private Sub frmItemsInStock_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles Me.KeyDown
        ' KeyPreview is on: Ctrl+N repeats Add New and Ctrl+C repeats Close.
        If e.KeyCode = Keys.N And e.Modifiers = Keys.Control Then btnAddNew_Click(sender, e)
        If e.KeyCode = Keys.C And e.Modifiers = Keys.Control Then btnClose_Click(sender, e)
    End Sub

    Private Sub frmItemsInStock_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Me.ItemsTableAdapter.Fill(Me.PharmacyPro12DataSet.Items)
        ' Delete is offered only to an Administrator.
        btnDelete.Visible = (frmMain.txtdesig.Text = "Administrator")
    End Sub

    ''' <summary>
    ''' The same trial check as the item pickers: an unregistered copy adds only while Items holds
    ''' fewer than 6 rows; at 6 or more the activation window opens instead.
    ''' </summary>
    Private Sub btnAddNew_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnAddNew.Click
        Try
            If conn.State = ConnectionState.Closed Then
                conn.Open()
            End If
            str = "Select * from Items"
            Dim da As New OleDbDataAdapter(str, conn)
            Dim dt As New DataTable
            da.Fill(dt)
            If SL.isRegistered = True Or dt.Rows.Count < 6 Then
                frmItemsInStockAdd.ShowDialog()
            Else
                MsgBox("You Cannot Add More Than 5 Items in Trial. Please Activate..", MsgBoxStyle.Critical)
                frmActivate.ShowDialog()
            End If
        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.Critical)
        End Try
    End Sub

    Private Sub btnClose_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnClose.Click
        If MsgBox("" + frmQuickLaunch.lblUserName.Text + ", Are You Sure To Close " + Me.Text + " ?", MsgBoxStyle.YesNo + MsgBoxStyle.Question) = MsgBoxResult.Yes Then
            Me.Close()
        End If
    End Sub

    Private Sub dgrdItems_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles dgrdItems.Click
        Flag = True
    End Sub

    ''' <summary>
    ''' Grid columns are read by position in designer order: ItemNo, ItemTypes, ManufacturerName,
    ''' MedicineName, BatchNo, MedicineLocation, CostPrice, SellPrice, QtyAvailable, ExpiryDate,
    ''' StockValue, AdditionalNotes. The edit form picks the type and manufacturer from the current
    ''' row itself, once its lists are filled.
    ''' </summary>
    Private Sub dgrdItems_DoubleClick(ByVal sender As Object, ByVal e As System.EventArgs) Handles dgrdItems.DoubleClick
        Try
            Dim index As Integer = dgrdItems.CurrentRow.Index
            frmItemsInStockEdit.txtItemNo.Text = dgrdItems.Item(0, index).Value
            frmItemsInStockEdit.txtMEdicineName.Text = dgrdItems.Item(3, index).Value
            frmItemsInStockEdit.txtBatchNo.Text = dgrdItems.Item(4, index).Value
            frmItemsInStockEdit.txtLocation.Text = dgrdItems.Item(5, index).Value
            frmItemsInStockEdit.txtCostPrice.Text = dgrdItems.Item(6, index).Value
            frmItemsInStockEdit.txtSellingPrice.Text = dgrdItems.Item(7, index).Value
            frmItemsInStockEdit.txtQtyAvailable.Text = dgrdItems.Item(8, index).Value
            frmItemsInStockEdit.dtpExpiry.Text = dgrdItems.Item(9, index).Value
            frmItemsInStockEdit.txtStockValue.Text = dgrdItems.Item(10, index).Value
            frmItemsInStockEdit.txtAdditionalNotes.Text = dgrdItems.Item(11, index).Value
            frmItemsInStockEdit.ShowDialog()
        Catch ex As Exception
        End Try
    End Sub

    Private Sub btnDelete_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnDelete.Click
        Try
            If Flag = True Then
                If MsgBox("Are You Sure To Delete Selected Record?", MsgBoxStyle.YesNo + MsgBoxStyle.Question) = MsgBoxResult.Yes Then
                    If conn.State = ConnectionState.Closed Then
                        conn.Open()
                    End If
                    Dim index As Integer = dgrdItems.CurrentRow.Index
                    str = "Delete From Items Where ItemNo=?"
                    Dim cmd As New OleDbCommand(str, conn)
                    cmd.Parameters.AddWithValue("?", Convert.ToString(dgrdItems.Item(0, index).Value))
                    cmd.ExecuteNonQuery()
                    conn.Close()
                    MsgBox("Selected Record Deleted Successfully!", MsgBoxStyle.Information)
                    ' A search result bound to the grid loses the deleted row as well.
                    If TypeOf dgrdItems.DataSource Is DataTable Then
                        CType(dgrdItems.CurrentRow.DataBoundItem, DataRowView).Delete()
                    End If
                    Me.ItemsTableAdapter.Fill(Me.PharmacyPro12DataSet.Items)
                Else
                    MsgBox("Delete Process Cancelled By User!", MsgBoxStyle.Exclamation)
                End If
                Flag = False
            Else
                MsgBox("No Record Selected", MsgBoxStyle.Critical)
            End If
        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.Critical)
        End Try
    End Sub

    ''' <summary>
    ''' Each search box replaces the grid's rows with its own result; Show All binds the grid to
    ''' the whole Items table again.
    ''' </summary>
    Private Sub Search(ByVal column As String, ByVal text As String)
        Try
            If conn.State = ConnectionState.Closed Then
                conn.Open()
            End If
            Dim adp As New OleDbDataAdapter("Select * from Items where " & column & " LIKE ?", conn)
            adp.SelectCommand.Parameters.AddWithValue("?", "%" + text + "%")
            Dim ds As New DataSet
            adp.Fill(ds, "Items")
            dgrdItems.DataSource = ds.Tables(0)
            Flag = False
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    Private Sub txtMedicineName_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtMedicineName.TextChanged
        Search("MedicineName", txtMedicineName.Text)
    End Sub

    Private Sub txtItemType_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtItemType.TextChanged
        Search("ItemTypes", txtItemType.Text)
    End Sub

    Private Sub btnShowAll_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnShowAll.Click
        dgrdItems.DataSource = ItemsBindingSource
        Flag = False
        Me.ItemsTableAdapter.Fill(Me.PharmacyPro12DataSet.Items)
    End Sub

    Private Sub frmItemsInStock_FormClosed(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosedEventArgs) Handles Me.FormClosed
        conn.Close()
    End Sub
End Class
