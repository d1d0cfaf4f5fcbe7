'The parts of the typed DataSet that none of the first commit's pieces hold, in the generator's form:
'the rest of ItemsDataTable, DamageStockDataTable, PurchaseReturnRow, VendorPaymentRow, the start of
'CustomerRow and the RowChangeEventHandler delegates that the pieces name but do not declare.
Option Strict Off
Option Explicit On

Partial Public Class PharmacyPro12DataSet
    Inherits Global.System.Data.DataSet
    
    ''' <summary>
    ''' Handler signature for the StoreInfoRowChanging, StoreInfoRowChanged, StoreInfoRowDeleting
    ''' and StoreInfoRowDeleted style events; a subscriber receives the raising table as sender and
    ''' a StoreInfoRowChangeEvent describing the row and what happened to it.
    ''' </summary>
    Public Delegate Sub StoreInfoRowChangeEventHandler(ByVal sender As Object, ByVal e As StoreInfoRowChangeEvent)
    
    ''' <summary>
    ''' Handler signature for typed TaxGroup row events; handlers attached with AddHandler or
    ''' Handles must take exactly an Object sender and a TaxGroupRowChangeEvent.
    ''' </summary>
    Public Delegate Sub TaxGroupRowChangeEventHandler(ByVal sender As Object, ByVal e As TaxGroupRowChangeEvent)
    
    ''' <summary>
    ''' Handler signature for typed VendorTypes row events, taking the sender and a
    ''' VendorTypesRowChangeEvent.
    ''' </summary>
    Public Delegate Sub VendorTypesRowChangeEventHandler(ByVal sender As Object, ByVal e As VendorTypesRowChangeEvent)
    
    ''' <summary>
    ''' Handler signature for typed UserAccount row events, taking the sender and a
    ''' UserAccountRowChangeEvent.
    ''' </summary>
    Public Delegate Sub UserAccountRowChangeEventHandler(ByVal sender As Object, ByVal e As UserAccountRowChangeEvent)
    
    ''' <summary>
    ''' Handler signature for typed Vendor row events, taking the sender and a VendorRowChangeEvent.
    ''' </summary>
    Public Delegate Sub VendorRowChangeEventHandler(ByVal sender As Object, ByVal e As VendorRowChangeEvent)
    
    ''' <summary>
    ''' Handler signature for typed VendorPayment row events; the rows those events carry are
    ''' VendorPaymentRow objects, whose accessors appear further down.
    ''' </summary>
    Public Delegate Sub VendorPaymentRowChangeEventHandler(ByVal sender As Object, ByVal e As VendorPaymentRowChangeEvent)
    
    Partial Public Class ItemsDataTable
        Inherits Global.System.Data.TypedTableBase(Of ItemsRow)
        
        ''' <summary>
        ''' Adds a row built earlier with NewItemsRow and filled through its properties. Rows.Add
        ''' throws ArgumentException if the row already belongs to this or another table, and
        ''' ConstraintException if its ItemNo duplicates an existing key. On success, the
        ''' row-changing and row-changed overrides below fire, so ItemsRowChanging and
        ''' ItemsRowChanged subscribers see the insert.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Sub AddItemsRow(ByVal row As ItemsRow)
            Me.Rows.Add(row)
        End Sub
        
        ''' <summary>
        ''' Builds, fills and adds a row in one call and returns it so the caller can keep a
        ''' reference. Every column is a parameter, so the caller supplies all thirteen values;
        ''' prices, quantity and expiry are passed as text, StockValue as a Decimal and Barcoding as
        ''' a byte array.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Function AddItemsRow(ByVal ItemNo As String, ByVal ItemTypes As String, ByVal ManufacturerName As String, ByVal MedicineName As String, ByVal BatchNo As String, ByVal MedicineLocation As String, ByVal CostPrice As String, ByVal SellPrice As String, ByVal QtyAvailable As String, ByVal ExpiryDate As String, ByVal StockValue As Decimal, ByVal Barcoding As Byte(), ByVal AdditionalNotes As String) As ItemsRow
            ' NewRow creates a detached row through NewRowFromBuilder, which always returns an
            ' ItemsRow, so this cast cannot fail for rows made by this table.
            Dim rowItemsRow As ItemsRow = CType(Me.NewRow,ItemsRow)
            ' The array positions must follow the order in which InitClass adds the columns: index
            ' 0 is ItemNo, index 9 ExpiryDate, index 10 StockValue, index 11 Barcoding and index
            ' 12 AdditionalNotes. Reordering columns in InitClass without reordering this array
            ' would silently put values into the wrong columns.
            Dim columnValuesArray() As Object = New Object() {ItemNo, ItemTypes, ManufacturerName, MedicineName, BatchNo, MedicineLocation, CostPrice, SellPrice, QtyAvailable, ExpiryDate, StockValue, Barcoding, AdditionalNotes}
            ' Assigning ItemArray converts each element to its column type and checks column
            ' rules, so a 300-character MedicineName fails here with an ArgumentException before
            ' the row ever reaches the table.
            rowItemsRow.ItemArray = columnValuesArray
            ' The row joins the table only here; if Add throws, for example because ItemNo "I-100"
            ' is already present, the caller gets the exception and no row is added or returned.
            Me.Rows.Add(rowItemsRow)
            Return rowItemsRow
        End Function
        
        ''' <summary>
        ''' Looks the row up through the primary key that InitClass declares on ItemNo, so this is
        ''' an indexed lookup rather than a scan. Returns Nothing when no row has the key; text
        ''' matching follows the table's CaseSensitive setting.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function FindByItemNo(ByVal ItemNo As String) As ItemsRow
            ' Find takes an array with one value per key column; ItemNo is the single key column,
            ' so the array holds exactly one element.
            Return CType(Me.Rows.Find(New Object() {ItemNo}),ItemsRow)
        End Function
        
        ''' <summary>
        ''' Copies the table's structure without its rows. The base Clone builds the new instance
        ''' through CreateInstance and gives it its own column objects, so InitVars must run
        ''' afterwards to point the typed column fields at the clone's columns instead of leaving
        ''' them referring to other column objects.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As ItemsDataTable = CType(MyBase.Clone,ItemsDataTable)
            cln.InitVars
            Return cln
        End Function
        
        ''' <summary>
        ''' Called by the base class whenever it needs a fresh table of this exact type, as in
        ''' Clone, so copies stay ItemsDataTable rather than plain DataTable.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New ItemsDataTable()
        End Function
        
        ''' <summary>
        ''' Re-binds each typed column field by looking the column up by name in the current Columns
        ''' collection. A name lookup returns Nothing when no such column exists, so every name here
        ''' must match the name used in InitClass or the matching column property will return
        ''' Nothing.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub InitVars()
            Me.columnItemNo = MyBase.Columns("ItemNo")
            Me.columnItemTypes = MyBase.Columns("ItemTypes")
            Me.columnManufacturerName = MyBase.Columns("ManufacturerName")
            Me.columnMedicineName = MyBase.Columns("MedicineName")
            Me.columnBatchNo = MyBase.Columns("BatchNo")
            Me.columnMedicineLocation = MyBase.Columns("MedicineLocation")
            Me.columnCostPrice = MyBase.Columns("CostPrice")
            Me.columnSellPrice = MyBase.Columns("SellPrice")
            Me.columnQtyAvailable = MyBase.Columns("QtyAvailable")
            Me.columnExpiryDate = MyBase.Columns("ExpiryDate")
            Me.columnStockValue = MyBase.Columns("StockValue")
            Me.columnBarcoding = MyBase.Columns("Barcoding")
            Me.columnAdditionalNotes = MyBase.Columns("AdditionalNotes")
        End Sub
        
        ''' <summary>
        ''' Defines the table's schema from scratch: thirteen columns, their types and limits, and
        ''' the ItemNo primary key. The order of the Columns.Add calls fixes each column's ordinal
        ''' position, which AddItemsRow's value array depends on.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Sub InitClass()
            ' ItemNo is text, so keys compare as strings; "10" and "010" are different items.
            Me.columnItemNo = New Global.System.Data.DataColumn("ItemNo", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnItemNo)
            Me.columnItemTypes = New Global.System.Data.DataColumn("ItemTypes", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnItemTypes)
            Me.columnManufacturerName = New Global.System.Data.DataColumn("ManufacturerName", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnManufacturerName)
            Me.columnMedicineName = New Global.System.Data.DataColumn("MedicineName", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMedicineName)
            Me.columnBatchNo = New Global.System.Data.DataColumn("BatchNo", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBatchNo)
            Me.columnMedicineLocation = New Global.System.Data.DataColumn("MedicineLocation", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMedicineLocation)
            ' Cost and sell prices are held as String columns, so any arithmetic or numeric
            ' sorting on them has to parse the text first; a text sort puts "100" before "20".
            Me.columnCostPrice = New Global.System.Data.DataColumn("CostPrice", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCostPrice)
            Me.columnSellPrice = New Global.System.Data.DataColumn("SellPrice", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSellPrice)
            ' QtyAvailable is also text; stock counts read from it must be converted before being
            ' added or compared numerically.
            Me.columnQtyAvailable = New Global.System.Data.DataColumn("QtyAvailable", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnQtyAvailable)
            ' ExpiryDate is stored as text, so date ordering or comparisons depend on the string
            ' format the application writes into it.
            Me.columnExpiryDate = New Global.System.Data.DataColumn("ExpiryDate", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnExpiryDate)
            ' StockValue is the one Decimal column in this table; it is independent of CostPrice
            ' and QtyAvailable, and nothing in this class computes it from them.
            Me.columnStockValue = New Global.System.Data.DataColumn("StockValue", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnStockValue)
            ' Barcoding holds a byte array; it gets no MaxLength below, so its size is not limited
            ' by this table's schema.
            Me.columnBarcoding = New Global.System.Data.DataColumn("Barcoding", GetType(Byte()), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBarcoding)
            Me.columnAdditionalNotes = New Global.System.Data.DataColumn("AdditionalNotes", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAdditionalNotes)
            ' The final True marks this unique constraint as the primary key. Rows.Find, and
            ' therefore FindByItemNo, depends on it; a table without a primary key throws
            ' MissingPrimaryKeyException from Find.
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnItemNo}, true))
            ' A row with no ItemNo is rejected when it is added or its ItemNo is set to DBNull,
            ' with a NoNullAllowedException.
            Me.columnItemNo.AllowDBNull = false
            Me.columnItemNo.Unique = true
            ' Every String column in this table gets MaxLength 255; setting a longer string raises
            ' an ArgumentException. StockValue and Barcoding are not strings and get no length
            ' limit.
            Me.columnItemNo.MaxLength = 255
            Me.columnItemTypes.MaxLength = 255
            Me.columnManufacturerName.MaxLength = 255
            Me.columnMedicineName.MaxLength = 255
            Me.columnBatchNo.MaxLength = 255
            Me.columnMedicineLocation.MaxLength = 255
            Me.columnCostPrice.MaxLength = 255
            Me.columnSellPrice.MaxLength = 255
            Me.columnQtyAvailable.MaxLength = 255
            Me.columnExpiryDate.MaxLength = 255
            Me.columnAdditionalNotes.MaxLength = 255
        End Sub
        
        ''' <summary>
        ''' Returns a new detached row whose columns hold their defaults; it is not part of the
        ''' table until passed to AddItemsRow, and its ItemNo must be set to a unique value before
        ''' that call.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function NewItemsRow() As ItemsRow
            Return CType(Me.NewRow,ItemsRow)
        End Function
        
        ''' <summary>
        ''' The base NewRow calls this factory, which is what makes every row of this table an
        ''' ItemsRow and lets the typed casts elsewhere succeed.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New ItemsRow(builder)
        End Function
        
        ''' <summary>
        ''' Tells the base class which row type this table produces, so base code that allocates row
        ''' arrays creates ItemsRow arrays.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(ItemsRow)
        End Function
        
        ''' <summary>
        ''' Runs after a row change is committed to the table. The base call comes first so untyped
        ''' RowChanged subscribers are notified before ItemsRowChanged subscribers; e.Action tells
        ''' which operation occurred, such as Add or Change.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            RaiseEvent ItemsRowChanged(Me, New ItemsRowChangeEvent(CType(e.Row,ItemsRow), e.Action))
        End Sub
        
        ''' <summary>
        ''' Runs before a change is applied; an exception thrown by an ItemsRowChanging handler
        ''' propagates out of the operation that caused the change.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            RaiseEvent ItemsRowChanging(Me, New ItemsRowChangeEvent(CType(e.Row,ItemsRow), e.Action))
        End Sub
        
        ''' <summary>
        ''' Runs after a row has been marked deleted; the typed event passes the same row and action
        ''' on to ItemsRowDeleted subscribers.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            RaiseEvent ItemsRowDeleted(Me, New ItemsRowChangeEvent(CType(e.Row,ItemsRow), e.Action))
        End Sub
        
        ''' <summary>
        ''' Runs before a row is deleted, giving ItemsRowDeleting subscribers the row while its
        ''' values are still current.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            RaiseEvent ItemsRowDeleting(Me, New ItemsRowChangeEvent(CType(e.Row,ItemsRow), e.Action))
        End Sub
        
        ''' <summary>
        ''' Rows.Remove takes the row out of the collection at once rather than leaving it in the
        ''' Deleted state, so nothing remains in the table to record the removal for a later save to
        ''' a database.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub RemoveItemsRow(ByVal row As ItemsRow)
            Me.Rows.Remove(row)
        End Sub
        
        ''' <summary>
        ''' Supplies the XML schema type used when this table is serialized on its own. It returns a
        ''' complex type whose content is any number of XML Schema elements followed by one required
        ''' DiffGram element, tagged with the DataSet's namespace and the table type name, and it
        ''' makes sure the DataSet's full schema is present in the given schema set, adding it
        ''' unless an identical copy is already there.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Shared Function GetTypedTableSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
            Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType()
            Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence()
            ' A throwaway DataSet instance is created only to read its Namespace and its
            ' serializable schema; its data is never used.
            Dim ds As PharmacyPro12DataSet = New PharmacyPro12DataSet()
            Dim any1 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
            any1.Namespace = "http://www.w3.org/2001/XMLSchema"
            ' MinOccurs 0 together with MaxOccurs Decimal.MaxValue lets zero or more inline XML
            ' Schema elements precede the data, which Decimal.MaxValue expresses as unbounded.
            any1.MinOccurs = New Decimal(0)
            any1.MaxOccurs = Decimal.MaxValue
            ' Lax processing validates these elements only when a matching schema is known and
            ' accepts them otherwise.
            any1.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any1)
            Dim any2 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
            any2.Namespace = "urn:schemas-microsoft-com:xml-diffgram-v1"
            ' The DiffGram element must appear exactly once, since MinOccurs is 1 and MaxOccurs
            ' keeps its default of 1.
            any2.MinOccurs = New Decimal(1)
            any2.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any2)
            Dim attribute1 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute()
            attribute1.Name = "namespace"
            ' The fixed attribute values let a reader identify which DataSet namespace and which
            ' typed table the serialized content belongs to.
            attribute1.FixedValue = ds.Namespace
            type.Attributes.Add(attribute1)
            Dim attribute2 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute()
            attribute2.Name = "tableTypeName"
            attribute2.FixedValue = "ItemsDataTable"
            type.Attributes.Add(attribute2)
            type.Particle = sequence
            ' The DataSet's own schema is what gets added to the caller's set, so every typed
            ' table of the DataSet shares one schema in that set.
            Dim dsSchema As Global.System.Xml.Schema.XmlSchema = ds.GetSchemaSerializable
            ' When the set already holds schemas for this target namespace, each one is compared
            ' with the DataSet schema before anything is added; when it holds none, the code skips
            ' straight to adding.
            If xs.Contains(dsSchema.TargetNamespace) Then
                Dim s1 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
                Dim s2 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
                Try 
                    Dim schema As Global.System.Xml.Schema.XmlSchema = Nothing
                    ' The DataSet schema is written once; each candidate is written to the second
                    ' stream and compared against this buffer.
                    dsSchema.Write(s1)
                    Dim schemas As Global.System.Collections.IEnumerator = xs.Schemas(dsSchema.TargetNamespace).GetEnumerator
                    Do While schemas.MoveNext
                        schema = CType(schemas.Current,Global.System.Xml.Schema.XmlSchema)
                        ' Truncating s2 before each write keeps bytes from a longer earlier
                        ' candidate from trailing behind a shorter one and spoiling the length
                        ' test.
                        s2.SetLength(0)
                        schema.Write(s2)
                        ' Serialized schemas of different lengths are not compared further; the
                        ' loop moves on to the next candidate.
                        If (s1.Length = s2.Length) Then
                            s1.Position = 0
                            s2.Position = 0
                            
                            ' Each pass reads one byte from each stream and continues while they
                            ' agree. Example: two 100-byte schemas differing at the tenth byte
                            ' stop with s1 at position 10, which is not 100, so that candidate is
                            ' not treated as a match.
                            Do While ((s1.Position <> s1.Length)  _
                                        AndAlso (s1.ReadByte = s2.ReadByte))
                                
                                
                            Loop
                            ' Reaching the end of s1 counts as a match, and the method returns
                            ' without adding the DataSet schema again, so repeated calls do not
                            ' grow the set.
                            If (s1.Position = s1.Length) Then
                                Return type
                            End If
                        End If
                        
                    Loop
                Finally
                    ' The Finally block closes both memory streams on every path out of the Try,
                    ' including the early Return on a match.
                    If (Not (s1) Is Nothing) Then
                        s1.Close
                    End If
                    If (Not (s2) Is Nothing) Then
                        s2.Close
                    End If
                End Try
            End If
            ' Reached when the namespace was absent or no candidate matched; the DataSet schema is
            ' then added to the caller's set before the type is returned.
            xs.Add(dsSchema)
            Return type
        End Function
    End Class
    
    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    <Global.System.Serializable(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0"),  _
     Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
    Public Class DamageStockDataTable
        Inherits Global.System.Data.TypedTableBase(Of DamageStockRow)
        
        ''' <summary>
        ''' Typed handles to this table's columns, assigned by InitClass for a new table and by
        ''' InitVars for clones and deserialized tables; the column properties below simply return
        ''' them.
        ''' </summary>
        Private columnAdjustmentId As Global.System.Data.DataColumn
        
        Private columnAdjustmentDate As Global.System.Data.DataColumn
        
        Private columnDescription As Global.System.Data.DataColumn
        
        Private columnEnteredBy As Global.System.Data.DataColumn
        
        Private columnTotalAmount As Global.System.Data.DataColumn
        
        ''' <summary>
        ''' Builds an empty DamageStock table with its full schema. The name is set first, then
        ''' InitClass defines the columns between BeginInit and EndInit so initialization is
        ''' completed in one bracketed step.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "DamageStock"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub
        
        ''' <summary>
        ''' Copies table-level settings from an existing table without creating columns or copying
        ''' rows. The source table must belong to a DataSet, because each setting is compared
        ''' against that DataSet; with no DataSet the comparisons throw a NullReferenceException.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal table As Global.System.Data.DataTable)
            MyBase.New
            Me.TableName = table.TableName
            ' CaseSensitive, Locale and Namespace are copied only where the source table overrides
            ' its DataSet's value, so a table that simply inherited them keeps inheriting from
            ' whatever DataSet this one joins.
            If (table.CaseSensitive <> table.DataSet.CaseSensitive) Then
                Me.CaseSensitive = table.CaseSensitive
            End If
            ' Locales are compared by their string names, so two culture objects with the same
            ' name count as equal and nothing is copied.
            If (table.Locale.ToString <> table.DataSet.Locale.ToString) Then
                Me.Locale = table.Locale
            End If
            If (table.Namespace <> table.DataSet.Namespace) Then
                Me.Namespace = table.Namespace
            End If
            ' Prefix and MinimumCapacity are copied unconditionally, since they are not compared
            ' with any DataSet value.
            Me.Prefix = table.Prefix
            Me.MinimumCapacity = table.MinimumCapacity
        End Sub
        
        ''' <summary>
        ''' Used when a serialized table is restored; the base constructor rebuilds the columns from
        ''' the stream and InitVars then binds the typed column fields to them by name.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Sub New(ByVal info As Global.System.Runtime.Serialization.SerializationInfo, ByVal context As Global.System.Runtime.Serialization.StreamingContext)
            MyBase.New(info, context)
            Me.InitVars
        End Sub
        
        ''' <summary>
        ''' Exposes the AdjustmentId column object, useful for lookups by column, expressions or
        ''' binding without repeating the name string.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property AdjustmentIdColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnAdjustmentId
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property AdjustmentDateColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnAdjustmentDate
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property DescriptionColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDescription
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property EnteredByColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnEnteredBy
            End Get
        End Property
        
        ''' <summary>
        ''' TotalAmount is the one Decimal column in this table; the others are text.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property TotalAmountColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTotalAmount
            End Get
        End Property
        
        ''' <summary>
        ''' Number of rows currently in the collection, including rows marked deleted but not yet
        ''' accepted. Browsable False hides it from design-time property grids.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.ComponentModel.Browsable(false)>  _
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property
        
        ''' <summary>
        ''' Returns the row at the given zero-based position already cast to DamageStockRow; an
        ''' index outside 0 to Count minus 1 raises an IndexOutOfRangeException from the row
        ''' collection.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Default ReadOnly Property Item(ByVal index As Integer) As DamageStockRow
            Get
                Return CType(Me.Rows(index),DamageStockRow)
            End Get
        End Property
        
        ''' <summary>
        ''' Raised before a row is added, changed or committed; the typed counterpart of the base
        ''' RowChanging event, fired from the OnRowChanging override below.
        ''' </summary>
        Public Event DamageStockRowChanging As DamageStockRowChangeEventHandler
        
        ''' <summary>
        ''' Raised after a row change with the same DamageStockRow and action, fired from the
        ''' OnRowChanged override.
        ''' </summary>
        Public Event DamageStockRowChanged As DamageStockRowChangeEventHandler
        
        ''' <summary>
        ''' Raised before a row is deleted, from the OnRowDeleting override.
        ''' </summary>
        Public Event DamageStockRowDeleting As DamageStockRowChangeEventHandler
        
        ''' <summary>
        ''' Raised after a row is marked deleted, from the OnRowDeleted override.
        ''' </summary>
        Public Event DamageStockRowDeleted As DamageStockRowChangeEventHandler
        
        ''' <summary>
        ''' Adds a row created with NewDamageStockRow; the same Add rules apply as for items: a row
        ''' already in a table is rejected, and a duplicate or missing AdjustmentId breaks the key
        ''' constraint.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Sub AddDamageStockRow(ByVal row As DamageStockRow)
            Me.Rows.Add(row)
        End Sub
        
        ''' <summary>
        ''' Creates, fills and adds a row in one step and returns it; for example
        ''' AddDamageStockRow("ADJ-7", dateText, "broken strip", userName, 125.50D) yields a row
        ''' whose TotalAmount reads back as 125.50.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Function AddDamageStockRow(ByVal AdjustmentId As String, ByVal AdjustmentDate As String, ByVal Description As String, ByVal EnteredBy As String, ByVal TotalAmount As Decimal) As DamageStockRow
            Dim rowDamageStockRow As DamageStockRow = CType(Me.NewRow,DamageStockRow)
            ' The five values follow InitClass's column order: AdjustmentId, AdjustmentDate,
            ' Description, EnteredBy, then TotalAmount.
            Dim columnValuesArray() As Object = New Object() {AdjustmentId, AdjustmentDate, Description, EnteredBy, TotalAmount}
            rowDamageStockRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowDamageStockRow)
            Return rowDamageStockRow
        End Function
        
        ''' <summary>
        ''' Primary-key lookup on AdjustmentId; returns Nothing when no row has that value.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function FindByAdjustmentId(ByVal AdjustmentId As String) As DamageStockRow
            Return CType(Me.Rows.Find(New Object() {AdjustmentId}),DamageStockRow)
        End Function
        
        ''' <summary>
        ''' Same reason as the items table's Clone: the clone has its own column objects, so
        ''' InitVars re-points the typed fields at them before the copy is returned.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As DamageStockDataTable = CType(MyBase.Clone,DamageStockDataTable)
            cln.InitVars
            Return cln
        End Function
        
        ''' <summary>
        ''' Lets base copying code create another DamageStockDataTable rather than a plain
        ''' DataTable.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New DamageStockDataTable()
        End Function
        
        ''' <summary>
        ''' Binds each column field by name; the names must match those given in InitClass, or the
        ''' lookup yields Nothing and the corresponding column property returns Nothing.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub InitVars()
            Me.columnAdjustmentId = MyBase.Columns("AdjustmentId")
            Me.columnAdjustmentDate = MyBase.Columns("AdjustmentDate")
            Me.columnDescription = MyBase.Columns("Description")
            Me.columnEnteredBy = MyBase.Columns("EnteredBy")
            Me.columnTotalAmount = MyBase.Columns("TotalAmount")
        End Sub
        
        ''' <summary>
        ''' Creates the five columns in a fixed order, then declares AdjustmentId as a required,
        ''' unique primary key and caps each text column at 255 characters.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Sub InitClass()
            Me.columnAdjustmentId = New Global.System.Data.DataColumn("AdjustmentId", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAdjustmentId)
            Me.columnAdjustmentDate = New Global.System.Data.DataColumn("AdjustmentDate", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAdjustmentDate)
            Me.columnDescription = New Global.System.Data.DataColumn("Description", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDescription)
            Me.columnEnteredBy = New Global.System.Data.DataColumn("EnteredBy", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnEnteredBy)
            Me.columnTotalAmount = New Global.System.Data.DataColumn("TotalAmount", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTotalAmount)
            ' The True argument makes AdjustmentId the primary key that FindByAdjustmentId relies
            ' on.
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnAdjustmentId}, true))
            ' Every row must carry an AdjustmentId; DBNull there is rejected when the row is added
            ' or the value is changed.
            Me.columnAdjustmentId.AllowDBNull = false
            Me.columnAdjustmentId.Unique = true
            ' Each of the four String columns is limited to 255 characters; TotalAmount, being
            ' Decimal, has no length limit.
            Me.columnAdjustmentId.MaxLength = 255
            Me.columnAdjustmentDate.MaxLength = 255
            Me.columnDescription.MaxLength = 255
            Me.columnEnteredBy.MaxLength = 255
        End Sub
        
        ''' <summary>
        ''' Returns a detached row for the caller to fill; it must receive a unique AdjustmentId
        ''' before AddDamageStockRow accepts it.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function NewDamageStockRow() As DamageStockRow
            Return CType(Me.NewRow,DamageStockRow)
        End Function
        
        ''' <summary>
        ''' Row factory called by the base NewRow, so every row this table creates is a
        ''' DamageStockRow.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New DamageStockRow(builder)
        End Function
        
        ''' <summary>
        ''' Reports DamageStockRow as the row type for base code that allocates typed row arrays.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(DamageStockRow)
        End Function
        
        ''' <summary>
        ''' Base handlers are notified first, then DamageStockRowChanged subscribers with the typed
        ''' row and the action.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            RaiseEvent DamageStockRowChanged(Me, New DamageStockRowChangeEvent(CType(e.Row,DamageStockRow), e.Action))
        End Sub
        
        ''' <summary>
        ''' Raised before the change is applied; a handler that throws makes the triggering
        ''' operation fail with that exception.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            RaiseEvent DamageStockRowChanging(Me, New DamageStockRowChangeEvent(CType(e.Row,DamageStockRow), e.Action))
        End Sub
        
        ''' <summary>
        ''' Notifies DamageStockRowDeleted subscribers after the base deletion handling has run.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            RaiseEvent DamageStockRowDeleted(Me, New DamageStockRowChangeEvent(CType(e.Row,DamageStockRow), e.Action))
        End Sub
        
        ''' <summary>
        ''' Notifies DamageStockRowDeleting subscribers before the row is marked deleted.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            RaiseEvent DamageStockRowDeleting(Me, New DamageStockRowChangeEvent(CType(e.Row,DamageStockRow), e.Action))
        End Sub
        
        ''' <summary>
        ''' Removes the row from the collection immediately, with no Deleted state left behind to
        ''' record the removal.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub RemoveDamageStockRow(ByVal row As DamageStockRow)
            Me.Rows.Remove(row)
        End Sub
        
        ''' <summary>
        ''' Follows the same steps as the items table's schema provider; only the fixed
        ''' tableTypeName value differs, so the two must be changed together if the schema layout
        ''' changes.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Shared Function GetTypedTableSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
            Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType()
            Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence()
            ' The DataSet instance exists only to supply the namespace and the full schema text
            ' that the caller's schema set is checked against.
            Dim ds As PharmacyPro12DataSet = New PharmacyPro12DataSet()
            Dim any1 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
            any1.Namespace = "http://www.w3.org/2001/XMLSchema"
            any1.MinOccurs = New Decimal(0)
            ' Decimal.MaxValue is the schema object model's way of writing an unbounded maximum
            ' occurrence count.
            any1.MaxOccurs = Decimal.MaxValue
            any1.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any1)
            Dim any2 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
            any2.Namespace = "urn:schemas-microsoft-com:xml-diffgram-v1"
            any2.MinOccurs = New Decimal(1)
            any2.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any2)
            Dim attribute1 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute()
            attribute1.Name = "namespace"
            attribute1.FixedValue = ds.Namespace
            type.Attributes.Add(attribute1)
            Dim attribute2 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute()
            attribute2.Name = "tableTypeName"
            attribute2.FixedValue = "DamageStockDataTable"
            type.Attributes.Add(attribute2)
            type.Particle = sequence
            Dim dsSchema As Global.System.Xml.Schema.XmlSchema = ds.GetSchemaSerializable
            ' Existing schemas in the same target namespace are compared by their serialized bytes
            ' before anything new is added.
            If xs.Contains(dsSchema.TargetNamespace) Then
                Dim s1 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
                Dim s2 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
                Try 
                    Dim schema As Global.System.Xml.Schema.XmlSchema = Nothing
                    dsSchema.Write(s1)
                    Dim schemas As Global.System.Collections.IEnumerator = xs.Schemas(dsSchema.TargetNamespace).GetEnumerator
                    Do While schemas.MoveNext
                        schema = CType(schemas.Current,Global.System.Xml.Schema.XmlSchema)
                        ' Emptying s2 first keeps each candidate's comparison independent of the
                        ' one written before it.
                        s2.SetLength(0)
                        schema.Write(s2)
                        ' A length mismatch rules a candidate out without any byte reading.
                        If (s1.Length = s2.Length) Then
                            s1.Position = 0
                            s2.Position = 0
                            
                            ' Bytes are read pairwise from both streams until they differ or s1 is
                            ' exhausted; the result is judged by where s1's position stops.
                            Do While ((s1.Position <> s1.Length)  _
                                        AndAlso (s1.ReadByte = s2.ReadByte))
                                
                                
                            Loop
                            ' With s1's position at its length the candidate is treated as already
                            ' present, so the method returns without adding a second copy.
                            If (s1.Position = s1.Length) Then
                                Return type
                            End If
                        End If
                        
                    Loop
                Finally
                    ' Both memory streams are closed here whether the method returns early, falls
                    ' through or throws.
                    If (Not (s1) Is Nothing) Then
                        s1.Close
                    End If
                    If (Not (s2) Is Nothing) Then
                        s2.Close
                    End If
                End Try
            End If
            ' Only reached when no stored schema was accepted as equal; the DataSet schema is then
            ' registered in the caller's set.
            xs.Add(dsSchema)
            Return type
        End Function
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class PurchaseReturnRow
        Inherits Global.System.Data.DataRow
        
        ''' <summary>
        ''' The owning table, cached once at construction so every accessor can reach its typed
        ''' column objects without casting Table again.
        ''' </summary>
        Private tablePurchaseReturn As PurchaseReturnDataTable
        
        ''' <summary>
        ''' Rows are created only through the table's row factory with a DataRowBuilder, so Table is
        ''' already a PurchaseReturnDataTable and this cast succeeds.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tablePurchaseReturn = CType(Me.Table,PurchaseReturnDataTable)
        End Sub
        
        ''' <summary>
        ''' PurchaseReturnNo is read with a plain cast and no DBNull handling, unlike the other
        ''' columns of this row.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property PurchaseReturnNo() As String
            Get
                Return CType(Me(Me.tablePurchaseReturn.PurchaseReturnNoColumn),String)
            End Get
            Set
                Me(Me.tablePurchaseReturn.PurchaseReturnNoColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Reading a column holding DBNull makes the cast to String throw InvalidCastException,
        ''' which is rethrown as a StrongTypingException with the original as its inner exception.
        ''' Callers should test IsReturnDateNull first; the setter writes the value straight into
        ''' the row and raises the table's change events.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ReturnDate() As String
            Get
                Try 
                    Return CType(Me(Me.tablePurchaseReturn.ReturnDateColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ReturnDate' in table 'PurchaseReturn' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePurchaseReturn.ReturnDateColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Period follows the same pattern: test IsPeriodNull before reading, or a DBNull value
        ''' raises StrongTypingException.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Period() As String
            Get
                Try 
                    Return CType(Me(Me.tablePurchaseReturn.PeriodColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Period' in table 'PurchaseReturn' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePurchaseReturn.PeriodColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' PurchaseNo is text; reading it when unset raises StrongTypingException, so check
        ''' IsPurchaseNoNull first.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property PurchaseNo() As String
            Get
                Try 
                    Return CType(Me(Me.tablePurchaseReturn.PurchaseNoColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'PurchaseNo' in table 'PurchaseReturn' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePurchaseReturn.PurchaseNoColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' PurchaseDate is held as text, so its format is whatever the writer used; a DBNull value
        ''' raises StrongTypingException on read.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property PurchaseDate() As String
            Get
                Try 
                    Return CType(Me(Me.tablePurchaseReturn.PurchaseDateColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'PurchaseDate' in table 'PurchaseReturn' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePurchaseReturn.PurchaseDateColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' VendorNo is text; a DBNull value raises StrongTypingException when read through this
        ''' property.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property VendorNo() As String
            Get
                Try 
                    Return CType(Me(Me.tablePurchaseReturn.VendorNoColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'VendorNo' in table 'PurchaseReturn' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePurchaseReturn.VendorNoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property VendorName() As String
            Get
                Try 
                    Return CType(Me(Me.tablePurchaseReturn.VendorNameColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'VendorName' in table 'PurchaseReturn' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePurchaseReturn.VendorNameColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Address() As String
            Get
                Try 
                    Return CType(Me(Me.tablePurchaseReturn.AddressColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Address' in table 'PurchaseReturn' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePurchaseReturn.AddressColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' AmountReturn is typed String here, so numeric use requires parsing the text; a DBNull
        ''' value raises StrongTypingException on read.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property AmountReturn() As String
            Get
                Try 
                    Return CType(Me(Me.tablePurchaseReturn.AmountReturnColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'AmountReturn' in table 'PurchaseReturn' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePurchaseReturn.AmountReturnColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Tax and AdditionalTax are likewise String-typed; nothing in this row computes them from
        ''' other columns.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Tax() As String
            Get
                Try 
                    Return CType(Me(Me.tablePurchaseReturn.TaxColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Tax' in table 'PurchaseReturn' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePurchaseReturn.TaxColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property AdditionalTax() As String
            Get
                Try 
                    Return CType(Me(Me.tablePurchaseReturn.AdditionalTaxColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'AdditionalTax' in table 'PurchaseReturn' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePurchaseReturn.AdditionalTaxColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' TotalAmountReturn is the only Integer property of this row, while AmountReturn and the
        ''' tax properties are strings; nothing here derives one from the others. Reading DBNull
        ''' raises StrongTypingException, so use IsTotalAmountReturnNull first.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property TotalAmountReturn() As Integer
            Get
                Try 
                    Return CType(Me(Me.tablePurchaseReturn.TotalAmountReturnColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'TotalAmountReturn' in table 'PurchaseReturn' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePurchaseReturn.TotalAmountReturnColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Notes is text; as with the other nullable columns, check IsNotesNull before reading.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Notes() As String
            Get
                Try 
                    Return CType(Me(Me.tablePurchaseReturn.NotesColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Notes' in table 'PurchaseReturn' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePurchaseReturn.NotesColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' True when ReturnDate holds DBNull in the row's current values; this is the safe check to
        ''' make before reading the ReturnDate property.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsReturnDateNull() As Boolean
            Return Me.IsNull(Me.tablePurchaseReturn.ReturnDateColumn)
        End Function
        
        ''' <summary>
        ''' Clears ReturnDate by writing DBNull; the write goes through the row indexer, so the
        ''' table's changing and changed events fire as for any other edit.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetReturnDateNull()
            Me(Me.tablePurchaseReturn.ReturnDateColumn) = Global.System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' Guard for the Period getter, which throws on DBNull.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsPeriodNull() As Boolean
            Return Me.IsNull(Me.tablePurchaseReturn.PeriodColumn)
        End Function
        
        ''' <summary>
        ''' Writes DBNull into Period, after which IsPeriodNull returns True.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetPeriodNull()
            Me(Me.tablePurchaseReturn.PeriodColumn) = Global.System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' Guard for the PurchaseNo getter.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsPurchaseNoNull() As Boolean
            Return Me.IsNull(Me.tablePurchaseReturn.PurchaseNoColumn)
        End Function
        
        ''' <summary>
        ''' Writes DBNull into PurchaseNo.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetPurchaseNoNull()
            Me(Me.tablePurchaseReturn.PurchaseNoColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsPurchaseDateNull() As Boolean
            Return Me.IsNull(Me.tablePurchaseReturn.PurchaseDateColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetPurchaseDateNull()
            Me(Me.tablePurchaseReturn.PurchaseDateColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsVendorNoNull() As Boolean
            Return Me.IsNull(Me.tablePurchaseReturn.VendorNoColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetVendorNoNull()
            Me(Me.tablePurchaseReturn.VendorNoColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsVendorNameNull() As Boolean
            Return Me.IsNull(Me.tablePurchaseReturn.VendorNameColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetVendorNameNull()
            Me(Me.tablePurchaseReturn.VendorNameColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsAddressNull() As Boolean
            Return Me.IsNull(Me.tablePurchaseReturn.AddressColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetAddressNull()
            Me(Me.tablePurchaseReturn.AddressColumn) = Global.System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' Guard for the AmountReturn getter.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsAmountReturnNull() As Boolean
            Return Me.IsNull(Me.tablePurchaseReturn.AmountReturnColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetAmountReturnNull()
            Me(Me.tablePurchaseReturn.AmountReturnColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsTaxNull() As Boolean
            Return Me.IsNull(Me.tablePurchaseReturn.TaxColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetTaxNull()
            Me(Me.tablePurchaseReturn.TaxColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsAdditionalTaxNull() As Boolean
            Return Me.IsNull(Me.tablePurchaseReturn.AdditionalTaxColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetAdditionalTaxNull()
            Me(Me.tablePurchaseReturn.AdditionalTaxColumn) = Global.System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' Guard for the TotalAmountReturn getter; without it a row whose total was never set makes
        ''' the Integer property throw.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsTotalAmountReturnNull() As Boolean
            Return Me.IsNull(Me.tablePurchaseReturn.TotalAmountReturnColumn)
        End Function
        
        ''' <summary>
        ''' Writes DBNull into TotalAmountReturn; the Integer property cannot express an empty
        ''' value, so this method is the way to clear it.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetTotalAmountReturnNull()
            Me(Me.tablePurchaseReturn.TotalAmountReturnColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsNotesNull() As Boolean
            Return Me.IsNull(Me.tablePurchaseReturn.NotesColumn)
        End Function
        
        ''' <summary>
        ''' Writes DBNull into Notes.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetNotesNull()
            Me(Me.tablePurchaseReturn.NotesColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class VendorPaymentRow
        Inherits Global.System.Data.DataRow
        
        ''' <summary>
        ''' The owning VendorPayment table, cached by the constructor for use by every accessor.
        ''' </summary>
        Private tableVendorPayment As VendorPaymentDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            ' The base constructor attaches the row to its table through the builder; only after
            ' that does Table return the VendorPaymentDataTable that is cached here.
            MyBase.New(rb)
            Me.tableVendorPayment = CType(Me.Table,VendorPaymentDataTable)
        End Sub
        
        ''' <summary>
        ''' PaymentId is read with a plain cast and no DBNull handling, unlike the other accessors
        ''' of this row.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property PaymentId() As String
            Get
                Return CType(Me(Me.tableVendorPayment.PaymentIdColumn),String)
            End Get
            Set
                Me(Me.tableVendorPayment.PaymentIdColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Dates is held as text; reading it while DBNull raises StrongTypingException, so check
        ''' IsDatesNull first.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Dates() As String
            Get
                Try 
                    Return CType(Me(Me.tableVendorPayment.DatesColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Dates' in table 'VendorPayment' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableVendorPayment.DatesColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Period works like the other nullable text columns: test IsPeriodNull before reading.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Period() As String
            Get
                Try 
                    Return CType(Me(Me.tableVendorPayment.PeriodColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Period' in table 'VendorPayment' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableVendorPayment.PeriodColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' VendorNo is text; a DBNull value surfaces as StrongTypingException on read.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property VendorNo() As String
            Get
                Try 
                    Return CType(Me(Me.tableVendorPayment.VendorNoColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'VendorNo' in table 'VendorPayment' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableVendorPayment.VendorNoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property VendorName() As String
            Get
                Try 
                    Return CType(Me(Me.tableVendorPayment.VendorNameColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'VendorName' in table 'VendorPayment' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableVendorPayment.VendorNameColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Address() As String
            Get
                Try 
                    Return CType(Me(Me.tableVendorPayment.AddressColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Address' in table 'VendorPayment' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableVendorPayment.AddressColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' AmountToPay, AmountPaid and BalanceAmount are Decimal properties, unlike the String
        ''' amount columns of the purchase-return row. Each is stored and read independently;
        ''' nothing in this row keeps the balance in step with the other two, so code that changes
        ''' one has to set the others itself.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property AmountToPay() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableVendorPayment.AmountToPayColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'AmountToPay' in table 'VendorPayment' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableVendorPayment.AmountToPayColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Reading AmountPaid while it is DBNull raises StrongTypingException; use IsAmountPaidNull
        ''' to test first.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property AmountPaid() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableVendorPayment.AmountPaidColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'AmountPaid' in table 'VendorPayment' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableVendorPayment.AmountPaidColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' BalanceAmount is read straight from its own column; if the application expects it to
        ''' equal AmountToPay minus AmountPaid, for example 500 minus 350 giving 150, it must write
        ''' that value explicitly.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property BalanceAmount() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableVendorPayment.BalanceAmountColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'BalanceAmount' in table 'VendorPayment' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableVendorPayment.BalanceAmountColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' PaymentMode is free text; this row enforces no set of allowed values.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property PaymentMode() As String
            Get
                Try 
                    Return CType(Me(Me.tableVendorPayment.PaymentModeColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'PaymentMode' in table 'VendorPayment' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableVendorPayment.PaymentModeColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' ChequeNo is an independent text column; nothing here ties its presence to the value of
        ''' PaymentMode.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ChequeNo() As String
            Get
                Try 
                    Return CType(Me(Me.tableVendorPayment.ChequeNoColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ChequeNo' in table 'VendorPayment' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableVendorPayment.ChequeNoColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Description is text; reading it while DBNull raises StrongTypingException.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Description() As String
            Get
                Try 
                    Return CType(Me(Me.tableVendorPayment.DescriptionColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Description' in table 'VendorPayment' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableVendorPayment.DescriptionColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Guard for the Dates getter, true when the column holds DBNull.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsDatesNull() As Boolean
            Return Me.IsNull(Me.tableVendorPayment.DatesColumn)
        End Function
        
        ''' <summary>
        ''' Writes DBNull into Dates through the row indexer, which raises the table's row change
        ''' events.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetDatesNull()
            Me(Me.tableVendorPayment.DatesColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsPeriodNull() As Boolean
            Return Me.IsNull(Me.tableVendorPayment.PeriodColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetPeriodNull()
            Me(Me.tableVendorPayment.PeriodColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsVendorNoNull() As Boolean
            Return Me.IsNull(Me.tableVendorPayment.VendorNoColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetVendorNoNull()
            Me(Me.tableVendorPayment.VendorNoColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsVendorNameNull() As Boolean
            Return Me.IsNull(Me.tableVendorPayment.VendorNameColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetVendorNameNull()
            Me(Me.tableVendorPayment.VendorNameColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsAddressNull() As Boolean
            Return Me.IsNull(Me.tableVendorPayment.AddressColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetAddressNull()
            Me(Me.tableVendorPayment.AddressColumn) = Global.System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' Guard for the Decimal AmountToPay getter; a Decimal cannot hold an empty value, so
        ''' DBNull can only be detected here.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsAmountToPayNull() As Boolean
            Return Me.IsNull(Me.tableVendorPayment.AmountToPayColumn)
        End Function
        
        ''' <summary>
        ''' The way to clear AmountToPay, since the Decimal property has no empty value to assign.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetAmountToPayNull()
            Me(Me.tableVendorPayment.AmountToPayColumn) = Global.System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' Guard for the AmountPaid getter.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsAmountPaidNull() As Boolean
            Return Me.IsNull(Me.tableVendorPayment.AmountPaidColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetAmountPaidNull()
            Me(Me.tableVendorPayment.AmountPaidColumn) = Global.System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' Guard for the BalanceAmount getter.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsBalanceAmountNull() As Boolean
            Return Me.IsNull(Me.tableVendorPayment.BalanceAmountColumn)
        End Function
        
        ''' <summary>
        ''' Writes DBNull into BalanceAmount; after this, reading BalanceAmount throws until a value
        ''' is set.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetBalanceAmountNull()
            Me(Me.tableVendorPayment.BalanceAmountColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsPaymentModeNull() As Boolean
            Return Me.IsNull(Me.tableVendorPayment.PaymentModeColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetPaymentModeNull()
            Me(Me.tableVendorPayment.PaymentModeColumn) = Global.System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' Guard for the ChequeNo getter, for example on payments where no cheque number was
        ''' entered.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsChequeNoNull() As Boolean
            Return Me.IsNull(Me.tableVendorPayment.ChequeNoColumn)
        End Function
        
        ''' <summary>
        ''' Writes DBNull into ChequeNo.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetChequeNoNull()
            Me(Me.tableVendorPayment.ChequeNoColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsDescriptionNull() As Boolean
            Return Me.IsNull(Me.tableVendorPayment.DescriptionColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetDescriptionNull()
            ' Writes DBNull into Description.
            Me(Me.tableVendorPayment.DescriptionColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    Partial Public Class CustomerRow
        Inherits Global.System.Data.DataRow
        
        ''' <summary>
        ''' Caches the owning CustomerDataTable once the base constructor has attached the row, so
        ''' the accessors below can use its typed columns.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableCustomer = CType(Me.Table,CustomerDataTable)
        End Sub
        
        ''' <summary>
        ''' CustomerNo is read with a plain cast and no DBNull handling, unlike CustomerName and the
        ''' contact columns.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property CustomerNo() As String
            Get
                Return CType(Me(Me.tableCustomer.CustomerNoColumn),String)
            End Get
            Set
                Me(Me.tableCustomer.CustomerNoColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' CustomerName raises StrongTypingException when read while DBNull; IsCustomerNameNull is
        ''' the check to make first.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property CustomerName() As String
            Get
                Try 
                    Return CType(Me(Me.tableCustomer.CustomerNameColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CustomerName' in table 'Customer' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCustomer.CustomerNameColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Address is text; reading it while DBNull raises StrongTypingException.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Address() As String
            Get
                Try 
                    Return CType(Me(Me.tableCustomer.AddressColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Address' in table 'Customer' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCustomer.AddressColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' City is text with the same DBNull rule as the other nullable columns.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property City() As String
            Get
                Try 
                    Return CType(Me(Me.tableCustomer.CityColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'City' in table 'Customer' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCustomer.CityColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' PhoneNo is held as text, so leading zeros and separators are kept as entered; reading it
        ''' while DBNull raises StrongTypingException.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property PhoneNo() As String
            Get
                Try 
                    Return CType(Me(Me.tableCustomer.PhoneNoColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'PhoneNo' in table 'Customer' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCustomer.PhoneNoColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' True when CustomerName holds DBNull in the row's current values.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsCustomerNameNull() As Boolean
            Return Me.IsNull(Me.tableCustomer.CustomerNameColumn)
        End Function
        
        ''' <summary>
        ''' Writes DBNull into CustomerName; the next read of CustomerName then throws until a name
        ''' is set again.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetCustomerNameNull()
            Me(Me.tableCustomer.CustomerNameColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
End Class
