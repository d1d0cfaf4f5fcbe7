''' <summary>The main window's menus: each item opens its screen inside the main window; backup,
''' restore and the update check; the manufacturers that the item screens pick from.</summary>
Public Class MainMenuTests
    Inherits Ui

    ''' <summary>Clicks the menu item and checks that the screen it names is showing inside the main window.</summary>
    Private Shared Sub Opens(ByVal item As ToolStripMenuItem, ByVal screen As Func(Of Form))
        ' The screen is passed as a function so the form is looked up only after the click has
        ' run. Each check is made against the main window, so a screen that opens as its own
        ' top-level window fails here. The item's text is the message of the visibility check, so
        ' a failure names the menu item whose screen did not appear.
        item.PerformClick()
        Assert.Same(Forms.frmMain, screen().MdiParent)
        Assert.True(screen().Visible, item.Text)
    End Sub

    ''' <summary>Types a file name into a file dialog and presses its Save or Open button.</summary>
    Private Shared Sub PickFile(ByVal dialog As Form, ByVal path As String)
        ' The first drop-down combo box is taken as the dialog's file-name box. The button is
        ' found by its caption, so the same helper drives both a Save dialog and an Open dialog.
        dialog.Controls.OfType(Of ComboBox)().First(Function(c) c.DropDownStyle = ComboBoxStyle.DropDown).Text = path
        dialog.Controls.OfType(Of Button)().First(Function(b) b.Text = "Save" OrElse b.Text = "Open").PerformClick()
    End Sub

    <Fact>
    Public Sub FileMenuOpensCompanyInformationAndStatusBarShowsTheTime()
        Run(Sub()
                   LogIn()
                   Opens(Forms.frmMain.CompanyInformationToolStripMenuItem, Function() Forms.frmStoreInfo)
                   Ui.Pump(1200)
                   ' Only the leading date part of the status label is compared, because the text
                   ' after it is not fixed. For example, on the fifth of January 2024 the format
                   ' gives "January 05, 2024", which is 16 characters, so the first 16 characters
                   ' of the label must match that.
                   Assert.Equal(Format(Now, "MMMM dd, yyyy"), Forms.frmMain.ToolStripStatusLabel1.Text.Substring(0, Format(Now, "MMMM dd, yyyy").Length))
               End Sub)
    End Sub

    <Fact>
    Public Sub PurchaseMenuOpensItsScreens()
        Run(Sub()
                   LogIn()
                   With Forms.frmMain
                       Opens(.PurchaseOrderToolStripMenuItem, Function() Forms.frmPurchaseOrder)
                       Opens(.PurchaseInvoiceToolStripMenuItem, Function() Forms.frmPurchaseInvoice)
                       Opens(.PurchaseReturnToolStripMenuItem, Function() Forms.frmPurchaseReturn)
                       Opens(.VendorsToolStripMenuItem, Function() Forms.frmVendors)
                       Opens(.VendorPaymentToolStripMenuItem, Function() Forms.frmVendorsPayment)
                   End With
               End Sub)
    End Sub

    <Fact>
    Public Sub InventoryMenuOpensItsScreens()
        Run(Sub()
                   LogIn()
                   With Forms.frmMain
                       Opens(.ItemsInStockToolStripMenuItem, Function() Forms.frmItemsInStock)
                       ' Two menu items lead to the same stock screen. Closing it here means the
                       ' second click must show the screen again, rather than passing because it
                       ' is still visible from the first click.
                       Forms.frmItemsInStock.Close()
                       Opens(.InventoryToolStripMenuItem, Function() Forms.frmItemsInStock)
                       Opens(.ItemTypesToolStripMenuItem, Function() Forms.frmItemTypes)
                       Opens(.DamageSTockToolStripMenuItem, Function() Forms.frmDamageStock)
                       Opens(.ManufactureCompanyToolStripMenuItem, Function() Forms.frmManufacturer)
                   End With
               End Sub)
    End Sub

    <Fact>
    Public Sub AccountsMenuOpensItsScreens()
        Run(Sub()
                   LogIn()
                   Opens(Forms.frmMain.AccountsToolStripMenuItem, Function() Forms.frmAccountsMaster)
                   Opens(Forms.frmMain.AccountsRegisterToolStripMenuItem, Function() Forms.frmAccountRegister)
               End Sub)
    End Sub

    <Fact>
    Public Sub MasterMenuOpensItsScreensAndChecksForUpdates()
        Run(Sub()
                   LogIn()
                   Opens(Forms.frmMain.UserAccountToolStripMenuItem, Function() Forms.frmUserInfo)
                   ' The generically named menu item is the one that opens the tax groups screen.
                   Opens(Forms.frmMain.ToolStripMenuItem3, Function() Forms.frmTaxGroups)
                   Forms.frmMain.CheckForUpdatesToolStripMenuItem.PerformClick()
               End Sub)
        ' The list must hold exactly this one message, so any message box raised by opening the
        ' two screens above would fail the test.
        Assert.Equal({"No Updates Available. You Have The Latest Version."}, Messages)
    End Sub

    <Fact>
    Public Sub ReportsMenuOpensItsScreens()
        Run(Sub()
                   LogIn()
                   With Forms.frmMain
                       Opens(.SalesToolStripMenuItem2, Function() Forms.frmReportsSales)
                       Opens(.SalesReturnToolStripMenuItem1, Function() Forms.frmReportsSalesReturn)
                       Opens(.PurchaseToolStripMenuItem2, Function() Forms.frmReportsPurchase)
                       Opens(.PurchaseReturnToolStripMenuItem1, Function() Forms.frmReportsPurchaseReturn)
                       Opens(.StockToolStripMenuItem, Function() Forms.frmReportsItemsInStock)
                       Opens(.DamageStockToolStripMenuItem1, Function() Forms.frmReportsDamageStock)
                       Opens(.VendorsPaymentToolStripMenuItem, Function() Forms.frmReportsVendorPayment)
                       Opens(.ProfitAndLossAccountToolStripMenuItem, Function() Forms.frmReportsAccountsRegister)
                   End With
               End Sub)
    End Sub

    <Fact>
    Public Sub BackupThenRestoreBringsBackARowDeletedInBetween()
        ' The backup file is kept in the same folder as the test database.
        Dim backup As String = IO.Path.Combine(IO.Path.GetDirectoryName(Database), "backup.mdb")
        Dim accounts As New PharmacyPro12DataSetTableAdapters.AccountMasterTableAdapter
        Dim data As New PharmacyPro12DataSet
        ' This handler types the backup path into every file dialog. That lets the Save dialog
        ' from Backup and the Open dialog from Restore use the same file.
        OnDialog = Sub(f) PickFile(f, backup)
        ' Mono's file dialogs open in the folder they last used, and show an error where it is gone.
        GetType(Form).Assembly.GetType("System.Windows.Forms.MWFConfig").GetMethod("SetValue").Invoke(Nothing, New Object() {"FileDialog", "LastFolder", Environment.CurrentDirectory})
        Run(Sub()
                   LogIn()
                   Forms.frmMain.BackupToolStripMenuItem.PerformClick()
                   ' The table is filled only after the backup exists, so the account row deleted
                   ' next is still in the backup file. The seeded account 10001 must exist, or the
                   ' indexing by zero fails.
                   accounts.Fill(data.AccountMaster)
                   Dim purchase As DataRow = data.Tables("AccountMaster").Select("AccountNo = '10001'")(0)
                   purchase.Delete()
                   ' Only the deleted row is passed to Update, so the delete reaches the database
                   ' before Restore is clicked.
                   accounts.Update(New DataRow() {purchase})
                   Forms.frmMain.RestoreToolStripMenuItem.PerformClick()
               End Sub)
        ' Once Update has accepted the deletion, the row is gone from the local table. A single
        ' match after this refill can only come from the restored database.
        accounts.Fill(data.AccountMaster)
        Assert.Single(data.Tables("AccountMaster").Select("AccountNo = '10001'"))
        ' The messages must come in this exact order: the backup notice, the restore confirmation,
        ' then the restore notice.
        Assert.Equal({"Backup Created Successfully!", "Restoring A Backup Replaces All Current Records. Are You Sure To Restore ?", "Database Restored Successfully!"}, Messages)
    End Sub

    <Fact>
    Public Sub ManufacturerAddedIsOfferedWhenAddingAnItem()
        Run(Sub()
                   LogIn()
                   Forms.frmMain.ManufactureCompanyToolStripMenuItem.PerformClick()
                   Forms.frmManufacturer.txtManufacturerName.Text = "Acme Labs"
                   Forms.frmManufacturer.txtManufacturerCity.Text = "Karachi"
                   Forms.frmManufacturer.ToolStripButton3.PerformClick()
                   ' The first manufacturer gets the number 10001. The name box is then emptied,
                   ' ready for another entry.
                   Assert.Equal("10001", Forms.frmManufacturer.dgrdManufacturer.Item(0, 0).Value)
                   Assert.Equal("", Forms.frmManufacturer.txtManufacturerName.Text)
                   Forms.frmItemsInStockAdd.Show()
                   ' The item-add screen's manufacturer list is read as bound rows by their
                   ' ManufacturerName column. It must hold exactly the one manufacturer saved
                   ' above.
                   Assert.Equal({"Acme Labs"}, Forms.frmItemsInStockAdd.cmbManufacturer.Items.Cast(Of DataRowView)().Select(Function(r) r("ManufacturerName")))
               End Sub)
        Assert.Equal({"Records Saved Successfully!"}, Messages)
    End Sub

    <Fact>
    Public Sub ManufacturerIsDeletedOnlyAfterYes()
        ' The answers are used in order of the prompts: the two save notices, No to the first
        ' delete prompt, the cancellation notice, then Yes to the second delete prompt.
        Answer("OK", "OK", "No", "OK", "Yes")
        Run(Sub()
                   LogIn()
                   Forms.frmMain.ManufactureCompanyToolStripMenuItem.PerformClick()
                   For Each name In {"Acme Labs", "Beta Pharma"}
                       Forms.frmManufacturer.txtManufacturerName.Text = name
                       Forms.frmManufacturer.ToolStripButton3.PerformClick()
                   Next
                   ' Column 0 of the second row is selected, which is "Beta Pharma", so that row
                   ' is the one the two delete clicks target.
                   Forms.frmManufacturer.dgrdManufacturer.CurrentCell = Forms.frmManufacturer.dgrdManufacturer.Item(0, 1)
                   Forms.frmManufacturer.ToolStripSplitButton2.PerformClick()
                   ' The grid still has two rows because the first delete prompt was answered No.
                   Assert.Equal(2, Forms.frmManufacturer.dgrdManufacturer.Rows.Count)
                   Forms.frmManufacturer.ToolStripSplitButton2.PerformClick()
                   Assert.Equal(1, Forms.frmManufacturer.dgrdManufacturer.Rows.Count)
                   Assert.Equal("Acme Labs", Forms.frmManufacturer.dgrdManufacturer.Item(1, 0).Value)
                   ' No city was typed for either manufacturer, so the remaining row shows the
                   ' placeholder "--" in its third column.
                   Assert.Equal("--", Forms.frmManufacturer.dgrdManufacturer.Item(2, 0).Value)
               End Sub)
        ' Zero-based index 3 is the fourth message: save, save, delete prompt, then the
        ' cancellation notice.
        Assert.Equal("Delete Process Cancelled By User!", Messages(3))
        Assert.Equal("Record Deleted Successfully!", Messages.Last())
    End Sub
End Class
