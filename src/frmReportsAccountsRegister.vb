' Builds the accounts register report in several filtered forms. Each button handler opens its own
' connection to the Access database and fills one DataSet with two tables. The first holds
' AccountRegister rows chosen by that button's filter. The second holds the StoreInfo row whose
' StoreName equals the company name shown on frmMain. The DataSet is then bound to a new
' rptAccountsRegister and shown in frmReportsViewer as an MDI child of frmMain. No state is kept
' between clicks; each handler shows any failure in a message box and closes its connection in
' Finally.
Imports System.Data.OleDb

Public Class frmReportsAccountsRegister

    ''' <summary>
    ''' Shows the whole register with no filter.
    ''' </summary>
    Private Sub CloudStartMenuButton5_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CloudStartMenuButton5.Click
        ' ADO.NET resolves |DataDirectory| to the application's data directory, so the .mdb file
        ' must sit there; this string is repeated in every handler, so a change of database
        ' location has to be made in each one.
        Dim ConString As String = "Provider=Microsoft.Jet.OLEDB.4.0;Data Source=|DataDirectory|\PharmacyPro12.mdb;Persist Security Info=True;Jet OLEDB:Database Password=YOUR_DB_PASSWORD"
        Dim Con As New OleDbConnection(ConString)
        Try
            Con.Open()
            ' With no WHERE clause every AccountRegister row is loaded.
            Dim SearchString As String = "SELECT * FROM AccountRegister"
            Dim DA As New OleDbDataAdapter(SearchString, Con)
            Dim DS As New DataSet
            DA.Fill(DS, "AccountRegister")
            ' OleDb binds each ? by position and ignores the parameter name, so "@StoreName" is
            ' only a label.
            SearchString = "SELECT * FROM StoreInfo where StoreName= ?"
            Dim DA1 As New OleDbDataAdapter(SearchString, Con)
            ' The store header comes from the company name on frmMain; if no StoreInfo row has
            ' exactly that name, the StoreInfo table is filled with no rows.
            DA1.SelectCommand.Parameters.AddWithValue("@StoreName", frmMain.lblCompanyName.Text)
            DA1.Fill(DS, "StoreInfo")
            Dim cr As New rptAccountsRegister
            ' The report receives both tables, named by the strings passed to Fill.
            cr.SetDataSource(DS)
            ' The viewer form is shared by all handlers, so each click replaces whatever report it
            ' showed before.
            frmReportsViewer.CrystalReportViewer1.ReportSource = cr
            frmReportsViewer.MdiParent = frmMain
            frmReportsViewer.Show()
            Con.Close()
        Catch ex As Exception
            MsgBox(ex.Message)
        Finally
            ' Runs after success and after failure, so the connection is released even when Fill
            ' or the report throws; closing an already closed connection does nothing.
            Con.Close()
        End Try
    End Sub

    ''' <summary>
    ''' Shows the register for the single day picked in dtpSales.
    ''' </summary>
    Private Sub btnSave_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnSave.Click
        Dim ConString As String = "Provider=Microsoft.Jet.OLEDB.4.0;Data Source=|DataDirectory|\PharmacyPro12.mdb;Persist Security Info=True;Jet OLEDB:Database Password=YOUR_DB_PASSWORD"
        Dim Con As New OleDbConnection(ConString)
        Try
            Con.Open()
            Dim SearchString As String = "SELECT * FROM AccountRegister Where VDate=?"
            Dim DA As New OleDbDataAdapter(SearchString, Con)
            ' The picker's Text, not its Value, is sent, so the match against VDate depends on the
            ' picker's display format.
            DA.SelectCommand.Parameters.AddWithValue("@VDate", dtpSales.Text)
            Dim DS As New DataSet
            DA.Fill(DS, "AccountRegister")
            SearchString = "SELECT * FROM StoreInfo where StoreName= ?"
            Dim DA1 As New OleDbDataAdapter(SearchString, Con)
            DA1.SelectCommand.Parameters.AddWithValue("@StoreName", frmMain.lblCompanyName.Text)
            DA1.Fill(DS, "StoreInfo")
            Dim cr As New rptAccountsRegister
            cr.SetDataSource(DS)
            frmReportsViewer.CrystalReportViewer1.ReportSource = cr
            frmReportsViewer.MdiParent = frmMain
            frmReportsViewer.Show()
            Con.Close()
        Catch ex As Exception
            MsgBox(ex.Message)
        Finally
            Con.Close()
        End Try
    End Sub

    ''' <summary>
    ''' Shows the register for the dates from dtpSalesFrom to dtpSalesTo.
    ''' </summary>
    Private Sub CloudStartMenuButton6_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CloudStartMenuButton6.Click
        Dim ConString As String = "Provider=Microsoft.Jet.OLEDB.4.0;Data Source=|DataDirectory|\PharmacyPro12.mdb;Persist Security Info=True;Jet OLEDB:Database Password=YOUR_DB_PASSWORD"
        Dim Con As New OleDbConnection(ConString)
        Try
            Con.Open()
            Dim SearchString As String = "SELECT * FROM AccountRegister Where VDate BETWEEN ? AND ?"
            Dim DA As New OleDbDataAdapter(SearchString, Con)
            ' The first parameter fills the first ?, so From must be added before To; swapping
            ' these two lines would swap the bounds. BETWEEN includes rows on both end dates.
            DA.SelectCommand.Parameters.AddWithValue("@FromDate", dtpSalesFrom.Text)
            DA.SelectCommand.Parameters.AddWithValue("@ToDate", dtpSalesTo.Text)
            Dim DS As New DataSet
            DA.Fill(DS, "AccountRegister")
            SearchString = "SELECT * FROM StoreInfo where StoreName= ?"
            Dim DA1 As New OleDbDataAdapter(SearchString, Con)
            DA1.SelectCommand.Parameters.AddWithValue("@StoreName", frmMain.lblCompanyName.Text)
            DA1.Fill(DS, "StoreInfo")
            Dim cr As New rptAccountsRegister
            cr.SetDataSource(DS)
            frmReportsViewer.CrystalReportViewer1.ReportSource = cr
            frmReportsViewer.MdiParent = frmMain
            frmReportsViewer.Show()
            Con.Close()
        Catch ex As Exception
            MsgBox(ex.Message)
        Finally
            Con.Close()
        End Try
    End Sub

    ''' <summary>
    ''' Shows the register rows whose Period contains the text typed in txtMonth.
    ''' </summary>
    Private Sub CloudStartMenuButton2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CloudStartMenuButton2.Click
        Dim ConString As String = "Provider=Microsoft.Jet.OLEDB.4.0;Data Source=|DataDirectory|\PharmacyPro12.mdb;Persist Security Info=True;Jet OLEDB:Database Password=YOUR_DB_PASSWORD"
        Dim Con As New OleDbConnection(ConString)
        Try
            Con.Open()
            Dim SearchString As String = "SELECT * FROM AccountRegister Where Period LIKE ?"
            Dim DA As New OleDbDataAdapter(SearchString, Con)
            ' The Jet OLE DB provider treats % as the wildcard, so typing "March" sends "%March%"
            ' and matches any Period containing it; an empty box sends "%%", which matches every
            ' row whose Period is not null.
            DA.SelectCommand.Parameters.AddWithValue("@Period", "%" & txtMonth.Text & "%")
            Dim DS As New DataSet
            DA.Fill(DS, "AccountRegister")
            SearchString = "SELECT * FROM StoreInfo where StoreName= ?"
            Dim DA1 As New OleDbDataAdapter(SearchString, Con)
            DA1.SelectCommand.Parameters.AddWithValue("@StoreName", frmMain.lblCompanyName.Text)
            DA1.Fill(DS, "StoreInfo")
            Dim cr As New rptAccountsRegister
            cr.SetDataSource(DS)
            frmReportsViewer.CrystalReportViewer1.ReportSource = cr
            frmReportsViewer.MdiParent = frmMain
            frmReportsViewer.Show()
            Con.Close()
        Catch ex As Exception
            MsgBox(ex.Message)
        Finally
            Con.Close()
        End Try
    End Sub

    ''' <summary>
    ''' Shows the register for a range of months taken from the two month pickers.
    ''' </summary>
    Private Sub CloudStartMenuButton1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CloudStartMenuButton1.Click
        Dim ConString As String = "Provider=Microsoft.Jet.OLEDB.4.0;Data Source=|DataDirectory|\PharmacyPro12.mdb;Persist Security Info=True;Jet OLEDB:Database Password=YOUR_DB_PASSWORD"
        Dim Con As New OleDbConnection(ConString)
        Try
            Con.Open()
            Dim SearchString As String = "SELECT * FROM AccountRegister"
            Dim DA As New OleDbDataAdapter(SearchString, Con)
            ' Period is read in the pickers' "yyyy/MMMM" form and kept only when its month lies
            ' from the From month to the To month, both included.
            Dim DS As New DataSet
            ' Unlike the other handlers, every row is fetched first and then trimmed in memory
            ' after Fill, using the pickers' Value rather than their Text.
            DA.Fill(DS, "AccountRegister")
            ' This runs before the StoreInfo fill, so only the register table is trimmed.
            frmReportsViewer.KeepMonths(DS.Tables("AccountRegister"), dtpFromMOnth.Value, dtpToMonth.Value)
            SearchString = "SELECT * FROM StoreInfo where StoreName= ?"
            Dim DA1 As New OleDbDataAdapter(SearchString, Con)
            DA1.SelectCommand.Parameters.AddWithValue("@StoreName", frmMain.lblCompanyName.Text)
            DA1.Fill(DS, "StoreInfo")
            Dim cr As New rptAccountsRegister
            cr.SetDataSource(DS)
            frmReportsViewer.CrystalReportViewer1.ReportSource = cr
            frmReportsViewer.MdiParent = frmMain
            frmReportsViewer.Show()
            Con.Close()
        Catch ex As Exception
            MsgBox(ex.Message)
        Finally
            Con.Close()
        End Try
    End Sub

    ''' <summary>
    ''' Shows the register rows whose FiscalYear contains the text of txtCustomerName.
    ''' </summary>
    Private Sub CloudStartMenuButton4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CloudStartMenuButton4.Click
        Dim ConString As String = "Provider=Microsoft.Jet.OLEDB.4.0;Data Source=|DataDirectory|\PharmacyPro12.mdb;Persist Security Info=True;Jet OLEDB:Database Password=YOUR_DB_PASSWORD"
        Dim Con As New OleDbConnection(ConString)
        Try
            Con.Open()
            Dim SearchString As String = "SELECT * FROM AccountRegister Where FiscalYear LIKE ?"
            Dim DA As New OleDbDataAdapter(SearchString, Con)
            ' The text is wrapped in % on both sides, so "FY1" becomes "%FY1%" and matches any
            ' FiscalYear containing "FY1".
            DA.SelectCommand.Parameters.AddWithValue("@FiscalYear", "%" & txtCustomerName.Text & "%")
            Dim DS As New DataSet
            DA.Fill(DS, "AccountRegister")
            SearchString = "SELECT * FROM StoreInfo where StoreName= ?"
            Dim DA1 As New OleDbDataAdapter(SearchString, Con)
            DA1.SelectCommand.Parameters.AddWithValue("@StoreName", frmMain.lblCompanyName.Text)
            DA1.Fill(DS, "StoreInfo")
            Dim cr As New rptAccountsRegister
            cr.SetDataSource(DS)
            frmReportsViewer.CrystalReportViewer1.ReportSource = cr
            frmReportsViewer.MdiParent = frmMain
            frmReportsViewer.Show()
            Con.Close()
        Catch ex As Exception
            MsgBox(ex.Message)
        Finally
            Con.Close()
        End Try
    End Sub

    ''' <summary>
    ''' Shows the register rows whose AccountName contains the text of txtItemName.
    ''' </summary>
    Private Sub CloudStartMenuButton3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CloudStartMenuButton3.Click
        Dim ConString As String = "Provider=Microsoft.Jet.OLEDB.4.0;Data Source=|DataDirectory|\PharmacyPro12.mdb;Persist Security Info=True;Jet OLEDB:Database Password=YOUR_DB_PASSWORD"
        Dim Con As New OleDbConnection(ConString)
        Try
            Con.Open()
            Dim SearchString As String = "SELECT * FROM AccountRegister Where AccountName LIKE ?"
            Dim DA As New OleDbDataAdapter(SearchString, Con)
            ' A partial entry such as "Cash" also matches "Petty Cash", because the text may sit
            ' anywhere within AccountName.
            DA.SelectCommand.Parameters.AddWithValue("@AccountName", "%" & txtItemName.Text & "%")
            Dim DS As New DataSet
            DA.Fill(DS, "AccountRegister")
            SearchString = "SELECT * FROM StoreInfo where StoreName= ?"
            Dim DA1 As New OleDbDataAdapter(SearchString, Con)
            DA1.SelectCommand.Parameters.AddWithValue("@StoreName", frmMain.lblCompanyName.Text)
            DA1.Fill(DS, "StoreInfo")
            Dim cr As New rptAccountsRegister
            cr.SetDataSource(DS)
            frmReportsViewer.CrystalReportViewer1.ReportSource = cr
            frmReportsViewer.MdiParent = frmMain
            frmReportsViewer.Show()
            Con.Close()
        Catch ex As Exception
            MsgBox(ex.Message)
        Finally
            Con.Close()
        End Try
    End Sub

    Private Sub CloudStartMenuButton7_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CloudStartMenuButton7.Click
        ' The prompt addresses the user by the name shown on frmQuickLaunch; only Yes closes this
        ' form, and No leaves it open.
        If MsgBox("" & frmQuickLaunch.lblUserName.Text & ", Are You Sure To Close " & Me.Text & " ?", vbYesNo + vbQuestion) = vbYes Then
            Me.Close()
        End If
    End Sub
End Class
