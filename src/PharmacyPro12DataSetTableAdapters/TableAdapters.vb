Option Strict Off
Option Explicit On

Namespace PharmacyPro12DataSetTableAdapters

    '''<summary>
    '''The TableAdapters of PharmacyPro12DataSet, one per table. Each fills its table with
    '''SELECT of the table's columns in the DataSet's order, and writes rows back with INSERT,
    '''UPDATE and DELETE on the table's key (on all its columns where the table has no key).
    '''</summary>
    Public MustInherit Class TableAdapterBase(Of TTable As {Global.System.Data.DataTable, New})
        Inherits Global.System.ComponentModel.Component

        ''' <summary>
        ''' Built lazily by InitAdapter on first read of Adapter, so the four commands exist only
        ''' once something touches Adapter, Commands, the Connection setter or the Transaction
        ''' setter.
        ''' </summary>
        Private _adapter As Global.System.Data.OleDb.OleDbDataAdapter

        ''' <summary>
        ''' Stays Nothing until the Connection getter first runs, which creates a connection from
        ''' the PharmacyPro12ConnectionString setting; every command built afterwards shares this
        ''' one object.
        ''' </summary>
        Private _connection As Global.System.Data.OleDb.OleDbConnection

        ''' <summary>
        ''' Copied onto each command when it is built and again whenever Transaction is set; Nothing
        ''' means the commands run outside a transaction.
        ''' </summary>
        Private _transaction As Global.System.Data.OleDb.OleDbTransaction

        ''' <summary>
        ''' True by default, so Fill replaces the table's rows rather than adding to them.
        ''' </summary>
        Private _clearBeforeFill As Boolean = True

        ''' <summary>
        ''' Reading this property is what triggers InitAdapter; the other members reach the adapter
        ''' only through here.
        ''' </summary>
        Friend ReadOnly Property Adapter() As Global.System.Data.OleDb.OleDbDataAdapter
            Get
                If (Me._adapter Is Nothing) Then
                    Me.InitAdapter()
                End If
                Return Me._adapter
            End Get
        End Property

        ''' <summary>
        ''' Setter order matters: the field is stored before Commands is read, so if that read
        ''' builds the adapter, NewCommand picks up the new connection instead of making a default
        ''' one, and the loop then sets it on all four commands.
        ''' </summary>
        Friend Property Connection() As Global.System.Data.OleDb.OleDbConnection
            Get
                If (Me._connection Is Nothing) Then
                    Me._connection = New Global.System.Data.OleDb.OleDbConnection(Global.BrabeDex.My.MySettings.Default.PharmacyPro12ConnectionString)
                End If
                Return Me._connection
            End Get
            Set(ByVal value As Global.System.Data.OleDb.OleDbConnection)
                Me._connection = value
                For Each command As Global.System.Data.OleDb.OleDbCommand In Me.Commands
                    command.Connection = value
                Next
            End Set
        End Property

        ''' <summary>
        ''' As with Connection, the field is stored first, so commands built during the loop already
        ''' carry the new transaction.
        ''' </summary>
        Friend Property Transaction() As Global.System.Data.OleDb.OleDbTransaction
            Get
                Return Me._transaction
            End Get
            Set(ByVal value As Global.System.Data.OleDb.OleDbTransaction)
                Me._transaction = value
                For Each command As Global.System.Data.OleDb.OleDbCommand In Me.Commands
                    command.Transaction = value
                Next
            End Set
        End Property

        Public Property ClearBeforeFill() As Boolean
            Get
                Return Me._clearBeforeFill
            End Get
            Set(ByVal value As Boolean)
                Me._clearBeforeFill = value
            End Set
        End Property

        ''' <summary>
        ''' Always four entries, in select, insert, update, delete order; reading it forces the
        ''' adapter to be built.
        ''' </summary>
        Private ReadOnly Property Commands() As Global.System.Data.OleDb.OleDbCommand()
            Get
                Return New Global.System.Data.OleDb.OleDbCommand() {Me.Adapter.SelectCommand, Me.Adapter.InsertCommand, Me.Adapter.UpdateCommand, Me.Adapter.DeleteCommand}
            End Get
        End Property

        ''' <summary>
        ''' Derives all SQL from an empty instance of TTable, so the statements follow the DataSet's
        ''' column order and key. For a table Vendor with columns Id and Name and key Id, names is
        ''' "[Id], [Name]" and where is "(([Id] = ?) OR ([Id] IS NULL AND ? IS NULL))", so UPDATE
        ''' has four ? marks: two in SET and two in WHERE.
        ''' </summary>
        Private Sub InitAdapter()
            Dim table As New TTable()
            Dim columns() As Global.System.Data.DataColumn = table.Columns.Cast(Of Global.System.Data.DataColumn)().ToArray()
            ' When the table has no primary key, every column goes into the WHERE, so a row is
            ' matched by all of its original values.
            Dim keys() As Global.System.Data.DataColumn = If(table.PrimaryKey.Length > 0, table.PrimaryKey, columns)
            Dim names As String = String.Join(", ", columns.Select(Function(c) "[" & c.ColumnName & "]"))
            ' Each key contributes two ? marks so that a null original key can still match a
            ' stored null; NewCommand adds two parameters per key to line up with them.
            Dim where As String = String.Join(" AND ", keys.Select(Function(c) "(([" & c.ColumnName & "] = ?) OR ([" & c.ColumnName & "] IS NULL AND ? IS NULL))"))
            Me._adapter = New Global.System.Data.OleDb.OleDbDataAdapter()
            ' Maps the adapter's default source table name "Table" to the DataTable's name.
            Me._adapter.TableMappings.Add(New Global.System.Data.Common.DataTableMapping("Table", table.TableName))
            ' SELECT takes no parameters, hence Nothing for both lists.
            Me._adapter.SelectCommand = Me.NewCommand("SELECT " & names & " FROM [" & table.TableName & "]", Nothing, Nothing)
            Me._adapter.InsertCommand = Me.NewCommand("INSERT INTO [" & table.TableName & "] (" & names & ") VALUES (" & String.Join(", ", columns.Select(Function(c) "?")) & ")", columns, Nothing)
            Me._adapter.UpdateCommand = Me.NewCommand("UPDATE [" & table.TableName & "] SET " & String.Join(", ", columns.Select(Function(c) "[" & c.ColumnName & "] = ?")) & " WHERE " & where, columns, keys)
            ' DELETE has no SET part, so it gets only the key parameters.
            Me._adapter.DeleteCommand = Me.NewCommand("DELETE FROM [" & table.TableName & "] WHERE " & where, Nothing, keys)
        End Sub

        'A command on this adapter's connection: a parameter for each of values, then two for each of keys (their original values).
        Private Function NewCommand(ByVal text As String, ByVal values() As Global.System.Data.DataColumn, ByVal keys() As Global.System.Data.DataColumn) As Global.System.Data.OleDb.OleDbCommand
            Dim command As New Global.System.Data.OleDb.OleDbCommand(text, Me.Connection)
            command.Transaction = Me._transaction
            ' OleDb binds parameters by position, not by name, so the order in which they are
            ' added here must match the order of the ? marks in the text; a Nothing list adds
            ' none.
            For Each column As Global.System.Data.DataColumn In If(values, New Global.System.Data.DataColumn() {})
                ' A size of 0 and the column name as source column let the adapter read each value
                ' from the row's current version at update time.
                command.Parameters.Add(New Global.System.Data.OleDb.OleDbParameter(column.ColumnName, OleDbTypeOf(column.DataType), 0, column.ColumnName))
            Next
            For Each column As Global.System.Data.DataColumn In If(keys, New Global.System.Data.DataColumn() {})
                For i As Integer = 1 To 2
                    Dim parameter As New Global.System.Data.OleDb.OleDbParameter("Original_" & column.ColumnName, OleDbTypeOf(column.DataType), 0, column.ColumnName)
                    ' The Original version lets the WHERE find the row as it was loaded, even if
                    ' its key was edited in memory.
                    parameter.SourceVersion = Global.System.Data.DataRowVersion.Original
                    command.Parameters.Add(parameter)
                Next
            Next
            Return command
        End Function

        ''' <summary>
        ''' Decimal goes to Currency, Integer to Integer and Byte() to LongVarBinary; any other
        ''' type, such as String or Date, falls through to WChar.
        ''' </summary>
        Private Shared Function OleDbTypeOf(ByVal type As Global.System.Type) As Global.System.Data.OleDb.OleDbType
            If (type Is GetType(Decimal)) Then
                Return Global.System.Data.OleDb.OleDbType.Currency
            ElseIf (type Is GetType(Integer)) Then
                Return Global.System.Data.OleDb.OleDbType.Integer
            ElseIf (type Is GetType(Byte())) Then
                Return Global.System.Data.OleDb.OleDbType.LongVarBinary
            End If
            Return Global.System.Data.OleDb.OleDbType.WChar
        End Function

        ''' <summary>
        ''' Returns the count the adapter reports for rows filled. The table is cleared first only
        ''' when ClearBeforeFill is True; otherwise the fetched rows join those already present, and
        ''' with a primary key, matching rows are refreshed.
        ''' </summary>
        Public Overridable Function Fill(ByVal dataTable As TTable) As Integer
            If Me.ClearBeforeFill Then
                dataTable.Clear()
            End If
            Return Me.Adapter.Fill(dataTable)
        End Function

        ''' <summary>
        ''' The adapter sends each row through the insert, update or delete command according to its
        ''' RowState and returns the number of rows successfully updated.
        ''' </summary>
        Public Overridable Function Update(ByVal dataRows() As Global.System.Data.DataRow) As Integer
            Return Me.Adapter.Update(dataRows)
        End Function
    End Class

    ''' <summary>
    ''' Each derived adapter only fixes TTable; its SQL, its parameters and its Fill and Update
    ''' behaviour all come from TableAdapterBase and the column set of that DataTable.
    ''' </summary>
    Public Class CustomerTypesTableAdapter
        Inherits TableAdapterBase(Of PharmacyPro12DataSet.CustomerTypesDataTable)
    End Class

    Public Class ItemTypesTableAdapter
        Inherits TableAdapterBase(Of PharmacyPro12DataSet.ItemTypesDataTable)
    End Class

    Public Class ManufacturerTableAdapter
        Inherits TableAdapterBase(Of PharmacyPro12DataSet.ManufacturerDataTable)
    End Class

    Public Class PurchaseItemTableAdapter
        Inherits TableAdapterBase(Of PharmacyPro12DataSet.PurchaseItemDataTable)
    End Class

    Public Class PurchaseOrderItemTableAdapter
        Inherits TableAdapterBase(Of PharmacyPro12DataSet.PurchaseOrderItemDataTable)
    End Class

    Public Class PurchaseReturnItemTableAdapter
        Inherits TableAdapterBase(Of PharmacyPro12DataSet.PurchaseReturnItemDataTable)
    End Class

    Public Class SalesItemTableAdapter
        Inherits TableAdapterBase(Of PharmacyPro12DataSet.SalesItemDataTable)
    End Class

    Public Class SalesReturnItemTableAdapter
        Inherits TableAdapterBase(Of PharmacyPro12DataSet.SalesReturnItemDataTable)
    End Class

    Public Class StoreInfoTableAdapter
        Inherits TableAdapterBase(Of PharmacyPro12DataSet.StoreInfoDataTable)
    End Class

    Public Class TaxGroupTableAdapter
        Inherits TableAdapterBase(Of PharmacyPro12DataSet.TaxGroupDataTable)
    End Class

    Public Class VendorTypesTableAdapter
        Inherits TableAdapterBase(Of PharmacyPro12DataSet.VendorTypesDataTable)
    End Class

    Public Class UserAccountTableAdapter
        Inherits TableAdapterBase(Of PharmacyPro12DataSet.UserAccountDataTable)
    End Class

    Public Class ItemsTableAdapter
        Inherits TableAdapterBase(Of PharmacyPro12DataSet.ItemsDataTable)
    End Class

    Public Class DamageStockTableAdapter
        Inherits TableAdapterBase(Of PharmacyPro12DataSet.DamageStockDataTable)
    End Class

    Public Class DamageStockItemTableAdapter
        Inherits TableAdapterBase(Of PharmacyPro12DataSet.DamageStockItemDataTable)
    End Class

    Public Class VendorTableAdapter
        Inherits TableAdapterBase(Of PharmacyPro12DataSet.VendorDataTable)
    End Class

    Public Class AccountMasterTableAdapter
        Inherits TableAdapterBase(Of PharmacyPro12DataSet.AccountMasterDataTable)
    End Class

    Public Class AccountRegisterTableAdapter
        Inherits TableAdapterBase(Of PharmacyPro12DataSet.AccountRegisterDataTable)
    End Class

    Public Class DamageStockIdTableAdapter
        Inherits TableAdapterBase(Of PharmacyPro12DataSet.DamageStockIdDataTable)
    End Class

    Public Class PurchaseOrderTableAdapter
        Inherits TableAdapterBase(Of PharmacyPro12DataSet.PurchaseOrderDataTable)
    End Class

    Public Class PurchaseOrderIdTableAdapter
        Inherits TableAdapterBase(Of PharmacyPro12DataSet.PurchaseOrderIdDataTable)
    End Class

    Public Class PurchaseTableAdapter
        Inherits TableAdapterBase(Of PharmacyPro12DataSet.PurchaseDataTable)
    End Class

    Public Class PurchaseIdTableAdapter
        Inherits TableAdapterBase(Of PharmacyPro12DataSet.PurchaseIdDataTable)
    End Class

    Public Class PurchaseReturnTableAdapter
        Inherits TableAdapterBase(Of PharmacyPro12DataSet.PurchaseReturnDataTable)
    End Class

    Public Class VendorPaymentTableAdapter
        Inherits TableAdapterBase(Of PharmacyPro12DataSet.VendorPaymentDataTable)
    End Class

    Public Class CustomerTableAdapter
        Inherits TableAdapterBase(Of PharmacyPro12DataSet.CustomerDataTable)
    End Class

    Public Class SalesTableAdapter
        Inherits TableAdapterBase(Of PharmacyPro12DataSet.SalesDataTable)
    End Class

    Public Class SalesIdTableAdapter
        Inherits TableAdapterBase(Of PharmacyPro12DataSet.SalesIdDataTable)
    End Class

    Public Class SalesReturnTableAdapter
        Inherits TableAdapterBase(Of PharmacyPro12DataSet.SalesReturnDataTable)
    End Class

    Public Class PurchaseReturnIdTableAdapter
        Inherits TableAdapterBase(Of PharmacyPro12DataSet.PurchaseReturnIdDataTable)
    End Class

    ''' <summary>
    ''' Like every adapter above, this class adds no members of its own.
    ''' </summary>
    Public Class SalesReturnIdTableAdapter
        Inherits TableAdapterBase(Of PharmacyPro12DataSet.SalesReturnIdDataTable)
    End Class
End Namespace
