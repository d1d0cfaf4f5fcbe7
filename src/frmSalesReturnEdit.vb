' On load, fetches the SalesReturnItem rows whose ItemReturnNo equals the text of
' txtPurchaseReturnNo and binds them to dgrdItems; closing needs a Yes answer first.
Imports System.Data
Imports System.Data.DataTable
Imports System.Data.OleDb
Imports System
Public Class frmSalesReturnEdit
    Dim conn As New OleDb.OleDbConnection("Provider=Microsoft.Jet.OLEDB.4.0;Data Source=|DataDirectory|\PharmacyPro12.mdb;Persist Security Info=True;Jet OLEDB:Database Password=YOUR_DB_PASSWORD")
    Dim str As String
    Dim Flag As Boolean
    Dim Total As Integer
    Private Sub frmSalesReturnEdit_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Try
            ' The connection is opened only if closed, and the Finally block closes it again on
            ' success or failure.
            If conn.State = ConnectionState.Closed Then
                conn.Open()
            End If
            Dim da As System.Data.OleDb.OleDbDataAdapter
            Dim ds As New DataSet
            da = New OleDbDataAdapter("Select * from SalesReturnItem where ItemReturnNo = ?", conn)
            ' OleDb binds parameters by position, not by name, so the single ? placeholder
            ' receives this value.
            da.SelectCommand.Parameters.AddWithValue("?", txtPurchaseReturnNo.Text)
            da.Fill(ds, "SalesReturnItem")
            dgrdItems.DataSource = ds.Tables(0)

        Catch ex As Exception
            ' Any error is only shown to the user, and the grid is then left unbound.
            MsgBox(ex.Message)
        Finally
            conn.Close()
        End Try
    End Sub

    Private Sub btnClose_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnClose.Click
        If MsgBox("" & frmQuickLaunch.lblUserName.Text & ", Are You Sure To Close " & Me.Text & " ?", MsgBoxStyle.Question + MsgBoxStyle.YesNo) = MsgBoxResult.Yes Then
            Me.Close()
        End If
    End Sub
End Class
