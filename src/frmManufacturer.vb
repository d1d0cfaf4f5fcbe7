Imports System.Data.OleDb
''' <summary>
''' The manufacturers that frmItemsInStockAdd and frmItemsInStockEdit offer: lists, adds and
''' deletes Manufacturer rows.
''' </summary>
Public Class frmManufacturer
    Dim conn As New OleDbConnection("Provider=Microsoft.Jet.OLEDB.4.0;Data Source=|DataDirectory|\PharmacyPro12.mdb;Persist Security Info=True;Jet OLEDB:Database Password=YOUR_DB_PASSWORD")
    Dim str As String

    Private Sub frmManufacturer_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' Fills the designer's Manufacturer table, which the grid shows; add and delete refill it
        ' the same way.
        Me.ManufacturerTableAdapter.Fill(Me.PharmacyPro12DataSet.Manufacturer)
    End Sub

    Private Sub ToolStripButton3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripButton3.Click
        Try
            ' A name is required; a blank city is stored as "--" instead of an empty value.
            If txtManufacturerName.Text = "" Then
                MsgBox("Error! Please Fill-in The Manufacturer Name! It Is Compulsory!", MsgBoxStyle.Critical)
                Exit Sub
            End If
            If txtManufacturerCity.Text = "" Then txtManufacturerCity.Text = "--"
            If conn.State = ConnectionState.Closed Then
                conn.Open()
            End If
            ' As in frmItemTypes, numbering starts at 10001 and goes on from the highest id.
            str = "Select * from Manufacturer ORDER BY ManufacturerId DESC"
            Dim da As New OleDbDataAdapter(str, conn)
            Dim dt As New DataTable
            da.Fill(dt)
            ' Starts as the text "10001" for an empty table; otherwise row 0 of the descending
            ' list holds the highest id, so a highest id of 10042 makes the new one 10043.
            Dim ManufacturerId As String = "10001"
            If dt.Rows.Count > 0 Then ManufacturerId = Val(dt.Rows(0).Item(0)) + 1
            ' With no column list, the three values must follow the table's column order: id,
            ' name, city.
            str = "Insert Into Manufacturer Values (?,?,?)"
            Dim cmd As New OleDbCommand(str, conn)
            cmd.Parameters.AddWithValue("@ManufacturerId", ManufacturerId)
            cmd.Parameters.AddWithValue("@ManufacturerName", txtManufacturerName.Text)
            cmd.Parameters.AddWithValue("@ManufacturerCity", txtManufacturerCity.Text)
            cmd.ExecuteNonQuery()
            conn.Close()
            MsgBox("Records Saved Successfully!", MsgBoxStyle.Information)
            ' Refilling the bound dataset makes the grid show the new row.
            Me.ManufacturerTableAdapter.Fill(Me.PharmacyPro12DataSet.Manufacturer)
            ' Both boxes clear, so the "--" put in for a blank city does not stay on screen.
            txtManufacturerName.Text = ""
            txtManufacturerCity.Text = ""
        Catch ex As Exception
            ' Closing here matters for the delete handler, which opens the connection without
            ' checking its state and would fail on one left open.
            conn.Close()
            MsgBox(ex.Message, MsgBoxStyle.Critical)
        End Try
    End Sub

    Private Sub ToolStripSplitButton2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripSplitButton2.Click
        Try
            ' CurrentRow is Nothing when the grid has no current cell, for example when it is
            ' empty.
            If dgrdManufacturer.CurrentRow Is Nothing Then
                MsgBox("No Record Selected!", MsgBoxStyle.Critical)
            ElseIf MsgBox("Are You Sure To Delete Selected Record ?", MsgBoxStyle.Question + MsgBoxStyle.YesNo) = MsgBoxResult.Yes Then
                conn.Open()
                str = "Delete From Manufacturer Where ManufacturerId=?"
                Dim cmd As New OleDbCommand(str, conn)
                ' Column 0 of the grid holds ManufacturerId, and its value is passed as it stands.
                cmd.Parameters.AddWithValue("?", dgrdManufacturer.Item(0, dgrdManufacturer.CurrentRow.Index).Value)
                cmd.ExecuteNonQuery()
                conn.Close()
                MsgBox("Record Deleted Successfully!", MsgBoxStyle.Information)
                Me.ManufacturerTableAdapter.Fill(Me.PharmacyPro12DataSet.Manufacturer)
            Else
                MsgBox("Delete Process Cancelled By User!", MsgBoxStyle.Exclamation)
            End If
        Catch ex As Exception
            conn.Close()
            MsgBox(ex.Message, MsgBoxStyle.Critical)
        End Try
    End Sub

    Private Sub ToolStripButton2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripButton2.Click
        ' The close prompt names the user shown on frmQuickLaunch.
        If MsgBox("" & frmQuickLaunch.lblUserName.Text & _
                                                       ", Are You Sure To Close " & Me.Text & " ?", _
                              MsgBoxStyle.Question + MsgBoxStyle.YesNo) = MsgBoxResult.Yes Then
            Me.Close()
        End If
    End Sub
End Class
