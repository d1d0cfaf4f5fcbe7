''' <summary>Company Information: the store row loaded, its tax picked from the tax groups, saved.</summary>
Public Class StoreInfoTests
    Inherits Ui

    <Fact>
    Public Sub RenamedStoreIsStillFoundInTheSameSession()
        Run(Sub()
                   Open(Forms.frmStoreInfo)
                   Forms.frmStoreInfo.txtCompanyName.Text = "Riverside Health Pharmacy"
                   Forms.frmStoreInfo.txtTaxRate.Text = "7"
                   ' The save asks for confirmation, so a Yes answer is queued before each click.
                   Answer("Yes")
                   Ui.Click(Forms.frmStoreInfo.btnSave)
                   ' The main window's company label picks up the new name as soon as the save
                   ' completes.
                   Assert.Equal("Riverside Health Pharmacy", Forms.frmMain.lblCompanyName.Text)
                   ' The screen is reopened from the menu in the same session and saved a second
                   ' time. The query below then shows whether this second save found the renamed
                   ' row.
                   Forms.frmMain.CompanyInformationToolStripMenuItem.PerformClick()
                   Forms.frmStoreInfo.txtPhone.Text = "541-555-0199"
                   Answer("Yes")
                   Ui.Click(Forms.frmStoreInfo.btnSave)
                   ' A sales invoice opened afterward reads the tax rate of 7 saved above.
                   Ui.Click(Forms.frmQuickLaunch.btnSalesInvoice)
                   Assert.Equal("7", Forms.frmSalesInvoice.txtTaxRate.Text)
               End Sub)
        Assert.Equal("Company Information Updated Successfully!", Messages.Last())
        ' The phone number is looked up under the new store name. It matches only if the second
        ' save updated the renamed row.
        Assert.Equal("541-555-0199", Scalar("Select PhoneNo From StoreInfo Where StoreName='Riverside Health Pharmacy'"))
    End Sub

    <Fact>
    Public Sub EmptyRequiredFieldIsRefusedAndHighlighted()
        Run(Sub()
                   Open(Forms.frmStoreInfo)
                   Forms.frmStoreInfo.txtCity.Text = "Shelbyville"
                   Forms.frmStoreInfo.txtEmail.Text = ""
                   Ui.Click(Forms.frmStoreInfo.btnSave)
                   ' The save is refused: the emptied email box turns silver, and the filled city
                   ' box stays white.
                   Assert.Equal(System.Drawing.Color.Silver, Forms.frmStoreInfo.txtEmail.BackColor)
                   Assert.Equal(System.Drawing.Color.White, Forms.frmStoreInfo.txtCity.BackColor)
               End Sub)
        Assert.Equal({"Error! Please Fill-in The Highlighted Textfields! They Are Compulsory!"}, Messages)
        ' The seeded city is unchanged, so the refused save wrote nothing.
        Assert.Equal("Springfield", Scalar("Select City From StoreInfo"))
    End Sub

    <Fact>
    Public Sub TaxIsPickedFromTheTaxGroups()
        ' Two tax groups are seeded so the filter below has one match to keep and one to drop.
        Exec("Insert Into TaxGroup Values ('10001', 'GST', '12', '--'), ('10002', 'Cess', '1', '--')")
        Run(Sub()
                   Open(Forms.frmStoreInfo)
                   Dim f = Forms.frmStoreInfo
                   f.txtTax.Text = "GS"
                   f.txtTax.SelectionStart = 2
                   ' With the caret after "GS", the key press gives "GST". The filter then keeps
                   ' only the GST row, not Cess, and the pick list must be visible.
                   Press(f.txtTax, "T"c)
                   Assert.True(f.dgrdTax.Visible)
                   Assert.Equal(1, f.dgrdTax.Rows.Count)
                   Pick(f.dgrdTax, "10001")
                   ' Clicking the chosen row copies its rate of 12 into the rate box and hides the
                   ' pick list.
                   Ui.Click(f.dgrdTax)
                   Assert.Equal("12", f.txtTaxRate.Text)
                   Assert.False(f.dgrdTax.Visible)
               End Sub)
        Assert.Empty(Messages)
    End Sub
End Class

''' <summary>Item types: add with the next id, edit and delete from the list.</summary>
Public Class ItemTypesTests
    Inherits Ui

    <Fact>
    Public Sub ItemTypeIsAddedWithTheNextId()
        ' With 10001 already taken, the new item type must get 10002.
        Exec("Insert Into ItemTypes Values ('10001', 'Tablet', '--')")
        ' The handler runs when the add screen appears. It fills the name, queues the Yes for the
        ' save prompt and saves.
        Dialog(Of frmItemTypesAdd)(Sub(d)
                                        d.txtName.Text = "Syrup"
                                        Answer("Yes")
                                        Ui.Click(d.btnSave)
                                    End Sub)
        Run(Sub()
                   Open(Forms.frmItemTypes)
                   ' This toolbar button opens the add screen. After the save, the list is
                   ' refreshed to two rows.
                   Forms.frmItemTypes.ToolStripButton3.PerformClick()
                   Assert.Equal(2, Forms.frmItemTypes.dgrdItemTypes.Rows.Count)
               End Sub)
        Assert.Equal("Syrup", Scalar("Select Name From ItemTypes Where ItemTypesId='10002'"))
    End Sub

    <Fact>
    Public Sub ItemTypeIsEdited()
        Exec("Insert Into ItemTypes Values ('10001', 'Tablet', '--')")
        Dialog(Of frmItemTypesEdit)(Sub(d)
                                         d.txtName.Text = "Tablets"
                                         Answer("Yes")
                                         Ui.Click(d.btnSave)
                                     End Sub)
        Run(Sub()
                   Open(Forms.frmItemTypes)
                   Pick(Forms.frmItemTypes.dgrdItemTypes, "10001")
                   ' Double-clicking the picked row opens the edit screen for item type 10001. The
                   ' list then shows the new name in its second column.
                   DoubleClick(Forms.frmItemTypes.dgrdItemTypes)
                   Assert.Equal("Tablets", Forms.frmItemTypes.dgrdItemTypes.Item(1, 0).Value)
               End Sub)
        Assert.Equal("Tablets", Scalar("Select Name From ItemTypes Where ItemTypesId='10001'"))
    End Sub

    <Fact>
    Public Sub ItemTypeIsDeleted()
        Exec("Insert Into ItemTypes Values ('10001', 'Tablet', '--'), ('10002', 'Syrup', '--')")
        Run(Sub()
                   Open(Forms.frmItemTypes)
                   Pick(Forms.frmItemTypes.dgrdItemTypes, "10002")
                   ' The click marks the picked row as the one to delete. Without it, the delete
                   ' button would have no row chosen.
                   Ui.Click(Forms.frmItemTypes.dgrdItemTypes)
                   Answer("Yes")
                   Forms.frmItemTypes.ToolStripSplitButton2.PerformClick()
                   Assert.Equal(1, Forms.frmItemTypes.dgrdItemTypes.Rows.Count)
               End Sub)
        Assert.Equal("Record Deleted Successfully!", Messages.Last())
        ' The query returns null when no row is found, which proves item type 10002 is gone from
        ' the table.
        Assert.Null(Scalar("Select Name From ItemTypes Where ItemTypesId='10002'"))
    End Sub
