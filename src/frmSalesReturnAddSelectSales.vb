' Lets the user pick a past sale as the basis of a sales return. The grid can be re-queried from
' four text boxes, each applying a substring LIKE filter to one Sales column. A double-click on
' the grid or the Select button then checks SalesReturn for that sale number and, only when no
' return exists, copies the row into frmSalesReturnAdd and closes this form. All handlers share
' one connection, which is opened when found closed and closed with the form.
Imports System.Data.OleDb
Public Class frmSalesReturnAddSelectSales
    ''' <summary>
    ''' Shared by every handler and left open between queries once first opened, so only FormClosed
    ''' closes it.
    ''' </summary>
    Dim conn As New OleDbConnection("Provider=Microsoft.Jet.OLEDB.4.0;Data Source=|DataDirectory|\PharmacyPro12.mdb;Persist Security Info=True;Jet OLEDB:Database Password=YOUR_DB_PASSWORD")

    ''' <summary>
    ''' Holds the SalesReturn lookup SQL used by both the double-click and Select handlers.
    ''' </summary>
    Dim str As String

    Private Sub frmSalesReturnAddSelectSales_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' Fills the typed dataset's Sales table through the designer adapter; the search handlers
        ' later replace the grid's DataSource with their own untyped tables.
        Me.SalesTableAdapter.Fill(Me.PharmacyPro12DataSet.Sales)
    End Sub

    Private Sub txtItemNo_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtItemNo.Click

    End Sub
    Private Sub txtItemNo_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtItemNo.TextChanged
        Try
            If (conn.State = ConnectionState.Closed) Then
                conn.Open()
            End If
            ' OleDb binds ? by position, so the parameter name is ignored and only the order
            ' counts. Wrapping the text in % makes a contains match: typing 12 matches sale
            ' numbers 112 and 1205. Empty text gives %%, which matches every row with a non-null
            ' SalesNo. Each keystroke runs a fresh query and rebinds the grid.
            Dim da1 As OleDbDataAdapter = New OleDbDataAdapter("Select * from Sales where SalesNo LIKE ?", conn)
            da1.SelectCommand.Parameters.AddWithValue("@SalesNo", "%" & txtItemNo.Text & "%")
            Dim ds1 As DataSet = New DataSet
            da1.Fill(ds1, "Sales")
            dgrdItems.DataSource = ds1.Tables(0)

        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.Critical)
        End Try
    End Sub

    Private Sub txtItemName_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtItemName.Click

    End Sub

    Private Sub txtItemName_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtItemName.TextChanged
        Try
            If (conn.State = ConnectionState.Closed) Then
                conn.Open()
            End If
            ' Same pattern on SalesDate. LIKE compares text, so the typed text must appear in the
            ' date's text form to match.
            Dim da1 As OleDbDataAdapter = New OleDbDataAdapter("Select * from Sales where SalesDate LIKE ?", conn)
            da1.SelectCommand.Parameters.AddWithValue("@SalesDate", "%" & txtItemName.Text & "%")
            Dim ds1 As DataSet = New DataSet
            da1.Fill(ds1, "Sales")
            dgrdItems.DataSource = ds1.Tables(0)

        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.Critical)
        End Try
    End Sub

    Private Sub txtItemType_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtItemType.Click

    End Sub

    Private Sub txtItemType_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtItemType.TextChanged
        Try
            If (conn.State = ConnectionState.Closed) Then
                conn.Open()
            End If
            ' Same contains filter, applied to the Period column.
            Dim da1 As OleDbDataAdapter = New OleDbDataAdapter("Select * from Sales where Period LIKE ?", conn)
            da1.SelectCommand.Parameters.AddWithValue("@Period", "%" & txtItemType.Text & "%")
            Dim ds1 As DataSet = New DataSet
            da1.Fill(ds1, "Sales")
            dgrdItems.DataSource = ds1.Tables(0)

        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.Critical)
        End Try
    End Sub

    Private Sub txtManufacturer_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtManufacturer.Click

    End Sub

    Private Sub txtManufacturer_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtManufacturer.TextChanged
        Try
            If (conn.State = ConnectionState.Closed) Then
                conn.Open()
            End If
            ' Despite the box name, this filter runs on CustomerName.
            Dim da1 As OleDbDataAdapter = New OleDbDataAdapter("Select * from Sales where CustomerName LIKE ?", conn)
            da1.SelectCommand.Parameters.AddWithValue("@CustomerName", "%" & txtManufacturer.Text & "%")
            Dim ds1 As DataSet = New DataSet
            da1.Fill(ds1, "Sales")
            dgrdItems.DataSource = ds1.Tables(0)

        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.Critical)
        End Try
    End Sub

    Private Sub dgrdItems_CellContentClick(ByVal sender As System.Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles dgrdItems.CellContentClick

    End Sub
    ''' <summary>
    ''' Set by any click on the grid and not cleared anywhere in this form; Select refuses to act
    ''' until it is true.
    ''' </summary>
    Dim Flag As Boolean
    Private Sub dgrdItems_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles dgrdItems.Click
        Flag = True
    End Sub
    Private Sub dgrdItems_DoubleClick(ByVal sender As Object, ByVal e As System.EventArgs) Handles dgrdItems.DoubleClick
        Try
            ' Cell indexes assume the grid columns follow Sales order. Column 0 is the sale
            ' number, column 1 the date, and columns 3 to 5 fill the vendor number, name and
            ' address boxes; column 2 is not copied.
            Dim i As Integer = dgrdItems.CurrentRow.Index
            ' The sale number is written to the target form before the return check, so it remains
            ' there even when the sale is rejected.
            frmSalesReturnAdd.txtPurchaseInvoiceNo.Text = CStr(dgrdItems.Item(0, i).Value)
            If (conn.State = ConnectionState.Closed) Then
                conn.Open()
            End If
            str = "Select * from SalesReturn Where SalesNo=?"
            Dim da1 As OleDbDataAdapter = New OleDbDataAdapter(str, conn)
            da1.SelectCommand.Parameters.AddWithValue("@SalesNo", frmSalesReturnAdd.txtPurchaseInvoiceNo.Text)
            Dim dt1 As DataTable = New DataTable()
            da1.Fill(dt1)
            ' Zero rows means no return has been recorded for this sale. Any matching row blocks
            ' the selection and keeps this form open.
            If dt1.Rows.Count = 0 Then
                frmSalesReturnAdd.dtpPurchaseDate.Text = CStr(dgrdItems.Item(1, i).Value)
                frmSalesReturnAdd.txtVendorNo.Text = CStr(dgrdItems.Item(3, i).Value)
                frmSalesReturnAdd.txtVendorName.Text = CStr(dgrdItems.Item(4, i).Value)
                frmSalesReturnAdd.txtAddress.Text = CStr(dgrdItems.Item(5, i).Value)
                Me.Close()
            Else
                MsgBox("This Sales Invoice No Already Returned", MsgBoxStyle.Critical)
            End If
        Catch ex As Exception
        End Try
    End Sub

    ''' <summary>
    ''' Repeats the double-click logic, so changes to the copied columns or the check must be made
    ''' in both places.
    ''' </summary>
    Private Sub btnSelect_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnSelect.Click
        ' Guards against pressing Select before any grid click has chosen a row.
        If Flag = True Then
            Try
                Dim i As Integer = dgrdItems.CurrentRow.Index
                frmSalesReturnAdd.txtPurchaseInvoiceNo.Text = CStr(dgrdItems.Item(0, i).Value)
                If (conn.State = ConnectionState.Closed) Then
                    conn.Open()
                End If
                str = "Select * from SalesReturn Where SalesNo=?"
                Dim da1 As OleDbDataAdapter = New OleDbDataAdapter(str, conn)
                da1.SelectCommand.Parameters.AddWithValue("@SalesNo", frmSalesReturnAdd.txtPurchaseInvoiceNo.Text)
                Dim dt1 As DataTable = New DataTable()
                da1.Fill(dt1)
                If dt1.Rows.Count = 0 Then
                    frmSalesReturnAdd.dtpPurchaseDate.Text = CStr(dgrdItems.Item(1, i).Value)
                    frmSalesReturnAdd.txtVendorNo.Text = CStr(dgrdItems.Item(3, i).Value)
                    frmSalesReturnAdd.txtVendorName.Text = CStr(dgrdItems.Item(4, i).Value)
                    frmSalesReturnAdd.txtAddress.Text = CStr(dgrdItems.Item(5, i).Value)
                    Me.Close()
                Else
                    MsgBox("This Sales Invoice No Already Returned", MsgBoxStyle.Critical)
                End If
            Catch ex As Exception
            End Try
        Else
            MsgBox("No Record Selected!", MsgBoxStyle.Critical)
        End If
    End Sub

    Private Sub btnClose_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnClose.Click
        Me.Close()
    End Sub

    Private Sub ToolStripButton1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)

    End Sub

    Private Sub frmSalesReturnAddSelectSales_FormClosed(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosedEventArgs) Handles Me.FormClosed
        ' Releases the shared connection whichever way the form closes, including the Me.Close
        ' calls after a successful selection.
        conn.Close()
    End Sub
End Class
