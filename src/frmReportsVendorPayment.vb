' Builds vendor payment reports. Each report handler opens the Access database and loads
' VendorPayment rows under its own filter: all rows, one date, a date range, a period text, a
' month range or a vendor name. It also loads the StoreInfo row that matches the company name
' shown on the main form into the same DataSet. It then binds that DataSet to a new
' rptVendorsPayment and shows it in the shared report viewer as a child of the main window. The
' last handler asks for confirmation before closing the form.
Imports System.Data
Imports System.Data.OleDb
Public Class frmReportsVendorPayment

    ''' <summary>
    ''' This is the unfiltered report: every VendorPayment row goes into the DataSet, so the report
    ''' lists all payments for the store.
    ''' </summary>
    Private Sub CloudStartMenuButton5_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CloudStartMenuButton5.Click
        Try
            Dim CnnString As String = "Provider=Microsoft.Jet.OLEDB.4.0;Data Source=|DataDirectory|\PharmacyPro12.mdb;Persist Security Info=True;Jet OLEDB:Database Password=YOUR_DB_PASSWORD"
            Using CN As New OleDbConnection(CnnString)
            CN.Open()
            Dim SQL As String

            SQL = "SELECT * FROM VendorPayment"
            Dim vendorsDAP As New OleDb.OleDbDataAdapter(SQL, CN)
            Dim vendorsDS As New DataSet
            ' The table name passed to Fill keeps this result set apart from the StoreInfo rows.
            ' Both go into the single DataSet that is handed to the report.
            vendorsDAP.Fill(vendorsDS, "VendorPayment")

            SQL = "SELECT * FROM StoreInfo where StoreName= ?"
            Dim storeDAP As New OleDb.OleDbDataAdapter(SQL, CN)
            ' OLE DB binds ? placeholders by position, not by name, so the "?" text is only a
            ' label. The store row is picked by the company name currently shown on the main form.
            ' A name with no match leaves StoreInfo empty, and the report still opens.
            storeDAP.SelectCommand.Parameters.AddWithValue("?", frmMain.lblCompanyName.Text)
            storeDAP.Fill(vendorsDS, "StoreInfo")
            Dim rptDoc As New rptVendorsPayment
            rptDoc.SetDataSource(vendorsDS)
            ' frmReportsViewer is used as the one default instance, so each click replaces
            ' whatever report it was showing instead of opening a second viewer.
            frmReportsViewer.CrystalReportViewer1.ReportSource = rptDoc
            frmReportsViewer.MdiParent = frmMain
            frmReportsViewer.Show()

            ' Close is reached when every step above succeeds; otherwise leaving the Using
            ' block closes the connection before the Catch shows the message.
            CN.Close()
            End Using
        Catch ex As Exception
            ' Any failure while opening, filling or binding lands here. The viewer is shown only
            ' when every earlier step succeeded.
            MsgBox(ex.Message)
        End Try
    End Sub

    Private Sub btnSave_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnSave.Click
        Try
            Dim CnnString As String = "Provider=Microsoft.Jet.OLEDB.4.0;Data Source=|DataDirectory|\PharmacyPro12.mdb;Persist Security Info=True;Jet OLEDB:Database Password=YOUR_DB_PASSWORD"
            Using CN As New OleDbConnection(CnnString)
            CN.Open()
            Dim SQL As String

            ' This matches a single day. The picker's displayed text, not its Value, is what gets
            ' compared with the Dates column.
            SQL = "SELECT * FROM VendorPayment Where Dates=?"
            Dim vendorsDAP As New OleDb.OleDbDataAdapter(SQL, CN)
            vendorsDAP.SelectCommand.Parameters.AddWithValue("?", dtpSales.Text)
            Dim vendorsDS As New DataSet
            vendorsDAP.Fill(vendorsDS, "VendorPayment")

            SQL = "SELECT * FROM StoreInfo where StoreName= ?"
            Dim storeDAP As New OleDb.OleDbDataAdapter(SQL, CN)
            storeDAP.SelectCommand.Parameters.AddWithValue("?", frmMain.lblCompanyName.Text)
            storeDAP.Fill(vendorsDS, "StoreInfo")
            ' The report and data are the same as the unfiltered handler's; only the WHERE clause
            ' above differs.
            Dim rptDoc As New rptVendorsPayment
            rptDoc.SetDataSource(vendorsDS)
            frmReportsViewer.CrystalReportViewer1.ReportSource = rptDoc
            frmReportsViewer.MdiParent = frmMain
            frmReportsViewer.Show()

            CN.Close()
            End Using
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try

    End Sub

    Private Sub CloudStartMenuButton6_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CloudStartMenuButton6.Click
        Try
            Dim CnnString As String = "Provider=Microsoft.Jet.OLEDB.4.0;Data Source=|DataDirectory|\PharmacyPro12.mdb;Persist Security Info=True;Jet OLEDB:Database Password=YOUR_DB_PASSWORD"
            Using CN As New OleDbConnection(CnnString)
            CN.Open()
            Dim SQL As String

            ' BETWEEN includes both ends. For example, From 1 March and To 31 March keeps rows
            ' dated on either of those days. If From is later than To, no row matches.
            SQL = "SELECT * FROM VendorPayment Where Dates BETWEEN ? AND ?"
            Dim vendorsDAP As New OleDb.OleDbDataAdapter(SQL, CN)
            ' The order of the AddWithValue calls must follow the placeholders: the first call
            ' binds the lower bound and the second binds the upper bound.
            vendorsDAP.SelectCommand.Parameters.AddWithValue("?", dtpSalesFrom.Text)
            vendorsDAP.SelectCommand.Parameters.AddWithValue("?", dtpSalesTo.Text)
            Dim vendorsDS As New DataSet
            vendorsDAP.Fill(vendorsDS, "VendorPayment")

            SQL = "SELECT * FROM StoreInfo where StoreName= ?"
            Dim storeDAP As New OleDb.OleDbDataAdapter(SQL, CN)
            storeDAP.SelectCommand.Parameters.AddWithValue("?", frmMain.lblCompanyName.Text)
            storeDAP.Fill(vendorsDS, "StoreInfo")
            Dim rptDoc As New rptVendorsPayment
            rptDoc.SetDataSource(vendorsDS)
            frmReportsViewer.CrystalReportViewer1.ReportSource = rptDoc
            frmReportsViewer.MdiParent = frmMain
            frmReportsViewer.Show()

            CN.Close()
            End Using
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try

    End Sub

    Private Sub CloudStartMenuButton2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CloudStartMenuButton2.Click
        Try
            Dim CnnString As String = "Provider=Microsoft.Jet.OLEDB.4.0;Data Source=|DataDirectory|\PharmacyPro12.mdb;Persist Security Info=True;Jet OLEDB:Database Password=YOUR_DB_PASSWORD"
            Using CN As New OleDbConnection(CnnString)
            CN.Open()
            Dim SQL As String

            SQL = "SELECT * FROM VendorPayment Where Period LIKE ?"
            Dim vendorsDAP As New OleDb.OleDbDataAdapter(SQL, CN)
            ' Wildcards on both sides make this a contains match. Typing "Jan" sends "%Jan%",
            ' which matches any Period holding Jan anywhere. An empty box sends "%%" and keeps
            ' every row whose Period is not null.
            vendorsDAP.SelectCommand.Parameters.AddWithValue("?", "%" & txtMonth.Text & "%")
            Dim vendorsDS As New DataSet
            vendorsDAP.Fill(vendorsDS, "VendorPayment")

            SQL = "SELECT * FROM StoreInfo where StoreName= ?"
            Dim storeDAP As New OleDb.OleDbDataAdapter(SQL, CN)
            storeDAP.SelectCommand.Parameters.AddWithValue("?", frmMain.lblCompanyName.Text)
            storeDAP.Fill(vendorsDS, "StoreInfo")
            Dim rptDoc As New rptVendorsPayment
            rptDoc.SetDataSource(vendorsDS)
            frmReportsViewer.CrystalReportViewer1.ReportSource = rptDoc
            frmReportsViewer.MdiParent = frmMain
            frmReportsViewer.Show()

            CN.Close()
            End Using
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    Private Sub CloudStartMenuButton1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CloudStartMenuButton1.Click
        Try
            Dim CnnString As String = "Provider=Microsoft.Jet.OLEDB.4.0;Data Source=|DataDirectory|\PharmacyPro12.mdb;Persist Security Info=True;Jet OLEDB:Database Password=YOUR_DB_PASSWORD"
            Using CN As New OleDbConnection(CnnString)
            CN.Open()
            Dim SQL As String

            ' All rows are loaded without a WHERE clause because the month range is applied
            ' afterwards, in memory, on the filled table.
            SQL = "SELECT * FROM VendorPayment"
            Dim vendorsDAP As New OleDb.OleDbDataAdapter(SQL, CN)
            Dim vendorsDS As New DataSet
            ' Period is read in the pickers' "yyyy/MMMM" form and kept only when its month lies
            ' from the From month to the To month, both included.
            vendorsDAP.Fill(vendorsDS, "VendorPayment")
            ' Only the VendorPayment table is passed, so the StoreInfo row loaded below is not
            ' touched by the month filter. The pickers' Value properties are passed here, not
            ' their text.
            frmReportsViewer.KeepMonths(vendorsDS.Tables("VendorPayment"), dtpFromMOnth.Value, dtpToMonth.Value)

            SQL = "SELECT * FROM StoreInfo where StoreName= ?"
            Dim storeDAP As New OleDb.OleDbDataAdapter(SQL, CN)
            storeDAP.SelectCommand.Parameters.AddWithValue("?", frmMain.lblCompanyName.Text)
            storeDAP.Fill(vendorsDS, "StoreInfo")
            Dim rptDoc As New rptVendorsPayment
            rptDoc.SetDataSource(vendorsDS)
            frmReportsViewer.CrystalReportViewer1.ReportSource = rptDoc
            frmReportsViewer.MdiParent = frmMain
            frmReportsViewer.Show()

            CN.Close()
            End Using
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' Filters by vendor name with the same contains match as the period search.
    ''' </summary>
    Private Sub CloudStartMenuButton4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CloudStartMenuButton4.Click
        Try
            Dim CnnString As String = "Provider=Microsoft.Jet.OLEDB.4.0;Data Source=|DataDirectory|\PharmacyPro12.mdb;Persist Security Info=True;Jet OLEDB:Database Password=YOUR_DB_PASSWORD"
            Using CN As New OleDbConnection(CnnString)
            CN.Open()
            Dim SQL As String

            SQL = "SELECT * FROM VendorPayment Where VendorName LIKE ?"
            Dim vendorsDAP As New OleDb.OleDbDataAdapter(SQL, CN)
            ' The search text comes from the box named for customers, wrapped in % so that a
            ' partial name matches anywhere in VendorName.
            vendorsDAP.SelectCommand.Parameters.AddWithValue("?", "%" & txtCustomerName.Text & "%")
            Dim vendorsDS As New DataSet
            vendorsDAP.Fill(vendorsDS, "VendorPayment")

            SQL = "SELECT * FROM StoreInfo where StoreName= ?"
            Dim storeDAP As New OleDb.OleDbDataAdapter(SQL, CN)
            storeDAP.SelectCommand.Parameters.AddWithValue("?", frmMain.lblCompanyName.Text)
            storeDAP.Fill(vendorsDS, "StoreInfo")
            Dim rptDoc As New rptVendorsPayment
            rptDoc.SetDataSource(vendorsDS)
            frmReportsViewer.CrystalReportViewer1.ReportSource = rptDoc
            frmReportsViewer.MdiParent = frmMain
            frmReportsViewer.Show()

            CN.Close()
            End Using
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' The form closes only after a Yes; a No leaves it open.
    ''' </summary>
    Private Sub CloudStartMenuButton7_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CloudStartMenuButton7.Click
        Dim s As String
        ' The prompt combines the user name from the quick launch form's label with this form's
        ' own caption.
        s = "" & frmQuickLaunch.lblUserName.Text & ", Are You Sure To Close " & Me.Text & " ?"

        Dim result As MsgBoxResult
        result = MsgBox(s, MsgBoxStyle.Question Or MsgBoxStyle.YesNo)

        If result = MsgBoxResult.Yes Then
            Me.Close()
        End If
    End Sub
End Class