End Class

''' <summary>Vendors: add, edit, delete, search, a vendor's purchases and orders, the vendor report.</summary>
Public Class VendorsTests
    Inherits Ui

    <Fact>
    Public Sub FirstVendorIsAddedAs10001()
        Dialog(Of frmVendorsAdd)(Sub(d)
                                      d.txtVendorName.Text = "Acme Drugs"
                                      d.txtCity.Text = "Pune"
                                      Answer("Yes")
                                      Ui.Click(d.btnSave)
                                  End Sub)
        ' The vendor table starts empty, so the first vendor added gets the number 10001.
        Run(Sub()
                   Open(Forms.frmVendors)
                   Forms.frmVendors.btnAddNew.PerformClick()
                   Assert.Equal(1, Forms.frmVendors.dgrdVendors.Rows.Count)
               End Sub)
        Assert.Equal("Records Added Successfully!", Messages.Last())
        ' The fields left blank are saved as the "--" placeholder for the phone and as 0 for the
        ' amount.
        Assert.Equal("Acme Drugs|Pune|--|0", String.Join("|", Query("Select VendorName, City, PhoneNo, Amount From Vendor Where VendorNo='10001'").Rows(0).ItemArray))
    End Sub

    <Fact>
    Public Sub VendorIsEdited()
        Exec("Insert Into Vendor Values ('10001', 'Acme Drugs', '--', 'Pune', '--', 0)")
        Dialog(Of frmVendorsEdit)(Sub(d)
                                       d.txtCity.Text = "Mumbai"
                                       d.txtBalAmount.Text = "250.50"
                                       Answer("Yes")
                                       Ui.Click(d.btnSave)
                                   End Sub)
        Run(Sub()
                   Open(Forms.frmVendors)
                   Pick(Forms.frmVendors.dgrdVendors, "10001")
                   DoubleClick(Forms.frmVendors.dgrdVendors)
                   Assert.Equal("Mumbai", Forms.frmVendors.dgrdVendors.Item(3, 0).Value)
               End Sub)
        ' The typed "250.50" is stored as a number, so it reads back as 250.5.
        Assert.Equal("Acme Drugs|Mumbai|250.5", String.Join("|", Query("Select VendorName, City, Amount From Vendor").Rows(0).ItemArray))
    End Sub

    <Fact>
    Public Sub VendorIsDeletedByTheAdministrator()
        Exec("Insert Into Vendor Values ('10001', 'Acme Drugs', '--', 'Pune', '--', 0), ('10002', 'Zen Pharma', '--', 'Goa', '--', 0)")
        Run(Sub()
                   Open(Forms.frmVendors)
                   Dim f = Forms.frmVendors
                   ' The delete button must be available here; the test name ties this to the
                   ' administrator account.
                   Assert.True(f.btnDelete.Available)
                   Pick(f.dgrdVendors, "10002")
                   Ui.Click(f.dgrdVendors)
                   ' A search after the click leaves no vendor chosen, so nothing is deleted.
                   f.txtUSerName.Text = "acme"
                   ' No vendor is chosen at this point, so this press only brings up "No Record
                   ' Selected" and deletes nothing.
                   f.btnDelete.PerformClick()
                   ' The search left only Acme Drugs (10001) in the grid. This click chooses it,
                   ' so 10001 is deleted and 10002 remains. The grid shows no rows because the
                   ' "acme" filter is still applied.
                   Ui.Click(f.dgrdVendors)
                   Answer("Yes")
                   f.btnDelete.PerformClick()
                   Assert.Equal(0, f.dgrdVendors.Rows.Count)
               End Sub)
        Assert.Equal({"No Record Selected", "Are You Sure To Delete Selected Record?", "Selected Record Deleted Successfully!"}, Messages)
        Assert.Equal("10002", Scalar("Select VendorNo From Vendor"))
    End Sub

    <Fact>
    Public Sub VendorsAreSearchedByNameAndCity()
        Exec("Insert Into Vendor Values ('10001', 'Acme Drugs', '--', 'Pune', '--', 0), ('10002', 'Zen Pharma', '--', 'Goa', '--', 0)")
        Run(Sub()
                   Open(Forms.frmVendors)
                   Dim f = Forms.frmVendors
                   ' The name box filters case-insensitively, so "acme" keeps only Acme Drugs.
                   f.txtUSerName.Text = "acme"
                   Assert.Equal("10001", f.dgrdVendors.Item(0, 0).Value)
                   Assert.Equal(1, f.dgrdVendors.Rows.Count)
                   ' The second box filters on the city, so "go" keeps only Zen Pharma in Goa.
                   f.txtFullName.Text = "go"
                   Assert.Equal("10002", f.dgrdVendors.Item(0, 0).Value)
                   Assert.Equal(1, f.dgrdVendors.Rows.Count)
                   ' Show All clears both filters and lists both vendors again.
                   f.btnShowAll.PerformClick()
                   Assert.Equal(2, f.dgrdVendors.Rows.Count)
               End Sub)
        Assert.Empty(Messages)
    End Sub

    <Fact>
    Public Sub ClickedVendorShowsItsPurchasesAndNoOrders()
        Exec("Insert Into Vendor Values ('10001', 'Acme Drugs', '--', 'Pune', '--', 0)")
        ' The vendor has one purchase and no orders. The order grid therefore stays hidden, and
        ' the label is shown in its place.
        Exec("Insert Into Purchase Values ('20001', '2024/01/05', '2024/January', '10001', 'Acme Drugs', '--', 100, 5, 0, 0, 105)")
        Run(Sub()
                   Open(Forms.frmVendors)
                   Dim f = Forms.frmVendors
                   Pick(f.dgrdVendors, "10001")
                   Ui.Click(f.dgrdVendors)
                   ' Clicking a vendor expands the lower panel so its purchases show under the
                   ' list.
                   Assert.False(f.SplitContainer1.Panel2Collapsed)
                   Assert.True(f.dgrdPurchaseInvoice.Visible)
                   Assert.Equal("20001", f.dgrdPurchaseInvoice.Item(0, 0).Value)
                   Assert.False(f.dgrdPurchaseOrder.Visible)
                   Assert.True(f.Label2.Visible)
               End Sub)
        Assert.Empty(Messages)
    End Sub

    <Fact>
    Public Sub VendorReportShowsTheVendorsAndTheStore()
        Exec("Insert Into Vendor Values ('10001', 'Acme Drugs', '--', 'Pune', '--', 0)")
        Run(Sub()
                   Open(Forms.frmVendors)
                   Forms.frmVendors.PrintAllToolStripMenuItem.PerformClick()
                   Assert.Contains(Forms.frmReportsViewer, Forms.frmMain.MdiChildren)
                   ' The viewer's report source is read as the vendor report. Its data set must
                   ' carry both the Vendor table and the one StoreInfo row.
                   Dim report As rptVendor = Forms.frmReportsViewer.CrystalReportViewer1.ReportSource
                   Dim data As DataSet = report.DataSource
                   Assert.Equal("Acme Drugs", data.Tables("Vendor").Rows(0)("VendorName"))
                   Assert.Equal(1, data.Tables("StoreInfo").Rows.Count)
               End Sub)
        Assert.Empty(Messages)
    End Sub
End Class

''' <summary>Customers: add, edit, delete and a customer's sales on click.</summary>
Public Class CustomersTests
    Inherits Ui

    <Fact>
    Public Sub CustomerIsAddedWithTheNextNumber()
        ' Customer 10001 is seeded, so the customer added next must be numbered 10002.
        Exec("Insert Into Customer Values ('10001', 'Ann Lee', '--', 'Pune', '--')")
        Dialog(Of frmCustomersAdd)(Sub(d)
                                        d.txtCustomerName.Text = "Bob Ray"
                                        d.txtCity.Text = "Goa"
                                        d.txtPhoneNo.Text = "555-0101"
                                        Answer("Yes")
                                        Ui.Click(d.btnSave)
                                    End Sub)
        Run(Sub()
                   Open(Forms.frmCustomer)
                   Forms.frmCustomer.btnAddNew.PerformClick()
                   ' On the customer screen, the list grid carries the name dgrdVendors.
                   Assert.Equal(2, Forms.frmCustomer.dgrdVendors.Rows.Count)
               End Sub)
        Assert.Equal("Records Added Successfully!", Messages.Last())
        ' The address was left blank, so it is stored as the "--" placeholder.
        Assert.Equal("Bob Ray|--|Goa|555-0101", String.Join("|", Query("Select CustomerName, Address, City, PhoneNo From Customer Where CustomerNo='10002'").Rows(0).ItemArray))
    End Sub

    <Fact>
    Public Sub CustomerWithoutNameIsRefusedAndHighlighted()
        Dialog(Of frmCustomersAdd)(Sub(d)
                                        d.txtCity.Text = "Goa"
                                        Ui.Click(d.btnSave)
                                        ' The name box's color is saved in the dialog's Tag before
                                        ' the dialog closes, so the test can check it after the
                                        ' dialog is gone.
                                        d.Tag = d.txtCustomerName.BackColor
                                        d.Close()
                                    End Sub)
        Run(Sub()
                   Open(Forms.frmCustomer)
                   Forms.frmCustomer.btnAddNew.PerformClick()
                   Assert.Equal(System.Drawing.Color.Silver, Forms.frmCustomersAdd.Tag)
               End Sub)
        Assert.Equal({"Error! Please Fill-in The Highlighted Textfields! They Are Compulsory!"}, Messages)
        ' The refused save added no customer row.
        Assert.Equal(0, Query("Select * From Customer").Rows.Count)
    End Sub

    <Fact>
    Public Sub CustomerIsEdited()
        Exec("Insert Into Customer Values ('10001', 'Ann Lee', '--', 'Pune', '--')")
        Dialog(Of frmCustomersEdit)(Sub(d)
                                         d.txtCustomerName.Text = "Ann Lee-Ray"
                                         Answer("Yes")
                                         Ui.Click(d.btnSave)
                                     End Sub)
        Run(Sub()
                   Open(Forms.frmCustomer)
                   Pick(Forms.frmCustomer.dgrdVendors, "10001")
                   DoubleClick(Forms.frmCustomer.dgrdVendors)
                   ' The edited name shows in the second column of the list row.
                   Assert.Equal("Ann Lee-Ray", Forms.frmCustomer.dgrdVendors.Item(1, 0).Value)
               End Sub)
        Assert.Equal("Ann Lee-Ray|Pune", String.Join("|", Query("Select CustomerName, City From Customer").Rows(0).ItemArray))
    End Sub

    <Fact>
    Public Sub CustomerIsDeletedByTheAdministrator()
        Exec("Insert Into Customer Values ('10001', 'Ann Lee', '--', 'Pune', '--'), ('10002', 'Bob Ray', '--', 'Goa', '--')")
        Run(Sub()
                   Open(Forms.frmCustomer)
                   Pick(Forms.frmCustomer.dgrdVendors, "10002")
                   Ui.Click(Forms.frmCustomer.dgrdVendors)
                   Answer("Yes")
                   Forms.frmCustomer.btnDelete.PerformClick()
                   ' One of the two seeded customers is left in the grid.
                   Assert.Equal(1, Forms.frmCustomer.dgrdVendors.Rows.Count)
               End Sub)
        Assert.Equal("Selected Record Deleted Successfully!", Messages.Last())
        ' Only customer 10001 remains in the table after 10002 is deleted.
        Assert.Equal("10001", Scalar("Select CustomerNo From Customer"))
    End Sub

    <Fact>
    Public Sub ClickedCustomerShowsOnlyItsSales()
        Exec("Insert Into Customer Values ('10001', 'Ann Lee', '--', 'Pune', '--'), ('10002', 'Bob Ray', '--', 'Goa', '--')")
        ' Each customer has one sale, so showing only 30002 proves the sales list is filtered to
        ' the clicked customer.
        Exec("Insert Into Sales Values ('30001', '2024/01/05', '2024/January', '10001', 'Ann Lee', '--', 'admin', '100', '5', '0', '0', 105), ('30002', '2024/01/06', '2024/January', '10002', 'Bob Ray', '--', 'admin', '50', '0', '0', '0', 50)")
        Run(Sub()
                   Open(Forms.frmCustomer)
                   Dim f = Forms.frmCustomer
                   Pick(f.dgrdVendors, "10002")
                   Ui.Click(f.dgrdVendors)
                   ' Clicking a customer expands the lower panel, which holds that customer's
                   ' sales.
                   Assert.False(f.SplitContainer1.Panel2Collapsed)
                   Assert.Equal(1, f.dgrdSalesInvoice.Rows.Count)
                   Assert.Equal("30002", f.dgrdSalesInvoice.Item(0, 0).Value)
               End Sub)
        Assert.Empty(Messages)
    End Sub
