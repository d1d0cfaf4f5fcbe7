' Builds purchase reports for display. Each button handler opens its own Jet OLE DB connection and
' fills a new DataSet with Purchase or PurchaseItem rows, either unfiltered or filtered by a
' control on this form. It then adds the StoreInfo row whose StoreName equals the company label on
' frmMain, binds the DataSet to a Crystal report, and shows it in the shared frmReportsViewer as
' an MDI child of frmMain. Nothing is kept between clicks. Any exception from connecting, querying
' or binding is reported in a message box, and no viewer is shown.
Imports System.Data.OleDb

Public Class frmReportsPurchase

   
    ''' <summary>
    ''' Reports every Purchase row with no filter. Both tables go into one DataSet, and the names
    ''' passed to Fill become the DataTable names that SetDataSource hands to the report.
    ''' </summary>
    Private Sub CloudStartMenuButton5_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CloudStartMenuButton5.Click
        Try
            Dim ConnectionString As String = "Provider=Microsoft.Jet.OLEDB.4.0;Data Source=|DataDirectory|\" & "PharmacyPro12.mdb" & ";Persist Security Info=True;Jet OLEDB:Database Password=" & "YOUR_DB_PASSWORD"
            Using ConnectionObject As New OleDbConnection(ConnectionString)
            ' The connection is opened explicitly so that both adapters use the same open
            ' connection.
            ConnectionObject.Open()
            Dim strQuery As String = "SELECT * FROM Purchase"
            Dim DataAdapter As New OleDbDataAdapter(strQuery, ConnectionObject)
            Dim datasetPurchase As New DataSet
            DataAdapter.Fill(datasetPurchase, "Purchase")
            Dim DataAdapterStoreInfo As OleDbDataAdapter

            ' Fills the store header for the report. The match uses frmMain.lblCompanyName.Text,
            ' so the header depends on what that label shows on the main form.
            strQuery = "SELECT * FROM StoreInfo where StoreName= ?"
            DataAdapterStoreInfo = New OleDbDataAdapter(strQuery, ConnectionObject)
            DataAdapterStoreInfo.SelectCommand.Parameters.AddWithValue("@StoreName", frmMain.lblCompanyName.Text)
            DataAdapterStoreInfo.Fill(datasetPurchase, "StoreInfo")
            Dim objreport As New rptPurchaseInvoice
            objreport.SetDataSource(datasetPurchase)
            ' The viewer form is used through its shared default instance, so setting ReportSource
            ' replaces any report it was already showing.
            frmReportsViewer.CrystalReportViewer1.ReportSource = objreport
            ' Setting MdiParent before Show opens the viewer as a child window inside frmMain.
            frmReportsViewer.MdiParent = frmMain
            frmReportsViewer.Show()
            ' Close releases the connection on the normal path. The Using block still disposes it
            ' when an earlier step throws and control jumps to the Catch.
            ConnectionObject.Close()
            End Using
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' Reports the purchases whose PurchaseDate equals the date chosen in dtpSales.
    ''' </summary>
    Private Sub btnSave_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnSave.Click
        Try
            Dim ConnectionString As String = "Provider=Microsoft.Jet.OLEDB.4.0;Data Source=|DataDirectory|\" & "PharmacyPro12.mdb" & ";Persist Security Info=True;Jet OLEDB:Database Password=" & "YOUR_DB_PASSWORD"
            Using ConnectionObject As New OleDbConnection(ConnectionString)
            ConnectionObject.Open()

            Dim strQuery As String = "SELECT * FROM Purchase Where PurchaseDate=?"
            Dim DataAdapter As New OleDbDataAdapter(strQuery, ConnectionObject)
            ' The picker's Text, not its Value, is sent, so the comparison uses the date as the
            ' picker formats it.
            DataAdapter.SelectCommand.Parameters.AddWithValue("@PurchaseDate", dtpSales.Text)
            Dim datasetPurchase As New DataSet
            DataAdapter.Fill(datasetPurchase, "Purchase")
            Dim DataAdapterStoreInfo As OleDbDataAdapter

            strQuery = "SELECT * FROM StoreInfo where StoreName= ?"
            DataAdapterStoreInfo = New OleDbDataAdapter(strQuery, ConnectionObject)
            DataAdapterStoreInfo.SelectCommand.Parameters.AddWithValue("@StoreName", frmMain.lblCompanyName.Text)
            DataAdapterStoreInfo.Fill(datasetPurchase, "StoreInfo")
            Dim objreport As New rptPurchaseInvoice
            objreport.SetDataSource(datasetPurchase)
            frmReportsViewer.CrystalReportViewer1.ReportSource = objreport
            frmReportsViewer.MdiParent = frmMain
            frmReportsViewer.Show()
            ConnectionObject.Close()
            End Using
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' Reports the purchases dated from dtpSalesFrom to dtpSalesTo.
    ''' </summary>
    Private Sub CloudStartMenuButton6_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CloudStartMenuButton6.Click
        Try
            Dim ConnectionString As String = "Provider=Microsoft.Jet.OLEDB.4.0;Data Source=|DataDirectory|\" & "PharmacyPro12.mdb" & ";Persist Security Info=True;Jet OLEDB:Database Password=" & "YOUR_DB_PASSWORD"
            Using ConnectionObject As New OleDbConnection(ConnectionString)
            ConnectionObject.Open()

            ' BETWEEN includes both ends. If both pickers show the same day, only that day's rows
            ' match.
            Dim strQuery As String = "SELECT * FROM Purchase Where PurchaseDate BETWEEN ? AND ?"
            Dim DataAdapter As New OleDbDataAdapter(strQuery, ConnectionObject)
            ' OLE DB binds ? placeholders by position and ignores these names. The From value must
            ' be added before the To value to match the order of the placeholders.
            DataAdapter.SelectCommand.Parameters.AddWithValue("@FromDate", dtpSalesFrom.Text)
            DataAdapter.SelectCommand.Parameters.AddWithValue("@ToDate", dtpSalesTo.Text)
            Dim datasetPurchase As New DataSet
            DataAdapter.Fill(datasetPurchase, "Purchase")
            Dim DataAdapterStoreInfo As OleDbDataAdapter

            strQuery = "SELECT * FROM StoreInfo where StoreName= ?"
            DataAdapterStoreInfo = New OleDbDataAdapter(strQuery, ConnectionObject)
            DataAdapterStoreInfo.SelectCommand.Parameters.AddWithValue("@StoreName", frmMain.lblCompanyName.Text)
            DataAdapterStoreInfo.Fill(datasetPurchase, "StoreInfo")
            Dim objreport As New rptPurchaseInvoice
            objreport.SetDataSource(datasetPurchase)
            frmReportsViewer.CrystalReportViewer1.ReportSource = objreport
            frmReportsViewer.MdiParent = frmMain
            frmReportsViewer.Show()
            ConnectionObject.Close()
            End Using
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' Reports the purchases whose Period contains the text typed in txtMonth.
    ''' </summary>
    Private Sub CloudStartMenuButton2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CloudStartMenuButton2.Click
        Try
            Dim ConnectionString As String = "Provider=Microsoft.Jet.OLEDB.4.0;Data Source=|DataDirectory|\" & "PharmacyPro12.mdb" & ";Persist Security Info=True;Jet OLEDB:Database Password=" & "YOUR_DB_PASSWORD"
            Using ConnectionObject As New OleDbConnection(ConnectionString)
            ConnectionObject.Open()

            Dim strQuery As String = "SELECT * FROM Purchase Where Period LIKE ?"
            Dim DataAdapter As New OleDbDataAdapter(strQuery, ConnectionObject)
            ' Wrapping the text in % on both sides makes this a contains match. For example,
            ' typing Jan sends %Jan%, which matches any Period with Jan anywhere in it.
            DataAdapter.SelectCommand.Parameters.AddWithValue("@Period", "%" & txtMonth.Text & "%")
            Dim datasetPurchase As New DataSet
            DataAdapter.Fill(datasetPurchase, "Purchase")
            Dim DataAdapterStoreInfo As OleDbDataAdapter

            strQuery = "SELECT * FROM StoreInfo where StoreName= ?"
            DataAdapterStoreInfo = New OleDbDataAdapter(strQuery, ConnectionObject)
            DataAdapterStoreInfo.SelectCommand.Parameters.AddWithValue("@StoreName", frmMain.lblCompanyName.Text)
            DataAdapterStoreInfo.Fill(datasetPurchase, "StoreInfo")
            Dim objreport As New rptPurchaseInvoice
            objreport.SetDataSource(datasetPurchase)
            frmReportsViewer.CrystalReportViewer1.ReportSource = objreport
            frmReportsViewer.MdiParent = frmMain
            frmReportsViewer.Show()
            ConnectionObject.Close()
            End Using
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' Reports the purchases whose month falls in the range set by dtpFromMOnth and dtpToMonth. The
    ''' database returns all rows and the range is applied in memory afterwards.
    ''' </summary>
    Private Sub CloudStartMenuButton1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CloudStartMenuButton1.Click
        Try
            Dim ConnectionString As String = "Provider=Microsoft.Jet.OLEDB.4.0;Data Source=|DataDirectory|\" & "PharmacyPro12.mdb" & ";Persist Security Info=True;Jet OLEDB:Database Password=" & "YOUR_DB_PASSWORD"
            Using ConnectionObject As New OleDbConnection(ConnectionString)
            ConnectionObject.Open()

            Dim strQuery As String = "SELECT * FROM Purchase"
            Dim DataAdapter As New OleDbDataAdapter(strQuery, ConnectionObject)
            Dim datasetPurchase As New DataSet
            ' Period is read in the pickers' "yyyy/MMMM" form and kept only when its month lies
            ' from the From month to the To month, both included.
            DataAdapter.Fill(datasetPurchase, "Purchase")
            ' Runs after Purchase is filled and before StoreInfo is added, so it works only on the
            ' Purchase table that the report will read.
            frmReportsViewer.KeepMonths(datasetPurchase.Tables("Purchase"), dtpFromMOnth.Value, dtpToMonth.Value)
            Dim DataAdapterStoreInfo As OleDbDataAdapter

            strQuery = "SELECT * FROM StoreInfo where StoreName= ?"
            DataAdapterStoreInfo = New OleDbDataAdapter(strQuery, ConnectionObject)
            DataAdapterStoreInfo.SelectCommand.Parameters.AddWithValue("@StoreName", frmMain.lblCompanyName.Text)
            DataAdapterStoreInfo.Fill(datasetPurchase, "StoreInfo")
            Dim objreport As New rptPurchaseInvoice
            objreport.SetDataSource(datasetPurchase)
            frmReportsViewer.CrystalReportViewer1.ReportSource = objreport
            frmReportsViewer.MdiParent = frmMain
            frmReportsViewer.Show()
            ConnectionObject.Close()
            End Using
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' Reports the purchases whose VendorName contains the text typed in txtCustomerName.
    ''' </summary>
    Private Sub CloudStartMenuButton4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CloudStartMenuButton4.Click
        Try
            Dim ConnectionString As String = "Provider=Microsoft.Jet.OLEDB.4.0;Data Source=|DataDirectory|\" & "PharmacyPro12.mdb" & ";Persist Security Info=True;Jet OLEDB:Database Password=" & "YOUR_DB_PASSWORD"
            Using ConnectionObject As New OleDbConnection(ConnectionString)
            ConnectionObject.Open()

            Dim strQuery As String = "SELECT * FROM Purchase Where VendorName LIKE ?"
            Dim DataAdapter As New OleDbDataAdapter(strQuery, ConnectionObject)
            ' With the text wrapped in %, a partial vendor name also matches. For example, Ph
            ' becomes %Ph% and matches any vendor name that contains Ph.
            DataAdapter.SelectCommand.Parameters.AddWithValue("@VendorName", "%" & txtCustomerName.Text & "%")
            Dim datasetPurchase As New DataSet
            DataAdapter.Fill(datasetPurchase, "Purchase")
            Dim DataAdapterStoreInfo As OleDbDataAdapter

            strQuery = "SELECT * FROM StoreInfo where StoreName= ?"
            DataAdapterStoreInfo = New OleDbDataAdapter(strQuery, ConnectionObject)
            DataAdapterStoreInfo.SelectCommand.Parameters.AddWithValue("@StoreName", frmMain.lblCompanyName.Text)
            DataAdapterStoreInfo.Fill(datasetPurchase, "StoreInfo")
            Dim objreport As New rptPurchaseInvoice
            objreport.SetDataSource(datasetPurchase)
            frmReportsViewer.CrystalReportViewer1.ReportSource = objreport
            frmReportsViewer.MdiParent = frmMain
            frmReportsViewer.Show()
            ConnectionObject.Close()
            End Using
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' Reports purchased line items whose MedicineName contains the text in txtItemName. It reads
    ''' PurchaseItem instead of Purchase and uses the rptPurchaseItems layout.
    ''' </summary>
    Private Sub CloudStartMenuButton3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CloudStartMenuButton3.Click
        Try
            Dim ConnectionString As String = "Provider=Microsoft.Jet.OLEDB.4.0;Data Source=|DataDirectory|\" & "PharmacyPro12.mdb" & ";Persist Security Info=True;Jet OLEDB:Database Password=" & "YOUR_DB_PASSWORD"
            Using ConnectionObject As New OleDbConnection(ConnectionString)
            ConnectionObject.Open()

            Dim strQuery As String = "SELECT * FROM PurchaseItem Where MedicineName LIKE ?"
            Dim DataAdapter As New OleDbDataAdapter(strQuery, ConnectionObject)
            DataAdapter.SelectCommand.Parameters.AddWithValue("@MedicineName", "%" & txtItemName.Text & "%")
            Dim datasetPurchaseItem As New DataSet
            ' This table is named PurchaseItem, unlike the Purchase table the other handlers fill.
            ' That name is what SetDataSource passes to rptPurchaseItems.
            DataAdapter.Fill(datasetPurchaseItem, "PurchaseItem")
            Dim DataAdapterStoreInfo As OleDbDataAdapter

            strQuery = "SELECT * FROM StoreInfo where StoreName= ?"
            DataAdapterStoreInfo = New OleDbDataAdapter(strQuery, ConnectionObject)
            DataAdapterStoreInfo.SelectCommand.Parameters.AddWithValue("@StoreName", frmMain.lblCompanyName.Text)
            ' StoreInfo is added to the same DataSet, so the item report receives both tables, as
            ' the invoice report does.
            DataAdapterStoreInfo.Fill(datasetPurchaseItem, "StoreInfo")
            Dim objreport As New rptPurchaseItems
            objreport.SetDataSource(datasetPurchaseItem)
            frmReportsViewer.CrystalReportViewer1.ReportSource = objreport
            frmReportsViewer.MdiParent = frmMain
            frmReportsViewer.Show()
            ConnectionObject.Close()
            End Using
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' Closes this form only after the user confirms. The prompt is addressed with the user name
    ''' shown on frmQuickLaunch.
    ''' </summary>
    Private Sub CloudStartMenuButton7_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CloudStartMenuButton7.Click
        ' Only a Yes answer closes the form. A No answer leaves it open.
        If (MsgBox("" & frmQuickLaunch.lblUserName.Text & ", Are You Sure To Close " & Me.Text & " ?", MsgBoxStyle.Question + MsgBoxStyle.YesNo) = MsgBoxResult.Yes) Then
            Me.Close()
        End If
    End Sub

    ''' <summary>
    ''' Runs when the form loads and does no work, so all report setup happens in the button
    ''' handlers.
    ''' </summary>
    Private Sub frmReportsPurchase_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

    End Sub
End Class
