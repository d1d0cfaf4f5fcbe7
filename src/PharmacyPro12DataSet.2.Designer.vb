Option Strict Off
Option Explicit On

Partial Public Class PharmacyPro12DataSet
    Inherits Global.System.Data.DataSet
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Protected Overrides Sub ReadXmlSerializable(ByVal reader As Global.System.Xml.XmlReader)
        If (Me.DetermineSchemaSerializationMode(reader) = Global.System.Data.SchemaSerializationMode.IncludeSchema) Then
            Me.Reset
            Dim ds As Global.System.Data.DataSet = New Global.System.Data.DataSet()
            ds.ReadXml(reader)
            If (Not (ds.Tables("CustomerTypes")) Is Nothing) Then
                MyBase.Tables.Add(New CustomerTypesDataTable(ds.Tables("CustomerTypes")))
            End If
            If (Not (ds.Tables("ItemTypes")) Is Nothing) Then
                MyBase.Tables.Add(New ItemTypesDataTable(ds.Tables("ItemTypes")))
            End If
            If (Not (ds.Tables("Manufacturer")) Is Nothing) Then
                MyBase.Tables.Add(New ManufacturerDataTable(ds.Tables("Manufacturer")))
            End If
            If (Not (ds.Tables("PurchaseItem")) Is Nothing) Then
                MyBase.Tables.Add(New PurchaseItemDataTable(ds.Tables("PurchaseItem")))
            End If
            If (Not (ds.Tables("PurchaseOrderItem")) Is Nothing) Then
                MyBase.Tables.Add(New PurchaseOrderItemDataTable(ds.Tables("PurchaseOrderItem")))
            End If
            If (Not (ds.Tables("PurchaseReturnItem")) Is Nothing) Then
                MyBase.Tables.Add(New PurchaseReturnItemDataTable(ds.Tables("PurchaseReturnItem")))
            End If
            If (Not (ds.Tables("SalesItem")) Is Nothing) Then
                MyBase.Tables.Add(New SalesItemDataTable(ds.Tables("SalesItem")))
            End If
            If (Not (ds.Tables("SalesReturnItem")) Is Nothing) Then
                MyBase.Tables.Add(New SalesReturnItemDataTable(ds.Tables("SalesReturnItem")))
            End If
            If (Not (ds.Tables("StoreInfo")) Is Nothing) Then
                MyBase.Tables.Add(New StoreInfoDataTable(ds.Tables("StoreInfo")))
            End If
            If (Not (ds.Tables("TaxGroup")) Is Nothing) Then
                MyBase.Tables.Add(New TaxGroupDataTable(ds.Tables("TaxGroup")))
            End If
            If (Not (ds.Tables("VendorTypes")) Is Nothing) Then
                MyBase.Tables.Add(New VendorTypesDataTable(ds.Tables("VendorTypes")))
            End If
            If (Not (ds.Tables("UserAccount")) Is Nothing) Then
                MyBase.Tables.Add(New UserAccountDataTable(ds.Tables("UserAccount")))
            End If
            If (Not (ds.Tables("Items")) Is Nothing) Then
                MyBase.Tables.Add(New ItemsDataTable(ds.Tables("Items")))
            End If
            If (Not (ds.Tables("DamageStock")) Is Nothing) Then
                MyBase.Tables.Add(New DamageStockDataTable(ds.Tables("DamageStock")))
            End If
            If (Not (ds.Tables("DamageStockItem")) Is Nothing) Then
                MyBase.Tables.Add(New DamageStockItemDataTable(ds.Tables("DamageStockItem")))
            End If
            If (Not (ds.Tables("Vendor")) Is Nothing) Then
                MyBase.Tables.Add(New VendorDataTable(ds.Tables("Vendor")))
            End If
            If (Not (ds.Tables("AccountMaster")) Is Nothing) Then
                MyBase.Tables.Add(New AccountMasterDataTable(ds.Tables("AccountMaster")))
            End If
            If (Not (ds.Tables("AccountRegister")) Is Nothing) Then
                MyBase.Tables.Add(New AccountRegisterDataTable(ds.Tables("AccountRegister")))
            End If
            If (Not (ds.Tables("DamageStockId")) Is Nothing) Then
                MyBase.Tables.Add(New DamageStockIdDataTable(ds.Tables("DamageStockId")))
            End If
            If (Not (ds.Tables("PurchaseOrder")) Is Nothing) Then
                MyBase.Tables.Add(New PurchaseOrderDataTable(ds.Tables("PurchaseOrder")))
            End If
            If (Not (ds.Tables("PurchaseOrderId")) Is Nothing) Then
                MyBase.Tables.Add(New PurchaseOrderIdDataTable(ds.Tables("PurchaseOrderId")))
            End If
            If (Not (ds.Tables("Purchase")) Is Nothing) Then
                MyBase.Tables.Add(New PurchaseDataTable(ds.Tables("Purchase")))
            End If
            If (Not (ds.Tables("PurchaseId")) Is Nothing) Then
                MyBase.Tables.Add(New PurchaseIdDataTable(ds.Tables("PurchaseId")))
            End If
            If (Not (ds.Tables("PurchaseReturn")) Is Nothing) Then
                MyBase.Tables.Add(New PurchaseReturnDataTable(ds.Tables("PurchaseReturn")))
            End If
            If (Not (ds.Tables("VendorPayment")) Is Nothing) Then
                MyBase.Tables.Add(New VendorPaymentDataTable(ds.Tables("VendorPayment")))
            End If
            If (Not (ds.Tables("Customer")) Is Nothing) Then
                MyBase.Tables.Add(New CustomerDataTable(ds.Tables("Customer")))
            End If
            If (Not (ds.Tables("Sales")) Is Nothing) Then
                MyBase.Tables.Add(New SalesDataTable(ds.Tables("Sales")))
            End If
            If (Not (ds.Tables("SalesId")) Is Nothing) Then
                MyBase.Tables.Add(New SalesIdDataTable(ds.Tables("SalesId")))
            End If
            If (Not (ds.Tables("SalesReturn")) Is Nothing) Then
                MyBase.Tables.Add(New SalesReturnDataTable(ds.Tables("SalesReturn")))
            End If
            If (Not (ds.Tables("PurchaseReturnId")) Is Nothing) Then
                MyBase.Tables.Add(New PurchaseReturnIdDataTable(ds.Tables("PurchaseReturnId")))
            End If
            If (Not (ds.Tables("SalesReturnId")) Is Nothing) Then
                MyBase.Tables.Add(New SalesReturnIdDataTable(ds.Tables("SalesReturnId")))
            End If
            Me.DataSetName = ds.DataSetName
            Me.Prefix = ds.Prefix
            Me.Namespace = ds.Namespace
            Me.Locale = ds.Locale
            Me.CaseSensitive = ds.CaseSensitive
            Me.EnforceConstraints = ds.EnforceConstraints
            Me.Merge(ds, false, Global.System.Data.MissingSchemaAction.Add)
            Me.InitVars
        Else
            Me.ReadXml(reader)
            Me.InitVars
        End If
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Protected Overrides Function GetSchemaSerializable() As Global.System.Xml.Schema.XmlSchema
        Dim stream As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
        Me.WriteXmlSchema(New Global.System.Xml.XmlTextWriter(stream, Nothing))
        stream.Position = 0
        Return Global.System.Xml.Schema.XmlSchema.Read(New Global.System.Xml.XmlTextReader(stream), Nothing)
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Friend Overloads Sub InitVars()
        Me.InitVars(true)
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Friend Overloads Sub InitVars(ByVal initTable As Boolean)
        Me.tableCustomerTypes = CType(MyBase.Tables("CustomerTypes"),CustomerTypesDataTable)
        If (initTable = true) Then
            If (Not (Me.tableCustomerTypes) Is Nothing) Then
                Me.tableCustomerTypes.InitVars
            End If
        End If
        Me.tableItemTypes = CType(MyBase.Tables("ItemTypes"),ItemTypesDataTable)
        If (initTable = true) Then
            If (Not (Me.tableItemTypes) Is Nothing) Then
                Me.tableItemTypes.InitVars
            End If
        End If
        Me.tableManufacturer = CType(MyBase.Tables("Manufacturer"),ManufacturerDataTable)
        If (initTable = true) Then
            If (Not (Me.tableManufacturer) Is Nothing) Then
                Me.tableManufacturer.InitVars
            End If
        End If
        Me.tablePurchaseItem = CType(MyBase.Tables("PurchaseItem"),PurchaseItemDataTable)
        If (initTable = true) Then
            If (Not (Me.tablePurchaseItem) Is Nothing) Then
                Me.tablePurchaseItem.InitVars
            End If
        End If
        Me.tablePurchaseOrderItem = CType(MyBase.Tables("PurchaseOrderItem"),PurchaseOrderItemDataTable)
        If (initTable = true) Then
            If (Not (Me.tablePurchaseOrderItem) Is Nothing) Then
                Me.tablePurchaseOrderItem.InitVars
            End If
        End If
        Me.tablePurchaseReturnItem = CType(MyBase.Tables("PurchaseReturnItem"),PurchaseReturnItemDataTable)
        If (initTable = true) Then
            If (Not (Me.tablePurchaseReturnItem) Is Nothing) Then
                Me.tablePurchaseReturnItem.InitVars
            End If
        End If
        Me.tableSalesItem = CType(MyBase.Tables("SalesItem"),SalesItemDataTable)
        If (initTable = true) Then
            If (Not (Me.tableSalesItem) Is Nothing) Then
                Me.tableSalesItem.InitVars
            End If
        End If
        Me.tableSalesReturnItem = CType(MyBase.Tables("SalesReturnItem"),SalesReturnItemDataTable)
        If (initTable = true) Then
            If (Not (Me.tableSalesReturnItem) Is Nothing) Then
                Me.tableSalesReturnItem.InitVars
            End If
        End If
        Me.tableStoreInfo = CType(MyBase.Tables("StoreInfo"),StoreInfoDataTable)
        If (initTable = true) Then
            If (Not (Me.tableStoreInfo) Is Nothing) Then
                Me.tableStoreInfo.InitVars
            End If
        End If
        Me.tableTaxGroup = CType(MyBase.Tables("TaxGroup"),TaxGroupDataTable)
        If (initTable = true) Then
            If (Not (Me.tableTaxGroup) Is Nothing) Then
                Me.tableTaxGroup.InitVars
            End If
        End If
        Me.tableVendorTypes = CType(MyBase.Tables("VendorTypes"),VendorTypesDataTable)
        If (initTable = true) Then
            If (Not (Me.tableVendorTypes) Is Nothing) Then
                Me.tableVendorTypes.InitVars
            End If
        End If
        Me.tableUserAccount = CType(MyBase.Tables("UserAccount"),UserAccountDataTable)
        If (initTable = true) Then
            If (Not (Me.tableUserAccount) Is Nothing) Then
                Me.tableUserAccount.InitVars
            End If
        End If
        Me.tableItems = CType(MyBase.Tables("Items"),ItemsDataTable)
        If (initTable = true) Then
            If (Not (Me.tableItems) Is Nothing) Then
                Me.tableItems.InitVars
            End If
        End If
        Me.tableDamageStock = CType(MyBase.Tables("DamageStock"),DamageStockDataTable)
        If (initTable = true) Then
            If (Not (Me.tableDamageStock) Is Nothing) Then
                Me.tableDamageStock.InitVars
            End If
        End If
        Me.tableDamageStockItem = CType(MyBase.Tables("DamageStockItem"),DamageStockItemDataTable)
        If (initTable = true) Then
            If (Not (Me.tableDamageStockItem) Is Nothing) Then
                Me.tableDamageStockItem.InitVars
            End If
        End If
        Me.tableVendor = CType(MyBase.Tables("Vendor"),VendorDataTable)
        If (initTable = true) Then
            If (Not (Me.tableVendor) Is Nothing) Then
                Me.tableVendor.InitVars
            End If
        End If
        Me.tableAccountMaster = CType(MyBase.Tables("AccountMaster"),AccountMasterDataTable)
        If (initTable = true) Then
            If (Not (Me.tableAccountMaster) Is Nothing) Then
                Me.tableAccountMaster.InitVars
            End If
        End If
        Me.tableAccountRegister = CType(MyBase.Tables("AccountRegister"),AccountRegisterDataTable)
        If (initTable = true) Then
            If (Not (Me.tableAccountRegister) Is Nothing) Then
                Me.tableAccountRegister.InitVars
            End If
        End If
        Me.tableDamageStockId = CType(MyBase.Tables("DamageStockId"),DamageStockIdDataTable)
        If (initTable = true) Then
            If (Not (Me.tableDamageStockId) Is Nothing) Then
                Me.tableDamageStockId.InitVars
            End If
        End If
        Me.tablePurchaseOrder = CType(MyBase.Tables("PurchaseOrder"),PurchaseOrderDataTable)
        If (initTable = true) Then
            If (Not (Me.tablePurchaseOrder) Is Nothing) Then
                Me.tablePurchaseOrder.InitVars
            End If
        End If
        Me.tablePurchaseOrderId = CType(MyBase.Tables("PurchaseOrderId"),PurchaseOrderIdDataTable)
        If (initTable = true) Then
            If (Not (Me.tablePurchaseOrderId) Is Nothing) Then
                Me.tablePurchaseOrderId.InitVars
            End If
        End If
        Me.tablePurchase = CType(MyBase.Tables("Purchase"),PurchaseDataTable)
        If (initTable = true) Then
            If (Not (Me.tablePurchase) Is Nothing) Then
                Me.tablePurchase.InitVars
            End If
        End If
        Me.tablePurchaseId = CType(MyBase.Tables("PurchaseId"),PurchaseIdDataTable)
        If (initTable = true) Then
            If (Not (Me.tablePurchaseId) Is Nothing) Then
                Me.tablePurchaseId.InitVars
            End If
        End If
        Me.tablePurchaseReturn = CType(MyBase.Tables("PurchaseReturn"),PurchaseReturnDataTable)
        If (initTable = true) Then
            If (Not (Me.tablePurchaseReturn) Is Nothing) Then
                Me.tablePurchaseReturn.InitVars
            End If
        End If
        Me.tableVendorPayment = CType(MyBase.Tables("VendorPayment"),VendorPaymentDataTable)
        If (initTable = true) Then
            If (Not (Me.tableVendorPayment) Is Nothing) Then
                Me.tableVendorPayment.InitVars
            End If
        End If
        Me.tableCustomer = CType(MyBase.Tables("Customer"),CustomerDataTable)
        If (initTable = true) Then
            If (Not (Me.tableCustomer) Is Nothing) Then
                Me.tableCustomer.InitVars
            End If
        End If
        Me.tableSales = CType(MyBase.Tables("Sales"),SalesDataTable)
        If (initTable = true) Then
            If (Not (Me.tableSales) Is Nothing) Then
                Me.tableSales.InitVars
            End If
        End If
        Me.tableSalesId = CType(MyBase.Tables("SalesId"),SalesIdDataTable)
        If (initTable = true) Then
            If (Not (Me.tableSalesId) Is Nothing) Then
                Me.tableSalesId.InitVars
            End If
        End If
        Me.tableSalesReturn = CType(MyBase.Tables("SalesReturn"),SalesReturnDataTable)
        If (initTable = true) Then
            If (Not (Me.tableSalesReturn) Is Nothing) Then
                Me.tableSalesReturn.InitVars
            End If
        End If
        Me.tablePurchaseReturnId = CType(MyBase.Tables("PurchaseReturnId"),PurchaseReturnIdDataTable)
        If (initTable = true) Then
            If (Not (Me.tablePurchaseReturnId) Is Nothing) Then
                Me.tablePurchaseReturnId.InitVars
            End If
        End If
        Me.tableSalesReturnId = CType(MyBase.Tables("SalesReturnId"),SalesReturnIdDataTable)
        If (initTable = true) Then
            If (Not (Me.tableSalesReturnId) Is Nothing) Then
                Me.tableSalesReturnId.InitVars
            End If
        End If
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Sub InitClass()
        Me.DataSetName = "PharmacyPro12DataSet"
        Me.Prefix = ""
        Me.Namespace = "http://tempuri.org/PharmacyPro12DataSet.xsd"
        Me.EnforceConstraints = true
        Me.SchemaSerializationMode = Global.System.Data.SchemaSerializationMode.IncludeSchema
        Me.tableCustomerTypes = New CustomerTypesDataTable()
        MyBase.Tables.Add(Me.tableCustomerTypes)
        Me.tableItemTypes = New ItemTypesDataTable()
        MyBase.Tables.Add(Me.tableItemTypes)
        Me.tableManufacturer = New ManufacturerDataTable()
        MyBase.Tables.Add(Me.tableManufacturer)
        Me.tablePurchaseItem = New PurchaseItemDataTable()
        MyBase.Tables.Add(Me.tablePurchaseItem)
        Me.tablePurchaseOrderItem = New PurchaseOrderItemDataTable()
        MyBase.Tables.Add(Me.tablePurchaseOrderItem)
        Me.tablePurchaseReturnItem = New PurchaseReturnItemDataTable()
        MyBase.Tables.Add(Me.tablePurchaseReturnItem)
        Me.tableSalesItem = New SalesItemDataTable()
        MyBase.Tables.Add(Me.tableSalesItem)
        Me.tableSalesReturnItem = New SalesReturnItemDataTable()
        MyBase.Tables.Add(Me.tableSalesReturnItem)
        Me.tableStoreInfo = New StoreInfoDataTable()
        MyBase.Tables.Add(Me.tableStoreInfo)
        Me.tableTaxGroup = New TaxGroupDataTable()
        MyBase.Tables.Add(Me.tableTaxGroup)
        Me.tableVendorTypes = New VendorTypesDataTable()
        MyBase.Tables.Add(Me.tableVendorTypes)
        Me.tableUserAccount = New UserAccountDataTable()
        MyBase.Tables.Add(Me.tableUserAccount)
        Me.tableItems = New ItemsDataTable()
        MyBase.Tables.Add(Me.tableItems)
        Me.tableDamageStock = New DamageStockDataTable()
        MyBase.Tables.Add(Me.tableDamageStock)
        Me.tableDamageStockItem = New DamageStockItemDataTable()
        MyBase.Tables.Add(Me.tableDamageStockItem)
        Me.tableVendor = New VendorDataTable()
        MyBase.Tables.Add(Me.tableVendor)
        Me.tableAccountMaster = New AccountMasterDataTable()
        MyBase.Tables.Add(Me.tableAccountMaster)
        Me.tableAccountRegister = New AccountRegisterDataTable()
        MyBase.Tables.Add(Me.tableAccountRegister)
        Me.tableDamageStockId = New DamageStockIdDataTable()
        MyBase.Tables.Add(Me.tableDamageStockId)
        Me.tablePurchaseOrder = New PurchaseOrderDataTable()
        MyBase.Tables.Add(Me.tablePurchaseOrder)
        Me.tablePurchaseOrderId = New PurchaseOrderIdDataTable()
        MyBase.Tables.Add(Me.tablePurchaseOrderId)
        Me.tablePurchase = New PurchaseDataTable()
        MyBase.Tables.Add(Me.tablePurchase)
        Me.tablePurchaseId = New PurchaseIdDataTable()
        MyBase.Tables.Add(Me.tablePurchaseId)
        Me.tablePurchaseReturn = New PurchaseReturnDataTable()
        MyBase.Tables.Add(Me.tablePurchaseReturn)
        Me.tableVendorPayment = New VendorPaymentDataTable()
        MyBase.Tables.Add(Me.tableVendorPayment)
        Me.tableCustomer = New CustomerDataTable()
        MyBase.Tables.Add(Me.tableCustomer)
        Me.tableSales = New SalesDataTable()
        MyBase.Tables.Add(Me.tableSales)
        Me.tableSalesId = New SalesIdDataTable()
        MyBase.Tables.Add(Me.tableSalesId)
        Me.tableSalesReturn = New SalesReturnDataTable()
        MyBase.Tables.Add(Me.tableSalesReturn)
        Me.tablePurchaseReturnId = New PurchaseReturnIdDataTable()
        MyBase.Tables.Add(Me.tablePurchaseReturnId)
        Me.tableSalesReturnId = New SalesReturnIdDataTable()
        MyBase.Tables.Add(Me.tableSalesReturnId)
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializeCustomerTypes() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializeItemTypes() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializeManufacturer() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializePurchaseItem() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializePurchaseOrderItem() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializePurchaseReturnItem() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializeSalesItem() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializeSalesReturnItem() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializeStoreInfo() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializeTaxGroup() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializeVendorTypes() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializeUserAccount() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializeItems() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializeDamageStock() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializeDamageStockItem() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializeVendor() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializeAccountMaster() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializeAccountRegister() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializeDamageStockId() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializePurchaseOrder() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializePurchaseOrderId() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializePurchase() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializePurchaseId() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializePurchaseReturn() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializeVendorPayment() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializeCustomer() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializeSales() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializeSalesId() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializeSalesReturn() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializePurchaseReturnId() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializeSalesReturnId() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Sub SchemaChanged(ByVal sender As Object, ByVal e As Global.System.ComponentModel.CollectionChangeEventArgs)
        If (e.Action = Global.System.ComponentModel.CollectionChangeAction.Remove) Then
            Me.InitVars
        End If
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Public Shared Function GetTypedDataSetSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
        Dim ds As PharmacyPro12DataSet = New PharmacyPro12DataSet()
        Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType()
        Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence()
        Dim any As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
        any.Namespace = ds.Namespace
        sequence.Items.Add(any)
        type.Particle = sequence
        Dim dsSchema As Global.System.Xml.Schema.XmlSchema = ds.GetSchemaSerializable
        If xs.Contains(dsSchema.TargetNamespace) Then
            Dim s1 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
            Dim s2 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
            Try 
                Dim schema As Global.System.Xml.Schema.XmlSchema = Nothing
                dsSchema.Write(s1)
                Dim schemas As Global.System.Collections.IEnumerator = xs.Schemas(dsSchema.TargetNamespace).GetEnumerator
                Do While schemas.MoveNext
                    schema = CType(schemas.Current,Global.System.Xml.Schema.XmlSchema)
                    s2.SetLength(0)
                    schema.Write(s2)
                    If (s1.Length = s2.Length) Then
                        s1.Position = 0
                        s2.Position = 0
                        
                        Do While ((s1.Position <> s1.Length)  _
                                    AndAlso (s1.ReadByte = s2.ReadByte))
                            
                            
                        Loop
                        If (s1.Position = s1.Length) Then
                            Return type
                        End If
                    End If
                    
                Loop
            Finally
                If (Not (s1) Is Nothing) Then
                    s1.Close
                End If
                If (Not (s2) Is Nothing) Then
                    s2.Close
                End If
            End Try
        End If
        xs.Add(dsSchema)
        Return type
    End Function
    
    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0"),  _
     Global.System.Serializable(),  _
     Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
    Partial Public Class CustomerTypesDataTable
        Inherits Global.System.Data.TypedTableBase(Of CustomerTypesRow)
        
        Private columnCustomerTypes As Global.System.Data.DataColumn
        
        Private columnAdditionalNotes As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "CustomerTypes"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal table As Global.System.Data.DataTable)
            MyBase.New
            Me.TableName = table.TableName
            If (table.CaseSensitive <> table.DataSet.CaseSensitive) Then
                Me.CaseSensitive = table.CaseSensitive
            End If
            If (table.Locale.ToString <> table.DataSet.Locale.ToString) Then
                Me.Locale = table.Locale
            End If
            If (table.Namespace <> table.DataSet.Namespace) Then
                Me.Namespace = table.Namespace
            End If
            Me.Prefix = table.Prefix
            Me.MinimumCapacity = table.MinimumCapacity
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Sub New(ByVal info As Global.System.Runtime.Serialization.SerializationInfo, ByVal context As Global.System.Runtime.Serialization.StreamingContext)
            MyBase.New(info, context)
            Me.InitVars
        End Sub
        
        Public Event CustomerTypesRowChanging As CustomerTypesRowChangeEventHandler
        
        Public Event CustomerTypesRowChanged As CustomerTypesRowChangeEventHandler
        
        Public Event CustomerTypesRowDeleting As CustomerTypesRowChangeEventHandler
        
        Public Event CustomerTypesRowDeleted As CustomerTypesRowChangeEventHandler
        
    End Class
    
End Class
