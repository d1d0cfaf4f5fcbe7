' Stand-in for the Jet OLE DB provider (System.Data.OleDb): the parameters of a command, kept
' in the order they were added, which is the order they bind in (see README).
Imports System.Data.Common

Namespace Global.System.Data.OleDb

    Public NotInheritable Class OleDbParameterCollection
        Inherits DbParameterCollection

        Private ReadOnly mItems As New List(Of OleDbParameter)

        Default Public Shadows Property Item(ByVal index As Integer) As OleDbParameter
            Get
                Return mItems(index)
            End Get
            Set(ByVal value As OleDbParameter)
                mItems(index) = value
            End Set
        End Property

        Default Public Shadows Property Item(ByVal parameterName As String) As OleDbParameter
            Get
                Return mItems(RequiredIndex(parameterName))
            End Get
            Set(ByVal value As OleDbParameter)
                mItems(RequiredIndex(parameterName)) = value
            End Set
        End Property

        ''' <summary>
        ''' There are no checks here: Nothing, or a parameter already in this or another collection,
        ''' is added as it is, where the real collection throws.
        ''' </summary>
        Public Overloads Function Add(ByVal value As OleDbParameter) As OleDbParameter
            ' An unnamed parameter keeps its empty name here; the real collection names it
            ' Parameter1, Parameter2 and so on as it is added.
            mItems.Add(value)
            Return value
        End Function

        Public Function AddWithValue(ByVal parameterName As String, ByVal value As Object) As OleDbParameter
            Return Add(New OleDbParameter(parameterName, value))
        End Function

        ''' <summary>
        ''' As in the typed Add, Nothing and parameters held elsewhere go in unchecked; the real
        ''' collection throws ArgumentNullException and ArgumentException for them.
        ''' </summary>
        Public Overloads Overrides Function Add(ByVal value As Object) As Integer
            mItems.Add(CType(value, OleDbParameter))
            Return mItems.Count - 1
        End Function

        Public Overrides Sub AddRange(ByVal values As Array)
            For Each value As Object In values
                Add(value)
            Next
        End Sub

        Public Overrides ReadOnly Property Count() As Integer
            Get
                Return mItems.Count
            End Get
        End Property

        Public Overrides ReadOnly Property SyncRoot() As Object
            Get
                Return mItems
            End Get
        End Property

        Public Overrides Sub Clear()
            mItems.Clear()
        End Sub

        Public Overloads Overrides Function Contains(ByVal value As Object) As Boolean
            Return IndexOf(value) >= 0
        End Function

        Public Overloads Overrides Function Contains(ByVal value As String) As Boolean
            Return IndexOf(value) >= 0
        End Function

        Public Overrides Sub CopyTo(ByVal array As Array, ByVal index As Integer)
            CType(mItems, ICollection).CopyTo(array, index)
        End Sub

        Public Overrides Function GetEnumerator() As IEnumerator
            Return mItems.GetEnumerator()
        End Function

        Public Overloads Overrides Function IndexOf(ByVal value As Object) As Integer
            Return mItems.IndexOf(TryCast(value, OleDbParameter))
        End Function

        Public Overloads Overrides Function IndexOf(ByVal parameterName As String) As Integer
            Return mItems.FindIndex(Function(p) String.Equals(p.ParameterName, parameterName, StringComparison.OrdinalIgnoreCase))
        End Function

        Public Overrides Sub Insert(ByVal index As Integer, ByVal value As Object)
            mItems.Insert(index, CType(value, OleDbParameter))
        End Sub

        Public Overrides Sub Remove(ByVal value As Object)
            mItems.Remove(CType(value, OleDbParameter))
        End Sub

        Public Overloads Overrides Sub RemoveAt(ByVal index As Integer)
            mItems.RemoveAt(index)
        End Sub

        Public Overloads Overrides Sub RemoveAt(ByVal parameterName As String)
            mItems.RemoveAt(RequiredIndex(parameterName))
        End Sub

        Protected Overloads Overrides Function GetParameter(ByVal index As Integer) As DbParameter
            Return mItems(index)
        End Function

        Protected Overloads Overrides Function GetParameter(ByVal parameterName As String) As DbParameter
            Return mItems(RequiredIndex(parameterName))
        End Function

        Protected Overloads Overrides Sub SetParameter(ByVal index As Integer, ByVal value As DbParameter)
            mItems(index) = CType(value, OleDbParameter)
        End Sub

        Protected Overloads Overrides Sub SetParameter(ByVal parameterName As String, ByVal value As DbParameter)
            mItems(RequiredIndex(parameterName)) = CType(value, OleDbParameter)
        End Sub

        Private Function RequiredIndex(ByVal parameterName As String) As Integer
            Dim index As Integer = IndexOf(parameterName)
            If index < 0 Then Throw New IndexOutOfRangeException("An OleDbParameter with ParameterName '" & parameterName & "' is not contained by this OleDbParameterCollection.")
            Return index
        End Function
    End Class

End Namespace
