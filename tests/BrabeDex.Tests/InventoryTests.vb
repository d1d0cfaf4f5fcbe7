''' <summary>Items in stock, the trial limit, damaged stock, purchase orders and vendor payments.</summary>
Public Class InventoryTests
    Inherits Ui

    ''' <summary>
    ''' Inserts an item straight into Items with no form involved, so the values must follow the
    ''' table's column order. The type is Tablet, the expiry is 2030/01/01, the quantity is the
    ''' ninth value and the bar code is NULL. The stock value is qty × cost, so 10 at 2 gives 20.
    ''' </summary>
    Private Shared Sub AddItem(ByVal itemNo As String, ByVal name As String, ByVal qty As Integer, ByVal cost As Decimal)
        Exec(String.Format("Insert Into Items Values ('{0}','Tablet','--','{1}','B1','0','{2}','9','{3}','2030/01/01',{4},NULL,'--')", itemNo, name, cost, qty, qty * cost))
    End Sub

    ''' <summary>Double-clicks the row whose first cell is key, as the user does.</summary>
    Private Overloads Shared Sub DoubleClick(ByVal grid As DataGridView, ByVal key As String)
        ' The keyed row is selected first, so the base DoubleClick acts on that row rather than on
        ' whichever row was current.
        Pick(grid, key)
        DoubleClick(grid)
    End Sub

    ''' <summary>
    ''' Handles each modal form by its name; a form still open after its steps, or one no handler
    ''' names, is closed.
    ''' </summary>
    Private Sub Dialogs(ByVal ParamArray handlers() As KeyValuePair(Of String, Action(Of Form)))
        ' Each call replaces the OnDialog handler, so only a test's last Dialogs call is in force.
        OnDialog = Sub(f)
                       ' When no handler names the form, FirstOrDefault returns a default pair
                       ' whose Value is Nothing, so the form is only closed.
                       Dim steps = handlers.FirstOrDefault(Function(h) h.Key = f.Name).Value
                       If steps IsNot Nothing Then steps.Invoke(f)
                       ' A form left open after its steps is closed here, so the call that showed
                       ' it returns and the test goes on.
                       If f.Visible Then f.Close()
                   End Sub
    End Sub

    ''' <summary>
    ''' Pairs a form Name with the steps Dialogs runs on that form.
    ''' </summary>
    Private Shared Function OnForm(ByVal name As String, ByVal steps As Action(Of Form)) As KeyValuePair(Of String, Action(Of Form))
        Return New KeyValuePair(Of String, Action(Of Form))(name, steps)
    End Function

    <Fact>
    Public Sub ItemIsAddedWithItsNumberAndBarCode()
        ' The add form's type combo needs at least one item type to select at index 0.
        Exec("Insert Into ItemTypes Values ('10001','Tablet','--')")
        Dialogs(OnForm("frmItemsInStockAdd", Sub(f)
                                                 Dim a = Forms.frmItemsInStockAdd
                                                 a.cmbItemTypes.SelectedIndex = 0
                                                 a.txtMEdicineName.Text = "PANADOL"
                                                 a.txtBatchNo.Text = "B7"
                                                 a.txtCostPrice.Text = "2.5"
                                                 a.txtSellingPrice.Text = "4"
                                                 a.txtQtyAvailable.Text = "10"
                                                 ' The Yes reply is set before Save, because Save
                                                 ' asks for confirmation.
                                                 Answer("Yes")
                                                 Ui.Click(a.btnSave)
                                             End Sub))
        Run(Sub()
                Open(Forms.frmItemsInStock)
                Forms.frmItemsInStock.btnAddNew.PerformClick()
                ' The new item heads the list once the add form closes. PANADOL has seven letters;
                ' its first half, PAN, plus its last three letters, DOL, make PANDOL.
                Assert.Equal("PANDOL", Forms.frmItemsInStock.dgrdItems.Item(0, 0).Value)
            End Sub)
        Dim row = Query("Select * From Items").Rows.Cast(Of DataRow).Single()
        Assert.Equal("PANDOL", row("ItemNo"))
        Assert.Equal("Tablet", row("ItemTypes"))
        ' Stock value is quantity times cost price: 10 × 2.5 = 25.
        Assert.Equal(25D, CDec(row("StockValue")))
        ' The saved row carries a non-empty bar code image.
        Assert.NotEmpty(CType(row("Barcoding"), Byte()))
        Assert.Contains("Records Added Successfully", Messages)
    End Sub

    <Fact>
    Public Sub ItemNumberIsFirstHalfOfNameAndItsLastThreeLetters()
        Run(Sub()
                Dim a = Forms.frmItemsInStockAdd
                a.txtMEdicineName.Text = "ASPIRIN"
                ' ASPIRIN has seven letters: the first half rounded down, ASP, plus the last
                ' three, RIN, make ASPRIN.
                Assert.Equal("ASPRIN", a.txtItemNo.Text)
                a.txtMEdicineName.Text = "IBUPROFEN"
                ' IBUPROFEN has nine letters: the first four, IBUP, plus FEN make IBUPFEN.
                Assert.Equal("IBUPFEN", a.txtItemNo.Text)
                ' A name shorter than three letters leaves the last number and bar code as they were.
                a.txtMEdicineName.Text = "AB"
                Assert.Equal("IBUPFEN", a.txtItemNo.Text)
                ' The bar code text follows the item number, so it also stays at IBUPFEN.
                Assert.Equal("IBUPFEN", a.BarCodeControl1.CodeText)
            End Sub)
    End Sub

    <Fact>
    Public Sub TrialRefusesAnItemPastSixAndActivationRefusesTheKey()
        ' Six items already stored put the stock at the trial's limit before Add New is clicked.
        For i = 1 To 6
            AddItem("ITEM" & i, "NAME" & i, 5, 1)
        Next
        Dim keyRefused As Boolean
        Dialogs(OnForm("frmActivate", Sub(f)
                                          Forms.frmActivate.txtSerialKey.Text = "ABCD-1234-EFGH-5678"
                                          Ui.Click(Forms.frmActivate.btnActivate)
                                          ' If the activate form is still visible after Activate,
                                          ' the key was refused; Dialogs then closes the form.
                                          keyRefused = f.Visible
                                      End Sub))
        Run(Sub()
                Open(Forms.frmItemsInStock)
                Forms.frmItemsInStock.btnAddNew.PerformClick()
                ' The add form is never shown while the trial refuses a new item.
                Assert.False(Forms.frmItemsInStockAdd.Visible)
            End Sub)
        Assert.True(keyRefused)
        Assert.False(SL.isRegistered)
        ' The refusal comes first and leads to the activate form, whose failure message follows
        ' it.
        Assert.Equal({"You Cannot Add More Than 5 Items in Trial. Please Activate..", "Invalid Serial Key! The Software Is Not Activated."}, Messages)
        ' The item count stays at the six items inserted above.
        Assert.Equal(6, Query("Select * From Items").Rows.Count)
    End Sub

    <Fact>
    Public Sub ItemIsEditedFromItsRow()
        Exec("Insert Into ItemTypes Values ('10001','Capsule','--')")
        ' The first type in the list is Capsule, so seeing Tablet in the edit form proves it
        ' selected the item's stored type rather than the first entry.
        Exec("Insert Into ItemTypes Values ('10002','Tablet','--')")
        AddItem("PANDOL", "PANADOL", 10, 2)
        Dim shown As String = Nothing, listed As String = Nothing
        Dialogs(OnForm("frmItemsInStockEdit", Sub(f)
                                                  Dim ed = Forms.frmItemsInStockEdit
                                                  ' These values are captured before any change, so
                                                  ' they show what the edit form loaded from the row.
                                                  shown = ed.txtItemNo.Text & "|" & ed.cmbItemTypes.Text & "|" & ed.txtMEdicineName.Text & "|" & ed.dtpExpiry.Text
                                                  ed.txtQtyAvailable.Text = "12"
                                                  Answer("Yes")
                                                  Ui.Click(ed.btnSave)
                                              End Sub))
        Run(Sub()
                Open(Forms.frmItemsInStock)
                DoubleClick(Forms.frmItemsInStock.dgrdItems, "PANDOL")
                ' Grid column 8 holds QtyAvailable, so it shows the saved quantity once the edit
                ' form closes.
                listed = Forms.frmItemsInStock.dgrdItems.Item(8, 0).Value
            End Sub)
        ' The expiry shows in the stored 2030/01/01 form.
        Assert.Equal("PANDOL|Tablet|PANADOL|2030/01/01", shown)
        Assert.Equal("12", listed)
        Dim row = Query("Select * From Items").Rows(0)
        Assert.Equal("12", row("QtyAvailable"))
        Assert.Equal("Tablet", row("ItemTypes"))
        ' The stock value is worked out again from the new quantity: 12 × 2 = 24.
        Assert.Equal(24D, CDec(row("StockValue")))
    End Sub

    <Fact>
    Public Sub ItemsAreSearchedByName()
        AddItem("PANDOL", "PANADOL", 10, 2)
        AddItem("ASPRIN", "ASPIRIN", 10, 2)
        Run(Sub()
                Dim list = Forms.frmItemsInStock
                Open(list)
                ' Typing in the name box filters the grid with no button press, and lowercase
                ' "pana" still matches PANADOL.
                list.txtMedicineName.Text = "pana"
                Assert.Equal(1, list.dgrdItems.Rows.Count)
                Assert.Equal("PANDOL", list.dgrdItems.Item(0, 0).Value)
                ' Show All brings back both items.
                list.btnShowAll.PerformClick()
                Assert.Equal(2, list.dgrdItems.Rows.Count)
            End Sub)
    End Sub

    <Fact>
    Public Sub AdministratorDeletesTheClickedItem()
        AddItem("PANDOL", "PANADOL", 10, 2)
        AddItem("ASPRIN", "ASPIRIN", 10, 2)
        Run(Sub()
                Dim list = Forms.frmItemsInStock
                Open(list)
                Pick(list.dgrdItems, "ASPRIN")
                ' The click after Pick lets the form take the selected row as the one to delete.
                Ui.Click(list.dgrdItems)
                ' The Yes reply is set before Delete, because Delete asks for confirmation.
                Answer("Yes")
                list.btnDelete.PerformClick()
                Assert.Equal(1, list.dgrdItems.Rows.Count)
            End Sub)
        ' The unpicked item PANDOL is the one that remains.
        Assert.Equal("PANDOL", Scalar("Select ItemNo From Items"))
        Assert.Contains("Selected Record Deleted Successfully!", Messages)
    End Sub

    <Fact>
    Public Sub DamageIsAddedFromPickedItemAndTakenFromStock()
        AddItem("PANDOL", "PANADOL", 50, 2.5D)
        Dialogs(OnForm("frmDamageStockAdd", Sub(f)
                                                Dim a = Forms.frmDamageStockAdd
                                                ' A click on the item number box opens the item
                                                ' picker. The second OnForm entry handles it by
                                                ' double-clicking PANDOL, which fills this form.
                                                Ui.Click(a.txtItemNo)
                                                a.txtDamageQty.Text = "5"
                                                a.txtReason.Text = "Broken"
                                                Answer("Yes")
                                                ' Add puts a row in the grid and takes the quantity
                                                ' out of stock at once, before Save.
                                                Ui.Click(a.btnAdd)
                                                a.txtDescription.Text = "Shelf fell"
                                                Answer("Yes")
                                                Ui.Click(a.btnSave)
                                            End Sub),
                OnForm("frmDamageStockAddSelectItem", Sub(f) DoubleClick(Forms.frmDamageStockAddSelectItem.dgrdItems, "PANDOL")))
        Run(Sub()
                Open(Forms.frmDamageStock)
                Forms.frmDamageStock.btnAddNew.PerformClick()
                ' The new adjustment takes the first id, 10001, and heads the damage list.
                Assert.Equal("10001", Forms.frmDamageStock.dgrdDamageStock.Item(0, 0).Value)
            End Sub)
        Dim head = Query("Select * From DamageStock").Rows(0)
        Assert.Equal("Shelf fell", head("Description"))
        ' The total amount is the damaged quantity times the cost: 5 × 2.5 = 12.5.
        Assert.Equal(12.5D, CDec(head("TotalAmount")))
        Dim item = Query("Select * From DamageStockItem").Rows(0)
        Assert.Equal({"10001", "PANDOL", "5", "Broken"}, {item("ItemAdjustmentId"), item("ItemNo"), item("DamageQty"), item("Reason")})
        ' Stock falls by the damaged quantity: 50 − 5 = 45.
        Assert.Equal("45", Scalar("Select QtyAvailable From Items"))
    End Sub

    <Fact>
    Public Sub DamageClosedUnsavedGoesBackToStock()
        AddItem("PANDOL", "PANADOL", 50, 2.5D)
        Dialogs(OnForm("frmDamageStockAdd", Sub(f)
                                                Dim a = Forms.frmDamageStockAdd
                                                Ui.Click(a.txtItemNo)
                                                a.txtDamageQty.Text = "5"
                                                Answer("Yes")
                                                Ui.Click(a.btnAdd)
                                                Answer("Yes")
                                                ' Closing with a row still unsaved, and answering
                                                ' Yes, gives the row's quantity back to stock.
                                                Ui.Click(a.btnClose)
                                            End Sub),
                OnForm("frmDamageStockAddSelectItem", Sub(f) DoubleClick(Forms.frmDamageStockAddSelectItem.dgrdItems, "PANDOL")))
        Run(Sub()
                Open(Forms.frmDamageStock)
                Forms.frmDamageStock.btnAddNew.PerformClick()
                ' The add form's grid is left empty after the close.
                Assert.Equal(0, Forms.frmDamageStockAdd.dgrdItems.Rows.Count)
            End Sub)
        Assert.Equal("50", Scalar("Select QtyAvailable From Items"))
        ' Both the quantity and the value are restored: 50 × 2.5 = 125.
        Assert.Equal(125D, CDec(Scalar("Select StockValue From Items")))
        Assert.Empty(Query("Select * From DamageStockItem").Rows)
    End Sub

    <Fact>
    Public Sub DamageOverTheStockIsRefused()
        AddItem("PANDOL", "PANADOL", 10, 2)
        Run(Sub()
                Dim a = Forms.frmDamageStockAdd
                a.txtItemNo.Text = "PANDOL"
                a.txtQtyAvailable.Text = "10"
                a.txtCOstPrice.Text = "2"
                ' The boxes are filled directly, with no picker involved, so only the quantity
                ' rule is tested.
                a.txtDamageQty.Text = "11"
                ' 11 is more than the 10 available, so the box is cleared as soon as the value is
                ' typed, and the first message is shown.
                Assert.Equal("", a.txtDamageQty.Text)
                ' Add with the cleared box gives the second message, and nothing leaves stock.
                Ui.Click(a.btnAdd)
            End Sub)
        Assert.Equal({"Damage Qty Cannot BE More Than Qty Available!", "Please Enter Damage Qty."}, Messages)
        Assert.Equal("10", Scalar("Select QtyAvailable From Items"))
        Assert.Empty(Query("Select * From DamageStockItem").Rows)
    End Sub

    <Fact>
    Public Sub DamageAddedTwiceIsTakenBackWhole()
        AddItem("PANDOL", "PANADOL", 50, 2)
        Run(Sub()
                Dim a = Forms.frmDamageStockAdd
                ' The adjustment id is set directly, because no Add New step assigns one here.
                a.txtAdjustmentId.Text = "10001"
                ' Two adds of 5 and then 30 leave 50 − 35 = 15 in stock.
                For Each qty In {"5", "30"}
                    a.txtItemNo.Text = "PANDOL"
                    ' Pressing Enter in the item number box loads the item by the number typed, in
                    ' place of the picker.
                    Press(a.txtItemNo, ChrW(13))
                    a.txtDamageQty.Text = qty
                    Answer("Yes")
                    Ui.Click(a.btnAdd)
                Next
                ' The row's 30 is more than the 15 left, and both rows of the item go back.
                a.dgrdItems.CurrentCell = a.dgrdItems.Rows(1).Cells(0)
                Ui.Click(a.dgrdItems)
                Answer("Yes")
                Ui.Click(a.btnRemove)
                ' Removing the second row takes out both rows of PANDOL, so the grid empties and
                ' the total falls to 0.
                Assert.Equal(0, a.dgrdItems.Rows.Count)
                Assert.Equal("0", a.txtTotalAmount.Text)
            End Sub)
        ' The whole 35 goes back to stock, although the removed row's 30 alone is more than the 15
        ' left.
        Assert.Equal("50", Scalar("Select QtyAvailable From Items"))
        Assert.Empty(Query("Select * From DamageStockItem").Rows)
        ' Every message was a confirmation prompt, so no refusal was shown along the way.
        Assert.True(Messages.All(Function(m) m.StartsWith("Are You Sure")), String.Join(" | ", Messages))
    End Sub

    <Fact>
    Public Sub DamageIsViewedWithItsItems()
        Exec("Insert Into DamageStock Values ('10001','2024/05/01','Shelf fell','Clerk',5)")
        ' The seeded adjustment has one damaged item, PANDOL.
        Exec("Insert Into DamageStockItem Values ('10001','PANDOL','PANADOL',2.5,'2',5,'Broken')")
        Dim shown As String = Nothing
        Dialogs(OnForm("frmDamageStockEdit", Sub(f)
                                                 Dim v = Forms.frmDamageStockEdit
                                                 ' Grid column 1 holds the item number.
                                                 shown = v.txtAdjustmentId.Text & "|" & v.dtpDate.Text & "|" & v.txtDescription.Text & "|" & v.dgrdItems.Rows.Count & "|" & v.dgrdItems.Item(1, 0).Value
                                             End Sub))
        Run(Sub()
                Open(Forms.frmDamageStock)
                DoubleClick(Forms.frmDamageStock.dgrdDamageStock, "10001")
            End Sub)
        Assert.Equal("10001|2024/05/01|Shelf fell|1|PANDOL", shown)
    End Sub

    <Fact>
    Public Sub AdministratorRemovesADamagedItemAndSavesTheAdjustment()
        ' The 46 in stock is 50 less the 4 recorded in the saved adjustment below.
        AddItem("PANDOL", "PANADOL", 46, 2)
        AddItem("ASPRIN", "ASPIRIN", 20, 1)
        Exec("Insert Into DamageStock Values ('10001','2024/05/01','Shelf fell','Clerk',8)")
        Exec("Insert Into DamageStockItem Values ('10001','PANDOL','PANADOL',2,'4',8,'Broken')")
        Dim picked As String = Nothing, rows As Integer
        Dialogs(OnForm("frmDamageStockEdit_Admin", Sub(f)
                                                       Dim ed = Forms.frmDamageStockEdit_Admin
                                                       ' Its own item picker fills this form.
                                                       Ui.Click(ed.txtItemNo)
                                                       ' The picker handler double-clicks ASPRIN, so its
                                                       ' name fills this box.
                                                       picked = ed.txtMEdicineName.Text
                                                       ' The picked item joins the loaded adjustment's grid.
                                                       ed.txtDamageQty.Text = "3"
                                                       Answer("Yes")
                                                       Ui.Click(ed.btnAdd)
                                                       ' Row 0 is the PANDOL row loaded from the saved
                                                       ' adjustment, and it is the row removed.
                                                       ed.dgrdItems.CurrentCell = ed.dgrdItems.Rows(0).Cells(1)
                                                       Ui.Click(ed.dgrdItems)
                                                       Answer("Yes")
                                                       Ui.Click(ed.btnRemove)
                                                       ' Only the newly added ASPRIN row should remain.
                                                       rows = ed.dgrdItems.Rows.Count
                                                       ed.txtDescription.Text = "Counted again"
                                                       Answer("Yes")
                                                       Ui.Click(ed.btnSave)
                                                   End Sub),
                OnForm("frmDamageStockEdit_AdminSelectItem", Sub(f) DoubleClick(Forms.frmDamageStockEdit_AdminSelectItem.dgrdItems, "ASPRIN")))
        Run(Sub()
                Open(Forms.frmQuickLaunch)
                ' Going to the damage list through the quick launch's Button8 shows btnEdit, which
                ' opens the admin edit form.
                Ui.Click(Forms.frmQuickLaunch.Button8)
                Assert.True(Forms.frmDamageStock.btnEdit.Visible)
                Forms.frmDamageStock.btnEdit.PerformClick()
            End Sub)
        Assert.Equal("ASPIRIN", picked)
        Assert.Equal(1, rows)
        Assert.Equal("ASPRIN", Scalar("Select ItemNo From DamageStockItem"))
        ' Removing the row gave its 4 back: 46 + 4 = 50.
        Assert.Equal("50", Scalar("Select QtyAvailable From Items Where ItemNo='PANDOL'"))
        ' ASPRIN lost the 3 added: 20 − 3 = 17.
        Assert.Equal("17", Scalar("Select QtyAvailable From Items Where ItemNo='ASPRIN'"))
        Dim head = Query("Select * From DamageStock").Rows(0)
        ' The saved total is worked out from the remaining row: 3 × 1 = 3.
        Assert.Equal({"Counted again", "3"}, {head("Description"), CDec(head("TotalAmount")).ToString()})
        ' Apart from the confirmation prompts, the save message is the only one shown.
        Assert.Equal({"Records Saved Successfully!"}, Messages.Where(Function(m) Not m.StartsWith("Are You Sure")).ToArray())
    End Sub

    <Fact>
    Public Sub OrderClosedUnsavedLeavesNoItems()
        AddItem("PANDOL", "PANADOL", 10, 2)
        Dialogs(OnForm("frmPurchaseOrderAdd", Sub(f)
                                                  Dim a = Forms.frmPurchaseOrderAdd
                                                  Ui.Click(a.txtItemNo)
                                                  a.txtOrderQty.Text = "20"
                                                  Answer("Yes")
                                                  Ui.Click(a.btnAdd)
                                                  Answer("Yes")
                                                  Ui.Click(a.btnClose)
                                              End Sub),
                OnForm("frmPurchaseOrderAddSelectItem", Sub(f) DoubleClick(Forms.frmPurchaseOrderAddSelectItem.dgrdItems, "PANDOL")))
        Run(Sub()
                Open(Forms.frmPurchaseOrder)
                Forms.frmPurchaseOrder.btnAddNew.PerformClick()
            End Sub)
        ' Closing without Save leaves no order items, and stock is untouched because orders never
        ' take from it.
        Assert.Empty(Query("Select * From PurchaseOrderItem").Rows)
        Assert.Equal("10", Scalar("Select QtyAvailable From Items"))
    End Sub

    <Fact>
    Public Sub OrderIsAddedForPickedVendorAndItem()
        Exec("Insert Into Vendor Values ('10001','Acme','1 Road','Town','555',0)")
        AddItem("PANDOL", "PANADOL", 10, 2)
        Dialogs(OnForm("frmPurchaseOrderAdd", Sub(f)
                                                  Dim a = Forms.frmPurchaseOrderAdd
                                                  ' Vendor and item are picked in turn, and each
                                                  ' picker is answered by its own OnForm entry.
                                                  Ui.Click(a.txtVendorNo)
                                                  Ui.Click(a.txtItemNo)
                                                  a.txtOrderQty.Text = "20"
                                                  Answer("Yes")
                                                  Ui.Click(a.btnAdd)
                                                  Answer("Yes")
                                                  Ui.Click(a.btnSave)
                                              End Sub),
                OnForm("frmPurchaseOrderAddSelectVendor", Sub(f) DoubleClick(Forms.frmPurchaseOrderAddSelectVendor.dgrdItems, "10001")),
                OnForm("frmPurchaseOrderAddSelectItem", Sub(f) DoubleClick(Forms.frmPurchaseOrderAddSelectItem.dgrdItems, "PANDOL")))
        Run(Sub()
                Open(Forms.frmPurchaseOrder)
                Forms.frmPurchaseOrder.btnAddNew.PerformClick()
                ' Grid column 4 holds the vendor name.
                Assert.Equal("Acme", Forms.frmPurchaseOrder.dgrdPurchaseOrder.Item(4, 0).Value)
            End Sub)
        Dim order = Query("Select * From PurchaseOrder").Rows(0)
        ' The order's address joins the vendor's two address fields as "1 Road, Town".
        Assert.Equal({"10001", "10001", "Acme", "1 Road, Town"}, {order("OrderNo"), order("VendorNo"), order("VendorName"), order("Address")})
        Dim item = Query("Select * From PurchaseOrderItem").Rows(0)
        ' The order item holds order number, item number, name and ordered quantity, in that
        ' order.
        Assert.Equal({"10001", "PANDOL", "PANADOL", "20"}, item.ItemArray)
    End Sub

    <Fact>
    Public Sub OrderIsViewedWithItsItems()
        Exec("Insert Into PurchaseOrder Values ('10001','2024/05/01','2024/May','10001','Acme','1 Road, Town','Monthly')")
        Exec("Insert Into PurchaseOrderItem Values ('10001','PANDOL','PANADOL','20')")
        Dim shown As String = Nothing
        Dialogs(OnForm("frmPurchaseOrderEdit", Sub(f)
                                                   Dim v = Forms.frmPurchaseOrderEdit
                                                   shown = v.txtPurchaseOrderNo.Text & "|" & v.dtpMonth.Text & "|" & v.txtVendorName.Text & "|" & v.dgrdItems.Rows.Count
                                               End Sub))
        Run(Sub()
                Open(Forms.frmPurchaseOrder)
                DoubleClick(Forms.frmPurchaseOrder.dgrdPurchaseOrder, "10001")
            End Sub)
        ' The month shows as stored, in the "2024/May" form.
        Assert.Equal("10001|2024/May|Acme|1", shown)
    End Sub

    <Fact>
    Public Sub VendorPaymentSetsBalanceAndEntersTheRegister()
        ' The vendor starts owing 500.
        Exec("Insert Into Vendor Values ('10001','Acme','1 Road','Town','555',500)")
        Dialogs(OnForm("frmVendorsPaymentAdd", Sub(f)
                                                   Dim a = Forms.frmVendorsPaymentAdd
                                                   Ui.Click(a.txtVendorNo)
                                                   a.txtAmountPaid.Text = "120"
                                                   a.cmbPaymentMode.Text = "Cash"
                                                   Answer("Yes")
                                                   Ui.Click(a.btnSave)
                                               End Sub),
                OnForm("frmVendorsPaymentAddSelectVendor", Sub(f) DoubleClick(Forms.frmVendorsPaymentAddSelectVendor.dgrdItems, "10001")))
        Run(Sub()
                Open(Forms.frmVendorsPayment)
                Forms.frmVendorsPayment.btnAddNew.PerformClick()
                Assert.Equal("10001", Forms.frmVendorsPayment.dgrdVendorsPayment.Item(0, 0).Value)
            End Sub)
        Dim pay = Query("Select * From VendorPayment").Rows(0)
        ' A cash payment stores "N/A" as its cheque number.
        Assert.Equal({"10001", "Acme", "Cash", "N/A"}, {pay("VendorNo"), pay("VendorName"), pay("PaymentMode"), pay("ChequeNo")})
        ' The balance is what was owed less the amount paid: 500 − 120 = 380.
        Assert.Equal(380D, CDec(pay("BalanceAmount")))
        ' The vendor's own Amount is set to that new balance.
        Assert.Equal(380D, CDec(Scalar("Select Amount From Vendor")))
        Dim entry = Query("Select * From AccountRegister").Rows(0)
        ' The payment also enters the account register as voucher 100001, under a particular that
        ' names the vendor.
        Assert.Equal({"100001", "10001", "Vendor Payment To Acme"}, {entry("VoucherNo"), entry("AccountNo"), entry("Particular")})
        ' With no earlier voucher the opening balance is 0, so the 120 expense closes the voucher
        ' at −120.
        Assert.Equal({120D, -120D}, {CDec(entry("Expenses")), CDec(entry("ClosingBal"))})
    End Sub

    <Fact>
    Public Sub VendorPaymentIsViewed()
        Exec("Insert Into VendorPayment Values ('10001','2024/05/01','2024/May','10001','Acme','1 Road, Town',500,120,380,'Cash','N/A','--')")
        Dim shown As String = Nothing
        Dialogs(OnForm("frmVendorsPaymentEdit", Sub(f)
                                                    Dim v = Forms.frmVendorsPaymentEdit
                                                    shown = v.txtPaymentId.Text & "|" & v.txtVendorName.Text & "|" & v.txtAmountPaid.Text & "|" & v.txtBalanceAmount.Text & "|" & v.cmbPaymentMode.Text
                                                End Sub))
        Run(Sub()
                Open(Forms.frmVendorsPayment)
                DoubleClick(Forms.frmVendorsPayment.dgrdVendorsPayment, "10001")
            End Sub)
        ' The view shows the stored payment: 120 paid and 380 left.
        Assert.Equal("10001|Acme|120|380|Cash", shown)
    End Sub
End Class
