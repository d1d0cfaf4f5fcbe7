' Stand-in for the Jet OLE DB provider (System.Data.OleDb): the connection opens the file that
' Data Source names as an SQLite database through Mono.Data.Sqlite (see README).
Imports System.Data.Common
Imports Mono.Data.Sqlite

Namespace Global.System.Data.OleDb

    Public Class OleDbConnection
        Inherits DbConnection

        Private mConnectionString As String = ""
        Friend ReadOnly Inner As New SqliteConnection()

        Public Sub New()
        End Sub

        Public Sub New(ByVal connectionString As String)
            mConnectionString = connectionString
        End Sub

        Public Overrides Property ConnectionString() As String
            Get
                Return mConnectionString
            End Get
            Set(ByVal value As String)
                mConnectionString = value
            End Set
        End Property

        Public Overrides ReadOnly Property Database() As String
            Get
                Return ""
            End Get
        End Property

        ''' <summary>The database file that Data Source names; |DataDirectory| is the AppDomain's
        ''' DataDirectory when set, else the program's folder.</summary>
        Public Overrides ReadOnly Property DataSource() As String
            Get
                Dim builder As New DbConnectionStringBuilder()
                builder.ConnectionString = mConnectionString
                Dim source As Object = Nothing
                If Not builder.TryGetValue("Data Source", source) Then Return ""
                Dim folder As String = CStr(AppDomain.CurrentDomain.GetData("DataDirectory"))
                If String.IsNullOrEmpty(folder) Then folder = AppDomain.CurrentDomain.BaseDirectory
                Dim path As String = CStr(source).Replace("|DataDirectory|", folder & "\")
                Return IO.Path.GetFullPath(path.Replace("\"c, IO.Path.DirectorySeparatorChar))
            End Get
        End Property

        Public Overrides ReadOnly Property ServerVersion() As String
            Get
                Return Inner.ServerVersion
            End Get
        End Property

        Public Overrides ReadOnly Property State() As ConnectionState
            Get
                Return Inner.State
            End Get
        End Property

        ''' <summary>Opens the database file; a missing file is created from the schema file of
        ''' the same name beside the program (X.mdb from X.sql).</summary>
        Public Overrides Sub Open()
            Dim path As String = DataSource
            Dim schema As String = Nothing
            ' A missing file is built from the schema here; the real Jet provider fails to open a
            ' file that does not exist.
            If Not IO.File.Exists(path) Then
                schema = IO.File.ReadAllText(IO.Path.Combine(AppDomain.CurrentDomain.BaseDirectory, IO.Path.ChangeExtension(IO.Path.GetFileName(path), ".sql")))
            End If
            ' Only Data Source is taken from the string; Provider, password and the other keywords
            ' are not used, where the real provider honours them.
            Inner.ConnectionString = "Data Source=" & path
            Inner.Open()
            If schema Is Nothing Then Return
            Try
                Using transaction As SqliteTransaction = Inner.BeginTransaction(), command As SqliteCommand = Inner.CreateCommand()
                    command.CommandText = schema
                    command.ExecuteNonQuery()
                    transaction.Commit()
                End Using
            Catch
                Inner.Close()
                IO.File.Delete(path)
                Throw
            End Try
        End Sub

        Public Overrides Sub Close()
            Inner.Close()
        End Sub

        Public Overrides Sub ChangeDatabase(ByVal databaseName As String)
            Throw New NotSupportedException()
        End Sub

        Public Shadows Function BeginTransaction() As OleDbTransaction
            Return CType(BeginDbTransaction(IsolationLevel.Unspecified), OleDbTransaction)
        End Function

        Protected Overrides Function BeginDbTransaction(ByVal isolationLevel As IsolationLevel) As DbTransaction
            If isolationLevel = IsolationLevel.Unspecified Then Return New OleDbTransaction(Me, Inner.BeginTransaction())
            Return New OleDbTransaction(Me, Inner.BeginTransaction(isolationLevel))
        End Function

        Public Shadows Function CreateCommand() As OleDbCommand
            Return New OleDbCommand("", Me)
        End Function

        Protected Overrides Function CreateDbCommand() As DbCommand
            Return CreateCommand()
        End Function

        Protected Overrides Sub Dispose(ByVal disposing As Boolean)
            If disposing Then Inner.Dispose()
            MyBase.Dispose(disposing)
        End Sub
    End Class

End Namespace
