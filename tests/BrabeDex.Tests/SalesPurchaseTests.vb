''' <summary>
''' Sales invoices, purchase invoices, purchase returns and sales returns, entered as a user
''' enters them after logging in: numbers typed and looked up with Enter, items added, saved.
''' </summary>
Public Class SalesPurchaseTests
    Inherits Ui

    ''' <summary>
    ''' Runs after Ui's constructor has pointed DataDirectory at a fresh folder. Every test
    ''' therefore starts from one item with cost 2.5, price 3, 40 in stock and a stock value of 100
    ''' (40 x 2.5), one customer, and one vendor with a balance of 100, each numbered 10001.
    ''' </summary>
    Public Sub New()
        Exec("Insert Into Items Values ('10001','Tablet','Acme','Paracetamol','B1','A1','2.5','3','40','2030/01/01',100,NULL,'--')")
        Exec("Insert Into Customer Values ('10001','John Smith','5 Elm Street','Springfield','555-0101')")
        Exec("Insert Into Vendor Values ('10001','MedSupply','1 Dock Road','Springfield','555-0102',100)")
    End Sub

    Private Shared Sub Enter(ByVal box As TextBox, ByVal text As String)
        box.Text = text
        ' Chr(13) is the Enter key; raising KeyPress with it runs the box's lookup handler, as
        ' pressing Enter after typing does.
        Raise(box, "OnKeyPress", New KeyPressEventArgs(Chr(13)))
    End Sub

    ''' <summary>Sells 5 of item 10001 (stock 40, price 3) to customer 10001 and saves.</summary>
    Private Sub SellFive()
        Dim sale = Forms.frmSalesInvoice
        sale.Show()
        Enter(sale.txtCustomerNo, "10001")
        Enter(sale.txtItemNo, "10001")
        sale.txtQty.Text = "5"
        ' Queued before the click, because the add's question box opens inside the click and is
        ' answered by the timer while the click is still running.
        Answer("Yes")
        Ui.Click(sale.btnAdd)
        ' The save asks one question and then shows the saved message; they take Yes and OK in
        ' turn.
        Answer("Yes", "OK")
        Ui.Click(sale.btnSave)
    End Sub

    <Fact>
    Public Sub SaleWritesSalesRowsAndLeavesStock()
        Run(Sub()
                LogIn()
                SellFive()
            End Sub)
        Dim sale = Query("Select SalesNo, Customer, CustomerName, SoldBy, Amount, Tax, TotalAmount From Sales").Rows(0)
        ' 5 x 3 = 15, VAT 5% = 0.75, total rounded to 16.
        Assert.Equal({"10001", "10001", "John Smith", "admin", "15", "0.75"}, sale.ItemArray.Take(6).Select(Function(v) CStr(v)))
        Assert.Equal(16D, CDec(sale(6)))
        Dim line = Query("Select ItemSalesNo, ItemNo, ManufacturerName, Qty, Price, ItemAmount From SalesItem").Rows(0)
        Assert.Equal({"10001", "10001", "Acme", "5", "3", "15"}, line.ItemArray.Select(Function(v) CStr(v)))
        Dim item = Query("Select QtyAvailable, StockValue From Items").Rows(0)
        Assert.Equal("35", CStr(item(0)))
        ' Stock value follows the cost price, not the sale price: 35 x 2.5 = 87.5.
        Assert.Equal(87.5D, CDec(item(1)))
    End Sub

    <Fact>
    Public Sub SaleQuantityBeyondStockIsRefused()
        Run(Sub()
                LogIn()
                Dim sale = Forms.frmSalesInvoice
                sale.Show()
                Enter(sale.txtItemNo, "10001")
                sale.txtQty.Text = "41"
                ' Typing 41 against 40 available raises the refusal message and clears the box.
                ' The Add that follows then sees no quantity and raises the zero-quantity message,
                ' and both messages are checked after Run.
                Assert.Equal("", sale.txtQty.Text)
                Ui.Click(sale.btnAdd)
                Assert.Equal(0, sale.dgrdItems.Rows.Count)
            End Sub)
        Assert.Equal({"Sales Qty Cannot Be More Than Qty Available!", "Sales Qty Cannot Be Zero!"}, Messages)
        Assert.Equal(0, Query("Select * From SalesItem").Rows.Count)
        Assert.Equal("40", Scalar("Select QtyAvailable From Items"))
    End Sub

    <Fact>
    Public Sub SaleWithoutCustomerIsNotSaved()
        Run(Sub()
                LogIn()
                Forms.frmSalesInvoice.Show()
                Ui.Click(Forms.frmSalesInvoice.btnSave)
                Assert.True(Forms.frmSalesInvoice.Visible)
            End Sub)
        Assert.Equal({"Please Select Customer First!"}, Messages)
        Assert.Equal(0, Query("Select * From Sales").Rows.Count)
    End Sub

    <Fact>
    Public Sub PurchaseEntersStockAndAddsToVendorBalance()
        Run(Sub()
                LogIn()
                Dim purchase = Forms.frmPurchaseInvoice
                purchase.Show()
                Enter(purchase.txtVendorNo, "10001")
                Enter(purchase.txtItemNo, "10001")
                purchase.txtQty.Text = "10"
                ' One question on adding, one on saving, then the saved message.
                Answer("Yes", "Yes", "OK")
                Ui.Click(purchase.btnAdd)
                Ui.Click(purchase.btnSave)
            End Sub)
        ' 10 x 2.5 = 25, VAT 1.25, total 26.25 kept whole as 26.
        Dim row = Query("Select PurchaseNo, Vendor, VendorName, Amount, TotalAmount From Purchase").Rows(0)
        Assert.Equal({"10001", "10001", "MedSupply"}, row.ItemArray.Take(3).Select(Function(v) CStr(v)))
        Assert.Equal({25D, 26D}, {CDec(row(3)), CDec(row(4))})
        Assert.Equal({"10001", "10001", "10", "2.5"}, Query("Select ItemPurchaseNo, ItemNo, Qty, Price From PurchaseItem").Rows(0).ItemArray.Select(Function(v) CStr(v)))
        ' 40 in stock plus the 10 bought gives 50.
        Assert.Equal("50", Scalar("Select QtyAvailable From Items"))
        ' The vendor's balance grows by the rounded total: 100 + 26 = 126.
        Assert.Equal(126D, CDec(Scalar("Select Amount From Vendor")))
    End Sub

    <Fact>
    Public Sub PurchaseReturnLeavesStockAndComesOffVendorBalance()
        ' A saved purchase of 10 items must exist for the return to look up by its number.
        Exec("Insert Into Purchase Values ('10001','2024/05/02','2024/May','10001','MedSupply','1 Dock Road, Springfield',25,1.25,0,0,26)")
        Exec("Insert Into PurchaseItem Values ('10001','10001','Paracetamol','10','2.5',25)")
        Run(Sub()
                LogIn()
                Dim ret = Forms.frmPurchaseReturn
                ret.Show()
                Enter(ret.txtPurchaseInvoiceNo, "10001")
                Enter(ret.txtItemNo, "10001")
                ' Looking up the item fills the quantity with the 10 bought on that purchase.
                Assert.Equal("10", ret.txtQty.Text)
                ret.txtQty.Text = "4"
                Answer("Yes", "Yes", "OK")
                Ui.Click(ret.btnAdd)
                Ui.Click(ret.btnSave)
            End Sub)
        ' 4 x 2.5 = 10, VAT 0.5, total 10.5 kept whole as 10.
        Dim row = Query("Select PurchaseReturnNo, PurchaseNo, PurchaseDate, VendorNo, AmountReturn, TotalAmountReturn, Notes From PurchaseReturn").Rows(0)
        Assert.Equal({"10001", "10001", "2024/05/02", "10001", "10", "10", "--"}, row.ItemArray.Select(Function(v) CStr(v)))
        Assert.Equal({"10001", "10001", "4", "10"}, Query("Select PurchaseReturnItemNo, ItemNo, Qty, ItemAmount From PurchaseReturnItem").Rows(0).ItemArray.Select(Function(v) CStr(v)))
        ' 40 - 4 = 36 in stock, and the vendor's balance drops by the rounded return total: 100 -
        ' 10 = 90.
        Assert.Equal("36", Scalar("Select QtyAvailable From Items"))
        Assert.Equal(90D, CDec(Scalar("Select Amount From Vendor")))
    End Sub

    ''' <summary>
    ''' Answers the sales return's dialogs: the first sale and its first item are picked and added,
    ''' then finish is clicked, the messages taking the answers in turn.
    ''' </summary>
    Private Sub ReturnFirstItem(ByVal finish As Func(Of Control), ByVal ParamArray answers() As String)
        ' Runs once for each modal form the timer finds. The add form is driven here, while every
        ' other modal form, such as the select dialogs the add form opens, gets its first grid row
        ' double-clicked to pick it.
        OnDialog = Sub(f)
                       Select Case f.Name
                           Case "frmSalesReturnAdd"
                               Dim add = Forms.frmSalesReturnAdd
                               Ui.Click(add.CloudStartMenuButton1)
                               Ui.Click(add.btnSelect)
                               ' Queued just before Add, so that the add's question and, when
                               ' finish is the save button, the save's question and message take
                               ' them in order.
                               Answer(answers)
                               Ui.Click(add.btnAdd)
                               ' finish is a function so that the control is read here, on the UI
                               ' thread, from that thread's default instance of the add form; read
                               ' on the test thread it would come from a different instance.
                               Ui.Click(finish())
                           Case Else
                               Dim grid = CType(f.Controls.Find("dgrdItems", True)(0), DataGridView)
                               grid.CurrentCell = grid.Rows(0).Cells(0)
                               Raise(grid, "OnDoubleClick", EventArgs.Empty)
                       End Select
                   End Sub
    End Sub

    ''' <summary>
    ''' Sells 5, then returns the whole sale from the list of sales returns: Add New, the sale and
    ''' its item picked in the select dialogs, added and saved.
    ''' </summary>
    <Fact>
    Public Sub SalesReturnOfASaleRestoresStock()
        ' The handler must be set before Run, because the add form is modal and opens inside
        ' btnAddNew's click.
        ReturnFirstItem(Function() Forms.frmSalesReturnAdd.btnSave, "Yes", "Yes", "OK")
        Run(Sub()
                LogIn()
                SellFive()
                Forms.frmSalesReturn.Show()
                Forms.frmSalesReturn.btnAddNew.PerformClick()
                ' One row in the list means the return was saved and the list was refreshed.
                Assert.Equal(1, Forms.frmSalesReturn.dgrdSalesReturn.Rows.Count)
            End Sub)
        ' The sale's and the return's two questions and saved message each, and nothing else.
        Assert.Equal(6, Messages.Count)
        Assert.Equal("Records Saved Successfully!", Messages(5))
        Dim row = Query("Select SalesReturnNo, SalesNo, CustomerNo, CustomerName, AmountReturn, TotalAmountReturn From SalesReturn").Rows(0)
        Assert.Equal({"10001", "10001", "10001", "John Smith", "15", "16"}, row.ItemArray.Select(Function(v) CStr(v)))
        Assert.Equal({"10001", "10001", "5", "15"}, Query("Select ItemReturnNo, ItemNo, Qty, Amount From SalesReturnItem").Rows(0).ItemArray.Select(Function(v) CStr(v)))
        ' 35 left after the sale plus the 5 returned gives back 40.
        Assert.Equal("40", Scalar("Select QtyAvailable From Items"))
    End Sub

    ''' <summary>
    ''' A sale, a purchase, a purchase return and a sales return, each with an item added and closed
    ''' without saving, leave the stock at 40 and no item rows.
    ''' </summary>
    <Fact>
    Public Sub EntriesClosedUnsavedTakeTheirItemsBack()
        Exec("Insert Into Purchase Values ('10001','2024/05/02','2024/May','10001','MedSupply','1 Dock Road, Springfield',25,1.25,0,0,26)")
        Exec("Insert Into PurchaseItem Values ('10001','10001','Paracetamol','10','2.5',25)")
        ' The seeded sale and purchase hold number 10001, so the rows of the new, unsaved entries
        ' are looked for under 10002 below.
        Exec("Insert Into Sales Values ('10001','2024/05/02','2024/May','10001','John Smith','5 Elm Street, Springfield','admin','15','0.75','0','0',16)")
        Exec("Insert Into SalesItem Values ('10001','10001','Acme','Paracetamol','5','3',15)")
        ' Closing instead of saving, so only two Yes answers are queued and no OK is given.
        ReturnFirstItem(Function() Forms.frmSalesReturnAdd.btnClose, "Yes", "Yes")
        Run(Sub()
                LogIn()
                ' Screens are opened from the quick launch window, as a user opens them, rather
                ' than shown directly.
                Ui.Click(Forms.frmQuickLaunch.btnSalesInvoice)
                Dim sale = Forms.frmSalesInvoice
                Enter(sale.txtItemNo, "10001")
                sale.txtQty.Text = "5"
                Answer("Yes", "Yes")
                Ui.Click(sale.btnAdd)
                Ui.Click(sale.btnClose)
                Ui.Click(Forms.frmQuickLaunch.Button4)
                Dim purchase = Forms.frmPurchaseInvoice
                Enter(purchase.txtItemNo, "10001")
                purchase.txtQty.Text = "10"
                Answer("Yes", "Yes")
                Ui.Click(purchase.btnAdd)
                Ui.Click(purchase.btnClose)
                Ui.Click(Forms.frmQuickLaunch.Button5)
                Dim ret = Forms.frmPurchaseReturn
                Enter(ret.txtPurchaseInvoiceNo, "10001")
                ' The purchase return keeps the quantity the lookup fills in, 10, so none is
                ' typed.
                Enter(ret.txtItemNo, "10001")
                Answer("Yes", "Yes")
                Ui.Click(ret.btnAdd)
                Ui.Click(ret.btnClose)
                Forms.frmSalesReturn.Show()
                Forms.frmSalesReturn.btnAddNew.PerformClick()
            End Sub)
        ' Stock and value still at 40 and 100 show that every item taken by an add was put back
        ' when its screen closed.
        Assert.Equal({"40", "100"}, Query("Select QtyAvailable, StockValue From Items").Rows(0).ItemArray.Select(Function(v) CStr(v)))
        ' The seeded item rows are numbered 10001, so the sales and purchase checks look only at
        ' 10002.
        For Each table In {"SalesItem Where ItemSalesNo='10002'", "PurchaseItem Where ItemPurchaseNo='10002'", "PurchaseReturnItem", "SalesReturnItem"}
            Assert.Empty(Query("Select * From " & table).Rows)
        Next
    End Sub

    <Fact>
    Public Sub SalesReturnListOpensReturnWithItsItems()
        Exec("Insert Into SalesReturn Values ('10001','2024/05/03','10001','2024/05/02','2024/May','10001','John Smith','5 Elm Street, Springfield','--',15,0.75,0,16,'Damaged box')")
        Exec("Insert Into SalesReturnItem Values ('10001','10001','Acme','Paracetamol','5','3','15')")
        Dim shown As String() = Nothing
        ' Reads the edit form while it is open, then closes it so the modal call can return. shown
        ' is set on the UI thread and read only after Run has joined that thread.
        OnDialog = Sub(f)
                       Dim edit = Forms.frmSalesReturnEdit
                       shown = {edit.txtPurchaseReturnNo.Text, edit.txtPurchaseInvoiceNo.Text, edit.txtVendorName.Text, edit.txtDescription.Text, CStr(edit.dgrdItems.Rows.Count)}
                       f.Close()
                   End Sub
        Run(Sub()
                LogIn()
                Dim list = Forms.frmSalesReturn
                list.Show()
                list.dgrdSalesReturn.CurrentCell = list.dgrdSalesReturn.Rows(0).Cells(0)
                ' Double-clicking the current row opens that return in the edit form as a modal
                ' dialog.
                Raise(list.dgrdSalesReturn, "OnDoubleClick", EventArgs.Empty)
            End Sub)
        Assert.Empty(Messages)
        ' The edit form's boxes must hold the return number, the sale number, the customer name
        ' and the note, and its grid must hold the one seeded item.
        Assert.Equal({"10001", "10001", "John Smith", "Damaged box", "1"}, shown)
    End Sub
End Class
