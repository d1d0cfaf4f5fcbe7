' Lists the DamageStockItem rows for the adjustment id in txtAdjustmentId in a grid when the form
' loads, and asks for confirmation before closing.
Imports System.Data.OleDb

Public Class frmDamageStockEdit
    Dim conn As New OleDbConnection("Provider=Microsoft.Jet.OLEDB.4.0;Data Source=|DataDirectory|\PharmacyPro12.mdb;Persist Security Info=True;Jet OLEDB:Database Password=<DATABASE_PASSWORD>")
    Dim str As String
    Dim Flag As Boolean

    Private Sub frmDamageStockEdit_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Try
            If conn.State = ConnectionState.Closed Then
                conn.Open()
            End If
            ' Load reads txtAdjustmentId, so the caller must fill that box before showing the
            ' form.
            Dim odp1 As New OleDbDataAdapter("Select * from DamageStockItem where ItemAdjustmentId=?", conn)
            ' OleDb parameters are matched by position, so the "?" name does not matter.
            odp1.SelectCommand.Parameters.AddWithValue("?", txtAdjustmentId.Text)
            Dim ds1 As New DataSet
            odp1.Fill(ds1, "DamageStockItem")
            dgrdItems.DataSource = ds1.Tables(0)
        Catch ex As Exception
            ' On failure the error is shown and the grid is left unbound.
            MsgBox(ex.Message)
        Finally
            ' Closing here means the connection is never left open after Load.
            conn.Close()
        End Try
    End Sub

    Private Sub btnClose_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnClose.Click
        If MsgBox("" + frmQuickLaunch.lblUserName.Text + ", Are You Sure To Close " + Me.Text + " ?", MsgBoxStyle.Question + MsgBoxStyle.YesNo) = MsgBoxResult.Yes Then
            Me.Close()
        End If
    End Sub
End Class
