' Loads the purchase order items whose ItemOrderNo equals the number in txtPurchaseOrderNo into
' dgrdItems when the form loads, and closes the form after a yes/no confirmation from either
' Ctrl+C or the Close button. The shared connection is opened only for that query and closed again
' in Finally.
Imports System
Imports System.Data
Imports System.Data.SqlClient
Imports System.Data.OleDb
Imports System.IO.Path
Imports System.Drawing.Printing
Imports System.Drawing.Drawing2D
Imports System.Drawing.Printing.PrintDocument
Public Class frmPurchaseOrderEdit
    Dim conn As New OleDbConnection("Provider=Microsoft.Jet.OLEDB.4.0;" & "Data Source=" & "|DataDirectory|\PharmacyPro12.mdb;" & "Persist Security Info=True;Jet OLEDB:Database Password=YOUR_DB_PASSWORD")
    Dim str As String
    Dim Flag As Boolean

    Private Sub frmPurchaseOrderEdit_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles MyBase.KeyDown
        If e.KeyCode = Keys.C And e.Modifiers = Keys.Control Then
            ' Ctrl+C here closes the form rather than copying, and it asks first, addressing the
            ' user by the name shown on frmQuickLaunch.
            If MsgBox("" & frmQuickLaunch.lblUserName.Text & ", Are You Sure To Close " & Me.Text & " ?", MsgBoxStyle.Question + MsgBoxStyle.YesNo) = MsgBoxResult.Yes Then
                Me.Close()
            End If
        End If
    End Sub

    Private Sub frmPurchaseOrderEdit_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Try
            If conn.State = ConnectionState.Closed Then
                conn.Open()
            End If
            ' OleDb binds "?" placeholders by position, so the parameter name added below is only
            ' a label.
            Dim da As New OleDbDataAdapter("Select * from PurchaseOrderItem where ItemOrderNo=?", conn)
            ' txtPurchaseOrderNo must already hold the order number before Load fires.
            da.SelectCommand.Parameters.AddWithValue("@ItemOrderNo", txtPurchaseOrderNo.Text)
            Dim ds As New DataSet
            da.Fill(ds, "PurchaseOrderItem")
            dgrdItems.DataSource = ds.Tables(0)
        Catch ex As Exception
            MsgBox(ex.Message)
        Finally
            ' Runs even when Fill throws, so the connection never stays open after Load.
            conn.Close()
        End Try

    End Sub

    Private Sub btnClose_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnClose.Click
        If MsgBox("" & frmQuickLaunch.lblUserName.Text & ", Are You Sure To Close " & Me.Text & " ?", MsgBoxStyle.Question + MsgBoxStyle.YesNo) = MsgBoxResult.Yes Then
            Me.Close()
        End If

    End Sub
End Class
