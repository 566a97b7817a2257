Imports System.Data.SqlServerCe
Public Class DataAccess
    Dim MyConnection As SqlCeConnection
    Public Sub New()
        MyConnection = New SqlCeConnection()
        ' The database file is found in the program's startup folder, whatever the current
        ' directory is.
        MyConnection.ConnectionString = "Data Source=" & Application.StartupPath & "\MyDatabase.sdf;Password=" & PublicVariables.BMW & ";Persist Security Info=False;"
        ' The connection stays open from construction until Dispose, and every command below
        ' reuses it.
        MyConnection.Open()
    End Sub
    Public Sub Dispose()
        MyConnection.Close()
        MyConnection = Nothing
    End Sub
    Public Function ExecuteCommand(ByVal SQLText As String) As Integer
        Dim Com As New SqlCeCommand
        Com.Connection = MyConnection
        Com.CommandType = CommandType.Text
        Com.CommandText = SQLText
        Return Com.ExecuteNonQuery
    End Function
    Public Function GetData(ByVal SQLText As String) As SqlCeDataReader
        Dim Com As New SqlCeCommand
        Com.Connection = MyConnection
        Com.CommandType = CommandType.Text
        Com.CommandText = SQLText
        Dim Ds As SqlCeDataReader
        ' The reader reads through the shared connection, so it only works until Dispose closes
        ' it.
        Ds = Com.ExecuteReader
        Return Ds
    End Function
    Public Function GetScalar(ByVal SQLText As String) As Object
        Dim Com As New SqlCeCommand
        Com.Connection = MyConnection
        Com.CommandType = CommandType.Text
        Com.CommandText = SQLText
        ' Gives the first column of the first row, or Nothing when no rows come back.
        Return Com.ExecuteScalar
    End Function
    Public Function BeginTransaction() As Boolean
        MyConnection.BeginTransaction()
        Return True
    End Function
End Class
