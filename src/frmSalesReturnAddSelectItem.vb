' Lets the user pick one line of an existing sale to return. The grid lists only SalesItem rows
' whose ItemSalesNo matches the sale number typed on frmSalesReturnAdd, and two text boxes narrow
' it by item number or medicine name. A row is chosen by double-clicking it, or by clicking the
' grid and then Select. The chosen row's columns 1 to 6 are copied into the return form, along
' with the item's stock quantity and cost price from Items, and then the dialog closes. One
' connection field is shared by every handler and closed when the form closes.
Imports System.Data.OleDb
Public Class frmSalesReturnAddSelectItem
    Dim conn As New OleDbConnection("Provider=Microsoft.Jet.OLEDB.4.0;Data Source=|DataDirectory|\PharmacyPro12.mdb;Persist Security Info=True;Jet OLEDB:Database Password=YOUR_DB_PASSWORD")
    ''' <summary>
    ''' Holds the Items lookup SQL used by both row-selection handlers.
    ''' </summary>
    Dim str As String
    ''' <summary>
    ''' Set True by any click on the grid and read by btnSelect_Click. Nothing in this class sets it
    ''' back to False.
    ''' </summary>
    Dim Flag As Boolean
    Private Sub frmSalesReturnAddSelectItem_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Try
            ' One connection serves every handler and stays open until the dialog closes.
            If conn.State = ConnectionState.Closed Then
                conn.Open()
            End If
            ' OleDb parameters bind by position to the ? marks, so the order of the AddWithValue
            ' calls matters, not the names given.
            Dim da As New OleDb.OleDbDataAdapter("Select * from SalesItem where ItemSalesNo=?", conn)
            ' Reads the default instance of frmSalesReturnAdd, so its sale number must be filled
            ' in before this dialog loads.
            da.SelectCommand.Parameters.AddWithValue("@ItemSalesNo", frmSalesReturnAdd.txtPurchaseInvoiceNo.Text)
            Dim ds As New DataSet
            da.Fill(ds, "SalesItem")
            ' The grid binds straight to the table, so the column indexes used by the selection
            ' handlers follow SalesItem's column order.
            dgrdItems.DataSource = ds.Tables(0)
        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.Critical)
        End Try
    End Sub

    Private Sub frmSalesReturnAddSelectItem_FormClosed(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosedEventArgs) Handles Me.FormClosed
        ' Closing here lets Load reopen the connection the next time the dialog is shown.
        conn.Close()
    End Sub

    Private Sub dgrdItems_CellContentClick(ByVal sender As System.Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles dgrdItems.CellContentClick

    End Sub

    Private Sub txtItemNo_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtItemNo.Click

    End Sub

    Private Sub txtItemNo_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtItemNo.TextChanged
        Try
            If conn.State = ConnectionState.Closed Then
                conn.Open()
            End If
            ' Every filter query repeats the sale-number condition, so typing never brings in
            ' lines from another sale.
            Dim da As New Data.OleDb.OleDbDataAdapter("Select * from SalesItem where ItemSalesNo=? And ItemNo LIKE ?", conn)
            da.SelectCommand.Parameters.AddWithValue("@ItemSalesNo", frmSalesReturnAdd.txtPurchaseInvoiceNo.Text)
            ' The text is wrapped in % for a substring match. An empty box gives "%%", which
            ' brings back the sale's lines with any non-null ItemNo.
            da.SelectCommand.Parameters.AddWithValue("@ItemNo", "%" & txtItemNo.Text & "%")
            Dim ds As New DataSet
            da.Fill(ds, "SalesItem")
            dgrdItems.DataSource = ds.Tables(0)
        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.Critical)
        End Try

    End Sub

    Private Sub txtItemName_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtItemName.Click

    End Sub

    Private Sub txtItemName_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtItemName.TextChanged
        Try
            If conn.State = ConnectionState.Closed Then
                conn.Open()
            End If
            ' Each box rebuilds the grid from its own filter alone, so typing in one discards the
            ' filter from the other.
            Dim da As New OleDb.OleDbDataAdapter("Select * from SalesItem where ItemSalesNo=? And MedicineName LIKE ?", conn)
            da.SelectCommand.Parameters.AddWithValue("@ItemSalesNo", frmSalesReturnAdd.txtPurchaseInvoiceNo.Text)
            da.SelectCommand.Parameters.AddWithValue("@MedicineName", "%" & txtItemName.Text & "%")
            Dim ds As New DataSet
            da.Fill(ds, "SalesItem")
            dgrdItems.DataSource = ds.Tables(0)
        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.Critical)
        End Try
    End Sub

    Private Sub dgrdItems_DoubleClick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles dgrdItems.DoubleClick
        Try
            Dim idx As Integer
            ' CurrentRow is Nothing on an empty grid. The exception is reported, and the
            ' double-click does nothing else.
            idx = dgrdItems.CurrentRow.Index
            ' Column 0 is skipped and columns 1 to 6 are copied by position. A null cell cannot
            ' convert to String, so it throws and the Catch reports it.
            frmSalesReturnAdd.txtItemNo.Text = dgrdItems.Item(1, idx).Value
            frmSalesReturnAdd.txtMfgName.Text = dgrdItems.Item(2, idx).Value
            frmSalesReturnAdd.txtMEdicineName.Text = dgrdItems.Item(3, idx).Value
            frmSalesReturnAdd.txtPurchaseQty.Text = dgrdItems.Item(4, idx).Value
            frmSalesReturnAdd.txtCostPrice.Text = dgrdItems.Item(5, idx).Value
            frmSalesReturnAdd.txtItemAmount.Text = dgrdItems.Item(6, idx).Value

            If conn.State = ConnectionState.Closed Then
                conn.Open()
            End If
            str = "Select QtyAvailable,CostPrice From Items Where ItemNo=?"
            Dim da As New OleDb.OleDbDataAdapter(str, conn)
            ' The lookup reuses the grid's column 1 value, so Items is matched on the same item
            ' number just copied to txtItemNo.
            da.SelectCommand.Parameters.AddWithValue("@ItemNo", dgrdItems.Item(1, idx).Value)
            Dim dt As New DataTable
            da.Fill(dt)
            ' Rows(0) throws when the ItemNo has no row in Items. The Catch then reports it and keeps
            ' the dialog open, and the line details already copied stay in the return form.
            frmSalesReturnAdd.txtQtyInStock.Text = dt.Rows(0).Item(0)
            frmSalesReturnAdd.txtCP.Text = dt.Rows(0).Item(1)

            ' The dialog closes only after both Items values are copied. Any earlier failure
            ' leaves it open.
            Me.Close()
        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.Critical)
        End Try
    End Sub

    Private Sub dgrdItems_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles dgrdItems.Click
        Flag = True
    End Sub

    Private Sub btnSelect_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnSelect.Click
        ' Select works only after the grid has been clicked at least once, even though the grid
        ' has a current row as soon as it is bound.
        If Flag = True Then
            Try

                Dim idx As Integer
                ' Repeats the double-click steps exactly, so a change to column positions or to
                ' the lookup must be made in both handlers.
                idx = dgrdItems.CurrentRow.Index
                frmSalesReturnAdd.txtItemNo.Text = dgrdItems.Item(1, idx).Value
                frmSalesReturnAdd.txtMfgName.Text = dgrdItems.Item(2, idx).Value
                frmSalesReturnAdd.txtMEdicineName.Text = dgrdItems.Item(3, idx).Value
                frmSalesReturnAdd.txtPurchaseQty.Text = dgrdItems.Item(4, idx).Value
                frmSalesReturnAdd.txtCostPrice.Text = dgrdItems.Item(5, idx).Value
                frmSalesReturnAdd.txtItemAmount.Text = dgrdItems.Item(6, idx).Value

                If conn.State = ConnectionState.Closed Then
                    conn.Open()
                End If
                str = "Select QtyAvailable,CostPrice From Items Where ItemNo=?"
                Dim da As New OleDb.OleDbDataAdapter(str, conn)
                da.SelectCommand.Parameters.AddWithValue("@ItemNo", dgrdItems.Item(1, idx).Value)
                Dim dt As New DataTable
                da.Fill(dt)
                frmSalesReturnAdd.txtQtyInStock.Text = dt.Rows(0).Item(0)
                frmSalesReturnAdd.txtCP.Text = dt.Rows(0).Item(1)

                Me.Close()
            Catch ex As Exception
                MsgBox(ex.Message, MsgBoxStyle.Critical)
            End Try
        Else
            MsgBox("No Record Selected!", MsgBoxStyle.Critical)
        End If
    End Sub
End Class
