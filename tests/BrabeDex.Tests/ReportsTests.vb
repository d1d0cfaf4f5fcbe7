''' <summary>
''' Reports: each report screen's Show button fills the shared viewer with the rows its filter
''' chose and the store's header row. Rows are put in as the writing screens write them (dates
''' yyyy/MM/dd, months yyyy/MMMM).
''' </summary>
Public Class ReportsTests
    Inherits Ui

    ''' <summary>Puts one row in, its values bound by position in the table's column order.</summary>
    Private Shared Sub Insert(ByVal table As String, ByVal ParamArray values As Object())
        ' Takes the connection from the program's own table adapter, so the row lands in the
        ' database that this test's DataDirectory points at; Using closes it before the screens
        ' open their own connections.
        Using conn As Common.DbConnection = New PharmacyPro12DataSetTableAdapters.SalesTableAdapter().Connection
            conn.Open()
            Dim cmd = conn.CreateCommand()
            ' The statement names no columns, so values must give one per column in the table's
            ' order. Each "?" is a positional placeholder bound in the order the parameters are
            ' added below, so three values give "VALUES (?, ?, ?)".
            cmd.CommandText = "INSERT INTO " & table & " VALUES (" & String.Join(", ", values.Select(Function(v) "?")) & ")"
            For Each v In values
                Dim p = cmd.CreateParameter()
                p.Value = v
                cmd.Parameters.Add(p)
            Next
            cmd.ExecuteNonQuery()
        End Using
    End Sub

    ''' <summary>The first cell of each row that the viewer's grid for this table shows.</summary>
    Private Shared Function Shown(ByVal table As String) As String()
        ' Fails first if the report screen did not open the viewer as a child window of the main
        ' window.
        Assert.True(Forms.frmReportsViewer.Visible)
        Assert.Same(Forms.frmMain, Forms.frmReportsViewer.MdiParent)
        ' Single fails when no grid, or more than one grid, sits in a container titled with the
        ' table name, so each table must appear exactly once in the viewer.
        Dim grid = Grids(Forms.frmReportsViewer.CrystalReportViewer1).Single(Function(g) g.Parent.Text = table)
        ' Rows come back in the grid's order, and the tests compare them as an ordered array.
        Return grid.Rows.Cast(Of DataGridViewRow)().Select(Function(r) CStr(r.Cells(0).Value)).ToArray()
    End Function

    Private Shared Function Grids(ByVal c As Control) As IEnumerable(Of DataGridView)
        ' Walks the control tree depth first. A grid's own child controls are not searched, and a
        ' control with no children adds nothing.
        Return c.Controls.Cast(Of Control)().SelectMany(Function(child) If(TypeOf child Is DataGridView, {DirectCast(child, DataGridView)}, Grids(child)))
    End Function

    ''' <summary>Shows the report and checks the store's header row came with it.</summary>
    Private Shared Function Report(ByVal button As Control, ByVal table As String) As String()
        ' Shown is read straight after the click, so the button's handler must have filled the
        ' viewer by the time it returns.
        Ui.Click(button)
        ' Every report must bring exactly one store row, with the store's name in its first cell.
        Assert.Equal({"Green Cross Pharmacy"}, Shown("StoreInfo"))
        Return Shown(table)
    End Function

    <Fact>
    Public Sub SalesReportShowsEverySale()
        ' Two sales in different months, with amounts as text and the total as a number, as the
        ' writing screens store them.
        Insert("Sales", "S1", "2024/03/05", "2024/March", "C1", "Ann", "Main St", "admin", "100", "5", "0", "0", 105)
        Insert("Sales", "S2", "2024/04/01", "2024/April", "C2", "Bob", "High St", "admin", "50", "2.5", "0", "0", 52.5)
        Run(Sub()
                Open(Forms.frmReportsSales)
                Assert.Equal({"S1", "S2"}, Report(Forms.frmReportsSales.CloudStartMenuButton5, "Sales"))
            End Sub)
        Assert.Empty(Messages)
    End Sub

    <Fact>
    Public Sub SalesDateRangeAndMonthShowOnlyTheRowsInside()
        ' S1 and S4 lie one day outside March on either side, so the range 2024/03/01 to
        ' 2024/03/31 must keep only S2 and S3, with both end days included.
        Insert("Sales", "S1", "2024/02/28", "2024/February", "C1", "Ann", "Main St", "admin", "10", "0", "0", "0", 10)
        Insert("Sales", "S2", "2024/03/01", "2024/March", "C1", "Ann", "Main St", "admin", "20", "0", "0", "0", 20)
        Insert("Sales", "S3", "2024/03/31", "2024/March", "C2", "Bob", "High St", "admin", "30", "0", "0", "0", 30)
        Insert("Sales", "S4", "2024/04/01", "2024/April", "C2", "Bob", "High St", "admin", "40", "0", "0", "0", 40)
        Run(Sub()
                Dim f = Forms.frmReportsSales
                Open(f)
                f.dtpSalesFrom.Value = New Date(2024, 3, 1)
                f.dtpSalesTo.Value = New Date(2024, 3, 31)
                Assert.Equal({"S2", "S3"}, Report(f.CloudStartMenuButton6, "Sales"))
                ' The month filter matches the stored month text, so only S4, stored as
                ' "2024/April", comes back.
                f.txtMonth.Text = "2024/April"
                Assert.Equal({"S4"}, Report(f.CloudStartMenuButton2, "Sales"))
                ' March to April keeps both months, though "April" sorts before "March" by name.
                f.dtpFromMOnth.Value = New Date(2024, 3, 1)
                f.dtpToMonth.Value = New Date(2024, 4, 1)
                Assert.Equal({"S2", "S3", "S4"}, Report(f.CloudStartMenuButton1, "Sales"))
            End Sub)
        Assert.Empty(Messages)
    End Sub

    <Fact>
    Public Sub SalesReturnReportShowsEveryReturn()
        Insert("SalesReturn", "R1", "2024/03/06", "S1", "2024/03/05", "2024/March", "C1", "Ann", "Main St", "admin", 10, 0.5, 0, 10.5, "broken")
        Run(Sub()
                Open(Forms.frmReportsSalesReturn)
                Assert.Equal({"R1"}, Report(Forms.frmReportsSalesReturn.CloudStartMenuButton5, "SalesReturn"))
            End Sub)
        Assert.Empty(Messages)
    End Sub

    <Fact>
    Public Sub PurchaseReportShowsEveryPurchase()
        Insert("Purchase", "P1", "2024/03/05", "2024/March", "V1", "Acme", "Dock Rd", 100, 5, 0, 0, 105)
        Run(Sub()
                Open(Forms.frmReportsPurchase)
                Assert.Equal({"P1"}, Report(Forms.frmReportsPurchase.CloudStartMenuButton5, "Purchase"))
            End Sub)
        Assert.Empty(Messages)
    End Sub

    <Fact>
    Public Sub PurchaseReturnReportShowsEveryReturn()
        Insert("PurchaseReturn", "PR1", "2024/03/07", "2024/March", "P1", "2024/03/05", "V1", "Acme", "Dock Rd", "10", "0.5", "0", 10, "expired")
        Run(Sub()
                Open(Forms.frmReportsPurchaseReturn)
                Assert.Equal({"PR1"}, Report(Forms.frmReportsPurchaseReturn.CloudStartMenuButton5, "PurchaseReturn"))
            End Sub)
        Assert.Empty(Messages)
    End Sub

    <Fact>
    Public Sub ItemsInStockReportShowsEveryItem()
        ' DBNull fills the column that is left empty.
        Insert("Items", "1001", "Tablet", "Acme", "Aspirin", "B1", "A1", "1", "2", "10", "2025/01/31", 10, DBNull.Value, "")
        Run(Sub()
                Open(Forms.frmReportsItemsInStock)
                Assert.Equal({"1001"}, Report(Forms.frmReportsItemsInStock.CloudStartMenuButton5, "Items"))
            End Sub)
        Assert.Empty(Messages)
    End Sub

    <Fact>
    Public Sub DamageStockReportShowsEveryAdjustment()
        Insert("DamageStock", "D1", "2024/03/08", "water damage", "admin", 20)
        Run(Sub()
                Open(Forms.frmReportsDamageStock)
                Assert.Equal({"D1"}, Report(Forms.frmReportsDamageStock.CloudStartMenuButton5, "DamageStock"))
            End Sub)
        Assert.Empty(Messages)
    End Sub

    <Fact>
    Public Sub VendorPaymentReportShowsEveryPayment()
        Insert("VendorPayment", "VP1", "2024/03/09", "2024/March", "V1", "Acme", "Dock Rd", 100, 60, 40, "Cash", "", "part")
        Run(Sub()
                Open(Forms.frmReportsVendorPayment)
                Assert.Equal({"VP1"}, Report(Forms.frmReportsVendorPayment.CloudStartMenuButton5, "VendorPayment"))
            End Sub)
        Assert.Empty(Messages)
    End Sub

    <Fact>
    Public Sub AccountsRegisterReportShowsEveryVoucher()
        Insert("AccountRegister", "1", "2024/03/09", "2024/March", "2024", "10001", "Purchase", "VP1", 0, 0, 60, -60, "")
        Run(Sub()
                Open(Forms.frmReportsAccountsRegister)
                Assert.Equal({"1"}, Report(Forms.frmReportsAccountsRegister.CloudStartMenuButton5, "AccountRegister"))
            End Sub)
        Assert.Empty(Messages)
    End Sub

    <Fact>
    Public Sub VendorReportShowsEveryVendor()
        Insert("Vendor", "V1", "Acme", "Dock Rd", "Springfield", "555", 0)
        Run(Sub()
                Open(Forms.frmVendors)
                ' The vendor list's Print All menu item opens the same viewer, so Shown is called
                ' directly instead of through Report.
                Forms.frmVendors.PrintAllToolStripMenuItem.PerformClick()
                Assert.Equal({"Green Cross Pharmacy"}, Shown("StoreInfo"))
                Assert.Equal({"V1"}, Shown("Vendor"))
            End Sub)
        Assert.Empty(Messages)
    End Sub
End Class
