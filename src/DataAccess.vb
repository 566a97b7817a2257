Imports System.Data.SqlServerCe
Public Class DataAccess
    Dim MyConnection As SqlCeConnection
    Dim MyTransaction As SqlCeTransaction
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
        ' Work done since BeginTransaction is kept: closing the connection alone would undo it.
        If MyTransaction IsNot Nothing Then MyTransaction.Commit()
        MyConnection.Close()
        MyConnection = Nothing
    End Sub
    Public Function ExecuteCommand(ByVal SQLText As String, ByVal ParamArray Parameters() As SqlCeParameter) As Integer
        Dim Com As New SqlCeCommand
        Com.Connection = MyConnection
        Com.CommandType = CommandType.Text
        Com.CommandText = SQLText
        Com.Transaction = MyTransaction
        ' Values go in as parameters (@name); SQL that names none takes none.
        Com.Parameters.AddRange(Parameters)
        Return Com.ExecuteNonQuery
    End Function
    Public Function GetData(ByVal SQLText As String, ByVal ParamArray Parameters() As SqlCeParameter) As SqlCeDataReader
        Dim Com As New SqlCeCommand
        Com.Connection = MyConnection
        Com.CommandType = CommandType.Text
        Com.CommandText = SQLText
        Com.Transaction = MyTransaction
        ' Values go in as parameters (@name); SQL that names none takes none.
        Com.Parameters.AddRange(Parameters)
        Dim Ds As SqlCeDataReader
        ' The reader reads through the shared connection, so it only works until Dispose closes
        ' it.
        Ds = Com.ExecuteReader
        Return Ds
    End Function
    Public Function GetScalar(ByVal SQLText As String, ByVal ParamArray Parameters() As SqlCeParameter) As Object
        Dim Com As New SqlCeCommand
        Com.Connection = MyConnection
        Com.CommandType = CommandType.Text
        Com.CommandText = SQLText
        Com.Transaction = MyTransaction
        ' Values go in as parameters (@name); SQL that names none takes none.
        Com.Parameters.AddRange(Parameters)
        ' Gives the first column of the first row, or Nothing when no rows come back.
        Return Com.ExecuteScalar
    End Function
    Public Function BeginTransaction() As Boolean
        MyTransaction = MyConnection.BeginTransaction()
        Return True
    End Function
End Class
