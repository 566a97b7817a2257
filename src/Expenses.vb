''' <summary>
''' Builds the expense report into ReportDetails for a date range. One query gives each branch's
''' total over the GL lines whose account code starts with 5. For each branch, a second query breaks
''' that total down by department and expense main account, and then the branch total line follows.
''' </summary>
Public Class Expenses

    ' For each branch, the expense (5) main accounts' amounts of the period by department, then
    ' the branch's total.
    Private Sub ShowReport_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ShowReport.Click
        Dim aDataAccess As DataAccess
        ' When the range is refused, the method returns before ReportDetails is cleared, so the
        ' previous report stays.
        If RangeRefused(FromDate.Value, ToDate.Value) Then Exit Sub
        aDataAccess = New DataAccess
        aDataAccess.ExecuteCommand("DELETE ReportDetails")
        For Each Branch As Object() In Rows(aDataAccess, "SELECT G.BRANCH, B.BRANCH_DESC, SUM(G.DEBIT - G.CREDIT) FROM GL G LEFT JOIN BRANCH B ON B.BRANCH = G.BRANCH " & _
                "WHERE G.ACC_CODE LIKE '5%' AND G.TRANS_DATE >= @from AND G.TRANS_DATE <= @to GROUP BY G.BRANCH, B.BRANCH_DESC ORDER BY G.BRANCH", _
                New SqlCeParameter("@from", FromDate.Value.Date), New SqlCeParameter("@to", ToDate.Value.Date))
            ' A GL line counts under each main account whose code is a prefix of its own, so the
            ' amounts are summed up to main-account level.
            For Each Line As Object() In Rows(aDataAccess, "SELECT D.DEPT_DESC, C.ACC_CODE, C.ACC_NAME, SUM(G.DEBIT - G.CREDIT) FROM COA C INNER JOIN GL G ON G.ACC_CODE LIKE C.ACC_CODE + '%' " & _
                    "LEFT JOIN DEPT D ON D.DEPT = G.DEPT WHERE C.MAIN_ACC = 1 AND C.ACC_CODE LIKE '5%' AND G.BRANCH = @branch AND G.TRANS_DATE >= @from AND G.TRANS_DATE <= @to " & _
                    "GROUP BY G.DEPT, D.DEPT_DESC, C.ACC_CODE, C.ACC_NAME ORDER BY G.DEPT, C.ACC_CODE", _
                    New SqlCeParameter("@branch", Branch(0)), New SqlCeParameter("@from", FromDate.Value.Date), New SqlCeParameter("@to", ToDate.Value.Date))
                AddLine(Branch(1).ToString(), Line(0).ToString(), Line(1).ToString(), Line(2).ToString(), Amount(CDec(Line(3))))
            Next
            AddLine(Branch(1).ToString(), "Total", "", "", Amount(CDec(Branch(2))))
        Next
        aDataAccess.Dispose()
        Me.ReportDetailsTableAdapter.Fill(Me.MyDatabaseDataSet.ReportDetails)
    End Sub
End Class
