Public Class PL

    ' The income (4) and expense (5) main accounts with their amounts in the period, then the net
    ' profit or loss.
    Private Sub ShowReport_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ShowReport.Click
        Dim aDataAccess As DataAccess
        Dim Income, Expense As Decimal
        If RangeRefused(FromDate.Value, ToDate.Value) Then Exit Sub
        aDataAccess = New DataAccess
        aDataAccess.ExecuteCommand("DELETE ReportDetails")
        Income = AddMainAccounts(aDataAccess, "4", -1, FromDate.Value, ToDate.Value)
        Expense = AddMainAccounts(aDataAccess, "5", 1, FromDate.Value, ToDate.Value)
        If Income >= Expense Then
            AddLine("", "Net Profit", Amount(Income - Expense))
        Else
            AddLine("", "Net Loss", Amount(Expense - Income))
        End If
        aDataAccess.Dispose()
        Me.ReportDetailsTableAdapter.Fill(Me.MyDatabaseDataSet.ReportDetails)
    End Sub
End Class
