' Stand-in for the Jet OLE DB provider (System.Data.OleDb): a transaction of the SQLite
' connection behind an OleDbConnection (see README).
Imports System.Data.Common
Imports Mono.Data.Sqlite

Namespace Global.System.Data.OleDb

    Public NotInheritable Class OleDbTransaction
        Inherits DbTransaction

        Private ReadOnly mConnection As OleDbConnection
        Friend ReadOnly Inner As SqliteTransaction

        Friend Sub New(ByVal connection As OleDbConnection, ByVal inner As SqliteTransaction)
            mConnection = connection
            Me.Inner = inner
        End Sub

        ''' <summary>
        ''' This keeps returning the connection after Commit or Rollback; the real property then
        ''' returns Nothing.
        ''' </summary>
        Public Shadows ReadOnly Property Connection() As OleDbConnection
            Get
                Return mConnection
            End Get
        End Property

        Protected Overrides ReadOnly Property DbConnection() As DbConnection
            Get
                Return mConnection
            End Get
        End Property

        Public Overrides ReadOnly Property IsolationLevel() As IsolationLevel
            Get
                Return Inner.IsolationLevel
            End Get
        End Property

        Public Overrides Sub Commit()
            Inner.Commit()
        End Sub

        Public Overrides Sub Rollback()
            Inner.Rollback()
        End Sub

        Protected Overrides Sub Dispose(ByVal disposing As Boolean)
            If disposing Then Inner.Dispose()
            MyBase.Dispose(disposing)
        End Sub
    End Class

End Namespace
