' Lets the user find a vendor and copy its number, name and address into the open purchase-order
' form. Each search box reruns a LIKE query on one Vendor column and rebinds the grid to the
' result. A grid double-click, or the Select button after a grid click, writes the current row
' back and closes this form. A toolbar button opens the vendor-add form with the next vendor
' number filled in. All queries share one connection that opens when first needed and closes when
' the form closes.
Imports System.Data.OleDb


Public Class frmPurchaseOrderAddSelectVendor

    ''' <summary>
    ''' Shared by every query on this form, left open between searches, and closed only in the
    ''' FormClosed handler.
    ''' </summary>
    Dim conn As New OleDbConnection("Provider=Microsoft.Jet.OLEDB.4.0;Data Source=|DataDirectory|\PharmacyPro12.mdb;Persist Security Info=True;Jet OLEDB:Database Password=YOUR_DB_PASSWORD")
    Dim str As String
    ''' <summary>
    ''' Starts False and becomes True on the first grid click. Nothing resets it, so after one click
    ''' the Select button accepts whatever row is current.
    ''' </summary>
    Dim Flag As Boolean

    Private Sub frmPurchaseOrderAddSelectVendor_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' Fills the designer's typed dataset table with all vendors before the user has typed
        ' anything.
        Me.VendorTableAdapter.Fill(Me.PharmacyPro12DataSet.Vendor)
    End Sub

    Private Sub txtItemNo_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtItemNo.Click

    End Sub

    Private Sub txtItemNo_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtItemNo.TextChanged
        Try
            If conn.State = ConnectionState.Closed Then
                conn.Open()
            End If
            ' OleDb binds parameters by position, so the single ? takes the value added below and
            ' the "@VendorNo" name has no effect on matching.
            Dim adp As New OleDbDataAdapter("Select * from Vendor where VendorNo LIKE ?", conn)
            ' The text is wrapped in % wildcards for a contains-match. For example, "10" matches
            ' 10001 and 21005. An empty box gives "%%", which matches every row whose VendorNo is
            ' not null.
            adp.SelectCommand.Parameters.AddWithValue("@VendorNo", "%" & txtItemNo.Text & "%")
            Dim ds As New DataSet
            adp.Fill(ds, "Vendor")
            ' Each keystroke builds a new DataSet and replaces the grid's source, so the last
            ' search box edited decides what the grid shows.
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
            ' Same contains-search as the other boxes, but against VendorName.
            Dim adp As New OleDbDataAdapter("Select * from Vendor where VendorName LIKE ?", conn)
            adp.SelectCommand.Parameters.AddWithValue("@VendorName", "%" & txtItemName.Text & "%")
            Dim ds As New DataSet
            adp.Fill(ds, "Vendor")
            dgrdItems.DataSource = ds.Tables(0)
        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.Critical)
        End Try
    End Sub

    Private Sub txtItemType_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtItemType.Click

    End Sub

    Private Sub txtItemType_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtItemType.TextChanged
        Try
            If conn.State = ConnectionState.Closed Then
                conn.Open()
            End If
            ' This box filters on the Address column.
            Dim adp As New OleDbDataAdapter("Select * from Vendor where Address LIKE ?", conn)
            adp.SelectCommand.Parameters.AddWithValue("@Address", "%" & txtItemType.Text & "%")
            Dim ds As New DataSet
            adp.Fill(ds, "Vendor")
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
            ' This box filters on the City column.
            Dim adp As New OleDbDataAdapter("Select * from Vendor where City LIKE ?", conn)
            adp.SelectCommand.Parameters.AddWithValue("@City", "%" & txtManufacturer.Text & "%")
            Dim ds As New DataSet
            adp.Fill(ds, "Vendor")
            dgrdItems.DataSource = ds.Tables(0)
        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.Critical)
        End Try
    End Sub

    Private Sub dgrdItems_CellContentClick(ByVal sender As System.Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles dgrdItems.CellContentClick

    End Sub

    Private Sub dgrdItems_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles dgrdItems.Click
        Flag = True
    End Sub

    Private Sub dgrdItems_DoubleClick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles dgrdItems.DoubleClick
        Try
            ' The columns are read by position, so they depend on the column order that Select *
            ' returns. An empty grid leaves CurrentRow as Nothing, and the resulting error is
            ' shown by the Catch below.
            Dim j As Integer = dgrdItems.CurrentRow.Index
            frmPurchaseOrderAdd.txtVendorNo.Text = dgrdItems.Item(0, j).Value

            frmPurchaseOrderAdd.txtVendorName.Text = dgrdItems.Item(1, j).Value
            ' Columns 2 and 3 are joined with a comma. For example, "12 Main St" and "Springfield"
            ' become "12 Main St, Springfield".
            frmPurchaseOrderAdd.txtAddress.Text = dgrdItems.Item(2, j).Value & ", " & dgrdItems.Item(3, j).Value
            ' Focus moves to the purchase-order form's item number box so entry can continue after
            ' this form closes.
            frmPurchaseOrderAdd.txtItemNo.Select()
            Me.Close()
        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.Critical)
        End Try
    End Sub


    Private Sub btnSelect_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnSelect.Click
        Try
            ' A grid click is required here, but the double-click path above has no such check.
            If Flag = True Then
                Try
                    Dim j As Integer = dgrdItems.CurrentRow.Index
                    frmPurchaseOrderAdd.txtVendorNo.Text = dgrdItems.Item(0, j).Value
                    frmPurchaseOrderAdd.txtVendorName.Text = dgrdItems.Item(1, j).Value
                    frmPurchaseOrderAdd.txtAddress.Text = dgrdItems.Item(2, j).Value & ", " & dgrdItems.Item(3, j).Value
                    frmPurchaseOrderAdd.txtItemNo.Select()
                    Me.Close()
                Catch ex As Exception
                    MsgBox(ex.Message, MsgBoxStyle.Critical)
                End Try
            Else
                MsgBox("No Record Selected!", MsgBoxStyle.Critical)
            End If
        Catch ex As Exception

        End Try

    End Sub

    Private Sub btnClose_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnClose.Click
        Dim msg As String = ""
        ' The prompt names the user shown on the quick-launch form, followed by this form's title.
        msg = vbNullString & frmQuickLaunch.lblUserName.Text & ", Are You Sure To Close " & Me.Text & " ?"
        Dim res As MsgBoxResult = MsgBox(msg, MsgBoxStyle.YesNo + MsgBoxStyle.Question)
        If res = MsgBoxResult.Yes Then
            Me.Close()
        End If
    End Sub

    Private Sub ToolStripButton1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripButton1.Click
        Try
            If conn.State = ConnectionState.Closed Then
                conn.Open()
            End If

            str = "Select * from Vendor"

            Dim adp As New OleDbDataAdapter(str, conn)
            Dim dt As New DataTable
            adp.Fill(dt)

            ' With no vendors yet, numbering starts at 10001.
            If dt.Rows.Count = 0 Then
                frmVendorsAdd.txtVendorNo.Text = "10001"
                frmVendorsAdd.ShowDialog()
            Else
                ' The descending sort puts the highest VendorNo in row 0, so only that row is
                ' needed.
                str = "Select * from Vendor ORDER BY VendorNo DESC"

                Dim adp1 As New OleDbDataAdapter(str, conn)
                Dim dt1 As New DataTable
                adp1.Fill(dt1)

                ' Adds 1 to the first column of the top row. If the highest vendor is 10005, the
                ' add form opens showing 10006.
                frmVendorsAdd.txtVendorNo.Text = Val(dt1.Rows(0).Item(0) + 1)
                frmVendorsAdd.ShowDialog()
            End If
        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.Critical)
        End Try
    End Sub

    Private Sub frmPurchaseOrderAddSelectVendor_FormClosed(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosedEventArgs) Handles Me.FormClosed
        ' Releases the connection that the search and toolbar handlers left open.
        conn.Close()
    End Sub

End Class
