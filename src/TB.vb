Public Class TB

    ' TB_REP_CLONE takes each account's opening balance (all before the start date), debits and
    ' credits of the period; TB_REP then gives each main account the totals of every account under
    ' it, with its name from COA.
    Private Sub ShowReport_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ShowReport.Click
        Dim aDataAccess As DataAccess
        If RangeRefused(FromDate.Value, ToDate.Value) Then Exit Sub
        aDataAccess = New DataAccess
        aDataAccess.ExecuteCommand("DELETE TB_REP_CLONE")
        aDataAccess.ExecuteCommand("DELETE TB_REP")
        aDataAccess.ExecuteCommand("INSERT INTO TB_REP_CLONE SELECT ACC_CODE, SUM(CASE WHEN TRANS_DATE < @from THEN DEBIT - CREDIT ELSE 0 END), " & _
            "SUM(CASE WHEN TRANS_DATE < @from THEN 0 ELSE DEBIT END), SUM(CASE WHEN TRANS_DATE < @from THEN 0 ELSE CREDIT END) " & _
            "FROM GL WHERE TRANS_DATE <= @to GROUP BY ACC_CODE ORDER BY ACC_CODE", _
            New SqlCeParameter("@from", FromDate.Value.Date), New SqlCeParameter("@to", ToDate.Value.Date))
        aDataAccess.ExecuteCommand("INSERT INTO TB_REP SELECT C.ACC_CODE, C.ACC_NAME, COALESCE(SUM(T.OB), 0), COALESCE(SUM(T.DEBIT), 0), COALESCE(SUM(T.CREDIT), 0) " & _
            "FROM COA C LEFT JOIN TB_REP_CLONE T ON T.ACC_CODE LIKE C.ACC_CODE + '%' WHERE C.MAIN_ACC = 1 GROUP BY C.ACC_CODE, C.ACC_NAME ORDER BY C.ACC_CODE")
        aDataAccess.Dispose()
        Me.TB_REPTableAdapter.Fill(Me.MyDatabaseDataSet.TB_REP)
    End Sub
End Class
