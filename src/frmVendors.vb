' Lists vendors in a grid, filters them by name or city, and opens a second panel with a clicked
' vendor's purchase invoices and purchase orders. Before the add dialog opens, a new vendor is
' proposed the number after the highest existing VendorNo. A double-click copies the row into the
' edit dialog. Deleting needs a row click first, because that click sets Flag, which a delete, a
' filter or Show All clears again. Printing uses its own connection and passes a two-table DataSet
' to a report in a viewer form.
Imports System.Data.OleDb
Public Class frmVendors
    ''' <summary>
    ''' One connection serves every handler here. Each handler opens it only if it is closed; only
    ''' the delete path and closing the form close it again, so it usually stays open between events.
    ''' </summary>
    Dim conn As New OleDbConnection("Provider=Microsoft.Jet.OLEDB.4.0;Data Source=|DataDirectory|\PharmacyPro12.mdb;Persist Security Info=True;Jet OLEDB:Database Password=DB_PASSWORD_PLACEHOLDER")
    ''' <summary>
    ''' Holds the SQL text of whichever handler ran last. Each handler assigns it before using it,
    ''' so no value carries over from one event to the next.
    ''' </summary>
    Dim str As String

    ''' <summary>
    ''' Set when a vendor row is clicked and cleared after any delete attempt or when the grid's data
    ''' is replaced. Delete refuses to run
    ''' unless it is set.
    ''' </summary>
    Dim Flag As Boolean
    ''' <summary>
    ''' Ctrl+N repeats the btnAddNew_Click steps to propose a vendor number and open the add dialog.
    ''' Ctrl+C asks for confirmation before closing, the same as btnClose.
    ''' </summary>
    Private Sub frmVendors_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles MyBase.KeyDown
        If e.KeyCode = Keys.N And e.Modifiers = Keys.Control Then
            Try
                If conn.State = ConnectionState.Closed Then
                    conn.Open()
                End If
                str = "Select * from Vendor"
                Dim adp As New OleDb.OleDbDataAdapter(str, conn)
                Dim dt As New DataTable
                adp.Fill(dt)

                ' When the Vendor table is empty, numbering starts at 10001.
                If dt.Rows.Count = 0 Then
                    frmVendorsAdd.txtVendorNo.Text = "10001"
                    frmVendorsAdd.ShowDialog()
                Else

                    str = "Select * from Vendor ORDER BY VendorNo DESC"
                    Dim adp1 As New OleDb.OleDbDataAdapter(str, conn)
                    Dim dt1 As New DataTable
                    adp1.Fill(dt1)
                    ' After the descending sort, the first column of the top row holds the highest
                    ' VendorNo, so a highest value of 10007 proposes 10008.
                    frmVendorsAdd.txtVendorNo.Text = Val(dt1.Rows(0).Item(0) + 1)

                    frmVendorsAdd.ShowDialog()
                End If
            Catch ex As Exception
                MsgBox(ex.Message, MsgBoxStyle.Critical)
            End Try
        End If
        If e.KeyCode = Keys.C And e.Modifiers = Keys.Control Then
            If MsgBox("" + frmQuickLaunch.lblUserName.Text + ", Are You Sure To Close " + Me.Text + " ?", MsgBoxStyle.YesNo + MsgBoxStyle.Question) = MsgBoxResult.Yes Then
                Me.Close()
            End If
        End If
    End Sub

    Private Sub frmVendors_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

        ' Loads the designer-bound typed dataset. Filters and Show All later replace this binding
        ' with plain DataTables.
        Me.VendorTableAdapter.Fill(Me.PharmacyPro12DataSet.Vendor)

        ' The detail panel stays hidden until a vendor row is clicked.
        Me.SplitContainer1.Panel2Collapsed = True

        ' Only the designation text "Administrator" on the main form shows the Delete button.
        If frmMain.txtdesig.Text = "Administrator" Then
            Me.btnDelete.Visible = True
        Else
            Me.btnDelete.Visible = False
        End If
        ' Label1 and Label2 stay hidden until a vendor click finds no invoices or no orders,
        ' respectively.
        Me.Label1.Visible = False
        Me.Label2.Visible = False

    End Sub

    Private Sub frmVendors_FormClosed(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosedEventArgs) Handles MyBase.FormClosed
        ' Other handlers may have left the shared connection open or closed. Calling Close on an
        ' already closed connection does nothing.
        conn.Close()
    End Sub

    Private Sub Timer1_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Timer1.Tick
        ' Resetting to 0 and then adding 10 always gives 10, so the first tick expands Expando1
        ' and stops the timer.
        ProgressBar1.Value = 0
        ProgressBar1.Value = ProgressBar1.Value + 10
        If ProgressBar1.Value = 10 Then
            Expando1.Collapsed = False
            Timer1.Stop()
        End If
    End Sub

    Private Sub btnAddNew_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnAddNew.Click
        Try
            If conn.State = ConnectionState.Closed Then
                conn.Open()
            End If
            str = "Select * from Vendor"
            Dim adp As New OleDb.OleDbDataAdapter(str, conn)
            Dim dt As New DataTable
            adp.Fill(dt)

            ' An empty Vendor table starts numbering at 10001. Otherwise the top row of the
            ' descending query gives the highest number, plus one.
            If dt.Rows.Count = 0 Then
                frmVendorsAdd.txtVendorNo.Text = "10001"
                frmVendorsAdd.ShowDialog()
            Else

                str = "Select * from Vendor ORDER BY VendorNo DESC"
                Dim adp1 As New OleDb.OleDbDataAdapter(str, conn)
                Dim dt1 As New DataTable
                adp1.Fill(dt1)
                frmVendorsAdd.txtVendorNo.Text = Val(dt1.Rows(0).Item(0) + 1)

                frmVendorsAdd.ShowDialog()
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

            ' Flag is set before any query runs, so Delete is armed for this row even if both
            ' lookups below fail.
            Flag = True
            Dim index As Integer
            index = dgrdVendors.CurrentRow.Index
            If conn.State = ConnectionState.Closed Then
                conn.Open()
            End If
            ' The vendor key is the first grid cell as text. It is matched against Purchase.Vendor
            ' here and against PurchaseOrder.VendorNo below.
            str = "Select * from Purchase Where Vendor=?"
            Dim ad As New OleDbDataAdapter(str, conn)
            ad.SelectCommand.Parameters.AddWithValue("?", Convert.ToString(dgrdVendors.Item(0, index).Value))
            Dim dt As New DataTable
            ad.Fill(dt)
            ' The first query only decides visibility. When rows exist, a second adapter runs the
            ' same query again to fill the DataSet that is bound to the grid.
            If dt.Rows.Count = 0 Then
                dgrdPurchaseInvoice.Visible = False
                Label1.Visible = True

            Else
                Dim adp As New OleDbDataAdapter("Select * from purchase where Vendor=?", conn)
                adp.SelectCommand.Parameters.AddWithValue("?", Convert.ToString(dgrdVendors.Item(0, index).Value))
                Dim ds As New DataSet
                adp.Fill(ds, "Purchase")
                dgrdPurchaseInvoice.Visible = True
                Label1.Visible = False
                dgrdPurchaseInvoice.DataSource = ds.Tables(0)
            End If
        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.Critical)
        End Try
        ' This second Try block lets the order lookup run even after the invoice lookup fails.
        ' Each failure shows its own message, so a missing current row produces two messages.
        Try

            Dim index As Integer
            index = dgrdVendors.CurrentRow.Index
            If conn.State = ConnectionState.Closed Then
                conn.Open()
            End If
            str = "Select * from PurchaseOrder Where VendorNo=?"
            Dim ad As New OleDbDataAdapter(str, conn)
            ad.SelectCommand.Parameters.AddWithValue("?", Convert.ToString(dgrdVendors.Item(0, index).Value))
            Dim dt As New DataTable
            ad.Fill(dt)
            If dt.Rows.Count = 0 Then
                dgrdPurchaseOrder.Visible = False
                Label2.Visible = True

            Else
                Dim adp As New OleDbDataAdapter("Select * from PurchaseOrder where VendorNo=?", conn)
                adp.SelectCommand.Parameters.AddWithValue("?", Convert.ToString(dgrdVendors.Item(0, index).Value))
                Dim ds As New DataSet
                adp.Fill(ds, "PurchaseOrder")
                dgrdPurchaseOrder.Visible = True
                Label2.Visible = False
                dgrdPurchaseOrder.DataSource = ds.Tables(0)
            End If
        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.Critical)
        End Try

        ' The panel opens even if both lookups failed, showing whatever state the grids and labels
        ' were left in.
        Me.SplitContainer1.Panel2Collapsed = False
    End Sub

    ''' <summary>
    ''' Grid columns are read by position in designer order: VendorNo, VendorName, Address, City,
    ''' PhoneNo, Amount. An error, such as a DBNull cell, ends the handler with a message and the
    ''' edit dialog does not open.
    ''' </summary>
    Private Sub dgrdVendors_DoubleClick(ByVal sender As Object, ByVal e As System.EventArgs) Handles dgrdVendors.DoubleClick
        Try
            Dim index As Integer
            index = dgrdVendors.CurrentRow.Index
            ' A non-string cell value is converted to the TextBox text through late binding. If a
            ' conversion fails, the dialog never opens.
            frmVendorsEdit.txtVendorNo.Text = dgrdVendors.Item(0, index).Value
            frmVendorsEdit.txtVendorName.Text = dgrdVendors.Item(1, index).Value
            frmVendorsEdit.txtAddress.Text = dgrdVendors.Item(2, index).Value
            frmVendorsEdit.txtCity.Text = dgrdVendors.Item(3, index).Value
            frmVendorsEdit.txtPhoneNo.Text = dgrdVendors.Item(4, index).Value
            frmVendorsEdit.txtBalAmount.Text = dgrdVendors.Item(5, index).Value


            frmVendorsEdit.ShowDialog()

        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.Critical)
        End Try
    End Sub

    Private Sub dgrdPurchaseInvoice_CellContentClick(ByVal sender As System.Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles dgrdPurchaseInvoice.CellContentClick


    End Sub

    Private Sub dgrdPurchaseInvoice_DoubleClick(ByVal sender As Object, ByVal e As System.EventArgs) Handles dgrdPurchaseInvoice.DoubleClick
        ' Double-clicking the invoice grid hides the detail panel again. The next vendor click
        ' reopens it.
        Me.SplitContainer1.Panel2Collapsed = True
    End Sub

    Private Sub btnDelete_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnDelete.Click
        Try
            ' Flag is set only by a vendor row click, so any filter, Show All or earlier delete in
            ' between forces a new click before this can run.
            If Flag = True Then
                If conn.State = ConnectionState.Closed Then
                    conn.Open()
                End If
                If MsgBox("Are You Sure To Delete Selected Record?", MsgBoxStyle.YesNo + MsgBoxStyle.Question) = MsgBoxResult.Yes Then
                    Dim index As Integer
                    index = dgrdVendors.CurrentRow.Index
                    str = "Delete From Vendor Where VendorNo=?"
                    Dim cmd As OleDbCommand = New OleDbCommand(str, conn)
                    ' The key bound to the parameter is the first cell of the current row as text,
                    ' the same key the detail lookups use.
                    cmd.Parameters.AddWithValue("?", Convert.ToString(dgrdVendors.Item(0, index).Value))
                    cmd.ExecuteNonQuery()
                    ' Closes the shared connection. Later handlers reopen it through their own
                    ' state checks.
                    conn.Close()
                    MsgBox("Selected Record Deleted Successfully!", MsgBoxStyle.Information)
                    ' This refills the bound dataset. If a filter or Show All has replaced the
                    ' grid's DataSource, the deleted row is removed from that table as well.
                    If TypeOf dgrdVendors.DataSource Is DataTable Then
                        CType(dgrdVendors.CurrentRow.DataBoundItem, DataRowView).Delete()
                    End If
                    Me.VendorTableAdapter.Fill(Me.PharmacyPro12DataSet.Vendor)
                    ' Flag is cleared whether the user confirms or cancels. An exception skips
                    ' both branches and leaves Flag set.
                    Flag = False
                Else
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

    Private Sub txtUSerName_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtUSerName.Click


    End Sub

    Private Sub txtUSerName_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtUSerName.TextChanged
        Try
            If conn.State = ConnectionState.Closed Then
                conn.Open()
            End If
            ' The text is wrapped in % wildcards, so typing "med" matches any VendorName
            ' containing "med". Empty text becomes "%%", which matches every non-null name.
            Dim adp As New OleDbDataAdapter("Select * from Vendor where VendorName LIKE ?", conn)
            adp.SelectCommand.Parameters.AddWithValue("?", "%" + txtUSerName.Text + "%")
            Dim ds As New DataSet
            adp.Fill(ds, "Vendor")
            ' Binding a new table replaces the current grid source, and clearing Flag below means
            ' a new row click is needed before deleting.
            dgrdVendors.DataSource = ds.Tables(0)
            Flag = False
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    Private Sub txtFullName_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtFullName.Click

    End Sub

    Private Sub txtFullName_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtFullName.TextChanged
        Try
            If conn.State = ConnectionState.Closed Then
                conn.Open()
            End If
            ' Despite the TextBox name, this filter matches on City, using the same wildcard
            ' wrapping as the name filter.
            Dim adp As New OleDbDataAdapter("Select * from Vendor where City LIKE ?", conn)
            adp.SelectCommand.Parameters.AddWithValue("?", "%" + txtFullName.Text + "%")
            Dim ds As New DataSet
            adp.Fill(ds, "Vendor")
            dgrdVendors.DataSource = ds.Tables(0)
            Flag = False
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    Private Sub btnShowAll_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnShowAll.Click
        Try
            If conn.State = ConnectionState.Closed Then
                conn.Open()
            End If
            ' Re-reads every vendor into a plain DataTable instead of refilling the typed dataset.
            ' The grid then stays bound to this table until another filter or reload.
            Dim adp As New OleDbDataAdapter("Select * from Vendor", conn)
            Dim ds As New DataSet
            adp.Fill(ds, "Vendor")
            dgrdVendors.DataSource = ds.Tables(0)
            Flag = False
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    Private Sub dgrdPurchaseOrder_CellContentClick(ByVal sender As System.Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles dgrdPurchaseOrder.CellContentClick


    End Sub

    Private Sub dgrdPurchaseOrder_DoubleClick(ByVal sender As Object, ByVal e As System.EventArgs) Handles dgrdPurchaseOrder.DoubleClick
        Me.SplitContainer1.Panel2Collapsed = True
    End Sub

    Private Sub PrintAllToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PrintAllToolStripMenuItem.Click
        Try

            ' This local str and the Using conn shadow the form's fields. The shared connection is
            ' never touched here, and Using disposes this one even when an exception skips the
            ' Close below.
            Dim str As String = "Provider=Microsoft.Jet.OLEDB.4.0;Data Source=|DataDirectory|\PharmacyPro12.mdb;Persist Security Info=True;Jet OLEDB:Database Password=DB_PASSWORD_PLACEHOLDER"
            Using conn As OleDbConnection = New OleDbConnection(str)
            Dim da, da1 As OleDbDataAdapter
            Dim ds As New DataSet
            Dim sqlQuery As String
            conn.Open()

            sqlQuery = "SELECT * FROM Vendor"
            da = New OleDbDataAdapter(sqlQuery, conn)
            da.Fill(ds, "Vendor")
            ' The StoreInfo row is chosen by the company name shown on the main form. A name that
            ' matches no row leaves that table empty.
            sqlQuery = "SELECT * FROM StoreInfo where StoreName= ?"
            da1 = New OleDbDataAdapter(sqlQuery, conn)
            da1.SelectCommand.Parameters.AddWithValue("?", frmMain.lblCompanyName.Text)
            ' Both tables go into one DataSet under the names Vendor and StoreInfo, which is the
            ' form the report receives them in.
            da1.Fill(ds, "StoreInfo")


            Dim rep As rptVendor = New rptVendor()
            ' The DataSet is fully filled before it reaches the report, so the report does not
            ' read through this connection when the viewer is shown.
            rep.SetDataSource(ds)
            frmReportsViewer.CrystalReportViewer1.ReportSource = rep
            ' The viewer opens as an MDI child of the main form and is shown without blocking, so
            ' this handler returns right after.
            frmReportsViewer.MdiParent = frmMain
            frmReportsViewer.Show()
            conn.Close()
            End Using
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub
End Class
