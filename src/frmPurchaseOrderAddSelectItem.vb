' A dialog for picking a stock item for a purchase order, with four text boxes that each re-query
' the Items table as the user types and show the matches in the grid. A choice made by
' double-clicking a row, or by clicking a row and then Select, copies the item number and name
' into frmPurchaseOrderAdd, moves focus to its order quantity box and closes this dialog. All
' queries share the one connection field, which is closed in FormClosed. A toolbar button opens
' the add-item form, or the activation form when the registration check fails and six or more
' items already exist.
Imports System.Data.OleDb
Imports System.Data

Public Class frmPurchaseOrderAddSelectItem
    ''' <summary>
    ''' All four filters share this one connection. It is opened on first use and then left open
    ''' until the form closes; each handler opens it only if it is closed.
    ''' </summary>
    Dim conn As New OleDb.OleDbConnection("Provider=Microsoft.Jet.OLEDB.4.0;Data Source=|DataDirectory|\PharmacyPro12.mdb;Persist Security Info=True;Jet OLEDB:Database Password=<db-password>")
    ''' <summary>
    ''' Holds the query text for the toolbar handler only; the filter handlers build their SQL
    ''' inline.
    ''' </summary>
    Dim str As String
    ''' <summary>
    ''' Set by a click on the grid and never cleared while the form is open; btnSelect_Click refuses
    ''' to act until it is set.
    ''' </summary>
    Dim Flag As Boolean
    Private Sub frmPurchaseOrderAddSelectItem_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' Fills the typed data set's Items table; each filter handler later replaces the grid's
        ' DataSource with a table of its own.
        Me.ItemsTableAdapter.Fill(Me.PharmacyPro12DataSet.Items)

    End Sub

    Private Sub txtItemType_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtItemType.Click

    End Sub

    Private Sub txtItemNo_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtItemNo.Click

    End Sub

    Private Sub txtItemNo_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtItemNo.TextChanged
        Try


            If conn.State = ConnectionState.Closed Then
                conn.Open()
            End If
            ' Jet takes positional ? placeholders, so the name given to AddWithValue is ignored
            ' and only the order counts. The typed text goes in as a parameter wrapped in %, so
            ' "12" becomes "%12%" and also matches "A120". An empty box gives "%%", which returns
            ' every row whose ItemNo is not null.
            Dim da As New OleDb.OleDbDataAdapter("Select * from Items where ItemNo LIKE ?", conn)
            da.SelectCommand.Parameters.AddWithValue("?", "%" & txtItemNo.Text & "%")
            Dim ds As New DataSet
            da.Fill(ds, "Items")
            ' Each keystroke builds a new DataSet and rebinds the grid, so the filters do not
            ' combine: only the box edited last decides the rows.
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
            ' Same pattern as the item number filter, matched against MedicineName.
            Dim da As New OleDb.OleDbDataAdapter("Select * from Items where MedicineName LIKE ?", conn)
            da.SelectCommand.Parameters.AddWithValue("?", "%" & txtItemName.Text & "%")
            Dim ds As New DataSet
            da.Fill(ds, "Items")
            dgrdItems.DataSource = ds.Tables(0)

        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.Critical)
        End Try
    End Sub

    Private Sub txtItemType_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtItemType.TextChanged
        Try


            If conn.State = ConnectionState.Closed Then
                conn.Open()
            End If
            ' Same pattern, matched against the ItemTypes column.
            Dim da As New OleDb.OleDbDataAdapter("Select * from Items where ItemTypes LIKE ?", conn)
            da.SelectCommand.Parameters.AddWithValue("?", "%" & txtItemType.Text & "%")
            Dim ds As New DataSet
            da.Fill(ds, "Items")
            dgrdItems.DataSource = ds.Tables(0)

        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.Critical)
        End Try
    End Sub

    Private Sub txtManufacturer_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtManufacturer.Click

    End Sub

    Private Sub txtManufacturer_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtManufacturer.TextChanged
        Try


            If conn.State = ConnectionState.Closed Then
                conn.Open()
            End If
            Dim da As New OleDb.OleDbDataAdapter("Select * from Items where ManufacturerName LIKE ?", conn)
            da.SelectCommand.Parameters.AddWithValue("?", "%" & txtManufacturer.Text & "%")
            Dim ds As New DataSet
            da.Fill(ds, "Items")
            dgrdItems.DataSource = ds.Tables(0)

        Catch ex As Exception
            ' Unlike the other three filters, errors here are shown without the critical icon.
            MsgBox(ex.Message, MsgBoxStyle.OkOnly)
        End Try
    End Sub

    Private Sub dgrdItems_CellContentClick(ByVal sender As System.Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles dgrdItems.CellContentClick

    End Sub

    Private Sub dgrdItems_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles dgrdItems.Click
        Flag = True
    End Sub


    Private Sub dgrdItems_DoubleClick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles dgrdItems.DoubleClick
        Try

            ' If the grid is empty, CurrentRow is Nothing. The error is shown and the dialog stays
            ' open.
            Dim i As Integer = dgrdItems.CurrentRow.Index
            ' Columns are read by position, 0 for the item number and 3 for the name, so
            ' reordering the grid's columns changes what is copied. A null cell cannot be
            ' converted to text, and that error lands in the Catch.
            frmPurchaseOrderAdd.txtItemNo.Text = dgrdItems.Item(0, i).Value
            frmPurchaseOrderAdd.txtMEdicineName.Text = dgrdItems.Item(3, i).Value

            ' Focus is moved on the calling form before this dialog closes, so the user can enter
            ' the quantity next.
            frmPurchaseOrderAdd.txtOrderQty.Select()
            Me.Close()

        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.Critical)
        End Try
    End Sub

    Private Sub btnSelect_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnSelect.Click
        ' Both checks are needed: Flag shows the user clicked the grid, and CurrentRow is Nothing
        ' when the filter left no rows.
        If Flag = True AndAlso dgrdItems.CurrentRow IsNot Nothing Then
            Try

                Dim i As Integer = dgrdItems.CurrentRow.Index
                frmPurchaseOrderAdd.txtItemNo.Text = dgrdItems.Item(0, i).Value
                frmPurchaseOrderAdd.txtMEdicineName.Text = dgrdItems.Item(3, i).Value

                frmPurchaseOrderAdd.txtOrderQty.Select()
                Me.Close()

            Catch ex As Exception
                MsgBox(ex.Message, MsgBoxStyle.Critical)
            End Try
        Else
            MsgBox("Please Select Record First!", MsgBoxStyle.Critical)
        End If
    End Sub

    Private Sub btnClose_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnClose.Click
        ' The prompt is addressed to the user named on frmQuickLaunch; answering No leaves the
        ' dialog open.
        If MsgBox("" & frmQuickLaunch.lblUserName.Text & _
        ", Are You Sure To Close " + Me.Text + " ?", MsgBoxStyle.YesNo Or MsgBoxStyle.Question) = MsgBoxResult.Yes Then
            Me.Close()
        End If
    End Sub

    Private Sub ToolStripButton1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripButton1.Click
        Try
            If conn.State = ConnectionState.Closed Then
                conn.Open()
            End If
            str = "Select * from Items"
            Dim da As New OleDbDataAdapter(str, conn)
            Dim dt As New DataTable
            da.Fill(dt)

            ' When the registration check fails, the Items table is counted again. For example, 5
            ' rows opens frmItemsInStockAdd, but 6 rows shows the trial message and opens
            ' frmActivate instead.
            If SL.isRegistered = True Then
                frmItemsInStockAdd.ShowDialog()
            Else
                str = "Select * from Items"
                Dim da1 As New OleDbDataAdapter(str, conn)
                Dim dt1 As New DataTable
                da1.Fill(dt1)
                If dt1.Rows.Count >= 6 Then
                    MsgBox("You Cannot Add More Than 5 Items in Trial. Please Activate..", MsgBoxStyle.Critical)
                    frmActivate.ShowDialog()
                Else
                    frmItemsInStockAdd.ShowDialog()
                End If
            End If
        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.Critical)
        End Try
    End Sub

    Private Sub frmPurchaseOrderAddSelectItem_FormClosed(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosedEventArgs) Handles Me.FormClosed
        ' Closing here ends the shared connection. A later use of the same form instance still
        ' works, because each handler reopens the connection when it finds it closed.
        conn.Close()
    End Sub

    
End Class
