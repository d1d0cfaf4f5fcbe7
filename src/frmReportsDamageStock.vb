' Builds damage-stock reports from the application's Access database and shows them in the shared
' report viewer, hosted inside the main MDI window. Each of four report buttons opens its own
' connection and fills one DataSet with damage rows, either all or filtered by date, date range or
' item name. It adds the StoreInfo row whose name matches the company label on the main form,
' binds the DataSet to a Crystal report and passes that report to the viewer. A fifth button asks
' for confirmation before closing the form.
Imports System.Data.OleDb

Public Class frmReportsDamageStock

    ''' <summary>
    ''' Reports every DamageStock row with no filter, together with the current store's details.
    ''' </summary>
    Private Sub CloudStartMenuButton5_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CloudStartMenuButton5.Click
        Dim constring As OleDbConnection = Nothing
        Try
            constring = New OleDbConnection("Provider=Microsoft.Jet.OLEDB.4.0;Data Source=|DataDirectory|\PharmacyPro12.mdb;Persist Security Info=True;Jet OLEDB:Database Password=<database-password>")
            ' The connection is opened explicitly, so both Fill calls below reuse it and leave it
            ' open rather than opening and closing it each time.
            constring.Open()
            Dim sql As String
            sql = "SELECT * FROM DamageStock"
            Dim da As OleDbDataAdapter = New OleDbDataAdapter(sql, constring)
            Dim ds As DataSet = New DataSet
            da.Fill(ds, "DamageStock")
            sql = "SELECT * FROM StoreInfo where StoreName= ?"
            Dim da2 As OleDbDataAdapter = New OleDbDataAdapter(sql, constring)
            ' OLE DB binds "?" placeholders by position, so the parameter name is ignored. If no
            ' StoreInfo row matches the label text, the StoreInfo table is simply empty.
            da2.SelectCommand.Parameters.AddWithValue("?", frmMain.lblCompanyName.Text)
            da2.Fill(ds, "StoreInfo")
            Dim rpt As New rptDamageStock
            ' Both filled tables are in the same DataSet, so the report receives damage rows and
            ' store details together.
            rpt.SetDataSource(ds)
            frmReportsViewer.CrystalReportViewer1.ReportSource = rpt
            frmReportsViewer.MdiParent = frmMain
            frmReportsViewer.Show()
            ' The Finally block closes the connection again, and closing an already closed
            ' connection does nothing.
            constring.Close()

        Catch ex As Exception
            ' Any failure, such as a missing database file, a wrong password or a report load
            ' error, is reported only as a message box, and the viewer is not shown.
            MsgBox(ex.Message)
        Finally
            If constring IsNot Nothing Then constring.Close()
        End Try
    End Sub


    ''' <summary>
    ''' Same report as above, but limited to a single adjustment date.
    ''' </summary>
    Private Sub btnSave_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnSave.Click
        Dim constring As OleDbConnection = Nothing
        Try
            constring = New OleDbConnection("Provider=Microsoft.Jet.OLEDB.4.0;Data Source=|DataDirectory|\PharmacyPro12.mdb;Persist Security Info=True;Jet OLEDB:Database Password=<database-password>")
            constring.Open()
            Dim sql As String
            sql = "SELECT * FROM DamageStock " & _
                                        "Where AdjustmentDate=?"
            Dim da As OleDbDataAdapter = New OleDbDataAdapter(sql, constring)
            ' The date is sent as the picker's displayed text, so the picker's format decides what
            ' value is compared with AdjustmentDate.
            da.SelectCommand.Parameters.AddWithValue("?", dtpSales.Text)
            Dim ds As DataSet = New DataSet
            da.Fill(ds, "DamageStock")
            sql = "SELECT * FROM StoreInfo where StoreName= ?"
            Dim da2 As OleDbDataAdapter = New OleDbDataAdapter(sql, constring)
            da2.SelectCommand.Parameters.AddWithValue("?", frmMain.lblCompanyName.Text)
            da2.Fill(ds, "StoreInfo")
            Dim rpt As New rptDamageStock
            rpt.SetDataSource(ds)
            frmReportsViewer.CrystalReportViewer1.ReportSource = rpt
            frmReportsViewer.MdiParent = frmMain
            frmReportsViewer.Show()
            constring.Close()

        Catch ex As Exception
            MsgBox(ex.Message)
        Finally
            If constring IsNot Nothing Then constring.Close()
        End Try


    End Sub

    ''' <summary>
    ''' Same report limited to an inclusive adjustment-date range.
    ''' </summary>
    Private Sub CloudStartMenuButton6_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CloudStartMenuButton6.Click
        Dim constring As OleDbConnection = Nothing
        Try
            Dim sql As String
            constring = New OleDbConnection("Provider=Microsoft.Jet.OLEDB.4.0;Data Source=|DataDirectory|\PharmacyPro12.mdb;Persist Security Info=True;Jet OLEDB:Database Password=<database-password>")
            constring.Open()
            sql = "SELECT * FROM DamageStock " & _
                                    "Where AdjustmentDate BETWEEN ? AND ?"
            Dim da As OleDbDataAdapter = New OleDbDataAdapter(sql, constring)
            ' Parameters must be added in placeholder order: the from date fills the first "?" and
            ' the to date the second. With BETWEEN, a range from the 1st to the 3rd includes rows
            ' dated on both ends. If the from date is later than the to date, no rows match.
            da.SelectCommand.Parameters.AddWithValue("?", dtpSalesFrom.Text)
            da.SelectCommand.Parameters.AddWithValue("?", dtpSalesTo.Text)
            Dim ds As DataSet = New DataSet
            da.Fill(ds, "DamageStock")
            sql = "SELECT * FROM StoreInfo where StoreName= ?"
            Dim da2 As OleDbDataAdapter = New OleDbDataAdapter(sql, constring)
            da2.SelectCommand.Parameters.AddWithValue("?", frmMain.lblCompanyName.Text)
            da2.Fill(ds, "StoreInfo")

            Dim rpt As New rptDamageStock
            rpt.SetDataSource(ds)
            frmReportsViewer.CrystalReportViewer1.ReportSource = rpt
            frmReportsViewer.MdiParent = frmMain
            frmReportsViewer.Show()
            constring.Close()

        Catch ex As Exception
            MsgBox(ex.Message)
        Finally
            If constring IsNot Nothing Then constring.Close()
        End Try
    End Sub

    ''' <summary>
    ''' Searches damaged items by name and uses a different report, which reads the DamageStockItem
    ''' table.
    ''' </summary>
    Private Sub CloudStartMenuButton3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CloudStartMenuButton3.Click
        Dim constring As OleDbConnection = Nothing
        Try
            constring = New OleDbConnection("Provider=Microsoft.Jet.OLEDB.4.0;Data Source=|DataDirectory|\PharmacyPro12.mdb;Persist Security Info=True;Jet OLEDB:Database Password=<database-password>")
            constring.Open()
            Dim sql As String
            sql = "SELECT * FROM DamageStockItem " & _
                                        "Where MedicineName LIKE ?"
            Dim da As OleDbDataAdapter = New OleDbDataAdapter(sql, constring)
            ' The % wildcards make this a contains match, so "para" finds "Paracetamol". Empty
            ' text gives "%%", which matches every non-null name.
            da.SelectCommand.Parameters.AddWithValue("?", "%" & txtItemName.Text & "%")
            Dim ds As DataSet = New DataSet
            da.Fill(ds, "DamageStockItem")
            sql = "SELECT * FROM StoreInfo where StoreName= ?"
            Dim da2 As OleDbDataAdapter = New OleDbDataAdapter(sql, constring)
            da2.SelectCommand.Parameters.AddWithValue("?", frmMain.lblCompanyName.Text)
            da2.Fill(ds, "StoreInfo")
            Dim rpt As New rptDamageStockItem
            rpt.SetDataSource(ds)
            frmReportsViewer.CrystalReportViewer1.ReportSource = rpt
            frmReportsViewer.MdiParent = frmMain
            frmReportsViewer.Show()
            constring.Close()

        Catch ex As Exception
            MsgBox(ex.Message)
        Finally
            If constring IsNot Nothing Then constring.Close()
        End Try


    End Sub

    Private Sub CloudStartMenuButton7_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CloudStartMenuButton7.Click
        ' The prompt includes the user name from the quick-launch form and this form's caption.
        ' Choosing No leaves the form open.
        Dim msg As String = "" & frmQuickLaunch.lblUserName.Text & ", Are You Sure To Close " & Me.Text & " ?"
        If MsgBox(msg, MsgBoxStyle.YesNo Or MsgBoxStyle.Question) = MsgBoxResult.Yes Then
            Me.Close()
        End If
    End Sub

    Private Sub frmReportsDamageStock_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Me.Load

    End Sub
End Class