End Class

''' <summary>Tax groups: add with the next code, edit and delete.</summary>
Public Class TaxGroupsTests
    Inherits Ui

    <Fact>
    Public Sub TaxGroupIsAddedWithTheNextCode()
        ' GST holds code 10001, so the new group must get 10002.
        Exec("Insert Into TaxGroup Values ('10001', 'GST', '12', '--')")
        Dialog(Of frmTaxGroupsAdd)(Sub(d)
                                        d.txtName.Text = "Cess"
                                        d.txtRate.Text = "1.5"
                                        Answer("Yes")
                                        Ui.Click(d.btnSave)
                                    End Sub)
        Run(Sub()
                   Open(Forms.frmTaxGroups)
                   Forms.frmTaxGroups.ToolStripButton3.PerformClick()
                   Assert.Equal(2, Forms.frmTaxGroups.dgrdTaxGroup.Rows.Count)
               End Sub)
        ' The new group is stored with rate "1.5" and the "--" placeholder for the empty
        ' description.
        Assert.Equal("Cess|1.5|--", String.Join("|", Query("Select TaxName, TaxRate, Description From TaxGroup Where TaxId='10002'").Rows(0).ItemArray))
    End Sub

    <Fact>
    Public Sub TaxGroupIsEdited()
        Exec("Insert Into TaxGroup Values ('10001', 'GST', '12', '--')")
        Dialog(Of frmTaxGroupsEdit)(Sub(d)
                                         d.txtRate.Text = "18"
                                         d.txtAdditionalNotes.Text = "Goods and services"
                                         Answer("Yes")
                                         Ui.Click(d.btnSave)
                                     End Sub)
        Run(Sub()
                   Open(Forms.frmTaxGroups)
                   Pick(Forms.frmTaxGroups.dgrdTaxGroup, "10001")
                   DoubleClick(Forms.frmTaxGroups.dgrdTaxGroup)
                   ' The third column of the list holds the tax rate, and it shows the edited 18.
                   Assert.Equal("18", Forms.frmTaxGroups.dgrdTaxGroup.Item(2, 0).Value)
               End Sub)
        Assert.Equal("GST|18|Goods and services", String.Join("|", Query("Select TaxName, TaxRate, Description From TaxGroup").Rows(0).ItemArray))
    End Sub

    <Fact>
    Public Sub TaxGroupIsDeleted()
        Exec("Insert Into TaxGroup Values ('10001', 'GST', '12', '--'), ('10002', 'Cess', '1', '--')")
        Run(Sub()
                   Open(Forms.frmTaxGroups)
                   Pick(Forms.frmTaxGroups.dgrdTaxGroup, "10001")
                   Ui.Click(Forms.frmTaxGroups.dgrdTaxGroup)
                   Answer("Yes")
                   Forms.frmTaxGroups.ToolStripSplitButton2.PerformClick()
                   Assert.Equal(1, Forms.frmTaxGroups.dgrdTaxGroup.Rows.Count)
               End Sub)
        Assert.Equal("Record Deleted Successfully!", Messages.Last())
        ' Only the Cess group, 10002, is left after GST is deleted.
        Assert.Equal("10002", Scalar("Select TaxId From TaxGroup"))
    End Sub
End Class

''' <summary>Users: add with a free user name, a taken name refused, edit.</summary>
Public Class UsersTests
    Inherits Ui

    <Fact>
    Public Sub UserIsAdded()
        Dialog(Of frmUserInfoAdd)(Sub(d)
                                       d.txtUserName.Text = "meera"
                                       ' The name is checked for availability with this button
                                       ' before the rest of the form is filled.
                                       Ui.Click(d.btnSelect)
                                       d.txtFirstName.Text = "Meera Shah"
                                       d.cboDesignation.SelectedItem = "User"
                                       d.txtPassword.Text = "pw1"
                                       d.txtConfirmPassword.Text = "pw1"
                                       Answer("Yes")
                                       Ui.Click(d.btnSave)
                                   End Sub)
        Run(Sub()
                   Open(Forms.frmUserInfo)
                   Forms.frmUserInfo.ToolStripButton3.PerformClick()
                   ' The list shows two rows: the Admin account that already exists and the new
                   ' user.
                   Assert.Equal(2, Forms.frmUserInfo.dgrdUserInfo.Rows.Count)
               End Sub)
        Assert.Equal("Records Saved Successfully", Messages.Last())
        ' The name, designation and password typed into the form are saved unchanged.
        Assert.Equal("Meera Shah|User|pw1", String.Join("|", Query("Select FullName, Designation, Password From UserAccount Where UserName='meera'").Rows(0).ItemArray))
    End Sub

    <Fact>
    Public Sub TakenUserNameIsRefused()
        Dialog(Of frmUserInfoAdd)(Sub(d)
                                       d.txtUserName.Text = "Admin"
                                       Ui.Click(d.btnSelect)
                                       ' The Tag collects results while the dialog is open, giving
                                       ' "Admin is Not Available.. Please Try Another|False". The
                                       ' first False is Save's state after the taken name is
                                       ' checked.
                                       d.Tag = d.lblError.Text & "|" & d.btnSave.Enabled
                                       ' A free name checked, then changed to a taken one, cannot be saved.
                                       d.txtUserName.Text = "meera"
                                       Ui.Click(d.btnSelect)
                                       d.txtUserName.Text = "Admin"
                                       ' The second False shows that changing a checked free name
                                       ' back to a taken one disables Save without another check.
                                       d.Tag &= "|" & d.btnSave.Enabled
                                       d.Close()
                                   End Sub)
        Run(Sub()
                   Open(Forms.frmUserInfo)
                   Forms.frmUserInfo.ToolStripButton3.PerformClick()
                   Assert.Equal("Admin is Not Available.. Please Try Another|False|False", Forms.frmUserInfoAdd.Tag)
               End Sub)
        ' Only the Admin account exists, so neither attempt saved a user.
        Assert.Equal(1, Query("Select * From UserAccount").Rows.Count)
    End Sub

    <Fact>
    Public Sub UserIsEdited()
        Exec("Insert Into UserAccount Values ('meera', 'Meera Shah', 'User', 'pw1')")
        Dialog(Of frmUserInfoEdit)(Sub(d)
                                        d.txtFirstName.Text = "Meera S. Rao"
                                        d.cboDesignation.SelectedItem = "Administrator"
                                        Answer("Yes")
                                        Ui.Click(d.btnSave)
                                    End Sub)
        Run(Sub()
                   Open(Forms.frmUserInfo)
                   Pick(Forms.frmUserInfo.dgrdUserInfo, "meera")
                   DoubleClick(Forms.frmUserInfo.dgrdUserInfo)
                   ' The edit screen loads the stored password into its password box.
                   Assert.Equal("pw1", Forms.frmUserInfoEdit.txtPassword.Text)
               End Sub)
        ' The password was not changed on the edit screen, so it is saved back as "pw1".
        Assert.Equal("Meera S. Rao|Administrator|pw1", String.Join("|", Query("Select FullName, Designation, Password From UserAccount Where UserName='meera'").Rows(0).ItemArray))
    End Sub
