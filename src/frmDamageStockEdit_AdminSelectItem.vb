' Lets the user look up a row of the Items table and hand its values to frmDamageStockEdit_Admin.
' Four text boxes each re-query the table with a substring match on one column and rebind the grid
' to the result. All of them share one form-level connection, opened on first use and closed when
' the form closes. A row is taken either by double-clicking the grid or, after at least one click
' on the grid, by pressing Select. Both paths copy the same five cells into the other form's text
' boxes and then close this form.
Imports System.Data.OleDb
Public Class frmDamageStockEdit_AdminSelectItem
    ''' <summary>
    ''' Shared by every filter handler; whichever handler runs first opens it, and it stays open
    ''' until FormClosed.
    ''' </summary>
    Dim conn As New OleDb.OleDbConnection("Provider=Microsoft.Jet.OLEDB.4.0;Data Source=|DataDirectory|\PharmacyPro12.mdb;Persist Security Info=True;Jet OLEDB:Database Password=YOUR_DB_PASSWORD")
    Dim str As String
    Private Sub frmDamageStockEdit_AdminSelectItem_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' The initial load goes through the designer's table adapter into the typed dataset, not
        ' through conn, so conn is still closed after Load.
        Me.ItemsTableAdapter.Fill(Me.PharmacyPro12DataSet.Items)

    End Sub

    Private Sub frmDamageStockEdit_AdminSelectItem_FormClosed(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosedEventArgs) Handles Me.FormClosed
        ' Runs for every way of closing, including the Me.Close calls after a selection, so a
        ' connection opened by any filter is released here.
        conn.Close()
    End Sub

    Private Sub txtItemType_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtItemType.Click

    End Sub

    Private Sub txtItemNo_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtItemNo.Click

    End Sub

    Private Sub txtItemNo_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtItemNo.TextChanged
        Try
            If conn.State = ConnectionState.Closed Then conn.Open()
            ' OleDb parameters are positional, so the single ? takes the one value added below,
            ' whatever name it is given.
            Dim da As New OleDbDataAdapter("Select * from Items where ItemNo LIKE ?", conn)
            ' Wrapping the text in % makes this a contains-match: typing 12 sends %12% and matches
            ' item numbers such as 120 or A512, while clearing the box sends %% and brings back
            ' every row whose ItemNo isn't null.
            da.SelectCommand.Parameters.AddWithValue("@ItemNo", "%" & txtItemNo.Text & "%")
            Dim ds As New DataSet
            da.Fill(ds, "Items")
            ' Each filter builds a fresh DataSet and replaces the grid's source, so the four
            ' filters don't combine; only the box edited last decides what is shown.
            dgrdItems.DataSource = ds.Tables(0)

        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.Critical)
        End Try
    End Sub
    Private Sub txtItemName_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtItemName.Click

    End Sub

    Private Sub txtItemName_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtItemName.TextChanged
        Try
            If conn.State = ConnectionState.Closed Then conn.Open()
            ' Same contains-match as the item-number filter, applied to MedicineName.
            Dim da As New OleDbDataAdapter("Select * from Items where MedicineName LIKE ?", conn)
            da.SelectCommand.Parameters.AddWithValue("@MedicineName", "%" & txtItemName.Text & "%")
            Dim ds As New DataSet
            da.Fill(ds, "Items")
            dgrdItems.DataSource = ds.Tables(0)

        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.Critical)
        End Try
    End Sub

    Private Sub txtItemType_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtItemType.TextChanged
        Try
            If conn.State = ConnectionState.Closed Then conn.Open()
            ' Same contains-match, applied to ItemTypes.
            Dim da As New OleDbDataAdapter("Select * from Items where ItemTypes LIKE ?", conn)
            da.SelectCommand.Parameters.AddWithValue("@ItemTypes", "%" & txtItemType.Text & "%")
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
            If conn.State = ConnectionState.Closed Then conn.Open()
            ' Same contains-match, applied to ManufacturerName.
            Dim da As New OleDbDataAdapter("Select * from Items where ManufacturerName LIKE ?", conn)
            da.SelectCommand.Parameters.AddWithValue("@ManufacturerName", "%" & txtManufacturer.Text & "%")
            Dim ds As New DataSet
            da.Fill(ds, "Items")
            dgrdItems.DataSource = ds.Tables(0)

        Catch ex As Exception
            MsgBox(ex.Message)
        End Try

    End Sub

    Private Sub dgrdItems_CellContentClick(ByVal sender As System.Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles dgrdItems.CellContentClick

    End Sub
    ''' <summary>
    ''' Starts False and becomes True on any click on the grid; nothing in this form sets it back,
    ''' so it only records that the grid has been clicked at least once.
    ''' </summary>
    Dim Flag As Boolean
    Private Sub dgrdItems_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles dgrdItems.Click
        Flag = True
    End Sub

    Private Sub dgrdItems_DoubleClick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles dgrdItems.DoubleClick
        Try
            ' On an empty grid CurrentRow is Nothing, so the user is told and this form stays open
            ' with nothing copied.
            If dgrdItems.CurrentRow Is Nothing Then
                MsgBox("Please Select Record First!", MsgBoxStyle.Critical)
                Exit Sub
            End If
            Dim i As Integer = dgrdItems.CurrentRow.Index
            ' Cell indexes 0, 3, 6, 8 and 10 are grid column positions, so they depend on the
            ' column order the Items query returns; Convert.ToString turns a DBNull cell into an
            ' empty string.
            frmDamageStockEdit_Admin.txtItemNo.Text = Convert.ToString(dgrdItems.Item(0, i).Value)
            frmDamageStockEdit_Admin.txtMEdicineName.Text = Convert.ToString(dgrdItems.Item(3, i).Value)
            frmDamageStockEdit_Admin.txtCOstPrice.Text = Convert.ToString(dgrdItems.Item(6, i).Value)
            frmDamageStockEdit_Admin.txtQtyAvailable.Text = Convert.ToString(dgrdItems.Item(8, i).Value)
            frmDamageStockEdit_Admin.txtStockValue.Text = Convert.ToString(dgrdItems.Item(10, i).Value)
            ' Closing here fires FormClosed, which closes conn.
            Me.Close()

        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.Critical)
        End Try
    End Sub

    Private Sub btnSelect_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnSelect.Click
        ' Requires a prior grid click; without one the user gets the same warning as for an empty
        ' grid, even when a current row exists.
        If Flag = True Then
            Try
                If dgrdItems.CurrentRow Is Nothing Then
                    MsgBox("Please Select Record First!", MsgBoxStyle.Critical)
                    Exit Sub
                End If
                ' The copy below repeats the double-click handler cell for cell, so any change to
                ' the column positions must be made in both places.
                Dim i As Integer = dgrdItems.CurrentRow.Index
                frmDamageStockEdit_Admin.txtItemNo.Text = Convert.ToString(dgrdItems.Item(0, i).Value)
                frmDamageStockEdit_Admin.txtMEdicineName.Text = Convert.ToString(dgrdItems.Item(3, i).Value)
                frmDamageStockEdit_Admin.txtCOstPrice.Text = Convert.ToString(dgrdItems.Item(6, i).Value)
                frmDamageStockEdit_Admin.txtQtyAvailable.Text = Convert.ToString(dgrdItems.Item(8, i).Value)
                frmDamageStockEdit_Admin.txtStockValue.Text = Convert.ToString(dgrdItems.Item(10, i).Value)
                Me.Close()
            Catch ex As Exception
                MsgBox(ex.Message, MsgBoxStyle.Critical)
            End Try


        ElseIf Flag = False Then
            MsgBox("Please Select Record First!", MsgBoxStyle.Critical)

        End If
    End Sub

    Private Sub btnClose_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnClose.Click
        Dim Result As MsgBoxResult
        ' The prompt names the logged-in user from frmQuickLaunch's label and this form's caption;
        ' only Yes closes the form, and No leaves it open.
        Result = MsgBox("" + frmQuickLaunch.lblUserName.Text + ", Are You Sure To Close " + Me.Text + " ?", MsgBoxStyle.Question + MsgBoxStyle.YesNo)
        If Result = MsgBoxResult.Yes Then
            Me.Close()
        End If
    End Sub
End Class
