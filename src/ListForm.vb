''' <summary>
''' The list that the master data forms share: a table shown in a grid, where the user adds,
''' changes and deletes rows, then saves them. Each form gives its list and writes its new rows;
''' the first column of a list is its code.
''' </summary>
Public Class ListForm
    ' The rows shown; the grid's changes stay in them until Save writes them.
    Protected List As DataTable
    ' The table a deleted row is removed from and a changed row is written to.
    Protected TableName As String
    ' The columns a saved row may change; its code and its other columns stay as they are.
    Protected Changeable() As String

    ' Writes a new row; each form writes it through its table's TableAdapter.
    Protected Overridable Sub InsertRow(ByVal aRow As DataRow)
    End Sub

    ' Writes a changed row: its changeable columns over the table's row with its code.
    Protected Overridable Sub UpdateRow(ByVal aRow As DataRow)
        UpdateTable(TableName, aRow, Changeable)
    End Sub

    ' Shows the list under these column titles; the columns past the last title are not shown.
    Protected Sub ShowList(ByVal aList As DataTable, ByVal aTableName As String, ByVal aChangeable() As String, ByVal ParamArray Titles() As String)
        List = aList
        TableName = aTableName
        Changeable = aChangeable
        Grid.DataSource = List
        For i As Integer = 0 To Grid.Columns.Count - 1
            If i < Titles.Length Then Grid.Columns(i).HeaderText = Titles(i) Else Grid.Columns(i).Visible = False
        Next
    End Sub

    ' The rows of a query, as a list to show.
    Protected Shared Function ListOf(ByVal SQLText As String, ByVal ParamArray Parameters() As SqlCeParameter) As DataTable
        Dim aDataAccess As New DataAccess
        Dim aReader As SqlCeDataReader = aDataAccess.GetData(SQLText, Parameters)
        ListOf = New DataTable
        ListOf.Load(aReader)
        aReader.Close()
        aDataAccess.Dispose()
    End Function

    ' The row's value, with Nothing for an empty cell.
    Protected Shared Function Field(ByVal aRow As DataRow, ByVal Column As String) As Object
        If IsDBNull(aRow(Column)) Then Return Nothing
        Return aRow(Column)
    End Function

    ' Writes these columns of the row over the row of the table that has its code.
    Protected Sub UpdateTable(ByVal aTableName As String, ByVal aRow As DataRow, ByVal ParamArray Columns() As String)
        Dim aDataAccess As New DataAccess
        Dim Assignments(Columns.Length - 1) As String
        Dim Parameters(Columns.Length) As SqlCeParameter
        For i As Integer = 0 To Columns.Length - 1
            Assignments(i) = "[" & Columns(i) & "] = @p" & i
            Parameters(i) = New SqlCeParameter("@p" & i, aRow(Columns(i)))
        Next
        Parameters(Columns.Length) = New SqlCeParameter("@code", aRow(0))
        aDataAccess.ExecuteCommand("UPDATE " & aTableName & " SET " & String.Join(", ", Assignments) & " WHERE [" & List.Columns(0).ColumnName & "] = @code", Parameters)
        aDataAccess.Dispose()
    End Sub

    ' A saved row keeps its code and the columns it may not change; a new row takes any value.
    Private Sub Grid_CellBeginEdit(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewCellCancelEventArgs) Handles Grid.CellBeginEdit
        Dim aRowView As DataRowView = TryCast(Grid.Rows(e.RowIndex).DataBoundItem, DataRowView)
        If aRowView Is Nothing OrElse aRowView.IsNew OrElse aRowView.Row.RowState = DataRowState.Added Then Exit Sub
        If Array.IndexOf(Changeable, Grid.Columns(e.ColumnIndex).DataPropertyName) < 0 Then e.Cancel = True
    End Sub

    ' A new, empty row at the end of the list, to be filled in.
    Private Sub AddNew_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles AddNew.Click
        List.Rows.Add(List.NewRow())
        Grid.CurrentCell = Grid.Rows(Grid.Rows.Count - 1).Cells(0)
    End Sub

    Private Sub Delete_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Delete.Click
        If Grid.CurrentRow IsNot Nothing Then CType(Grid.CurrentRow.DataBoundItem, DataRowView).Delete()
    End Sub

    ' Writes the list's new, changed and deleted rows, then closes. A new row without a code is
    ' refused with a message, and nothing is written.
    Private Sub Save_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Save.Click
        Dim aDataAccess As DataAccess
        ' The cell and the row being edited go into the list first.
        Grid.EndEdit()
        BindingContext(List).EndCurrentEdit()
        For Each aRow As DataRow In List.Rows
            If aRow.RowState = DataRowState.Added AndAlso aRow(0).ToString = "" Then
                MessageBox.Show("A new row needs a code", Application.ProductName, MessageBoxButtons.OK, MessageBoxIcon.Error)
                Exit Sub
            End If
        Next
        aDataAccess = New DataAccess
        For Each aRow As DataRow In List.Rows
            Select Case aRow.RowState
                Case DataRowState.Added
                    InsertRow(aRow)
                Case DataRowState.Modified
                    UpdateRow(aRow)
                Case DataRowState.Deleted
                    aDataAccess.ExecuteCommand("DELETE " & TableName & " WHERE [" & List.Columns(0).ColumnName & "] = @code", New SqlCeParameter("@code", aRow(0, DataRowVersion.Original)))
            End Select
        Next
        aDataAccess.Dispose()
        Me.Close()
    End Sub
End Class
