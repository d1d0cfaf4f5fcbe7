' Stand-in for the Jet OLE DB provider (System.Data.OleDb): a command run on the SQLite
' connection behind its OleDbConnection. Of the Jet dialect it translates what the program's SQL
' uses: "Delete * From" and @Name markers, which bind by position like ? (see README).
Imports System.Data.Common
Imports System.Text.RegularExpressions
Imports Mono.Data.Sqlite

Namespace Global.System.Data.OleDb

    Public NotInheritable Class OleDbCommand
        Inherits DbCommand

        Private mConnection As OleDbConnection
        Private mTransaction As OleDbTransaction
        Private ReadOnly mParameters As New OleDbParameterCollection()

        Public Sub New()
        End Sub

        Public Sub New(ByVal commandText As String)
            Me.CommandText = commandText
        End Sub

        Public Sub New(ByVal commandText As String, ByVal connection As OleDbConnection)
            Me.CommandText = commandText
            mConnection = connection
        End Sub

        Public Sub New(ByVal commandText As String, ByVal connection As OleDbConnection, ByVal transaction As OleDbTransaction)
            Me.New(commandText, connection)
            mTransaction = transaction
        End Sub

        Public Overrides Property CommandText() As String = ""

        Public Overrides Property CommandTimeout() As Integer = 30

        ''' <summary>
        ''' CommandType is kept but ignored, so the text always runs as SQL; the real provider also
        ''' runs StoredProcedure and TableDirect commands.
        ''' </summary>
        Public Overrides Property CommandType() As CommandType = CommandType.Text

        Public Overrides Property DesignTimeVisible() As Boolean = True

        Public Overrides Property UpdatedRowSource() As UpdateRowSource = UpdateRowSource.Both

        Public Shadows Property Connection() As OleDbConnection
            Get
                Return mConnection
            End Get
            Set(ByVal value As OleDbConnection)
                mConnection = value
            End Set
        End Property

        Protected Overrides Property DbConnection() As DbConnection
            Get
                Return mConnection
            End Get
            Set(ByVal value As DbConnection)
                mConnection = CType(value, OleDbConnection)
            End Set
        End Property

        Public Shadows Property Transaction() As OleDbTransaction
            Get
                Return mTransaction
            End Get
            Set(ByVal value As OleDbTransaction)
                mTransaction = value
            End Set
        End Property

        Protected Overrides Property DbTransaction() As DbTransaction
            Get
                Return mTransaction
            End Get
            Set(ByVal value As DbTransaction)
                mTransaction = CType(value, OleDbTransaction)
            End Set
        End Property

        Public Shadows ReadOnly Property Parameters() As OleDbParameterCollection
            Get
                Return mParameters
            End Get
        End Property

        Protected Overrides ReadOnly Property DbParameterCollection() As DbParameterCollection
            Get
                Return mParameters
            End Get
        End Property

        Protected Overrides Function CreateDbParameter() As DbParameter
            Return New OleDbParameter()
        End Function

        ''' <summary>
        ''' Does nothing in this stub; the real Cancel tries to stop a running command.
        ''' </summary>
        Public Overrides Sub Cancel()
        End Sub

        ''' <summary>
        ''' Does nothing in this stub; the real Prepare prepares the command on the provider and
        ''' throws when the connection is not open.
        ''' </summary>
        Public Overrides Sub Prepare()
        End Sub

        Public Overrides Function ExecuteNonQuery() As Integer
            Using command As SqliteCommand = Prepared()
                Return command.ExecuteNonQuery()
            End Using
        End Function

        Public Overrides Function ExecuteScalar() As Object
            Using command As SqliteCommand = Prepared()
                Return command.ExecuteScalar()
            End Using
        End Function

        Protected Overrides Function ExecuteDbDataReader(ByVal behavior As CommandBehavior) As DbDataReader
            Return Prepared().ExecuteReader(behavior)
        End Function

        ''' <summary>The SQLite command for this text: each marker (? or @Name) takes the value of
        ''' the parameter at its position.</summary>
        Private Function Prepared() As SqliteCommand
            If mConnection Is Nothing Then Throw New InvalidOperationException("The command's Connection property has not been initialized.")
            Dim command As SqliteCommand = mConnection.Inner.CreateCommand()
            command.CommandText = Regex.Replace(Regex.Replace(CommandText, "^\s*Delete\s+\*\s+From\b", "Delete From", RegexOptions.IgnoreCase), "('[^']*'|""[^""]*"")|@\w+", Function(m) If(m.Groups(1).Success, m.Value, "?"))
            command.CommandTimeout = CommandTimeout
            If mTransaction IsNot Nothing Then command.Transaction = mTransaction.Inner
            Dim markers As Integer = Regex.Replace(command.CommandText, "'[^']*'|""[^""]*""", "").Split("?"c).Length - 1
            If mParameters.Count < markers Then Throw New InvalidOperationException("No value given for one or more required parameters.")
            For index As Integer = 0 To markers - 1
                ' Only each parameter's Value is bound; its OleDbType, Size and Direction are not
                ' used, unlike the real provider.
                Dim parameter As New SqliteParameter()
                parameter.Value = If(mParameters(index).Value, DBNull.Value)
                command.Parameters.Add(parameter)
            Next
            Return command
        End Function
    End Class

End Namespace
