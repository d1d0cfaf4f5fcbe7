' Builds sales reports from an Access database and shows them in the shared report viewer. Each
' report handler follows the same path. It opens a Jet OLE DB connection and fills a fresh DataSet
' with Sales or SalesItem rows picked by one of the form's filters. It then adds the StoreInfo row
' whose StoreName matches the company label on frmMain, binds the DataSet to a Crystal report, and
' shows frmReportsViewer as an MDI child of frmMain. No state is kept between clicks, because each
' report handler opens and closes its own connection, so the buttons can be pressed in any order.
Imports System.Data
Imports System.Data.OleDb
Public Class frmReportsSales

    ''' <summary>
    ''' Shows every Sales row, unfiltered, in the invoice report. Opening the connection once lets
    ''' both Fill calls share it, since Fill leaves an already open connection open.
    ''' </summary>
    Private Sub CloudStartMenuButton5_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CloudStartMenuButton5.Click
        Dim Connection As OleDb.OleDbConnection = Nothing
        Try
            Dim adapter As OleDb.OleDbDataAdapter
            Dim adapter1 As OleDb.OleDbDataAdapter
            Dim ds As DataSet
            Dim strr As String
            ' ADO.NET resolves |DataDirectory| to the application's data directory, so the .mdb
            ' file must be found there.
            strr = "Provider=Microsoft.Jet.OLEDB.4.0;Data Source=|DataDirectory|\PharmacyPro12.mdb;Persist Security Info=True;Jet OLEDB:Database Password=YOUR_DB_PASSWORD"
            Connection = New OleDbConnection(strr)
            Connection.Open()

            strr = "SELECT * FROM Sales"
            adapter = New OleDb.OleDbDataAdapter(strr, Connection)
            ds = New DataSet
            adapter.Fill(ds, "Sales")

            strr = "SELECT * FROM StoreInfo where StoreName= ?"
            adapter1 = New OleDb.OleDbDataAdapter(strr, Connection)
            ' OLE DB binds parameters by position, not by name: the @StoreName label is ignored
            ' and the single ? takes the first value added. If the company label matches no store,
            ' the StoreInfo table is simply left empty.
            adapter1.SelectCommand.Parameters.AddWithValue("@StoreName", frmMain.lblCompanyName.Text)
            adapter1.Fill(ds, "StoreInfo")

            ' Both tables sit in the one DataSet under the names given to Fill, and SetDataSource
            ' hands that whole set to the report.
            Dim ari As New rptSalesInvoice
            ari.SetDataSource(ds)
            ' frmReportsViewer here is the form's default instance, so each new report replaces
            ' the previous ReportSource on the same viewer rather than opening another window.
            frmReportsViewer.CrystalReportViewer1.ReportSource = ari
            frmReportsViewer.MdiParent = frmMain
            frmReportsViewer.Show()
            ' This Close overlaps the one in Finally, and closing an OleDbConnection that is
            ' already closed does nothing, so the repeat does no harm.
            Connection.Close()
        Catch exp As Exception
            ' Any failure, from opening the file to loading the report, lands here, and the viewer
            ' is not shown if the error comes before Show.
            MsgBox(exp.Message)
        Finally
            ' Finally also closes the connection on the error path. Connection stays Nothing only
            ' if creating it failed.
            If Connection IsNot Nothing Then Connection.Close()
        End Try
    End Sub

    ''' <summary>
    ''' This handler shows the invoice report for sales on the single date chosen in dtpSales.
    ''' </summary>
    Private Sub btnSave_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnSave.Click
        Dim Connection As OleDb.OleDbConnection = Nothing
        Try
            Dim adapter As OleDb.OleDbDataAdapter
            Dim adapter1 As OleDb.OleDbDataAdapter
            Dim ds As DataSet
            Dim strr As String
            strr = "Provider=Microsoft.Jet.OLEDB.4.0;Data Source=|DataDirectory|\PharmacyPro12.mdb;Persist Security Info=True;Jet OLEDB:Database Password=YOUR_DB_PASSWORD"
            Connection = New OleDbConnection(strr)
            Connection.Open()

            strr = "SELECT * FROM Sales Where SalesDate=?"
            adapter = New OleDb.OleDbDataAdapter(strr, Connection)
            ' The picker's displayed text, not its Value, is bound as a string, so Jet compares
            ' SalesDate with whatever that text converts to.
            adapter.SelectCommand.Parameters.AddWithValue("@SalesDate", dtpSales.Text)
            ds = New DataSet
            adapter.Fill(ds, "Sales")

            strr = "SELECT * FROM StoreInfo where StoreName= ?"
            adapter1 = New OleDb.OleDbDataAdapter(strr, Connection)
            adapter1.SelectCommand.Parameters.AddWithValue("@StoreName", frmMain.lblCompanyName.Text)
            adapter1.Fill(ds, "StoreInfo")

            Dim ari As New rptSalesInvoice
            ari.SetDataSource(ds)
            frmReportsViewer.CrystalReportViewer1.ReportSource = ari
            frmReportsViewer.MdiParent = frmMain
            frmReportsViewer.Show()
            Connection.Close()
        Catch exp As Exception
            MsgBox(exp.Message)
        Finally
            If Connection IsNot Nothing Then Connection.Close()
        End Try
    End Sub

    ''' <summary>
    ''' Range report listing the sales whose SalesDate lies from dtpSalesFrom to dtpSalesTo.
    ''' </summary>
    Private Sub CloudStartMenuButton6_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CloudStartMenuButton6.Click
        Dim Connection As OleDb.OleDbConnection = Nothing
        Try
            Dim adapter As OleDb.OleDbDataAdapter
            Dim adapter1 As OleDb.OleDbDataAdapter
            Dim ds As DataSet
            Dim strr As String
            strr = "Provider=Microsoft.Jet.OLEDB.4.0;Data Source=|DataDirectory|\PharmacyPro12.mdb;Persist Security Info=True;Jet OLEDB:Database Password=YOUR_DB_PASSWORD"
            Connection = New OleDbConnection(strr)
            Connection.Open()

            strr = "SELECT * FROM Sales Where SalesDate BETWEEN ? AND ?"
            adapter = New OleDb.OleDbDataAdapter(strr, Connection)
            ' These two values must be added in this order because the ? marks are filled by
            ' position, From first and then To. BETWEEN includes both bounds.
            adapter.SelectCommand.Parameters.AddWithValue("@SalesFrom", dtpSalesFrom.Text)
            adapter.SelectCommand.Parameters.AddWithValue("@SalesTo", dtpSalesTo.Text)
            ds = New DataSet
            adapter.Fill(ds, "Sales")

            strr = "SELECT * FROM StoreInfo where StoreName= ?"
            adapter1 = New OleDb.OleDbDataAdapter(strr, Connection)
            adapter1.SelectCommand.Parameters.AddWithValue("@StoreName", frmMain.lblCompanyName.Text)
            adapter1.Fill(ds, "StoreInfo")

            Dim ari As New rptSalesInvoice
            ari.SetDataSource(ds)
            frmReportsViewer.CrystalReportViewer1.ReportSource = ari
            frmReportsViewer.MdiParent = frmMain
            frmReportsViewer.Show()
            Connection.Close()
        Catch exp As Exception
            MsgBox(exp.Message)
        Finally
            If Connection IsNot Nothing Then Connection.Close()
        End Try
    End Sub

    ''' <summary>
    ''' Month report listing the sales whose Period text contains whatever the user typed in
    ''' txtMonth.
    ''' </summary>
    Private Sub CloudStartMenuButton2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CloudStartMenuButton2.Click
        Dim Connection As OleDb.OleDbConnection = Nothing
        Try
            Dim adapter As OleDb.OleDbDataAdapter
            Dim adapter1 As OleDb.OleDbDataAdapter
            Dim ds As DataSet
            Dim strr As String
            strr = "Provider=Microsoft.Jet.OLEDB.4.0;Data Source=|DataDirectory|\PharmacyPro12.mdb;Persist Security Info=True;Jet OLEDB:Database Password=YOUR_DB_PASSWORD"
            Connection = New OleDbConnection(strr)
            Connection.Open()

            strr = "SELECT * FROM Sales Where Period LIKE ?"
            adapter = New OleDb.OleDbDataAdapter(strr, Connection)
            ' Wrapping the text in % turns it into a contains match: typing "March" gives
            ' "%March%", which matches any Period holding March anywhere in it. An empty box gives
            ' "%%", which matches every non-null Period.
            adapter.SelectCommand.Parameters.AddWithValue("@Period", "%" & txtMonth.Text & "%")
            ds = New DataSet
            adapter.Fill(ds, "Sales")

            strr = "SELECT * FROM StoreInfo where StoreName= ?"
            adapter1 = New OleDb.OleDbDataAdapter(strr, Connection)
            adapter1.SelectCommand.Parameters.AddWithValue("@StoreName", frmMain.lblCompanyName.Text)
            adapter1.Fill(ds, "StoreInfo")

            Dim ari As New rptSalesInvoice
            ari.SetDataSource(ds)
            frmReportsViewer.CrystalReportViewer1.ReportSource = ari
            frmReportsViewer.MdiParent = frmMain
            frmReportsViewer.Show()
            Connection.Close()
        Catch exp As Exception
            MsgBox(exp.Message)
        Finally
            If Connection IsNot Nothing Then Connection.Close()
        End Try
    End Sub

    ''' <summary>
    ''' Month-range report. Unlike the other handlers, it reads every Sales row and then trims the
    ''' table in memory instead of filtering in SQL.
    ''' </summary>
    Private Sub CloudStartMenuButton1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CloudStartMenuButton1.Click
        Dim Connection As OleDb.OleDbConnection = Nothing
        Try
            Dim adapter As OleDb.OleDbDataAdapter
            Dim adapter1 As OleDb.OleDbDataAdapter
            Dim ds As DataSet
            Dim strr As String
            strr = "Provider=Microsoft.Jet.OLEDB.4.0;Data Source=|DataDirectory|\PharmacyPro12.mdb;Persist Security Info=True;Jet OLEDB:Database Password=YOUR_DB_PASSWORD"
            Connection = New OleDbConnection(strr)
            Connection.Open()

            strr = "SELECT * FROM Sales"
            adapter = New OleDb.OleDbDataAdapter(strr, Connection)
            ds = New DataSet
            ' Period is read in the pickers' "yyyy/MMMM" form and kept only when its month lies
            ' from the From month to the To month, both included.
            adapter.Fill(ds, "Sales")
            ' KeepMonths receives only the Sales table and runs before StoreInfo is filled. It is
            ' given each picker's Value rather than its text.
            frmReportsViewer.KeepMonths(ds.Tables("Sales"), dtpFromMOnth.Value, dtpToMonth.Value)

            strr = "SELECT * FROM StoreInfo where StoreName= ?"
            adapter1 = New OleDb.OleDbDataAdapter(strr, Connection)
            adapter1.SelectCommand.Parameters.AddWithValue("@StoreName", frmMain.lblCompanyName.Text)
            adapter1.Fill(ds, "StoreInfo")

            Dim ari As New rptSalesInvoice
            ari.SetDataSource(ds)
            frmReportsViewer.CrystalReportViewer1.ReportSource = ari
            frmReportsViewer.MdiParent = frmMain
            frmReportsViewer.Show()
            Connection.Close()
        Catch exp As Exception
            MsgBox(exp.Message)
        Finally
            If Connection IsNot Nothing Then Connection.Close()
        End Try
    End Sub

    ''' <summary>
    ''' Customer report listing the sales whose CustomerName contains the text in txtCustomerName.
    ''' </summary>
    Private Sub CloudStartMenuButton4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CloudStartMenuButton4.Click
        Dim Connection As OleDb.OleDbConnection = Nothing
        Try
            Dim adapter As OleDb.OleDbDataAdapter
            Dim adapter1 As OleDb.OleDbDataAdapter
            Dim ds As DataSet
            Dim strr As String
            strr = "Provider=Microsoft.Jet.OLEDB.4.0;Data Source=|DataDirectory|\PharmacyPro12.mdb;Persist Security Info=True;Jet OLEDB:Database Password=YOUR_DB_PASSWORD"
            Connection = New OleDbConnection(strr)
            Connection.Open()

            strr = "SELECT * FROM Sales Where CustomerName LIKE ?"
            adapter = New OleDb.OleDbDataAdapter(strr, Connection)
            ' Uses the same contains pattern as the month search: typing "son" becomes "%son%" and
            ' matches any customer name containing those letters.
            adapter.SelectCommand.Parameters.AddWithValue("@CustomerName", "%" & txtCustomerName.Text & "%")
            ds = New DataSet
            adapter.Fill(ds, "Sales")

            strr = "SELECT * FROM StoreInfo where StoreName= ?"
            adapter1 = New OleDb.OleDbDataAdapter(strr, Connection)
            adapter1.SelectCommand.Parameters.AddWithValue("@StoreName", frmMain.lblCompanyName.Text)
            adapter1.Fill(ds, "StoreInfo")

            Dim ari As New rptSalesInvoice
            ari.SetDataSource(ds)
            frmReportsViewer.CrystalReportViewer1.ReportSource = ari
            frmReportsViewer.MdiParent = frmMain
            frmReportsViewer.Show()
            Connection.Close()
        Catch exp As Exception
            MsgBox(exp.Message)
        Finally
            If Connection IsNot Nothing Then Connection.Close()
        End Try
    End Sub

    ''' <summary>
    ''' Item report. It reads SalesItem rather than Sales and binds the result to rptSalesItem, so
    ''' the DataSet table here is named SalesItem.
    ''' </summary>
    Private Sub CloudStartMenuButton3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CloudStartMenuButton3.Click
        Dim Connection As OleDb.OleDbConnection = Nothing
        Try
            Dim adapter As OleDb.OleDbDataAdapter
            Dim adapter1 As OleDb.OleDbDataAdapter
            Dim ds As DataSet
            Dim strr As String
            strr = "Provider=Microsoft.Jet.OLEDB.4.0;Data Source=|DataDirectory|\PharmacyPro12.mdb;Persist Security Info=True;Jet OLEDB:Database Password=YOUR_DB_PASSWORD"
            Connection = New OleDbConnection(strr)
            Connection.Open()

            strr = "SELECT * FROM SalesItem Where MedicineName LIKE ?"
            adapter = New OleDb.OleDbDataAdapter(strr, Connection)
            ' Matches any MedicineName that contains the typed text, and an empty box lists every
            ' item with a non-null name.
            adapter.SelectCommand.Parameters.AddWithValue("@MedicineName", "%" & txtItemName.Text & "%")
            ds = New DataSet
            adapter.Fill(ds, "SalesItem")

            strr = "SELECT * FROM StoreInfo where StoreName= ?"
            adapter1 = New OleDb.OleDbDataAdapter(strr, Connection)
            adapter1.SelectCommand.Parameters.AddWithValue("@StoreName", frmMain.lblCompanyName.Text)
            adapter1.Fill(ds, "StoreInfo")

            Dim ari As New rptSalesItem
            ari.SetDataSource(ds)
            frmReportsViewer.CrystalReportViewer1.ReportSource = ari
            frmReportsViewer.MdiParent = frmMain
            frmReportsViewer.Show()
            Connection.Close()
        Catch exp As Exception
            MsgBox(exp.Message)
        Finally
            If Connection IsNot Nothing Then Connection.Close()
        End Try
    End Sub

    ''' <summary>
    ''' Asks for confirmation before closing, addressing the user by the name shown on
    ''' frmQuickLaunch. Answering No leaves the form open.
    ''' </summary>
    Private Sub CloudStartMenuButton7_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CloudStartMenuButton7.Click
        If MsgBox("" & frmQuickLaunch.lblUserName.Text & ", Are You Sure To Close " & Me.Text & " ?", MsgBoxStyle.YesNo + MsgBoxStyle.Question) = MsgBoxResult.Yes Then
            Me.Close()
        Else
            Exit Sub
        End If
    End Sub

    ''' <summary>
    ''' No setup runs on load, so each report reads the filter controls exactly as the user leaves
    ''' them.
    ''' </summary>
    Private Sub frmReportsSales_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

    End Sub
End Class
