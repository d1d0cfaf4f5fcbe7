Imports System.Data.OleDb
''' <summary>
''' Lists purchase orders; a new order gets its number here and is entered in frmPurchaseOrderAdd,
''' and a double-click opens an existing one in frmPurchaseOrderEdit.
''' </summary>
Public Class frmPurchaseOrder
    Dim conn As New OleDbConnection("Provider=Microsoft.Jet.OLEDB.4.0;Data Source=|DataDirectory|\PharmacyPro12.mdb;Persist Security Info=True;Jet OLEDB:Database Password=YOUR_DB_PASSWORD")
    Dim str As String

    Private Sub frmPurchaseOrder_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles Me.KeyDown
        ' KeyPreview is on: Ctrl+N repeats Add New and Ctrl+C repeats Close.
        If e.KeyCode = Keys.N And e.Modifiers = Keys.Control Then btnAddNew_Click(sender, e)
        If e.KeyCode = Keys.C And e.Modifiers = Keys.Control Then btnClose_Click(sender, e)
    End Sub

    Private Sub frmPurchaseOrder_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' Fills the designer's PurchaseOrder table that the grid shows.
        Me.PurchaseOrderTableAdapter.Fill(Me.PharmacyPro12DataSet.PurchaseOrder)
    End Sub

    ''' <summary>
    ''' An empty PurchaseOrder table starts numbering at 10001; otherwise the highest OrderNo plus
    ''' one is proposed.
    ''' </summary>
    Private Sub btnAddNew_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnAddNew.Click
        ' Opened only if closed, since Open on an already open connection throws.
        Try
            If conn.State = ConnectionState.Closed Then
                conn.Open()
            End If
            ' Sorted descending, so row 0 holds the highest OrderNo.
            str = "Select * from PurchaseOrder ORDER BY OrderNo DESC"
            Dim da As New OleDbDataAdapter(str, conn)
            Dim dt As New DataTable
            da.Fill(dt)
            If dt.Rows.Count = 0 Then
                frmPurchaseOrderAdd.txtPurchaseOrderNo.Text = "10001"
            Else
                ' The number is written into the add form before it is shown: a highest OrderNo of
                ' 10020 proposes 10021.
                frmPurchaseOrderAdd.txtPurchaseOrderNo.Text = Val(dt.Rows(0).Item(0) + 1)
            End If
            ' The connection is closed before the modal dialog opens, so it is not held open while
            ' the order is entered.
            conn.Close()
            frmPurchaseOrderAdd.ShowDialog()
        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.Critical)
        End Try
    End Sub

    Private Sub btnClose_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnClose.Click
        ' The close prompt names the user shown on frmQuickLaunch; Ctrl+C reaches it too.
        If MsgBox("" + frmQuickLaunch.lblUserName.Text + ", Are You Sure To Close " + Me.Text + " ?", MsgBoxStyle.YesNo + MsgBoxStyle.Question) = MsgBoxResult.Yes Then
            Me.Close()
        End If
    End Sub

    ''' <summary>
    ''' A double-click shows the order with its items. Grid columns are read by position: OrderNo,
    ''' Date, Period, VendorNo, VendorName, Address, Description.
    ''' </summary>
    Private Sub dgrdPurchaseOrder_DoubleClick(ByVal sender As Object, ByVal e As System.EventArgs) Handles dgrdPurchaseOrder.DoubleClick
        Try
            ' Any error, such as no current row in an empty grid, is caught by the empty Catch,
            ' and the edit form is not shown.
            Dim index As Integer = dgrdPurchaseOrder.CurrentRow.Index
            frmPurchaseOrderEdit.txtPurchaseOrderNo.Text = dgrdPurchaseOrder.Item(0, index).Value
            ' Date and period reach the pickers through their Text, so the cell values must read
            ' as dates.
            frmPurchaseOrderEdit.dtpDate.Text = dgrdPurchaseOrder.Item(1, index).Value
            frmPurchaseOrderEdit.dtpMonth.Text = dgrdPurchaseOrder.Item(2, index).Value
            frmPurchaseOrderEdit.txtVendorNo.Text = dgrdPurchaseOrder.Item(3, index).Value
            frmPurchaseOrderEdit.txtVendorName.Text = dgrdPurchaseOrder.Item(4, index).Value
            frmPurchaseOrderEdit.txtAddress.Text = dgrdPurchaseOrder.Item(5, index).Value
            frmPurchaseOrderEdit.txtDescription.Text = dgrdPurchaseOrder.Item(6, index).Value
            frmPurchaseOrderEdit.ShowDialog()
        Catch ex As Exception
        End Try
    End Sub
End Class
