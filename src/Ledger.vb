Public Class Ledger

    Private Sub Ledger_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Me.COATableAdapter.Fill(Me.MyDatabaseDataSet.COA)
    End Sub

    ' The account chosen, or every account under it when it is a main account: for each, an
    ' opening balance line (all its GL lines before the start date) and then its GL lines of the
    ' period in date order.
    Private Sub ShowReport_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ShowReport.Click
        Dim aDataAccess As DataAccess
        Dim Accounts, Opening As String
        If RangeRefused(FromDate.Value, ToDate.Value) Then Exit Sub
        aDataAccess = New DataAccess
        If CBool(aDataAccess.GetScalar("SELECT MAIN_ACC FROM COA WHERE ACC_CODE = @code", New SqlCeParameter("@code", Account.SelectedValue))) Then
            Accounts = "G.ACC_CODE LIKE @code + '%'"
        Else
            Accounts = "G.ACC_CODE = @code"
        End If
        Opening = "SUM(CASE WHEN G.TRANS_DATE < @from THEN G.DEBIT - G.CREDIT ELSE 0 END)"
        aDataAccess.ExecuteCommand("DELETE GL_REP")
        ' The opening line has no document, so it sorts before the lines of the start date.
        aDataAccess.ExecuteCommand("INSERT INTO GL_REP SELECT G.ACC_CODE AS ACC_CODE, C.ACC_NAME, NULL AS DOC_NO, @from AS TRANS_DATE, 'Opening Balance', " & _
            "CASE WHEN " & Opening & " > 0 THEN " & Opening & " ELSE 0 END, CASE WHEN " & Opening & " < 0 THEN -" & Opening & " ELSE 0 END, NULL, NULL " & _
            "FROM GL G LEFT JOIN COA C ON C.ACC_CODE = G.ACC_CODE WHERE " & Accounts & " AND G.TRANS_DATE <= @to GROUP BY G.ACC_CODE, C.ACC_NAME " & _
            "UNION ALL SELECT G.ACC_CODE, C.ACC_NAME, G.DOC_NO, G.TRANS_DATE, G.TRANS_DESC, G.DEBIT, G.CREDIT, B.BRANCH_DESC, D.DEPT_DESC " & _
            "FROM GL G LEFT JOIN COA C ON C.ACC_CODE = G.ACC_CODE LEFT JOIN BRANCH B ON B.BRANCH = G.BRANCH LEFT JOIN DEPT D ON D.DEPT = G.DEPT " & _
            "WHERE " & Accounts & " AND G.TRANS_DATE >= @from AND G.TRANS_DATE <= @to ORDER BY ACC_CODE, TRANS_DATE, DOC_NO", _
            New SqlCeParameter("@code", Account.SelectedValue), New SqlCeParameter("@from", FromDate.Value.Date), New SqlCeParameter("@to", ToDate.Value.Date))
        aDataAccess.Dispose()
        Me.GL_REPTableAdapter.Fill(Me.MyDatabaseDataSet.GL_REP)
    End Sub
End Class
