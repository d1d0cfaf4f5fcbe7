' A pick-list dialog that lets the user filter the Items table and copy one row into the
' frmDamageStockAdd form. Each of the four filter text boxes runs its own LIKE query on a single
' column and rebinds the grid to the new result. A single click on the grid sets Flag, which the
' Select button requires, while a double-click copies the row without that check. Both copy paths
' read cells by column position and then close the form, and closing the form also closes the
' connection that the handlers open when they need it. A toolbar button opens the item-add dialog,
' subject to a row-count check when SL.isRegistered is false.
Imports System.Data.OleDb
Public Class frmDamageStockAddSelectItem
    ''' <summary>
    ''' Every query handler shares this one connection, and each opens it only if it is closed.
    ''' </summary>
    Dim conn As New OleDb.OleDbConnection("Provider=Microsoft.Jet.OLEDB.4.0;Data Source=|DataDirectory|\PharmacyPro12.mdb;Persist Security Info=True;Jet OLEDB:Database Password=YOUR_DB_PASSWORD")
    Dim str As String
    ''' <summary>
    ''' Set True by any click on the grid and never reset here, so it shows only that the grid was
    ''' clicked at some point, not that a row is current.
    ''' </summary>
    Dim Flag As Boolean
    Private Sub frmDamageStockAddSelectItem_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

        ' Fills the unfiltered list once; the first filter keystroke replaces the grid's
        ' DataSource with a fresh table.
        Me.ItemsTableAdapter.Fill(Me.PharmacyPro12DataSet.Items)

    End Sub

    Private Sub frmDamageStockAddSelectItem_FormClosed(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosedEventArgs) Handles MyBase.FormClosed
        conn.Close()
    End Sub

    Private Sub txtItemType_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles _
        txtItemType.Click

    End Sub

    Private Sub txtItemNo_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtItemNo.Click

    End Sub

    Private Sub txtItemNo_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles _
        txtItemNo.TextChanged
        Try
            If conn.State = ConnectionState.Closed Then
                conn.Open()
            End If
            ' The "?" placeholder is bound by position, so the typed text never becomes part of
            ' the SQL.
            Dim adp As New OleDbDataAdapter("Select * from Items where ItemNo LIKE ?", conn)
            ' Wrapping the text in % gives a substring match: "01" matches ItemNo "1010". An empty
            ' box gives "%%", which lists every row whose ItemNo is not null.
            adp.SelectCommand.Parameters.AddWithValue("?", "%" & txtItemNo.Text & "%")
            Dim ds As New DataSet
            adp.Fill(ds, "Items")
            ' Each keystroke builds a new DataSet and rebinds the grid, so the columns follow the
            ' layout returned by Select *.
            dgrdItems.DataSource = ds.Tables(0)
        Catch ex As Exception
            MsgBox(ex.Message, vbCritical)
        End Try
    End Sub

    Private Sub txtItemName_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtItemName.Click

    End Sub

    Private Sub txtItemName_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles _
        txtItemName.TextChanged
        Try
            If conn.State = ConnectionState.Closed Then
                conn.Open()
            End If
            ' The filters work alone, so typing here ignores whatever is in the other filter
            ' boxes.
            Dim adp As New OleDbDataAdapter("Select * from Items where MedicineName LIKE ?", conn)
            adp.SelectCommand.Parameters.AddWithValue("?", "%" & txtItemName.Text & "%")
            Dim ds As New DataSet
            adp.Fill(ds, "Items")
            dgrdItems.DataSource = ds.Tables(0)
        Catch ex As Exception
            MsgBox(ex.Message, vbCritical)
        End Try
    End Sub

    Private Sub txtItemType_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles _
        txtItemType.TextChanged
        Try
            If conn.State = ConnectionState.Closed Then
                conn.Open()
            End If
            ' This is the same substring filter, applied to ItemTypes.
            Dim adp As New OleDbDataAdapter("Select * from Items where ItemTypes LIKE ?", conn)
            adp.SelectCommand.Parameters.AddWithValue("?", "%" & txtItemType.Text & "%")
            Dim ds As New DataSet
            adp.Fill(ds, "Items")
            dgrdItems.DataSource = ds.Tables(0)
        Catch ex As Exception
            MsgBox(ex.Message, vbCritical)
        End Try
    End Sub

    Private Sub txtManufacturer_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles _
        txtManufacturer.Click

    End Sub

    Private Sub txtManufacturer_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles _
        txtManufacturer.TextChanged
        Try
            If conn.State = ConnectionState.Closed Then
                conn.Open()
            End If
            ' This is the same substring filter, applied to ManufacturerName.
            Dim adp As New OleDbDataAdapter("Select * from Items where ManufacturerName LIKE ?", conn)
            adp.SelectCommand.Parameters.AddWithValue("?", "%" & txtManufacturer.Text & "%")
            Dim ds As New DataSet
            adp.Fill(ds, "Items")
            dgrdItems.DataSource = ds.Tables(0)
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    Private Sub dgrdItems_CellContentClick(ByVal sender As System.Object, _
            ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles _
            dgrdItems.CellContentClick

    End Sub

    Private Sub dgrdItems_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles dgrdItems.Click
        Flag = True
    End Sub
    Private Sub dgrdItems_DoubleClick(ByVal sender As Object, ByVal e As System.EventArgs) Handles dgrdItems.DoubleClick
        Try
            ' If no row is current or a copied cell holds DBNull, the error is shown to the user
            ' and this form stays open.
            Dim r As Integer = dgrdItems.CurrentRow.Index
            ' The cell indexes 0, 3, 6, 8 and 10 depend on the column order of Items as returned
            ' by Select *, and each Value is converted to text when it is assigned.
            frmDamageStockAdd.txtItemNo.Text = dgrdItems.Item(0, r).Value
            frmDamageStockAdd.txtMEdicineName.Text = dgrdItems.Item(3, r).Value
            frmDamageStockAdd.txtCOstPrice.Text = dgrdItems.Item(6, r).Value
            frmDamageStockAdd.txtQtyAvailable.Text = dgrdItems.Item(8, r).Value
            frmDamageStockAdd.txtStockValue.Text = dgrdItems.Item(10, r).Value
            ' Closing raises FormClosed, which closes the shared connection.
            Me.Close()
        Catch ex As Exception
            MsgBox(ex.Message, vbCritical)
        End Try

    End Sub

    Private Sub btnSelect_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnSelect.Click
        If Flag = True Then
            Try
                ' CurrentRow can still be Nothing even when Flag is set; the resulting error is
                ' caught and shown below.
                Dim r As Integer = dgrdItems.CurrentRow.Index
                frmDamageStockAdd.txtItemNo.Text = dgrdItems.Item(0, r).Value
                frmDamageStockAdd.txtMEdicineName.Text = dgrdItems.Item(3, r).Value
                frmDamageStockAdd.txtCOstPrice.Text = dgrdItems.Item(6, r).Value
                frmDamageStockAdd.txtQtyAvailable.Text = dgrdItems.Item(8, r).Value
                frmDamageStockAdd.txtStockValue.Text = dgrdItems.Item(10, r).Value
                Me.Close()
            Catch ex As Exception
                MsgBox(ex.Message, vbCritical)
            End Try

        Else
            MsgBox("Please Select Record First!", vbCritical)
        End If
    End Sub

    Private Sub btnClose_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnClose.Click
        ' The prompt starts with the user name from frmQuickLaunch, for example "Ann, Are You Sure
        ' To Close Select Item ?".
        If MsgBox("" + frmQuickLaunch.lblUserName.Text + ", Are You Sure To Close " + Me.Text + " ?", MsgBoxStyle.YesNo + MsgBoxStyle.Question) = MsgBoxResult.Yes Then
            Me.Close()
        End If
    End Sub

    Private Sub ToolStripButton1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles _
        ToolStripButton1.Click
        Try
            If conn.State = ConnectionState.Closed Then
                conn.Open()
            End If
            str = "Select * from Items"
            Dim adp2 As New OleDb.OleDbDataAdapter(str, conn)
            Dim dt2 As New DataTable
            adp2.Fill(dt2)
            ' Registered installs go straight to the add dialog; otherwise the code counts the
            ' rows in Items first.
            If SL.isRegistered = True Then
                ' ShowDialog blocks until the add dialog closes, and the grid here is not refilled
                ' afterwards.
                frmItemsInStockAdd.ShowDialog()
            Else
                str = "Select * from Items"
                Dim adp3 As New OleDb.OleDbDataAdapter(str, conn)
                Dim dt3 As New DataTable
                adp3.Fill(dt3)
                ' With 5 rows the add dialog opens; with 6 or more, the message appears and the
                ' activation dialog opens instead.
                If dt3.Rows.Count >= 6 Then
                    MsgBox("You Cannot Add More Than 5 Items in Trial. Please Activate..", vbCritical)
                    frmActivate.ShowDialog()
                Else
                    frmItemsInStockAdd.ShowDialog()
                End If
            End If
        Catch ex As Exception
            MsgBox(ex.Message, vbCritical)
        End Try
    End Sub
End Class
