' Builds the items-in-stock Crystal report under five different filters and shows it in the shared
' report viewer inside the main MDI window. Each button handler opens its own Jet connection and
' fills one DataSet with two tables: "Items", chosen by that handler's filter, and "StoreInfo",
' matched to the company name shown on frmMain. It then binds that DataSet to a new
' rptItemsInStock. Handlers keep no state between clicks. They read controls on this form and on
' frmMain, frmQuickLaunch and frmReportsViewer through those forms' default instances.
Imports System.Data.OleDb
Imports System.Windows.Forms
Imports CrystalDecisions.CrystalReports.Engine
Public Class frmReportsItemsInStock

    Private Sub frmReportsItemsInStock_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' Fills the ItemTypes table of the form's typed dataset when the form loads, before any
        ' button can be pressed.
        Me.ItemTypesTableAdapter.Fill(Me.PharmacyPro12DataSet.ItemTypes)

    End Sub

    ''' <summary>
    ''' Reports items whose medicine name contains the text typed in txtItemName.
    ''' </summary>
    Private Sub btnSave_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnSave.Click
        Try
            Dim dboDataSource As String
            ' |DataDirectory| is resolved by ADO.NET to the application's data directory. The same
            ' connection string is repeated in all five report handlers, so a change must be made
            ' in each.
            dboDataSource = "Provider=Microsoft.Jet.OLEDB.4.0;Data Source=|DataDirectory|\PharmacyPro12.mdb;" & _
     "Persist Security Info=True;Jet OLEDB:Database Password=YOUR_DB_PASSWORD"

            ' Using disposes the connection even when a Fill or the report call throws, before the
            ' Catch shows the error.
            Using oleCon As New OleDbConnection(dboDataSource)
            oleCon.Open()

            Dim sql As String
            ' OLE DB parameters are positional, so the name "?" given to AddWithValue does not
            ' matter, only the order parameters are added in.
            sql = "SELECT * FROM Items Where MedicineName LIKE ?"
            Dim adapter As New OleDbDataAdapter(sql, oleCon)
            ' Wrapping the text in % gives a contains match: "para" becomes "%para%" and matches
            ' "Paracetamol". Empty text becomes "%%", which matches every row with a non-null
            ' MedicineName.
            adapter.SelectCommand.Parameters.AddWithValue("?", "%" & txtItemName.Text & "%")
            Dim data As New DataSet()
            ' The whole DataSet goes to the report, so the table names "Items" and "StoreInfo"
            ' must match the tables the report reads.
            adapter.Fill(data, "Items")

            sql = "SELECT * FROM StoreInfo where StoreName= ?"
            Dim adapterStoreInfo As New OleDbDataAdapter(sql, oleCon)
            ' Exact match on the store name displayed on frmMain. If no row matches, StoreInfo is
            ' empty but the report is still shown.
            adapterStoreInfo.SelectCommand.Parameters.AddWithValue("?", frmMain.lblCompanyName.Text)
            adapterStoreInfo.Fill(data, "StoreInfo")
            ' A new report instance on each click, so the viewer shows only the latest filter's
            ' rows.
            Dim rep As New rptItemsInStock
            rep.SetDataSource(data)
            frmReportsViewer.CrystalReportViewer1.ReportSource = rep
            ' MdiParent is set before Show so the viewer opens inside the main window.
            frmReportsViewer.MdiParent = frmMain
            frmReportsViewer.Show()
            oleCon.Close()
            End Using

        Catch ex As Exception
            ' Any failure in opening, querying or loading the report ends up here, and no report
            ' is shown.
            MsgBox(ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' Reports items of the type selected in cmbItemTypes.
    ''' </summary>
    Private Sub CloudStartMenuButton1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CloudStartMenuButton1.Click
        Try
            Dim dboDataSource As String
            dboDataSource = "Provider=Microsoft.Jet.OLEDB.4.0;Data Source=|DataDirectory|\PharmacyPro12.mdb;" & _
     "Persist Security Info=True;Jet OLEDB:Database Password=YOUR_DB_PASSWORD"

            Using oleCon As New OleDbConnection(dboDataSource)
            oleCon.Open()

            Dim sql As String
            ' Exact match on the combo box text, not a contains match.
            sql = "SELECT * FROM Items Where ItemTypes=?"
            Dim adapter As New OleDbDataAdapter(sql, oleCon)
            adapter.SelectCommand.Parameters.AddWithValue("?", cmbItemTypes.Text)
            Dim data As New DataSet()
            adapter.Fill(data, "Items")

            sql = "SELECT * FROM StoreInfo where StoreName= ?"
            Dim adapterStoreInfo As New OleDbDataAdapter(sql, oleCon)
            adapterStoreInfo.SelectCommand.Parameters.AddWithValue("?", frmMain.lblCompanyName.Text)
            adapterStoreInfo.Fill(data, "StoreInfo")
            Dim rep As New rptItemsInStock
            rep.SetDataSource(data)
            frmReportsViewer.CrystalReportViewer1.ReportSource = rep
            frmReportsViewer.MdiParent = frmMain
            frmReportsViewer.Show()
            oleCon.Close()
            End Using

        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' Reports items whose manufacturer name contains the text in txtMfgName.
    ''' </summary>
    Private Sub CloudStartMenuButton2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CloudStartMenuButton2.Click
        Try
            Dim dboDataSource As String
            dboDataSource = "Provider=Microsoft.Jet.OLEDB.4.0;Data Source=|DataDirectory|\PharmacyPro12.mdb;" & _
     "Persist Security Info=True;Jet OLEDB:Database Password=YOUR_DB_PASSWORD"

            Using oleCon As New OleDbConnection(dboDataSource)
            oleCon.Open()

            Dim sql As String
            sql = "SELECT * FROM Items Where ManufacturerName LIKE ?"
            Dim adapter As New OleDbDataAdapter(sql, oleCon)
            ' Same contains pattern as the medicine-name search. An empty box matches every row
            ' with a non-null ManufacturerName.
            adapter.SelectCommand.Parameters.AddWithValue("?", "%" & txtMfgName.Text & "%")
            Dim data As New DataSet()
            adapter.Fill(data, "Items")

            sql = "SELECT * FROM StoreInfo where StoreName= ?"
            Dim adapterStoreInfo As New OleDbDataAdapter(sql, oleCon)
            adapterStoreInfo.SelectCommand.Parameters.AddWithValue("?", frmMain.lblCompanyName.Text)
            adapterStoreInfo.Fill(data, "StoreInfo")
            Dim rep As New rptItemsInStock
            rep.SetDataSource(data)
            frmReportsViewer.CrystalReportViewer1.ReportSource = rep
            frmReportsViewer.MdiParent = frmMain
            frmReportsViewer.Show()
            oleCon.Close()
            End Using

        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' Reports items expiring on or before the date chosen in dtpExpiryDate.
    ''' </summary>
    Private Sub CloudStartMenuButton3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CloudStartMenuButton3.Click
        Try
            Dim dboDataSource As String
            dboDataSource = "Provider=Microsoft.Jet.OLEDB.4.0;Data Source=|DataDirectory|\PharmacyPro12.mdb;" & _
     "Persist Security Info=True;Jet OLEDB:Database Password=YOUR_DB_PASSWORD"

            Using oleCon As New OleDbConnection(dboDataSource)
            oleCon.Open()

            Dim sql As String
            sql = "SELECT * FROM Items Where ExpiryDate <= ?"
            Dim adapter As New OleDbDataAdapter(sql, oleCon)
            ' The date is passed as the picker's display text, so the comparison relies on the
            ' provider converting that text to a date.
            adapter.SelectCommand.Parameters.AddWithValue("?", dtpExpiryDate.Text)
            Dim data As New DataSet()
            adapter.Fill(data, "Items")

            sql = "SELECT * FROM StoreInfo where StoreName= ?"
            Dim adapterStoreInfo As New OleDbDataAdapter(sql, oleCon)
            adapterStoreInfo.SelectCommand.Parameters.AddWithValue("?", frmMain.lblCompanyName.Text)
            adapterStoreInfo.Fill(data, "StoreInfo")
            Dim rep As New rptItemsInStock
            rep.SetDataSource(data)
            frmReportsViewer.CrystalReportViewer1.ReportSource = rep
            frmReportsViewer.MdiParent = frmMain
            frmReportsViewer.Show()
            oleCon.Close()
            End Using

        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' Reports every item with no filter, alongside the same store header data.
    ''' </summary>
    Private Sub CloudStartMenuButton5_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CloudStartMenuButton5.Click
        Try
            Dim dboDataSource As String
            dboDataSource = "Provider=Microsoft.Jet.OLEDB.4.0;Data Source=|DataDirectory|\PharmacyPro12.mdb;" & _
     "Persist Security Info=True;Jet OLEDB:Database Password=YOUR_DB_PASSWORD"

            Using oleCon As New OleDbConnection(dboDataSource)
            oleCon.Open()

            Dim sql As String
            sql = "SELECT * FROM Items"
            Dim adapter As New OleDbDataAdapter(sql, oleCon)
            Dim data As New DataSet()
            adapter.Fill(data, "Items")

            sql = "SELECT * FROM StoreInfo where StoreName= ?"
            Dim adapterStoreInfo As New OleDbDataAdapter(sql, oleCon)
            adapterStoreInfo.SelectCommand.Parameters.AddWithValue("?", frmMain.lblCompanyName.Text)
            adapterStoreInfo.Fill(data, "StoreInfo")
            Dim rep As New rptItemsInStock
            rep.SetDataSource(data)
            frmReportsViewer.CrystalReportViewer1.ReportSource = rep
            frmReportsViewer.MdiParent = frmMain
            frmReportsViewer.Show()
            oleCon.Close()
            End Using

        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    Private Sub CloudStartMenuButton4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CloudStartMenuButton4.Click
        ' Asks for confirmation, addressed to the user name shown on frmQuickLaunch. The form
        ' closes only on Yes.
        If MsgBox("" & frmQuickLaunch.lblUserName.Text & ", Are You Sure To Close " & Me.Text & " ?", MsgBoxStyle.Question + MsgBoxStyle.YesNo) = MsgBoxResult.Yes Then
            Me.Close()
        End If
    End Sub
End Class
