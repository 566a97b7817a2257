' Stand-in for SQL Server Compact 4's command, reader and data adapter (System.Data.SqlServerCe).
' A command runs through SQLite (Mono.Data.Sqlite) on its connection, after SqlCeConnection.Translate
' has rewritten its SQL; the reader and the adapter are SQLite's own, seen through these types.
Namespace System.Data.SqlServerCe

    Public Class SqlCeCommand
        Inherits DbCommand

        Private ReadOnly parameterList As New SqlCeParameterCollection()

        Public Sub New()
        End Sub

        Public Sub New(ByVal commandText As String, ByVal connection As SqlCeConnection)
            Me.CommandText = commandText
            Me.Connection = connection
        End Sub

        Public Overrides Property CommandText() As String = ""
        Public Overrides Property CommandTimeout() As Integer
        ''' <summary>
        ''' CommandType is kept but never read: every command runs as SQL text in this stub, unlike
        ''' SQL Server Compact, which also runs TableDirect commands that open a table by its name.
        ''' </summary>
        Public Overrides Property CommandType() As CommandType = CommandType.Text
        Public Overrides Property DesignTimeVisible() As Boolean
        Public Overrides Property UpdatedRowSource() As UpdateRowSource
        Public Shadows Property Connection() As SqlCeConnection
        Public Shadows Property Transaction() As SqlCeTransaction

        Public Shadows ReadOnly Property Parameters() As SqlCeParameterCollection
            Get
                Return parameterList
            End Get
        End Property

        Protected Overrides Property DbConnection() As DbConnection
            Get
                Return Connection
            End Get
            Set(ByVal value As DbConnection)
                Connection = CType(value, SqlCeConnection)
            End Set
        End Property

        Protected Overrides Property DbTransaction() As DbTransaction
            Get
                Return Transaction
            End Get
            Set(ByVal value As DbTransaction)
                Transaction = CType(value, SqlCeTransaction)
            End Set
        End Property

        Protected Overrides ReadOnly Property DbParameterCollection() As DbParameterCollection
            Get
                Return parameterList
            End Get
        End Property

        ' The SQLite command that does the work: the translated SQL, each parameter's value as
        ' SQLite stores it (dates as the same text Translate writes, decimals as numbers).
        Private Function Prepared() As SqliteCommand
            If Connection Is Nothing OrElse Connection.State <> ConnectionState.Open Then
                Throw New InvalidOperationException("The connection is not open.")
            End If
            Dim aCommand As SqliteCommand = Connection.Inner.CreateCommand()
            aCommand.CommandText = SqlCeConnection.Translate(CommandText)
            For Each aParameter As SqlCeParameter In parameterList
                Dim aValue As Object = aParameter.Value
                If aValue Is Nothing Then aValue = DBNull.Value
                If TypeOf aValue Is Date Then aValue = SqlCeConnection.DateText(CDate(aValue))
                ' A Decimal value reaches SQLite as a Double here, so digits beyond a Double's
                ' precision can be lost, unlike SQL Server Compact, which passes numeric
                ' parameters as exact decimals.
                If TypeOf aValue Is Decimal Then aValue = CDbl(aValue)
                aCommand.Parameters.Add(New SqliteParameter(aParameter.ParameterName, aValue))
            Next
            If Transaction IsNot Nothing Then aCommand.Transaction = Transaction.Inner
            Return aCommand
        End Function

        Public Overrides Function ExecuteNonQuery() As Integer
            Using aCommand As SqliteCommand = Prepared()
                Return aCommand.ExecuteNonQuery()
            End Using
        End Function

        Public Overrides Function ExecuteScalar() As Object
            Using aCommand As SqliteCommand = Prepared()
                Return aCommand.ExecuteScalar()
            End Using
        End Function

        Public Shadows Function ExecuteReader() As SqlCeDataReader
            Return ExecuteReader(CommandBehavior.Default)
        End Function

        Public Shadows Function ExecuteReader(ByVal behavior As CommandBehavior) As SqlCeDataReader
            Return New SqlCeDataReader(Prepared().ExecuteReader(behavior))
        End Function

        Protected Overrides Function ExecuteDbDataReader(ByVal behavior As CommandBehavior) As DbDataReader
            Return ExecuteReader(behavior)
        End Function

        Protected Overrides Function CreateDbParameter() As DbParameter
            Return New SqlCeParameter()
        End Function

        ''' <summary>
        ''' Prepare does nothing in this stub, unlike SqlCeCommand, which prepares the command on
        ''' its open connection.
        ''' </summary>
        Public Overrides Sub Prepare()
        End Sub

        Public Overrides Sub Cancel()
        End Sub
    End Class

    Public Class SqlCeDataReader
        Inherits DbDataReader

        Private ReadOnly inner As SqliteDataReader

        Friend Sub New(ByVal inner As SqliteDataReader)
            Me.inner = inner
        End Sub

        Public Overrides ReadOnly Property Depth() As Integer
            Get
                Return inner.Depth
            End Get
        End Property

        Public Overrides ReadOnly Property FieldCount() As Integer
            Get
                Return inner.FieldCount
            End Get
        End Property

        Public Overrides ReadOnly Property HasRows() As Boolean
            Get
                Return inner.HasRows
            End Get
        End Property

        Public Overrides ReadOnly Property IsClosed() As Boolean
            Get
                Return inner.IsClosed
            End Get
        End Property

        Public Overrides ReadOnly Property RecordsAffected() As Integer
            Get
                Return inner.RecordsAffected
            End Get
        End Property

        Default Public Overrides ReadOnly Property Item(ByVal ordinal As Integer) As Object
            Get
                Return inner(ordinal)
            End Get
        End Property

        Default Public Overrides ReadOnly Property Item(ByVal name As String) As Object
            Get
                Return inner(name)
            End Get
        End Property

        Public Overrides Sub Close()
            inner.Close()
        End Sub

        Public Overrides Function Read() As Boolean
            Return inner.Read()
        End Function

        Public Overrides Function NextResult() As Boolean
            Return inner.NextResult()
        End Function

        Public Overrides Function GetSchemaTable() As DataTable
            Return inner.GetSchemaTable()
        End Function

        Public Overrides Function GetEnumerator() As IEnumerator
            Return New DbEnumerator(Me)
        End Function

        Public Overrides Function GetName(ByVal ordinal As Integer) As String
            Return inner.GetName(ordinal)
        End Function

        Public Overrides Function GetOrdinal(ByVal name As String) As Integer
            Return inner.GetOrdinal(name)
        End Function

        Public Overrides Function GetDataTypeName(ByVal ordinal As Integer) As String
            Return inner.GetDataTypeName(ordinal)
        End Function

        Public Overrides Function GetFieldType(ByVal ordinal As Integer) As Type
            Return inner.GetFieldType(ordinal)
        End Function

        Public Overrides Function GetValue(ByVal ordinal As Integer) As Object
            Return inner.GetValue(ordinal)
        End Function

        Public Overrides Function GetValues(ByVal values() As Object) As Integer
            Return inner.GetValues(values)
        End Function

        Public Overrides Function IsDBNull(ByVal ordinal As Integer) As Boolean
            Return inner.IsDBNull(ordinal)
        End Function

        Public Overrides Function GetBoolean(ByVal ordinal As Integer) As Boolean
            Return inner.GetBoolean(ordinal)
        End Function

        Public Overrides Function GetByte(ByVal ordinal As Integer) As Byte
            Return inner.GetByte(ordinal)
        End Function

        Public Overrides Function GetBytes(ByVal ordinal As Integer, ByVal dataOffset As Long, ByVal buffer() As Byte, ByVal bufferOffset As Integer, ByVal length As Integer) As Long
            Return inner.GetBytes(ordinal, dataOffset, buffer, bufferOffset, length)
        End Function

        Public Overrides Function GetChar(ByVal ordinal As Integer) As Char
            Return inner.GetChar(ordinal)
        End Function

        Public Overrides Function GetChars(ByVal ordinal As Integer, ByVal dataOffset As Long, ByVal buffer() As Char, ByVal bufferOffset As Integer, ByVal length As Integer) As Long
            Return inner.GetChars(ordinal, dataOffset, buffer, bufferOffset, length)
        End Function

        Public Overrides Function GetDateTime(ByVal ordinal As Integer) As Date
            Return inner.GetDateTime(ordinal)
        End Function

        Public Overrides Function GetDecimal(ByVal ordinal As Integer) As Decimal
            Return inner.GetDecimal(ordinal)
        End Function

        Public Overrides Function GetDouble(ByVal ordinal As Integer) As Double
            Return inner.GetDouble(ordinal)
        End Function

        Public Overrides Function GetFloat(ByVal ordinal As Integer) As Single
            Return inner.GetFloat(ordinal)
        End Function

        Public Overrides Function GetGuid(ByVal ordinal As Integer) As Guid
            Return inner.GetGuid(ordinal)
        End Function

        Public Overrides Function GetInt16(ByVal ordinal As Integer) As Short
            Return inner.GetInt16(ordinal)
        End Function

        Public Overrides Function GetInt32(ByVal ordinal As Integer) As Integer
            Return inner.GetInt32(ordinal)
        End Function

        Public Overrides Function GetInt64(ByVal ordinal As Integer) As Long
            Return inner.GetInt64(ordinal)
        End Function

        Public Overrides Function GetString(ByVal ordinal As Integer) As String
            Return inner.GetString(ordinal)
        End Function
    End Class

    Public Class SqlCeDataAdapter
        Inherits DbDataAdapter

        Public Shadows Property SelectCommand() As SqlCeCommand
            Get
                Return CType(MyBase.SelectCommand, SqlCeCommand)
            End Get
            Set(ByVal value As SqlCeCommand)
                MyBase.SelectCommand = value
            End Set
        End Property

        Public Shadows Property InsertCommand() As SqlCeCommand
            Get
                Return CType(MyBase.InsertCommand, SqlCeCommand)
            End Get
            Set(ByVal value As SqlCeCommand)
                MyBase.InsertCommand = value
            End Set
        End Property

        Public Shadows Property UpdateCommand() As SqlCeCommand
            Get
                Return CType(MyBase.UpdateCommand, SqlCeCommand)
            End Get
            Set(ByVal value As SqlCeCommand)
                MyBase.UpdateCommand = value
            End Set
        End Property

        Public Shadows Property DeleteCommand() As SqlCeCommand
            Get
                Return CType(MyBase.DeleteCommand, SqlCeCommand)
            End Get
            Set(ByVal value As SqlCeCommand)
                MyBase.DeleteCommand = value
            End Set
        End Property
    End Class

End Namespace
