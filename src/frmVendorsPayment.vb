Imports System.Data.OleDb
Public Class frmVendorsPayment
    Dim conn As New OleDbConnection("Provider=Microsoft.Jet.OLEDB.4.0;Data Source=|DataDirectory|\PharmacyPro12.mdb;Persist Security Info=True;Jet OLEDB:Database Password=YOUR_DB_PASSWORD")
    Dim str As String

    Private Sub frmVendorsPayment_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles Me.KeyDown
        ' KeyPreview is on: Ctrl+N repeats Add New and Ctrl+C repeats Close.
        If e.KeyCode = Keys.N And e.Modifiers = Keys.Control Then btnAddNew_Click(sender, e)
        If e.KeyCode = Keys.C And e.Modifiers = Keys.Control Then btnClose_Click(sender, e)
    End Sub

    Private Sub frmVendorsPayment_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Me.VendorPaymentTableAdapter.Fill(Me.PharmacyPro12DataSet.VendorPayment)
    End Sub

    ''' <summary>
    ''' An empty VendorPayment table starts numbering at 10001; otherwise the highest PaymentId
    ''' plus one is proposed.
    ''' </summary>
    Private Sub btnAddNew_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnAddNew.Click
        Try
            If conn.State = ConnectionState.Closed Then
                conn.Open()
            End If
            str = "Select * from VendorPayment ORDER BY PaymentId DESC"
            Dim da As New OleDbDataAdapter(str, conn)
            Dim dt As New DataTable
            da.Fill(dt)
            If dt.Rows.Count = 0 Then
                frmVendorsPaymentAdd.txtPaymentId.Text = "10001"
            Else
                frmVendorsPaymentAdd.txtPaymentId.Text = Val(dt.Rows(0).Item(0) + 1)
            End If
            conn.Close()
            frmVendorsPaymentAdd.ShowDialog()
        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.Critical)
        End Try
    End Sub

    Private Sub btnClose_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnClose.Click
        If MsgBox("" + frmQuickLaunch.lblUserName.Text + ", Are You Sure To Close " + Me.Text + " ?", MsgBoxStyle.YesNo + MsgBoxStyle.Question) = MsgBoxResult.Yes Then
            Me.Close()
        End If
    End Sub

    ''' <summary>
    ''' A double-click shows the payment. Grid columns are read by position: PaymentId, Dates,
    ''' Period, VendorNo, VendorName, Address, AmountToPay, AmountPaid, BalanceAmount, PaymentMode,
    ''' ChequeNo, Description.
    ''' </summary>
    Private Sub dgrdVendorsPayment_DoubleClick(ByVal sender As Object, ByVal e As System.EventArgs) Handles dgrdVendorsPayment.DoubleClick
        Try
            Dim index As Integer = dgrdVendorsPayment.CurrentRow.Index
            frmVendorsPaymentEdit.txtPaymentId.Text = dgrdVendorsPayment.Item(0, index).Value
            frmVendorsPaymentEdit.dtpDate.Text = dgrdVendorsPayment.Item(1, index).Value
            frmVendorsPaymentEdit.dtpPeriod.Text = dgrdVendorsPayment.Item(2, index).Value
            frmVendorsPaymentEdit.txtVendorNo.Text = dgrdVendorsPayment.Item(3, index).Value
            frmVendorsPaymentEdit.txtVendorName.Text = dgrdVendorsPayment.Item(4, index).Value
            frmVendorsPaymentEdit.txtAddress.Text = dgrdVendorsPayment.Item(5, index).Value
            frmVendorsPaymentEdit.txtAmountToPay.Text = dgrdVendorsPayment.Item(6, index).Value
            frmVendorsPaymentEdit.txtAmountPaid.Text = dgrdVendorsPayment.Item(7, index).Value
            frmVendorsPaymentEdit.txtBalanceAmount.Text = dgrdVendorsPayment.Item(8, index).Value
            frmVendorsPaymentEdit.cmbPaymentMode.Text = dgrdVendorsPayment.Item(9, index).Value
            frmVendorsPaymentEdit.txtChequeNo.Text = dgrdVendorsPayment.Item(10, index).Value
            frmVendorsPaymentEdit.txtDescription.Text = dgrdVendorsPayment.Item(11, index).Value
            frmVendorsPaymentEdit.ShowDialog()
        Catch ex As Exception
        End Try
    End Sub
End Class
