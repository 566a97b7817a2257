' Stand-in for SQL Server Compact 4 (System.Data.SqlServerCe), a Windows-only native engine that
' can't be had here. It hands every call on to SQLite through Mono.Data.Sqlite: the .sdf file is a
' SQLite database. The SQL Server Compact idioms that NORLEVO writes are rewritten for SQLite
' before they run (Translate below), and SUM adds exactly, as SQL Server Compact's numerics do.
' The connection string's Password is accepted and not used: the file is not encrypted.
Namespace System.Data.SqlServerCe

    Public Class SqlCeConnection
        Inherits DbConnection

        Private connectionText As String = ""
        Friend Inner As SqliteConnection

        Public Sub New()
        End Sub

        Public Sub New(ByVal connectionString As String)
            Me.ConnectionString = connectionString
        End Sub

        Public Overrides Property ConnectionString() As String
            Get
                Return connectionText
            End Get
            Set(ByVal value As String)
                connectionText = value
            End Set
        End Property

        ' The file named by Data Source; |DataDirectory| is the program's folder, as for a
        ' Windows Forms program, and backslashes are this system's separators.
        Public Overrides ReadOnly Property DataSource() As String
            Get
                Dim builder As New DbConnectionStringBuilder()
                builder.ConnectionString = connectionText
                Dim path As String = CStr(builder("Data Source"))
                Dim dataDirectory As String = CStr(AppDomain.CurrentDomain.GetData("DataDirectory"))
                If dataDirectory Is Nothing Then dataDirectory = AppDomain.CurrentDomain.BaseDirectory
                path = path.Replace("|DataDirectory|", dataDirectory.TrimEnd("\"c, "/"c) & "\")
                Return path.Replace("\"c, IO.Path.DirectorySeparatorChar)
            End Get
        End Property

        Public Overrides ReadOnly Property Database() As String
            Get
                Return DataSource
            End Get
        End Property

        Public Overrides ReadOnly Property ServerVersion() As String
            Get
                Return "4.0"
            End Get
        End Property

        Public Overrides ReadOnly Property State() As ConnectionState
            Get
                If Inner Is Nothing Then Return ConnectionState.Closed
                Return Inner.State
            End Get
        End Property

        ' Like SQL Server Compact, a missing database file is an error, not a new empty database.
        Public Overrides Sub Open()
            Inner = New SqliteConnection("Data Source=" & DataSource & ";FailIfMissing=True;Synchronous=Off")
            Inner.Open()
        End Sub

        Public Overrides Sub Close()
            If Inner IsNot Nothing Then Inner.Close()
        End Sub

        Public Overrides Sub ChangeDatabase(ByVal databaseName As String)
            Throw New NotSupportedException()
        End Sub

        Public Shadows Function BeginTransaction() As SqlCeTransaction
            Return New SqlCeTransaction(Me, Inner.BeginTransaction())
        End Function

        Protected Overrides Function BeginDbTransaction(ByVal isolationLevel As IsolationLevel) As DbTransaction
            Return BeginTransaction()
        End Function

        Protected Overrides Function CreateDbCommand() As DbCommand
            Return New SqlCeCommand() With {.Connection = Me}
        End Function

        ' Rewrites SQL Server Compact's idioms for SQLite. Text inside quotes is left alone, except a
        ' date written 'dd-MMM-yyyy' in this culture, which becomes 'yyyy-MM-dd HH:mm:ss' so that it
        ' compares and sorts as a date and reads back as one. Outside quotes: DELETE without FROM,
        ' LEN, + beside a quoted text, which joins text, and the text columns of a new table, which
        ' compare without regard to case as SQL Server Compact's do.
        Friend Shared Function Translate(ByVal sql As String) As String
            Dim parts As String() = sql.Split("'"c)
            For i As Integer = 0 To parts.Length - 1 Step 2
                Dim part As String = parts(i)
                part = Regex.Replace(part, "\bLEN\s*\(", "LENGTH(", RegexOptions.IgnoreCase)
                If i = 0 Then part = Regex.Replace(part, "^\s*DELETE\s+(?!FROM\b)", "DELETE FROM ", RegexOptions.IgnoreCase)
                If Regex.IsMatch(sql, "^\s*CREATE\s+TABLE\b", RegexOptions.IgnoreCase) Then
                    part = Regex.Replace(part, "\bN?(VAR)?CHAR\s*\(\s*\d+\s*\)|\bN?TEXT\b", "$0 COLLATE NOCASE", RegexOptions.IgnoreCase)
                End If
                If i > 0 Then part = Regex.Replace(part, "^(\s*)\+", "$1||")
                If i < parts.Length - 1 Then part = Regex.Replace(part, "\+(\s*)$", "||$1")
                parts(i) = part
            Next
            For i As Integer = 1 To parts.Length - 1 Step 2
                Dim aDate As Date
                If Regex.IsMatch(parts(i), "^\d{1,2}-[^-\d]+-\d{4}$") AndAlso _
                   (Date.TryParseExact(parts(i), "dd-MMM-yyyy", CultureInfo.CurrentCulture, DateTimeStyles.None, aDate) OrElse _
                    Date.TryParseExact(parts(i), "dd-MMM-yyyy", CultureInfo.InvariantCulture, DateTimeStyles.None, aDate)) Then
                    parts(i) = DateText(aDate)
                End If
            Next
            Return String.Join("'", parts)
        End Function

        Friend Shared Function DateText(ByVal aDate As Date) As String
            Return aDate.ToString("yyyy-MM-dd HH:mm:ss", CultureInfo.InvariantCulture)
        End Function
    End Class

    Public Class SqlCeTransaction
        Inherits DbTransaction

        Private ReadOnly owner As SqlCeConnection
        Friend ReadOnly Inner As SqliteTransaction

        Friend Sub New(ByVal owner As SqlCeConnection, ByVal inner As SqliteTransaction)
            Me.owner = owner
            Me.Inner = inner
        End Sub

        Public Overrides ReadOnly Property IsolationLevel() As IsolationLevel
            Get
                Return Inner.IsolationLevel
            End Get
        End Property

        Protected Overrides ReadOnly Property DbConnection() As DbConnection
            Get
                Return owner
            End Get
        End Property

        Public Overrides Sub Commit()
            Inner.Commit()
        End Sub

        Public Overrides Sub Rollback()
            Inner.Rollback()
        End Sub
    End Class

    Public Class SqlCeEngine
        Private ReadOnly connection As SqlCeConnection

        Public Sub New(ByVal connectionString As String)
            connection = New SqlCeConnection(connectionString)
        End Sub

        ' A new, empty database; like SQL Server Compact, it refuses to replace an existing file.
        Public Sub CreateDatabase()
            IO.File.Open(connection.DataSource, IO.FileMode.CreateNew).Close()
        End Sub
    End Class

    ' SUM as SQL Server Compact adds numerics: exactly, so that 0.10 + 0.20 - 0.30 is 0. Each value
    ' is taken as a Decimal (a double to its 15 significant digits); the sum of whole numbers stays
    ' whole, and no value at all gives NULL. Its attribute has Mono.Data.Sqlite register it on every
    ' connection.
    <SqliteFunction(Name:="SUM", Arguments:=1, FuncType:=FunctionType.Aggregate)> _
    Friend Class ExactSum
        Inherits SqliteFunction

        Private Class Total
            Public Sum As Decimal
            Public Whole As Boolean = True
        End Class

        Public Overrides Sub [Step](ByVal args() As Object, ByVal stepNumber As Integer, ByRef contextData As Object)
            If IsDBNull(args(0)) Then Return
            If contextData Is Nothing Then contextData = New Total()
            Dim aTotal As Total = CType(contextData, Total)
            aTotal.Sum += Convert.ToDecimal(args(0), CultureInfo.InvariantCulture)
            aTotal.Whole = aTotal.Whole AndAlso TypeOf args(0) Is Long
        End Sub

        Public Overrides Function Final(ByVal contextData As Object) As Object
            If contextData Is Nothing Then Return DBNull.Value
            Dim aTotal As Total = CType(contextData, Total)
            If aTotal.Whole Then Return CLng(aTotal.Sum)
            Return CDbl(aTotal.Sum)
        End Function
    End Class

End Namespace
