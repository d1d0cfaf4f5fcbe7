' Closes this form only after the user confirms a Yes/No prompt that names them, using the text of
' frmQuickLaunch's user label.
Imports System.Data.SqlClient
Imports System
Imports System.Drawing.Printing
Imports System.Data.OleDb
Imports Aspose.BarCode
Imports System.Windows.Forms

Public Class frmVendorsPaymentEdit

    Private Sub btnClose_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnClose.Click
        ' Answering No leaves the form open, and the prompt shows the form's own caption.
        If (MsgBox("" + frmQuickLaunch.lblUserName.Text + ", Are You Sure To Close " + Me.Text + " ?", MsgBoxStyle.Question + MsgBoxStyle.YesNo)) = MsgBoxResult.Yes Then
            Me.Close()
            Exit Sub
        End If
    End Sub

End Class
