' Stand-in for Devart's commercial SQLite provider; hands the work on to Mono.Data.Sqlite.
' The parameter list of a SQLiteCommand: Add(SQLiteParameter) and the typed indexer.

Namespace Devart.Data.SQLite

    ''' <summary>
    ''' Parameters are kept in one List in the order they were added. Adding checks nothing, so
    ''' Nothing and a second parameter with an existing name are both accepted, and a name lookup
    ''' then finds the first match. Lookup by name compares the whole ParameterName ordinally,
    ''' ignoring case. The name indexer, RemoveAt(name) and GetParameter/SetParameter by name throw
    ''' IndexOutOfRangeException when the name is missing. Add(Object), Insert and Remove cast with
    ''' CType, so an object of another type throws.
    ''' </summary>
    Public Class SQLiteParameterCollection
        Inherits DbParameterCollection

        Private ReadOnly _items As New List(Of SQLiteParameter)()

        Friend Sub New()
            MyBase.New()
        End Sub

        Public Overloads Function Add(ByVal value As SQLiteParameter) As SQLiteParameter
            _items.Add(value)
            Return value
        End Function

        Default Public Shadows Property Item(ByVal index As Integer) As SQLiteParameter
            Get
                Return _items(index)
            End Get
            Set(value As SQLiteParameter)
                _items(index) = value
            End Set
        End Property

        Default Public Shadows Property Item(ByVal parameterName As String) As SQLiteParameter
            Get
                Return _items(IndexOfOrThrow(parameterName))
            End Get
            Set(value As SQLiteParameter)
                _items(IndexOfOrThrow(parameterName)) = value
            End Set
        End Property

        Private Function IndexOfOrThrow(ByVal parameterName As String) As Integer
            Dim index As Integer = IndexOf(parameterName)
            If index < 0 Then
                Throw New IndexOutOfRangeException("Parameter '" & parameterName & "' not found.")
            End If
            Return index
        End Function

        Public Overrides ReadOnly Property Count() As Integer
            Get
                Return _items.Count
            End Get
        End Property

        Public Overrides ReadOnly Property SyncRoot() As Object
            Get
                Return CType(_items, ICollection).SyncRoot
            End Get
        End Property

        Public Overrides ReadOnly Property IsFixedSize() As Boolean
            Get
                Return False
            End Get
        End Property

        Public Overrides ReadOnly Property IsReadOnly() As Boolean
            Get
                Return False
            End Get
        End Property

        Public Overrides ReadOnly Property IsSynchronized() As Boolean
            Get
                Return False
            End Get
        End Property

        Public Overloads Overrides Function Add(ByVal value As Object) As Integer
            _items.Add(CType(value, SQLiteParameter))
            Return _items.Count - 1
        End Function

        Public Overrides Sub AddRange(ByVal values As Array)
            For Each value As Object In values
                Add(value)
            Next
        End Sub

        Public Overrides Sub Clear()
            _items.Clear()
        End Sub

        Public Overloads Overrides Function Contains(ByVal value As Object) As Boolean
            Return IndexOf(value) >= 0
        End Function

        Public Overloads Overrides Function Contains(ByVal value As String) As Boolean
            Return IndexOf(value) >= 0
        End Function

        Public Overrides Sub CopyTo(ByVal array As Array, ByVal index As Integer)
            CType(_items, ICollection).CopyTo(array, index)
        End Sub

        Public Overrides Function GetEnumerator() As IEnumerator
            Return _items.GetEnumerator()
        End Function

        Public Overloads Overrides Function IndexOf(ByVal value As Object) As Integer
            Return _items.IndexOf(TryCast(value, SQLiteParameter))
        End Function

        Public Overloads Overrides Function IndexOf(ByVal parameterName As String) As Integer
            For i As Integer = 0 To _items.Count - 1
                If String.Equals(_items(i).ParameterName, parameterName, StringComparison.OrdinalIgnoreCase) Then
                    Return i
                End If
            Next
            Return -1
        End Function

        Public Overrides Sub Insert(ByVal index As Integer, ByVal value As Object)
            _items.Insert(index, CType(value, SQLiteParameter))
        End Sub

        Public Overrides Sub Remove(ByVal value As Object)
            _items.Remove(CType(value, SQLiteParameter))
        End Sub

        Public Overloads Overrides Sub RemoveAt(ByVal index As Integer)
            _items.RemoveAt(index)
        End Sub

        Public Overloads Overrides Sub RemoveAt(ByVal parameterName As String)
            _items.RemoveAt(IndexOfOrThrow(parameterName))
        End Sub

        Protected Overloads Overrides Function GetParameter(ByVal index As Integer) As DbParameter
            Return _items(index)
        End Function

        Protected Overloads Overrides Function GetParameter(ByVal parameterName As String) As DbParameter
            Return _items(IndexOfOrThrow(parameterName))
        End Function

        Protected Overloads Overrides Sub SetParameter(ByVal index As Integer, ByVal value As DbParameter)
            _items(index) = CType(value, SQLiteParameter)
        End Sub

        Protected Overloads Overrides Sub SetParameter(ByVal parameterName As String, ByVal value As DbParameter)
            _items(IndexOfOrThrow(parameterName)) = CType(value, SQLiteParameter)
        End Sub

    End Class

End Namespace
