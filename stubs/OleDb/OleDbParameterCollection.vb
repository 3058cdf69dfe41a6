' Stands in for System.Data.OleDb.OleDbParameterCollection (Mono has no working OleDb provider):
' the ordered list of an OleDbCommand's parameters, bound in order to its ? markers.
Namespace Global.System.Data.OleDb

    Public NotInheritable Class OleDbParameterCollection
        Inherits Global.System.Data.Common.DbParameterCollection

        Private ReadOnly _items As New List(Of OleDbParameter)

        Public Overloads Function Add(ByVal value As OleDbParameter) As OleDbParameter
            _items.Add(value)
            Return value
        End Function

        Default Public Shadows ReadOnly Property Item(ByVal index As Integer) As OleDbParameter
            Get
                Return _items(index)
            End Get
        End Property

        Public Overrides ReadOnly Property Count As Integer
            Get
                Return _items.Count
            End Get
        End Property

        Public Overrides ReadOnly Property SyncRoot As Object
            Get
                Return _items
            End Get
        End Property

        Public Overloads Overrides Function Add(ByVal value As Object) As Integer
            _items.Add(CType(value, OleDbParameter))
            Return _items.Count - 1
        End Function

        Public Overrides Sub AddRange(ByVal values As Array)
            For Each p As OleDbParameter In values
                _items.Add(p)
            Next
        End Sub

        Public Overrides Sub Clear()
            _items.Clear()
        End Sub

        Public Overloads Overrides Function Contains(ByVal value As Object) As Boolean
            Return _items.Contains(TryCast(value, OleDbParameter))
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
            Return _items.IndexOf(TryCast(value, OleDbParameter))
        End Function

        Public Overloads Overrides Function IndexOf(ByVal parameterName As String) As Integer
            Return _items.FindIndex(Function(p) String.Equals(p.ParameterName, parameterName, StringComparison.OrdinalIgnoreCase))
        End Function

        Public Overrides Sub Insert(ByVal index As Integer, ByVal value As Object)
            _items.Insert(index, CType(value, OleDbParameter))
        End Sub

        Public Overrides Sub Remove(ByVal value As Object)
            _items.Remove(CType(value, OleDbParameter))
        End Sub

        Public Overloads Overrides Sub RemoveAt(ByVal index As Integer)
            _items.RemoveAt(index)
        End Sub

        Public Overloads Overrides Sub RemoveAt(ByVal parameterName As String)
            _items.RemoveAt(IndexOf(parameterName))
        End Sub

        Protected Overloads Overrides Function GetParameter(ByVal index As Integer) As Global.System.Data.Common.DbParameter
            Return _items(index)
        End Function

        Protected Overloads Overrides Function GetParameter(ByVal parameterName As String) As Global.System.Data.Common.DbParameter
            Return _items(IndexOf(parameterName))
        End Function

        Protected Overloads Overrides Sub SetParameter(ByVal index As Integer, ByVal value As Global.System.Data.Common.DbParameter)
            _items(index) = CType(value, OleDbParameter)
        End Sub

        Protected Overloads Overrides Sub SetParameter(ByVal parameterName As String, ByVal value As Global.System.Data.Common.DbParameter)
            _items(IndexOf(parameterName)) = CType(value, OleDbParameter)
        End Sub

    End Class

End Namespace