End Class

''' <summary>Accounts master: add with the next account number, edit.</summary>
Public Class AccountsMasterTests
    Inherits Ui

    <Fact>
    Public Sub AccountIsAddedWithTheNextNumber()
        Dialog(Of frmAccountsMasterAdd)(Sub(d)
                                             d.txtAccountName.Text = "Rent"
                                             Answer("Yes")
                                             Ui.Click(d.btnSave)
                                         End Sub)
        Run(Sub()
                   Open(Forms.frmAccountsMaster)
                   Forms.frmAccountsMaster.ToolStripButton3.PerformClick()
                   ' The new account gets number 10005 while the grid lists three rows, so the
                   ' number is not the row count plus one.
                   Assert.Equal(3, Forms.frmAccountsMaster.dgrdAccountsMaster.Rows.Count)
               End Sub)
        Assert.Equal("Rent|--", String.Join("|", Query("Select AccountName, Description From AccountMaster Where AccountNo='10005'").Rows(0).ItemArray))
    End Sub

    <Fact>
    Public Sub AccountIsEdited()
        Dialog(Of frmAccountsMasterEdit)(Sub(d)
                                              d.txtDescription.Text = "Stock bought from vendors"
                                              Answer("Yes")
                                              Ui.Click(d.btnSave)
                                          End Sub)
        Run(Sub()
                   Open(Forms.frmAccountsMaster)
                   ' Account 10001 is the seeded Purchase account; its description is edited and
                   ' shows in the third column of the grid.
                   Pick(Forms.frmAccountsMaster.dgrdAccountsMaster, "10001")
                   DoubleClick(Forms.frmAccountsMaster.dgrdAccountsMaster)
                   Assert.Equal("Stock bought from vendors", Forms.frmAccountsMaster.dgrdAccountsMaster.Item(2, 0).Value)
               End Sub)
        ' Only the description changes; the account name stays "Purchase".
        Assert.Equal("Purchase|Stock bought from vendors", String.Join("|", Query("Select AccountName, Description From AccountMaster Where AccountNo='10001'").Rows(0).ItemArray))
    End Sub
End Class
