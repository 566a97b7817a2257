''' <summary>
''' Build step: makes a new SQL Server Compact database from the shipped script (src/MyDatabase.sql).
''' Usage: CreateDatabase script.sql MyDatabase.sdf. Each statement of the script ends with ";" at
''' the end of a line; lines that start with "--" are comments.
''' </summary>
Public Module CreateDatabase
    Sub Main(ByVal args() As String)
        Create(args(0), args(1))
    End Sub

    Public Sub Create(ByVal scriptPath As String, ByVal databasePath As String)
        Dim connectionString As String = "Data Source=" & databasePath
        Dim engine As New SqlCeEngine(connectionString)
        engine.CreateDatabase()
        Dim connection As New SqlCeConnection(connectionString)
        connection.Open()
        Dim script As String = Regex.Replace(IO.File.ReadAllText(scriptPath), "^--.*$", "", RegexOptions.Multiline)
        For Each statement As String In Regex.Split(script, ";\s*$", RegexOptions.Multiline)
            If statement.Trim() <> "" Then
                Dim command As New SqlCeCommand(statement, connection)
                command.ExecuteNonQuery()
            End If
        Next
        connection.Close()
    End Sub
End Module
