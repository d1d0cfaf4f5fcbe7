' Builds sales-return Crystal reports on demand from the PharmacyPro12 Access database. Each
' report button opens its own Jet connection and reads return rows into a DataSet under one
' filter: none, one date, a date range, a Period text, a month range, a customer name or a
' medicine name. It then adds the StoreInfo rows whose StoreName equals the company name shown on
' frmMain. The DataSet is bound to a new report, which goes to the shared frmReportsViewer, shown
' as an MDI child of frmMain. Nothing is kept between clicks, and any exception ends the handler
' with its message in a box.
Imports System.Data.OleDb
Public Class frmReportsSalesReturn
    ''' <summary>
    ''' Reports every SalesReturn row unfiltered. The other report handlers repeat these steps and
    ''' differ only in the first query, its parameters and, for items, the report class.
    ''' </summary>
    Private Sub CloudStartMenuButton5_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles CloudStartMenuButton5.Click
        Try
            Dim connStr As String
            connStr = "Provider=Microsoft.Jet.OLEDB.4.0;Data Source=|DataDirectory|\PharmacyPro12.mdb;Persist Security Info=True;Jet OLEDB:Database Password=YOUR_DB_PASSWORD"
            ' The Using block disposes the connection even when a query throws, and the Catch sits
            ' outside it, so the connection is already released when the message box appears.
            Using conn As New OleDbConnection(connStr)
            conn.Open()

            Dim sqlstr As String
            sqlstr = "SELECT * FROM SalesReturn"
            Dim da As New OleDbDataAdapter(sqlstr, conn)
            Dim ds As New DataSet
            ' The name passed to Fill becomes the DataSet table name, and SetDataSource matches
            ' the report's tables by that name, so "SalesReturn" must stay as spelled.
            da.Fill(ds, "SalesReturn")
            sqlstr = "SELECT * FROM StoreInfo where StoreName= ?"
            Dim da2 As New OleDbDataAdapter(sqlstr, conn)
            ' OLE DB ignores the parameter name and binds each "?" by its position in the
            ' Parameters collection. If the label text matches no StoreName, StoreInfo simply has
            ' zero rows and the report is still built.
            da2.SelectCommand.Parameters.AddWithValue("?", frmMain.lblCompanyName.Text)
            da2.Fill(ds, "StoreInfo")
            Dim rpt As New rptSalesReturn
            ' Both tables are filled before binding, so the report receives the return rows and
            ' the store rows together.
            rpt.SetDataSource(ds)
            ' frmReportsViewer is the default form instance, so every handler shares one viewer,
            ' and a later click replaces whatever report it was showing.
            frmReportsViewer.CrystalReportViewer1.ReportSource = rpt
            ' MdiParent is set before Show so the viewer opens inside frmMain rather than as a
            ' separate top-level window.
            frmReportsViewer.MdiParent = frmMain
            frmReportsViewer.Show()
            conn.Close()
            End Using
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    Private Sub btnSave_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnSave.Click
        Try
            Dim connStr As String
            connStr = "Provider=Microsoft.Jet.OLEDB.4.0;Data Source=|DataDirectory|\PharmacyPro12.mdb;Persist Security Info=True;Jet OLEDB:Database Password=YOUR_DB_PASSWORD"
            Using conn As New OleDbConnection(connStr)
            conn.Open()

            Dim sqlstr As String
            sqlstr = "SELECT * FROM SalesReturn Where ReturnDate=?"
            Dim da As New OleDbDataAdapter(sqlstr, conn)
            ' The picker's display Text is sent rather than its Value, and Jet converts that text
            ' for the comparison. The test is equality, so any time part on a stored ReturnDate
            ' must match as well.
            da.SelectCommand.Parameters.AddWithValue("?", dtpSales.Text)
            Dim ds As New DataSet
            da.Fill(ds, "SalesReturn")
            sqlstr = "SELECT * FROM StoreInfo where StoreName= ?"
            Dim da2 As New OleDbDataAdapter(sqlstr, conn)
            da2.SelectCommand.Parameters.AddWithValue("?", frmMain.lblCompanyName.Text)
            da2.Fill(ds, "StoreInfo")
            Dim rpt As New rptSalesReturn
            rpt.SetDataSource(ds)
            frmReportsViewer.CrystalReportViewer1.ReportSource = rpt
            frmReportsViewer.MdiParent = frmMain
            frmReportsViewer.Show()
            conn.Close()
            End Using
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    Private Sub CloudStartMenuButton6_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CloudStartMenuButton6.Click
        Try
            Dim connStr As String
            connStr = "Provider=Microsoft.Jet.OLEDB.4.0;Data Source=|DataDirectory|\PharmacyPro12.mdb;Persist Security Info=True;Jet OLEDB:Database Password=YOUR_DB_PASSWORD"
            Using conn As New OleDbConnection(connStr)
            conn.Open()

            Dim sqlstr As String
            sqlstr = "SELECT * FROM SalesReturn Where ReturnDate BETWEEN ? AND ?"

            Dim da As New OleDbDataAdapter(sqlstr, conn)
            ' The placeholders are positional, so From must be added before To. BETWEEN includes
            ' both ends: From 1 March and To 5 March keep returns dated on the 1st and the 5th,
            ' while a From later than To returns no rows.
            da.SelectCommand.Parameters.AddWithValue("?", dtpSalesFrom.Text)
            da.SelectCommand.Parameters.AddWithValue("?", dtpSalesTo.Text)
            Dim ds As New DataSet
            da.Fill(ds, "SalesReturn")

            sqlstr = "SELECT * FROM StoreInfo where StoreName= ?"
            Dim da2 As New OleDbDataAdapter(sqlstr, conn)
            da2.SelectCommand.Parameters.AddWithValue("?", frmMain.lblCompanyName.Text)
            da2.Fill(ds, "StoreInfo")
            Dim rpt As New rptSalesReturn
            rpt.SetDataSource(ds)
            frmReportsViewer.CrystalReportViewer1.ReportSource = rpt
            frmReportsViewer.MdiParent = frmMain
            frmReportsViewer.Show()
            conn.Close()
            End Using
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    Private Sub CloudStartMenuButton2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CloudStartMenuButton2.Click
        Try
            Dim connStr As String
            connStr = "Provider=Microsoft.Jet.OLEDB.4.0;Data Source=|DataDirectory|\PharmacyPro12.mdb;Persist Security Info=True;Jet OLEDB:Database Password=YOUR_DB_PASSWORD"
            Using conn As New OleDbConnection(connStr)
            conn.Open()

            Dim sqlstr As String
            sqlstr = "SELECT * FROM SalesReturn Where Period LIKE ?"
            Dim da As New OleDbDataAdapter(sqlstr, conn)
            ' Jet through OLE DB treats % as the any-characters wildcard, so typing "Mar" sends
            ' "%Mar%" and matches any Period containing Mar. An empty box sends "%%", which
            ' matches every non-null Period.
            da.SelectCommand.Parameters.AddWithValue("?", "%" & txtMonth.Text & "%")
            Dim ds As New DataSet
            da.Fill(ds, "SalesReturn")
            sqlstr = "SELECT * FROM StoreInfo where StoreName= ?"
            Dim da2 As New OleDbDataAdapter(sqlstr, conn)
            da2.SelectCommand.Parameters.AddWithValue("?", frmMain.lblCompanyName.Text)
            da2.Fill(ds, "StoreInfo")
            Dim rpt As New rptSalesReturn
            rpt.SetDataSource(ds)
            frmReportsViewer.CrystalReportViewer1.ReportSource = rpt
            frmReportsViewer.MdiParent = frmMain
            frmReportsViewer.Show()
            conn.Close()
            End Using
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    Private Sub CloudStartMenuButton1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CloudStartMenuButton1.Click
        Try
            Dim connStr As String
            connStr = "Provider=Microsoft.Jet.OLEDB.4.0;Data Source=|DataDirectory|\PharmacyPro12.mdb;Persist Security Info=True;Jet OLEDB:Database Password=YOUR_DB_PASSWORD"
            Using conn As New OleDbConnection(connStr)
            conn.Open()

            Dim sqlstr As String

            sqlstr = "SELECT * FROM SalesReturn"


            Dim da As New OleDbDataAdapter(sqlstr, conn)
            Dim ds As New DataSet
            ' Period is read in the pickers' "yyyy/MMMM" form and kept only when its month lies
            ' from the From month to the To month, both included.
            da.Fill(ds, "SalesReturn")
            ' The month filter runs in memory, so the query above reads every return row first. It
            ' runs before StoreInfo is added, so only the returns table is trimmed, and before
            ' SetDataSource, so the report sees just the kept rows.
            frmReportsViewer.KeepMonths(ds.Tables("SalesReturn"), dtpFromMOnth.Value, dtpToMonth.Value)
            sqlstr = "SELECT * FROM StoreInfo where StoreName= ?"
            Dim da2 As New OleDbDataAdapter(sqlstr, conn)
            da2.SelectCommand.Parameters.AddWithValue("?", frmMain.lblCompanyName.Text)
            da2.Fill(ds, "StoreInfo")
            Dim rpt As New rptSalesReturn
            rpt.SetDataSource(ds)
            frmReportsViewer.CrystalReportViewer1.ReportSource = rpt
            frmReportsViewer.MdiParent = frmMain
            frmReportsViewer.Show()
            conn.Close()
            End Using
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    Private Sub CloudStartMenuButton4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CloudStartMenuButton4.Click
        Try
            Dim connStr As String
            connStr = "Provider=Microsoft.Jet.OLEDB.4.0;Data Source=|DataDirectory|\PharmacyPro12.mdb;Persist Security Info=True;Jet OLEDB:Database Password=YOUR_DB_PASSWORD"
            Using conn As New OleDbConnection(connStr)
            conn.Open()
            Dim sqlstr As String
            sqlstr = "SELECT * FROM SalesReturn Where CustomerName LIKE ?"
            Dim da As New OleDbDataAdapter(sqlstr, conn)
            ' This is a partial, wildcard match: "ali" sends "%ali%" and keeps any CustomerName
            ' containing that text.
            da.SelectCommand.Parameters.AddWithValue("?", "%" & txtCustomerName.Text & "%")
            Dim ds As New DataSet
            da.Fill(ds, "SalesReturn")
            sqlstr = "SELECT * FROM StoreInfo where StoreName= ?"
            Dim da2 As New OleDbDataAdapter(sqlstr, conn)
            da2.SelectCommand.Parameters.AddWithValue("?", frmMain.lblCompanyName.Text)
            da2.Fill(ds, "StoreInfo")
            Dim rpt As New rptSalesReturn
            rpt.SetDataSource(ds)
            frmReportsViewer.CrystalReportViewer1.ReportSource = rpt
            frmReportsViewer.MdiParent = frmMain
            frmReportsViewer.Show()
            conn.Close()
            End Using
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    Private Sub CloudStartMenuButton3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CloudStartMenuButton3.Click
        Try
            Dim connStr As String
            connStr = "Provider=Microsoft.Jet.OLEDB.4.0;Data Source=|DataDirectory|\PharmacyPro12.mdb;Persist Security Info=True;Jet OLEDB:Database Password=YOUR_DB_PASSWORD"
            Using conn As New OleDbConnection(connStr)
            conn.Open()
            Dim sqlstr As String
            ' Medicine names live on the item-level SalesReturnItem table, so this handler reads
            ' that table and binds the separate rptSalesReturnItem report.
            sqlstr = "SELECT * FROM SalesReturnItem Where MedicineName LIKE ?"
            Dim da As New OleDbDataAdapter(sqlstr, conn)
            da.SelectCommand.Parameters.AddWithValue("?", "%" & txtItemName.Text & "%")
            Dim ds As New DataSet
            ' The table must be named SalesReturnItem so that rptSalesReturnItem can find its data
            ' by name.
            da.Fill(ds, "SalesReturnItem")
            sqlstr = "SELECT * FROM StoreInfo where StoreName= ?"
            Dim da2 As New OleDbDataAdapter(sqlstr, conn)
            da2.SelectCommand.Parameters.AddWithValue("?", frmMain.lblCompanyName.Text)
            da2.Fill(ds, "StoreInfo")
            Dim rpt As New rptSalesReturnItem
            rpt.SetDataSource(ds)
            frmReportsViewer.CrystalReportViewer1.ReportSource = rpt
            frmReportsViewer.MdiParent = frmMain
            frmReportsViewer.Show()
            conn.Close()
            End Using
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    Private Sub CloudStartMenuButton7_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CloudStartMenuButton7.Click
        ' The prompt combines the user name from frmQuickLaunch with this form's caption. Only a
        ' Yes answer closes the form; No leaves it open unchanged.
        If MsgBox("" & frmQuickLaunch.lblUserName.Text & ", Are You Sure To Close " & Me.Text & " ?", MsgBoxStyle.Question + MsgBoxStyle.YesNo) = MsgBoxResult.Yes Then
            Me.Close()
        End If
    End Sub
End Class
