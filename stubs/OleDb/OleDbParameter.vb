' Stand-in for the Jet OLE DB provider (System.Data.OleDb): a command parameter. It binds by
' its position in the command's Parameters; its name only finds it there (see README).
Imports System.Data.Common

Namespace Global.System.Data.OleDb

    Public NotInheritable Class OleDbParameter
        Inherits DbParameter

        Public Sub New()
        End Sub

        Public Sub New(ByVal name As String, ByVal value As Object)
            ParameterName = name
            Me.Value = value
        End Sub

        Public Sub New(ByVal name As String, ByVal dataType As OleDbType, Optional ByVal size As Integer = 0, Optional ByVal sourceColumn As String = "")
            ParameterName = name
            OleDbType = dataType
            Me.Size = size
            Me.SourceColumn = sourceColumn
        End Sub

        ''' <summary>
        ''' Setting OleDbType here leaves DbType as it was; in the real class, setting either one
        ''' also sets the other.
        ''' </summary>
        Public Property OleDbType() As OleDbType

        Public Overrides Property DbType() As DbType = DbType.Object

        Public Overrides Property Direction() As ParameterDirection = ParameterDirection.Input

        Public Overrides Property IsNullable() As Boolean

        Public Overrides Property Size() As Integer

        Public Overrides Property SourceColumnNullMapping() As Boolean

        Public Overrides Property SourceVersion() As DataRowVersion = DataRowVersion.Current

        Public Overrides Property ParameterName() As String = ""

        Public Overrides Property SourceColumn() As String = ""

        Public Overrides Property Value() As Object

        Public Overrides Sub ResetDbType()
            DbType = DbType.Object
        End Sub
    End Class

End Namespace
