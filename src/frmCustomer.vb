' Customer screen that lists customers from the typed dataset and shows the clicked customer's
' sales in a collapsible lower panel. It also opens modal add and edit dialogs and lets
' administrators delete a customer. Every handler that runs its own SQL shares one OleDb
' connection and opens it first if it is closed. Clicking a customer row sets Flag, and delete
' will not run until that has happened. The add path works out the next customer number and puts
' it in the add dialog before showing it.
Imports System.Data.OleDb
Public Class frmCustomer
    ''' <summary>
    ''' One connection object lives as long as the form and is shared by the hand-written queries in
    ''' the handlers below.
    ''' </summary>
    Dim conn As New OleDbConnection("Provider=Microsoft.Jet.OLEDB.4.0;Data Source=|DataDirectory|\PharmacyPro12.mdb;Persist Security Info=True;Jet OLEDB:Database Password=YOUR_DATABASE_PASSWORD")
    ''' <summary>
    ''' Reused SQL text buffer that each handler overwrites before use.
    ''' </summary>
    Dim str As String
    ''' <summary>
    ''' Set by a click on the customer grid and cleared after a delete or a cancelled delete. Delete
    ''' refuses to run while it is False.
    ''' </summary>
    Dim Flag As Boolean
    Private Sub frmCustomer_KeyDown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles Me.KeyDown
        'Ctrl+N
        If e.KeyCode = Keys.N And e.Modifiers = Keys.Control Then
            Try
                If conn.State = ConnectionState.Closed Then
                    conn.Open()
                End If
                str = "Select * from Customer"
                Dim da As New OleDbDataAdapter(str, conn)
                Dim dt As New DataTable
                da.Fill(dt)
                ' With no customers yet, numbering starts at 10001.
                If dt.Rows.Count = 0 Then
                    frmCustomersAdd.txtCustomerNo.Text = "10001"
                    frmCustomersAdd.ShowDialog()
                Else
                    str = "Select * from Customer ORDER BY CustomerNo DESC"
                    Dim da1 As New OleDbDataAdapter(str, conn)
                    Dim dt1 As New DataTable

                    da1.Fill(dt1)

                    ' Takes the first column of the top row of the descending sort and adds one.
                    ' For example, a highest value of 10007 puts 10008 in the add dialog.
                    frmCustomersAdd.txtCustomerNo.Text = Val(dt1.Rows(0).Item(0) + 1)


                    frmCustomersAdd.ShowDialog()
                End If
            Catch ex As Exception
                MsgBox(ex.Message, MsgBoxStyle.Critical)
            End Try
        End If
        'Ctrl+C
        If e.KeyCode = Keys.C And e.Modifiers = Keys.Control Then
            If MsgBox("" + frmQuickLaunch.lblUserName.Text + ", Are You Sure To Close " + Me.Text + " ?", MsgBoxStyle.YesNo + MsgBoxStyle.Question) = MsgBoxResult.Yes Then
                Me.Close()
            End If
        End If
    End Sub
    Private Sub frmCustomer_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' Both tables come through the designer table adapters into the typed dataset, not through
        ' conn.
        Me.SalesTableAdapter.Fill(Me.PharmacyPro12DataSet.Sales)
        Me.CustomerTableAdapter.Fill(Me.PharmacyPro12DataSet.Customer)

        ' The sales panel stays hidden until a customer row is clicked.
        SplitContainer1.Panel2Collapsed = True
        ' Delete is offered only when the main form's designation text equals Administrator
        ' exactly. Under VB's default binary comparison, case matters.
        If frmMain.txtdesig.Text = "Administrator" Then
            btnDelete.Visible = True
        Else
            btnDelete.Visible = False
        End If
        Label1.Visible = False
    End Sub

    Private Sub btnAddNew_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnAddNew.Click
        Try
            If conn.State = ConnectionState.Closed Then
                conn.Open()
            End If
            str = "Select * from Customer"
            Dim da As New OleDbDataAdapter(str, conn)
            Dim dt As New DataTable
            da.Fill(dt)
            If dt.Rows.Count = 0 Then
                frmCustomersAdd.txtCustomerNo.Text = "10001"
                frmCustomersAdd.ShowDialog()
            Else
                str = "Select * from Customer ORDER BY CustomerNo DESC"
                Dim da1 As New OleDbDataAdapter(str, conn)
                Dim dt1 As New DataTable

                da1.Fill(dt1)

                frmCustomersAdd.txtCustomerNo.Text = Val(dt1.Rows(0).Item(0) + 1)


                frmCustomersAdd.ShowDialog()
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

    Private Sub dgrdVendors_CellContentClick(ByVal sender As System.Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles dgrdVendors.CellContentClick

    End Sub


    Private Sub dgrdVendors_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles dgrdVendors.Click
        Try
            ' Set before the query runs, so a click counts as a selection for delete even if the
            ' sales lookup then fails.
            Flag = True


            Dim a As Integer
            a = dgrdVendors.CurrentRow.Index
            If conn.State = ConnectionState.Closed Then
                conn.Open()
            End If
            ' This first query only counts the customer's sales, to choose between showing the
            ' sales grid and showing the no-sales label.
            str = "Select * from Sales Where Customer=?"
            Dim da As New OleDbDataAdapter(str, conn)
            ' OleDb binds ? placeholders by position, so the @Customer name is only a label. The
            ' customer key from column 0 is passed as text.
            da.SelectCommand.Parameters.AddWithValue("@Customer", Convert.ToString(dgrdVendors.Item(0, a).Value))
            Dim dt As New DataTable
            da.Fill(dt)
            If dt.Rows.Count = 0 Then

                dgrdSalesInvoice.Visible = False
                Label1.Visible = True
            Else
                ' Runs the same query again into a DataSet whose first table becomes the grid's
                ' data source.
                Dim da1 As New OleDbDataAdapter("Select * from Sales where Customer=?", conn)
                da1.SelectCommand.Parameters.AddWithValue("@Customer", Convert.ToString(dgrdVendors.Item(0, a).Value))
                Dim ds As New DataSet
                da1.Fill(ds, "Sales")
                dgrdSalesInvoice.Visible = True
                Label1.Visible = False
                dgrdSalesInvoice.DataSource = ds.Tables(0)
            End If


        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.Critical)
        End Try
        ' Sits outside the Try, so the sales panel opens even after an error.
        SplitContainer1.Panel2Collapsed = False
    End Sub

    Private Sub Timer1_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Timer1.Tick
        ' Resetting to 0 and then adding 10 leaves the value at 10 on every tick. The first tick
        ' therefore always expands Expando1 and stops the timer.
        ProgressBar1.Value = 0
        ProgressBar1.Value += 10
        If ProgressBar1.Value = 10 Then
            Expando1.Collapsed = False
            Timer1.Stop()
        End If
    End Sub


    Private Sub dgrdSalesInvoice_CellContentClick(ByVal sender As System.Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles dgrdSalesInvoice.CellContentClick

    End Sub

    Private Sub dgrdSalesInvoice_DoubleClick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles dgrdSalesInvoice.DoubleClick
        ' A double click on the sales grid, or on the split container below, collapses the panel
        ' again.
        SplitContainer1.Panel2Collapsed = True
    End Sub

    Private Sub SplitContainer1_DoubleClick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles SplitContainer1.DoubleClick
        SplitContainer1.Panel2Collapsed = True
    End Sub

    Private Sub SplitContainer1_Panel2_Paint(ByVal sender As System.Object, ByVal e As System.Windows.Forms.PaintEventArgs) Handles SplitContainer1.Panel2.Paint

    End Sub

    Private Sub dgrdVendors_DoubleClick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles dgrdVendors.DoubleClick
        Try
            Dim a As Integer
            a = dgrdVendors.CurrentRow.Index
            ' Indexes 0 to 4 follow the designer column order, so reordering the columns sends
            ' values into the wrong fields. Any exception here is reported, and the edit dialog
            ' does not open.
            frmCustomersEdit.txtCustomerNo.Text = dgrdVendors.Item(0, a).Value
            ' Number and name are assigned without Convert.ToString, so a DBNull in either cell
            ' throws an exception and is caught below.
            frmCustomersEdit.txtCustomerName.Text = dgrdVendors.Item(1, a).Value
            frmCustomersEdit.txtAddress.Text = Convert.ToString(dgrdVendors.Item(2, a).Value)
            frmCustomersEdit.txtCity.Text = Convert.ToString(dgrdVendors.Item(3, a).Value)
            frmCustomersEdit.txtPhoneNo.Text = Convert.ToString(dgrdVendors.Item(4, a).Value)
            frmCustomersEdit.ShowDialog()
        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.Critical)
        End Try

    End Sub

    Private Sub btnDelete_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnDelete.Click
        Try
            ' Flag is only True after a customer grid click.
            If Flag = True Then
                If conn.State = ConnectionState.Closed Then
                    conn.Open()
                End If
                If MsgBox("Are You Sure To Delete Selected Record?", MsgBoxStyle.YesNo + MsgBoxStyle.Question) = MsgBoxResult.Yes Then
                    Dim a As Integer
                    ' Uses whichever row is current at the moment of deletion, not a row saved
                    ' when the click set Flag.
                    a = dgrdVendors.CurrentRow.Index

                    str = "Delete From Customer Where CustomerNo=?"
                    Dim cmd As New OleDbCommand(str, conn)
                    cmd.Parameters.AddWithValue("@CustomerNo", Convert.ToString(dgrdVendors.Item(0, a).Value))
                    cmd.ExecuteNonQuery()
                    ' Only delete and closing the form close the connection. The other handlers
                    ' reopen it if it is closed and leave it open.
                    conn.Close()
                    MsgBox("Selected Record Deleted Successfully!", MsgBoxStyle.Information)
                    ' Refills the dataset from the database so the grid no longer shows the
                    ' deleted customer. Clearing Flag means another delete needs a fresh click.
                    Me.CustomerTableAdapter.Fill(Me.PharmacyPro12DataSet.Customer)
                    Flag = False
                Else
                    ' On cancel Flag is still cleared, so retrying the delete also needs a new row
                    ' click.
                    MsgBox("Delete Processm Cancelled By User!", MsgBoxStyle.Exclamation)
                    Flag = False
                End If
            Else
                MsgBox("No Record Selected", MsgBoxStyle.Critical)
            End If
        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.Critical)
        End Try
    End Sub

    Private Sub frmCustomer_FormClosed(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosedEventArgs) Handles Me.FormClosed
        ' Releases the shared connection whenever the form closes, however it was opened.
        conn.Close()
    End Sub
End Class
