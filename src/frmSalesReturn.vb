Imports System.Data.OleDb
''' <summary>
''' The list of sales returns. Add New opens frmSalesReturnAdd, which refills this list when it
''' saves; a double-click shows the return in frmSalesReturnEdit.
''' </summary>
Public Class frmSalesReturn
    ''' <summary>
    ''' Used only by the adapter in btnAddNew_Click, which opens and closes it around Fill.
    ''' </summary>
    Dim conn As New OleDbConnection("Provider=Microsoft.Jet.OLEDB.4.0;Data Source=|DataDirectory|\PharmacyPro12.mdb;Persist Security Info=True;Jet OLEDB:Database Password=YOUR_DB_PASSWORD")

    Private Sub frmSalesReturn_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' The typed adapter fills the data set's SalesReturn table with every row of the table.
        Me.SalesReturnTableAdapter.Fill(Me.PharmacyPro12DataSet.SalesReturn)
    End Sub

    ''' <summary>The new return's number is the highest SalesReturnNo plus one, 10001 for the first.</summary>
    Private Sub btnAddNew_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnAddNew.Click
        Try
            ' Sorted descending so that row 0 holds the highest number. The 1 is added before Val,
            ' so 10020 gives 10021.
            Dim da As New OleDbDataAdapter("Select * from SalesReturn ORDER BY SalesReturnNo DESC", conn)
            Dim dt As New DataTable
            da.Fill(dt)
            If dt.Rows.Count = 0 Then
                ' The number goes into frmSalesReturnAdd's txtPurchaseReturnNo before that form is
                ' shown.
                frmSalesReturnAdd.txtPurchaseReturnNo.Text = "10001"
            Else
                frmSalesReturnAdd.txtPurchaseReturnNo.Text = Val(dt.Rows(0).Item(0) + 1)
            End If
            ' ShowDialog waits until the add form closes before this handler ends.
            frmSalesReturnAdd.ShowDialog()
        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.Critical)
        End Try
    End Sub

    ''' <summary>The grid's columns are the SalesReturn columns in table order.</summary>
    Private Sub dgrdSalesReturn_DoubleClick(ByVal sender As Object, ByVal e As System.EventArgs) Handles dgrdSalesReturn.DoubleClick
        Try
            ' With no current row, CurrentRow is Nothing, so reading Index throws and the Catch
            ' shows the message.
            Dim i As Integer = dgrdSalesReturn.CurrentRow.Index
            frmSalesReturnEdit.txtPurchaseReturnNo.Text = dgrdSalesReturn.Item(0, i).Value
            frmSalesReturnEdit.dtpDate.Text = dgrdSalesReturn.Item(1, i).Value
            ' The assignments do not follow column order. Index 4 goes to the month picker,
            ' indexes 2 and 3 go to the invoice number and its date, and index 8 is never read.
            frmSalesReturnEdit.dtpMonth.Text = dgrdSalesReturn.Item(4, i).Value
            frmSalesReturnEdit.txtPurchaseInvoiceNo.Text = dgrdSalesReturn.Item(2, i).Value
            frmSalesReturnEdit.dtpPurchaseDate.Text = dgrdSalesReturn.Item(3, i).Value
            frmSalesReturnEdit.txtVendorNo.Text = dgrdSalesReturn.Item(5, i).Value
            frmSalesReturnEdit.txtVendorName.Text = dgrdSalesReturn.Item(6, i).Value
            frmSalesReturnEdit.txtAddress.Text = dgrdSalesReturn.Item(7, i).Value
            frmSalesReturnEdit.txtAmount.Text = dgrdSalesReturn.Item(9, i).Value
            frmSalesReturnEdit.txtTax.Text = dgrdSalesReturn.Item(10, i).Value
            frmSalesReturnEdit.txtAdditionalTax.Text = dgrdSalesReturn.Item(11, i).Value
            frmSalesReturnEdit.txtTotalAmount.Text = dgrdSalesReturn.Item(12, i).Value
            frmSalesReturnEdit.txtDescription.Text = dgrdSalesReturn.Item(13, i).Value
            frmSalesReturnEdit.ShowDialog()
        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.Critical)
        End Try
    End Sub

    Private Sub btnClose_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnClose.Click
        ' The answer is compared with MsgBoxResult.Yes, which has the same value as the vbYes used
        ' by the other forms.
        If MsgBox("" & frmQuickLaunch.lblUserName.Text & ", Are You Sure To Close " & Me.Text & " ?", MsgBoxStyle.Question + MsgBoxStyle.YesNo) = MsgBoxResult.Yes Then
            Me.Close()
        End If
    End Sub
End Class
