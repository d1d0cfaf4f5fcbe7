' Builds purchase-return reports from the Access database and shows them in the shared report
' viewer. Each report button opens its own Jet connection and fills a DataSet with PurchaseReturn
' rows chosen by one filter; the item search uses PurchaseReturnItem rows instead. The handler
' then adds the StoreInfo row whose StoreName matches the company name on frmMain, binds the
' DataSet to a Crystal report and shows frmReportsViewer as a child of frmMain. No state is kept
' between clicks. An error in any step is shown in a message box and no report is shown for that
' click. The last button only asks for confirmation and closes the form.
Imports System.Data.OleDb
Public Class frmReportsPurchaseReturn

    ''' <summary>
    ''' Unfiltered report: the query has no WHERE clause, so every PurchaseReturn row goes into the
    ''' DataSet and the report grows with the table.
    ''' </summary>
    Private Sub CloudStartMenuButton5_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CloudStartMenuButton5.Click
        Try
            ' calling query and connection strings
            Dim conString As String = "Provider=Microsoft.Jet.OLEDB.4.0;Data Source=|DataDirectory|\PharmacyPro12.mdb;Persist Security Info=True;Jet OLEDB:Database Password=<db-password>"
            ' define the connection to database
            Using con As New OleDbConnection(conString)
            ' open connection
            con.Open()
            Dim sql As String = "SELECT * FROM PurchaseReturn"
            ' define the adapter ADO.NET datasource data area
            Dim da As New OleDb.OleDbDataAdapter(sql, con)
            ' define the dataset to show data
            Dim ds As New DataSet
            ' Fill names the table PurchaseReturn, and SetDataSource later hands the report its
            ' data under these table names, so renaming one here would leave that part of the
            ' report without rows.
            da.Fill(ds, "PurchaseReturn")

            sql = "SELECT * FROM StoreInfo where StoreName= ?"
            Dim daStoreInfo As New OleDb.OleDbDataAdapter(sql, con)
            ' The store header comes from the company name shown on frmMain; if no StoreInfo row
            ' has exactly that name, the StoreInfo table is empty and the report has no store
            ' details.
            daStoreInfo.SelectCommand.Parameters.AddWithValue("@StoreName", frmMain.lblCompanyName.Text)
            daStoreInfo.Fill(ds, "StoreInfo")

            Dim CrystalReportpurchasereturn As New rptPurchaseReturn
            CrystalReportpurchasereturn.SetDataSource(ds)
            ' frmReportsViewer is the form's default instance, so each click replaces the report
            ' in the one viewer rather than opening another window.
            frmReportsViewer.CrystalReportViewer1.ReportSource = CrystalReportpurchasereturn
            ' Setting MdiParent places the viewer inside frmMain, which must be an MDI container;
            ' otherwise this line throws and the Catch below shows the message.
            frmReportsViewer.MdiParent = frmMain
            frmReportsViewer.Show()
            ' On the normal path the connection closes here; if a step above throws, disposal at
            ' the end of the Using block closes it instead.
            con.Close() ' close connectio
            End Using
        Catch ex As Exception
            ' Opening the database, either query or building the report can end up here, and the
            ' user only sees the exception text.
            MsgBox(ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' Single-day report: only rows whose ReturnDate equals the date in the picker are listed.
    ''' </summary>
    Private Sub btnSave_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnSave.Click
        Try
            ' calling query and connection strings
            Dim conString As String = "Provider=Microsoft.Jet.OLEDB.4.0;Data Source=|DataDirectory|\PharmacyPro12.mdb;Persist Security Info=True;Jet OLEDB:Database Password=<db-password>"
            ' define the connection to database
            Using con As New OleDbConnection(conString)
            ' open connection
            con.Open()
            Dim sql As String = "SELECT * FROM PurchaseReturn Where ReturnDate=?"
            ' define the adapter ADO.NET datasource data area
            Dim da As New OleDb.OleDbDataAdapter(sql, con)
            ' OleDb fills ? placeholders by position, not by the @ name, so the name given here is
            ' only a label and the order of AddWithValue calls is what counts.
            da.SelectCommand.Parameters.AddWithValue("@ReturnDate", dtpSales.Text)
            ' define the dataset to show data
            Dim ds As New DataSet
            da.Fill(ds, "PurchaseReturn")

            ' This StoreInfo lookup is repeated unchanged in each report handler, so a change to
            ' how the header row is found must be made in all six.
            sql = "SELECT * FROM StoreInfo where StoreName= ?"
            Dim daStoreInfo As New OleDb.OleDbDataAdapter(sql, con)
            daStoreInfo.SelectCommand.Parameters.AddWithValue("@StoreName", frmMain.lblCompanyName.Text)
            daStoreInfo.Fill(ds, "StoreInfo")
            Dim CrystalReportpurchasereturn As New rptPurchaseReturn
            CrystalReportpurchasereturn.SetDataSource(ds)
            frmReportsViewer.CrystalReportViewer1.ReportSource = CrystalReportpurchasereturn
            frmReportsViewer.MdiParent = frmMain
            frmReportsViewer.Show()
            con.Close() ' close connectio
            End Using
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' Date-range report over ReturnDate, taking both bounds from the two pickers.
    ''' </summary>
    Private Sub CloudStartMenuButton6_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CloudStartMenuButton6.Click
        Try
            ' calling query and connection strings
            Dim conString As String = "Provider=Microsoft.Jet.OLEDB.4.0;Data Source=|DataDirectory|\PharmacyPro12.mdb;Persist Security Info=True;Jet OLEDB:Database Password=<db-password>"
            ' define the connection to database
            Using con As New OleDbConnection(conString)
            ' open connection
            con.Open()
            Dim sql As String = "SELECT * FROM PurchaseReturn Where ReturnDate BETWEEN ? AND ?"
            ' define the adapter ADO.NET datasource data area
            Dim da As New OleDb.OleDbDataAdapter(sql, con)
            ' BETWEEN includes both ends, so with From on the 1st and To on the 10th, returns
            ' dated the 1st and the 10th both appear. From must be added before To because the
            ' placeholders are filled in order. A From later than To gives no rows.
            da.SelectCommand.Parameters.AddWithValue("@FromDate", dtpSalesFrom.Text)
            da.SelectCommand.Parameters.AddWithValue("@ToDate", dtpSalesTo.Text)
            ' define the dataset to show data
            Dim ds As New DataSet
            da.Fill(ds, "PurchaseReturn")

            sql = "SELECT * FROM StoreInfo where StoreName= ?"
            Dim daStoreInfo As New OleDb.OleDbDataAdapter(sql, con)
            daStoreInfo.SelectCommand.Parameters.AddWithValue("@StoreName", frmMain.lblCompanyName.Text)
            daStoreInfo.Fill(ds, "StoreInfo")

            Dim CrystalReportpurchasereturn As New rptPurchaseReturn
            CrystalReportpurchasereturn.SetDataSource(ds)
            frmReportsViewer.CrystalReportViewer1.ReportSource = CrystalReportpurchasereturn
            frmReportsViewer.MdiParent = frmMain
            frmReportsViewer.Show()
            con.Close() ' close connectio
            End Using
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    Private Sub CloudStartMenuButton2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CloudStartMenuButton2.Click
        Try
            ' calling query and connection strings
            Dim conString As String = "Provider=Microsoft.Jet.OLEDB.4.0;Data Source=|DataDirectory|\PharmacyPro12.mdb;Persist Security Info=True;Jet OLEDB:Database Password=<db-password>"
            ' define the connection to database
            Using con As New OleDbConnection(conString)
            ' open connection
            con.Open()
            ' Period search: the text typed in txtMonth is matched anywhere inside the Period
            ' column.
            Dim sql As String = "SELECT * FROM PurchaseReturn Where Period LIKE ?"
            ' define the adapter ADO.NET datasource data area
            Dim da As New OleDb.OleDbDataAdapter(sql, con)
            ' Wrapping the text in % makes a contains-match: typing March sends %March%, which
            ' matches any Period holding March. An empty box sends %%, which matches every row
            ' with a non-null Period.
            da.SelectCommand.Parameters.AddWithValue("@Period", "%" & txtMonth.Text & "%")
            ' define the dataset to show data
            Dim ds As New DataSet
            da.Fill(ds, "PurchaseReturn")

            sql = "SELECT * FROM StoreInfo where StoreName= ?"
            Dim daStoreInfo As New OleDb.OleDbDataAdapter(sql, con)
            daStoreInfo.SelectCommand.Parameters.AddWithValue("@StoreName", frmMain.lblCompanyName.Text)
            daStoreInfo.Fill(ds, "StoreInfo")

            Dim CrystalReportpurchasereturn As New rptPurchaseReturn
            CrystalReportpurchasereturn.SetDataSource(ds)
            frmReportsViewer.CrystalReportViewer1.ReportSource = CrystalReportpurchasereturn
            frmReportsViewer.MdiParent = frmMain
            frmReportsViewer.Show()
            con.Close() ' close connectio
            End Using
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' Month-range report: the whole PurchaseReturn table is read without a WHERE clause and
    ''' narrowed afterwards in memory.
    ''' </summary>
    Private Sub CloudStartMenuButton1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CloudStartMenuButton1.Click
        Try
            ' calling query and connection strings
            Dim conString As String = "Provider=Microsoft.Jet.OLEDB.4.0;Data Source=|DataDirectory|\PharmacyPro12.mdb;Persist Security Info=True;Jet OLEDB:Database Password=<db-password>"
            ' define the connection to database
            Using con As New OleDbConnection(conString)
            ' open connection
            con.Open()
            Dim sql As String = "SELECT * FROM PurchaseReturn"
            ' define the adapter ADO.NET datasource data area
            Dim da As New OleDb.OleDbDataAdapter(sql, con)
            ' define the dataset to show data
            Dim ds As New DataSet
            ' Period is read in the pickers' "yyyy/MMMM" form and kept only when its month lies
            ' from the From month to the To month, both included.
            da.Fill(ds, "PurchaseReturn")
            ' This call must stay after Fill and before SetDataSource. Earlier, there are no rows
            ' to narrow yet; later, the report would already hold the unfiltered table.
            frmReportsViewer.KeepMonths(ds.Tables("PurchaseReturn"), dtpFromMOnth.Value, dtpToMonth.Value)

            sql = "SELECT * FROM StoreInfo where StoreName= ?"
            Dim daStoreInfo As New OleDb.OleDbDataAdapter(sql, con)
            daStoreInfo.SelectCommand.Parameters.AddWithValue("@StoreName", frmMain.lblCompanyName.Text)
            daStoreInfo.Fill(ds, "StoreInfo")
            Dim CrystalReportpurchasereturn As New rptPurchaseReturn
            CrystalReportpurchasereturn.SetDataSource(ds)
            frmReportsViewer.CrystalReportViewer1.ReportSource = CrystalReportpurchasereturn
            frmReportsViewer.MdiParent = frmMain
            frmReportsViewer.Show()
            con.Close() ' close connectio
            End Using
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' Vendor search: the text in txtCustomerName is matched against the VendorName column.
    ''' </summary>
    Private Sub CloudStartMenuButton4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CloudStartMenuButton4.Click
        Try
            ' calling query and connection strings
            Dim conString As String = "Provider=Microsoft.Jet.OLEDB.4.0;Data Source=|DataDirectory|\PharmacyPro12.mdb;Persist Security Info=True;Jet OLEDB:Database Password=<db-password>"
            ' define the connection to database
            Using con As New OleDbConnection(conString)
            ' open connection
            con.Open()
            Dim sql As String = "SELECT * FROM PurchaseReturn Where VendorName LIKE ?"
            ' define the adapter ADO.NET datasource data area
            Dim da As New OleDb.OleDbDataAdapter(sql, con)
            ' Same contains-match as the Period search: an empty box sends %% and lists every
            ' return with a non-null VendorName.
            da.SelectCommand.Parameters.AddWithValue("@VendorName", "%" & txtCustomerName.Text & "%")
            ' define the dataset to show data
            Dim ds As New DataSet
            da.Fill(ds, "PurchaseReturn")

            sql = "SELECT * FROM StoreInfo where StoreName= ?"
            Dim daStoreInfo As New OleDb.OleDbDataAdapter(sql, con)
            daStoreInfo.SelectCommand.Parameters.AddWithValue("@StoreName", frmMain.lblCompanyName.Text)
            daStoreInfo.Fill(ds, "StoreInfo")
            Dim CrystalReportpurchasereturn As New rptPurchaseReturn
            CrystalReportpurchasereturn.SetDataSource(ds)
            frmReportsViewer.CrystalReportViewer1.ReportSource = CrystalReportpurchasereturn
            frmReportsViewer.MdiParent = frmMain
            frmReportsViewer.Show()
            con.Close() ' close connectio
            End Using
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' Item search: this handler reads the per-item PurchaseReturnItem table and uses a different
    ''' report from the other handlers.
    ''' </summary>
    Private Sub CloudStartMenuButton3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CloudStartMenuButton3.Click
        Try
            ' calling query and connection strings
            Dim conString As String = "Provider=Microsoft.Jet.OLEDB.4.0;Data Source=|DataDirectory|\PharmacyPro12.mdb;Persist Security Info=True;Jet OLEDB:Database Password=<db-password>"
            ' define the connection to database
            Using con As New OleDbConnection(conString)
            ' open connection
            con.Open()
            Dim sql As String = "SELECT * FROM PurchaseReturnItem Where MedicineName LIKE ?"
            ' define the adapter ADO.NET datasource data area
            Dim da As New OleDb.OleDbDataAdapter(sql, con)
            da.SelectCommand.Parameters.AddWithValue("@MedicineName", "%" & txtItemName.Text & "%")
            ' define the dataset to show data
            Dim ds As New DataSet
            ' The table here is named PurchaseReturnItem to suit rptPurchaseReturnItems below;
            ' reusing the PurchaseReturn name would not match that report.
            da.Fill(ds, "PurchaseReturnItem")

            sql = "SELECT * FROM StoreInfo where StoreName= ?"
            Dim daStoreInfo As New OleDb.OleDbDataAdapter(sql, con)
            daStoreInfo.SelectCommand.Parameters.AddWithValue("@StoreName", frmMain.lblCompanyName.Text)
            daStoreInfo.Fill(ds, "StoreInfo")
            ' The variable name matches the other handlers, but the object is an
            ' rptPurchaseReturnItems report, not an rptPurchaseReturn.
            Dim CrystalReportpurchasereturn As New rptPurchaseReturnItems
            CrystalReportpurchasereturn.SetDataSource(ds)
            frmReportsViewer.CrystalReportViewer1.ReportSource = CrystalReportpurchasereturn
            frmReportsViewer.MdiParent = frmMain
            frmReportsViewer.Show()
            con.Close() ' close connectio
            End Using
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    Private Sub CloudStartMenuButton7_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CloudStartMenuButton7.Click
        ' The prompt names the user shown on frmQuickLaunch. Only a Yes answer closes this form;
        ' No leaves it open with nothing changed.
        If MsgBox("" & frmQuickLaunch.lblUserName.Text & ", Are You Sure To Close " & Me.Text & " ?", MsgBoxStyle.Question + MsgBoxStyle.YesNo) = vbYes Then
            Me.Close()
        Else
            Exit Sub
        End If
    End Sub
End Class
