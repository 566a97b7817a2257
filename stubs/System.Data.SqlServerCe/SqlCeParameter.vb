' Stand-in for SQL Server Compact 4's parameters (System.Data.SqlServerCe): a named value with the
' SqlDbType and source column that the typed TableAdapters give it; SqlCeCommand hands the values on
' to SQLite.
Namespace System.Data.SqlServerCe

    Public Class SqlCeParameter
        Inherits DbParameter

        Public Sub New()
        End Sub

        Public Sub New(ByVal parameterName As String, ByVal value As Object)
            Me.ParameterName = parameterName
            Me.Value = value
        End Sub

        Public Sub New(ByVal parameterName As String, ByVal dbType As SqlDbType, ByVal size As Integer, ByVal direction As ParameterDirection, ByVal isNullable As Boolean, ByVal precision As Byte, ByVal scale As Byte, ByVal sourceColumn As String, ByVal sourceVersion As DataRowVersion, ByVal value As Object)
            Me.ParameterName = parameterName
            Me.SqlDbType = dbType
            Me.Size = size
            Me.Direction = direction
            Me.IsNullable = isNullable
            Me.Precision = precision
            Me.Scale = scale
            Me.SourceColumn = sourceColumn
            Me.SourceVersion = sourceVersion
            Me.Value = value
        End Sub

        ''' <summary>
        ''' Unlike SqlCeParameter in System.Data.SqlServerCe, this stub keeps SqlDbType and DbType
        ''' apart. Setting one here leaves the other at its default. In the library, setting
        ''' SqlDbType also sets the matching DbType, and the reverse.
        ''' </summary>
        Public Property SqlDbType() As SqlDbType = SqlDbType.NVarChar
        Public Overrides Property DbType() As DbType = DbType.String
        Public Overrides Property Direction() As ParameterDirection = ParameterDirection.Input
        Public Overrides Property IsNullable() As Boolean
        Public Overrides Property ParameterName() As String = ""
        Public Overrides Property Size() As Integer
        Public Overrides Property SourceColumn() As String = ""
        Public Overrides Property SourceColumnNullMapping() As Boolean
        Public Overrides Property SourceVersion() As DataRowVersion = DataRowVersion.Current
        Public Overrides Property Value() As Object

        Public Overrides Sub ResetDbType()
            DbType = DbType.String
        End Sub
    End Class

    Public Class SqlCeParameterCollection
        Inherits DbParameterCollection

        Private ReadOnly items As New List(Of SqlCeParameter)

        Public Overloads Function Add(ByVal value As SqlCeParameter) As SqlCeParameter
            items.Add(value)
            Return value
        End Function

        Public Overloads Overrides Function Add(ByVal value As Object) As Integer
            items.Add(CType(value, SqlCeParameter))
            Return items.Count - 1
        End Function

        Public Overrides Sub AddRange(ByVal values As Array)
            For Each value As Object In values
                Add(value)
            Next
        End Sub

        Default Public Shadows ReadOnly Property Item(ByVal index As Integer) As SqlCeParameter
            Get
                Return items(index)
            End Get
        End Property

        Public Overrides ReadOnly Property Count() As Integer
            Get
                Return items.Count
            End Get
        End Property

        Public Overrides ReadOnly Property SyncRoot() As Object
            Get
                Return items
            End Get
        End Property

        Public Overrides Sub Clear()
            items.Clear()
        End Sub

        Public Overrides Function Contains(ByVal value As Object) As Boolean
            Return items.Contains(TryCast(value, SqlCeParameter))
        End Function

        Public Overrides Function Contains(ByVal value As String) As Boolean
            Return IndexOf(value) >= 0
        End Function

        Public Overrides Sub CopyTo(ByVal array As Array, ByVal index As Integer)
            CType(items, ICollection).CopyTo(array, index)
        End Sub

        Public Overrides Function GetEnumerator() As IEnumerator
            Return items.GetEnumerator()
        End Function

        Public Overrides Function IndexOf(ByVal value As Object) As Integer
            Return items.IndexOf(TryCast(value, SqlCeParameter))
        End Function

        Public Overrides Function IndexOf(ByVal parameterName As String) As Integer
            Return items.FindIndex(Function(p) String.Equals(p.ParameterName, parameterName, StringComparison.OrdinalIgnoreCase))
        End Function

        Public Overrides Sub Insert(ByVal index As Integer, ByVal value As Object)
            items.Insert(index, CType(value, SqlCeParameter))
        End Sub

        Public Overrides Sub Remove(ByVal value As Object)
            items.Remove(CType(value, SqlCeParameter))
        End Sub

        Public Overrides Sub RemoveAt(ByVal index As Integer)
            items.RemoveAt(index)
        End Sub

        Public Overrides Sub RemoveAt(ByVal parameterName As String)
            items.RemoveAt(IndexOf(parameterName))
        End Sub

        Protected Overrides Function GetParameter(ByVal index As Integer) As DbParameter
            Return items(index)
        End Function

        Protected Overrides Function GetParameter(ByVal parameterName As String) As DbParameter
            Return items(IndexOf(parameterName))
        End Function

        Protected Overrides Sub SetParameter(ByVal index As Integer, ByVal value As DbParameter)
            items(index) = CType(value, SqlCeParameter)
        End Sub

        Protected Overrides Sub SetParameter(ByVal parameterName As String, ByVal value As DbParameter)
            items(IndexOf(parameterName)) = CType(value, SqlCeParameter)
        End Sub
    End Class

End Namespace
