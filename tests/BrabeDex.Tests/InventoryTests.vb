Imports System.Reflection

''' <summary>Items in stock, the trial limit, damaged stock, purchase orders and vendor payments.</summary>
Public Class InventoryTests
    Inherits Ui

    ''' <summary>Runs SQL on the test's database with positional values; returns the rows read.</summary>
    Friend Shared Function Sql(ByVal text As String, ByVal ParamArray values() As Object) As DataTable
        Using c As Common.DbConnection = New PharmacyPro12DataSetTableAdapters.ItemsTableAdapter().Connection
            c.Open()
            Dim cmd = c.CreateCommand()
            cmd.CommandText = text
            For Each v In values
                Dim p = cmd.CreateParameter()
                p.Value = v
                cmd.Parameters.Add(p)
            Next
            Dim t As New DataTable
            t.Load(cmd.ExecuteReader())
            Return t
        End Using
    End Function

    Friend Shared Sub AddItem(ByVal itemNo As String, ByVal name As String, ByVal qty As Integer, ByVal cost As Decimal)
        Sql("Insert Into Items Values (?,'Tablet','--',?,'B1','0',?,'9',?,'2030/01/01',?,NULL,'--')", itemNo, name, CStr(cost), CStr(qty), qty * cost)
    End Sub

    ''' <summary>Double-clicks a grid row as the user does.</summary>
    Friend Shared Sub DoubleClick(ByVal grid As DataGridView, ByVal row As Integer)
        grid.CurrentCell = grid.Rows(row).Cells(0)
        GetType(Control).GetMethod("OnDoubleClick", BindingFlags.NonPublic Or BindingFlags.Instance).Invoke(grid, New Object() {EventArgs.Empty})
    End Sub

    ''' <summary>
    ''' Handles each modal form once, by its name. The steps run after the answering timer's tick
    ''' returns, so the message boxes they raise are answered too; a form still open after them
    ''' is closed.
    ''' </summary>
    Friend Sub Dialogs(ByVal ParamArray handlers() As KeyValuePair(Of String, Action(Of Form)))
        Dim seen As New HashSet(Of Form)
        OnDialog = Sub(f)
                       If Not seen.Add(f) Then Return
                       For Each h In handlers
                           If h.Key <> f.Name Then Continue For
                           f.BeginInvoke(Sub()
                                             h.Value.Invoke(f)
                                             If f.Visible Then f.Close()
                                         End Sub)
                       Next
                   End Sub
    End Sub

    Friend Shared Function OnForm(ByVal name As String, ByVal steps As Action(Of Form)) As KeyValuePair(Of String, Action(Of Form))
        Return New KeyValuePair(Of String, Action(Of Form))(name, steps)
    End Function

    <Fact>
    Public Sub ItemIsAddedWithItsNumberAndBarCode()
        Sql("Insert Into ItemTypes Values ('10001','Tablet','--')")
        Dialogs(OnForm("frmItemsInStockAdd", Sub(f)
                                                 Dim a = Forms.frmItemsInStockAdd
                                                 a.cmbItemTypes.SelectedIndex = 0
                                                 a.txtMEdicineName.Text = "PANADOL"
                                                 a.txtBatchNo.Text = "B7"
                                                 a.txtCostPrice.Text = "2.5"
                                                 a.txtSellingPrice.Text = "4"
                                                 a.txtQtyAvailable.Text = "10"
                                                 Answer("Yes")
                                                 Ui.Click(a.btnSave)
                                             End Sub))
        Run(Sub()
                Forms.frmItemsInStock.Show()
                Forms.frmItemsInStock.btnAddNew.PerformClick()
                Assert.Equal("PANDOL", Forms.frmItemsInStock.dgrdItems.Item(0, 0).Value)
            End Sub)
        Dim row = Sql("Select * From Items").Rows.Cast(Of DataRow).Single()
        Assert.Equal("PANDOL", row("ItemNo"))
        Assert.Equal("Tablet", row("ItemTypes"))
        Assert.Equal(25D, CDec(row("StockValue")))
        Assert.NotEmpty(CType(row("Barcoding"), Byte()))
        Assert.Contains("Records Added Successfully", Messages)
    End Sub

    <Fact>
    Public Sub ItemNumberIsFirstHalfOfNameAndItsLastThreeLetters()
        Run(Sub()
                Dim a = Forms.frmItemsInStockAdd
                a.txtMEdicineName.Text = "ASPIRIN"
                Assert.Equal("ASPRIN", a.txtItemNo.Text)
                a.txtMEdicineName.Text = "IBUPROFEN"
                Assert.Equal("IBUPFEN", a.txtItemNo.Text)
                ' A name shorter than three letters leaves the last number and bar code as they were.
                a.txtMEdicineName.Text = "AB"
                Assert.Equal("IBUPFEN", a.txtItemNo.Text)
                Assert.Equal("IBUPFEN", a.BarCodeControl1.CodeText)
            End Sub)
    End Sub

    <Fact>
    Public Sub TrialRefusesAnItemPastSixAndActivationRefusesTheKey()
        For i = 1 To 6
            AddItem("ITEM" & i, "NAME" & i, 5, 1)
        Next
        Dim keyRefused As Boolean
        Dialogs(OnForm("frmActivate", Sub(f)
                                          Forms.frmActivate.txtSerialKey.Text = "ABCD-1234-EFGH-5678"
                                          Ui.Click(Forms.frmActivate.btnActivate)
                                          keyRefused = f.Visible
                                          f.Close()
                                      End Sub),
                OnForm("frmItemsInStockAdd", Sub(f) f.Close()))
        Run(Sub()
                Forms.frmItemsInStock.Show()
                Forms.frmItemsInStock.btnAddNew.PerformClick()
                Assert.False(Forms.frmItemsInStockAdd.Visible)
            End Sub)
        Assert.True(keyRefused)
        Assert.False(SL.isRegistered)
        Assert.Equal({"You Cannot Add More Than 5 Items in Trial. Please Activate..", "Invalid Serial Key! The Software Is Not Activated."}, Messages)
        Assert.Equal(6, Sql("Select * From Items").Rows.Count)
    End Sub

    <Fact>
    Public Sub ItemIsEditedFromItsRow()
        Sql("Insert Into ItemTypes Values ('10001','Capsule','--')")
        Sql("Insert Into ItemTypes Values ('10002','Tablet','--')")
        AddItem("PANDOL", "PANADOL", 10, 2)
        Dim shown As String = Nothing, listed As String = Nothing
        Dialogs(OnForm("frmItemsInStockEdit", Sub(f)
                                                  Dim ed = Forms.frmItemsInStockEdit
                                                  shown = ed.txtItemNo.Text & "|" & ed.cmbItemTypes.Text & "|" & ed.txtMEdicineName.Text & "|" & ed.dtpExpiry.Text
                                                  ed.txtQtyAvailable.Text = "12"
                                                  Answer("Yes")
                                                  Ui.Click(ed.btnSave)
                                              End Sub))
        Run(Sub()
                Forms.frmItemsInStock.Show()
                DoubleClick(Forms.frmItemsInStock.dgrdItems, 0)
                listed = Forms.frmItemsInStock.dgrdItems.Item(8, 0).Value
            End Sub)
        Assert.Equal("PANDOL|Tablet|PANADOL|2030/01/01", shown)
        Assert.Equal("12", listed)
        Dim row = Sql("Select * From Items").Rows(0)
        Assert.Equal("12", row("QtyAvailable"))
        Assert.Equal("Tablet", row("ItemTypes"))
        Assert.Equal(24D, CDec(row("StockValue")))
    End Sub

    <Fact>
    Public Sub ItemsAreSearchedByName()
        AddItem("PANDOL", "PANADOL", 10, 2)
        AddItem("ASPRIN", "ASPIRIN", 10, 2)
        Run(Sub()
                Dim list = Forms.frmItemsInStock
                list.Show()
                list.txtMedicineName.Text = "pana"
                Assert.Equal(1, list.dgrdItems.Rows.Count)
                Assert.Equal("PANDOL", list.dgrdItems.Item(0, 0).Value)
                list.btnShowAll.PerformClick()
                Assert.Equal(2, list.dgrdItems.Rows.Count)
            End Sub)
    End Sub

    <Fact>
    Public Sub DamageIsAddedFromPickedItemAndTakenFromStock()
        AddItem("PANDOL", "PANADOL", 50, 2.5D)
        Dialogs(OnForm("frmDamageStockAdd", Sub(f)
                                                Dim a = Forms.frmDamageStockAdd
                                                Ui.Click(a.txtItemNo)
                                                a.txtDamageQty.Text = "5"
                                                a.txtReason.Text = "Broken"
                                                Answer("Yes")
                                                Ui.Click(a.btnAdd)
                                                a.txtDescription.Text = "Shelf fell"
                                                Answer("Yes")
                                                Ui.Click(a.btnSave)
                                            End Sub),
                OnForm("frmDamageStockAddSelectItem", Sub(f) DoubleClick(Forms.frmDamageStockAddSelectItem.dgrdItems, 0)))
        Run(Sub()
                Forms.frmDamageStock.Show()
                Forms.frmDamageStock.btnAddNew.PerformClick()
                Assert.Equal("10001", Forms.frmDamageStock.dgrdDamageStock.Item(0, 0).Value)
            End Sub)
        Dim head = Sql("Select * From DamageStock").Rows(0)
        Assert.Equal("Shelf fell", head("Description"))
        Assert.Equal(12.5D, CDec(head("TotalAmount")))
        Dim item = Sql("Select * From DamageStockItem").Rows(0)
        Assert.Equal({"10001", "PANDOL", "5", "Broken"}, {item("ItemAdjustmentId"), item("ItemNo"), item("DamageQty"), item("Reason")})
        Assert.Equal("45", Sql("Select QtyAvailable From Items").Rows(0)(0))
    End Sub

    <Fact>
    Public Sub DamageOverTheStockIsRefused()
        AddItem("PANDOL", "PANADOL", 10, 2)
        Run(Sub()
                Dim a = Forms.frmDamageStockAdd
                a.txtItemNo.Text = "PANDOL"
                a.txtQtyAvailable.Text = "10"
                a.txtCOstPrice.Text = "2"
                a.txtDamageQty.Text = "11"
                Assert.Equal("", a.txtDamageQty.Text)
                Ui.Click(a.btnAdd)
            End Sub)
        Assert.Equal({"Damage Qty Cannot BE More Than Qty Available!", "Please Enter Damage Qty."}, Messages)
        Assert.Equal("10", Sql("Select QtyAvailable From Items").Rows(0)(0))
        Assert.Empty(Sql("Select * From DamageStockItem").Rows)
    End Sub

    <Fact>
    Public Sub DamageIsViewedWithItsItems()
        Sql("Insert Into DamageStock Values ('10001','2024/05/01','Shelf fell','Clerk',5)")
        Sql("Insert Into DamageStockItem Values ('10001','PANDOL','PANADOL',2.5,'2',5,'Broken')")
        Dim shown As String = Nothing
        Dialogs(OnForm("frmDamageStockEdit", Sub(f)
                                                 Dim v = Forms.frmDamageStockEdit
                                                 shown = v.txtAdjustmentId.Text & "|" & v.dtpDate.Text & "|" & v.txtDescription.Text & "|" & v.dgrdItems.Rows.Count & "|" & v.dgrdItems.Item(1, 0).Value
                                                 f.Close()
                                             End Sub))
        Run(Sub()
                Forms.frmDamageStock.Show()
                DoubleClick(Forms.frmDamageStock.dgrdDamageStock, 0)
            End Sub)
        Assert.Equal("10001|2024/05/01|Shelf fell|1|PANDOL", shown)
    End Sub

    <Fact>
    Public Sub AdministratorAddsDamageToASavedAdjustment()
        AddItem("PANDOL", "PANADOL", 50, 2)
        AddItem("ASPRIN", "ASPIRIN", 20, 1)
        Sql("Insert Into DamageStock Values ('10001','2024/05/01','Shelf fell','Clerk',4)")
        Sql("Insert Into DamageStockItem Values ('10001','PANDOL','PANADOL',2,'2',4,'Broken')")
        Dim rows As Integer
        Dialogs(OnForm("frmDamageStockEdit_Admin", Sub(f)
                                                       Dim ed = Forms.frmDamageStockEdit_Admin
                                                       Ui.Click(ed.txtItemNo)
                                                       ed.txtDamageQty.Text = "3"
                                                       Answer("Yes")
                                                       Ui.Click(ed.btnAdd)
                                                       rows = ed.dgrdItems.Rows.Count
                                                       Answer("Yes")
                                                       Ui.Click(ed.btnSave)
                                                   End Sub),
                OnForm("frmDamageStockEdit_AdminSelectItem", Sub(f) DoubleClick(Forms.frmDamageStockEdit_AdminSelectItem.dgrdItems, 1)))
        Run(Sub()
                Forms.frmLogin.Show()
                Forms.frmLogin.txtUserName.Text = "admin"
                Forms.frmLogin.txtPassword.Text = "admin"
                Ui.Click(Forms.frmLogin.btnLogin)
                Ui.Click(Forms.frmQuickLaunch.Button8)
                Assert.True(Forms.frmDamageStock.btnEdit.Visible)
                Forms.frmDamageStock.btnEdit.PerformClick()
            End Sub)
        Assert.Equal(7D, CDec(Sql("Select TotalAmount From DamageStock").Rows(0)(0)))
        Assert.Equal(2, Sql("Select * From DamageStockItem").Rows.Count)
        Assert.Equal(2, rows)
        Assert.Equal("17", Sql("Select QtyAvailable From Items Where ItemNo='ASPRIN'").Rows(0)(0))
        Assert.Equal({"Records Saved Successfully!"}, Messages.Where(Function(m) Not m.StartsWith("Are You Sure")).ToArray())
    End Sub
    <Fact>
    Public Sub OrderIsAddedForPickedVendorAndItem()
        Sql("Insert Into Vendor Values ('10001','Acme','1 Road','Town','555',0)")
        AddItem("PANDOL", "PANADOL", 10, 2)
        Dialogs(OnForm("frmPurchaseOrderAdd", Sub(f)
                                                  Dim a = Forms.frmPurchaseOrderAdd
                                                  Ui.Click(a.txtVendorNo)
                                                  Ui.Click(a.txtItemNo)
                                                  a.txtOrderQty.Text = "20"
                                                  Answer("Yes")
                                                  Ui.Click(a.btnAdd)
                                                  Answer("Yes")
                                                  Ui.Click(a.btnSave)
                                              End Sub),
                OnForm("frmPurchaseOrderAddSelectVendor", Sub(f) DoubleClick(Forms.frmPurchaseOrderAddSelectVendor.dgrdItems, 0)),
                OnForm("frmPurchaseOrderAddSelectItem", Sub(f) DoubleClick(Forms.frmPurchaseOrderAddSelectItem.dgrdItems, 0)))
        Run(Sub()
                Forms.frmPurchaseOrder.Show()
                Forms.frmPurchaseOrder.btnAddNew.PerformClick()
                Assert.Equal("Acme", Forms.frmPurchaseOrder.dgrdPurchaseOrder.Item(4, 0).Value)
            End Sub)
        Dim order = Sql("Select * From PurchaseOrder").Rows(0)
        Assert.Equal({"10001", "10001", "Acme", "1 Road, Town"}, {order("OrderNo"), order("VendorNo"), order("VendorName"), order("Address")})
        Dim item = Sql("Select * From PurchaseOrderItem").Rows(0)
        Assert.Equal({"10001", "PANDOL", "PANADOL", "20"}, item.ItemArray)
    End Sub

    <Fact>
    Public Sub OrderIsViewedWithItsItems()
        Sql("Insert Into PurchaseOrder Values ('10001','2024/05/01','2024/May','10001','Acme','1 Road, Town','Monthly')")
        Sql("Insert Into PurchaseOrderItem Values ('10001','PANDOL','PANADOL','20')")
        Dim shown As String = Nothing
        Dialogs(OnForm("frmPurchaseOrderEdit", Sub(f)
                                                   Dim v = Forms.frmPurchaseOrderEdit
                                                   shown = v.txtPurchaseOrderNo.Text & "|" & v.dtpMonth.Text & "|" & v.txtVendorName.Text & "|" & v.dgrdItems.Rows.Count
                                               End Sub))
        Run(Sub()
                Forms.frmPurchaseOrder.Show()
                DoubleClick(Forms.frmPurchaseOrder.dgrdPurchaseOrder, 0)
            End Sub)
        Assert.Equal("10001|2024/May|Acme|1", shown)
    End Sub

    <Fact>
    Public Sub VendorPaymentSetsBalanceAndEntersTheRegister()
        Sql("Insert Into Vendor Values ('10001','Acme','1 Road','Town','555',500)")
        Dialogs(OnForm("frmVendorsPaymentAdd", Sub(f)
                                                   Dim a = Forms.frmVendorsPaymentAdd
                                                   Ui.Click(a.txtVendorNo)
                                                   a.txtAmountPaid.Text = "120"
                                                   a.cmbPaymentMode.Text = "Cash"
                                                   Answer("Yes")
                                                   Ui.Click(a.btnSave)
                                               End Sub),
                OnForm("frmVendorsPaymentAddSelectVendor", Sub(f) DoubleClick(Forms.frmVendorsPaymentAddSelectVendor.dgrdItems, 0)))
        Run(Sub()
                Forms.frmVendorsPayment.Show()
                Forms.frmVendorsPayment.btnAddNew.PerformClick()
                Assert.Equal("10001", Forms.frmVendorsPayment.dgrdVendorsPayment.Item(0, 0).Value)
            End Sub)
        Dim pay = Sql("Select * From VendorPayment").Rows(0)
        Assert.Equal({"10001", "Acme", "Cash", "N/A"}, {pay("VendorNo"), pay("VendorName"), pay("PaymentMode"), pay("ChequeNo")})
        Assert.Equal(380D, CDec(pay("BalanceAmount")))
        Assert.Equal(380D, CDec(Sql("Select Amount From Vendor").Rows(0)(0)))
        Dim entry = Sql("Select * From AccountRegister").Rows(0)
        Assert.Equal({"100001", "10001", "Vendor Payment To Acme"}, {entry("VoucherNo"), entry("AccountNo"), entry("Particular")})
        Assert.Equal({120D, -120D}, {CDec(entry("Expenses")), CDec(entry("ClosingBal"))})
    End Sub

    <Fact>
    Public Sub VendorPaymentIsViewed()
        Sql("Insert Into VendorPayment Values ('10001','2024/05/01','2024/May','10001','Acme','1 Road, Town',500,120,380,'Cash','N/A','--')")
        Dim shown As String = Nothing
        Dialogs(OnForm("frmVendorsPaymentEdit", Sub(f)
                                                    Dim v = Forms.frmVendorsPaymentEdit
                                                    shown = v.txtPaymentId.Text & "|" & v.txtVendorName.Text & "|" & v.txtAmountPaid.Text & "|" & v.txtBalanceAmount.Text & "|" & v.cmbPaymentMode.Text
                                                End Sub))
        Run(Sub()
                Forms.frmVendorsPayment.Show()
                DoubleClick(Forms.frmVendorsPayment.dgrdVendorsPayment, 0)
            End Sub)
        Assert.Equal("10001|Acme|120|380|Cash", shown)
    End Sub
End Class
