Public Class BS

    ' At the date: the asset (1), liability (2) and equity (3) main accounts with their balances,
    ' the profit or loss to that date under equity, and the two totals, which agree.
    Private Sub ShowReport_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ShowReport.Click
        Dim aDataAccess As New DataAccess
        Dim Assets, Liabilities, Equity, Profit As Decimal
        Dim FirstDate As Date = DateTimePicker.MinimumDateTime
        aDataAccess.ExecuteCommand("DELETE ReportDetails")
        Assets = AddMainAccounts(aDataAccess, "1", 1, FirstDate, AtDate.Value)
        AddLine("", "Total Assets", Amount(Assets))
        Liabilities = AddMainAccounts(aDataAccess, "2", -1, FirstDate, AtDate.Value)
        Equity = AddMainAccounts(aDataAccess, "3", -1, FirstDate, AtDate.Value)
        Profit = -Balance(aDataAccess, "4", FirstDate, AtDate.Value) - Balance(aDataAccess, "5", FirstDate, AtDate.Value)
        AddLine("", "Profit / Loss", Amount(Profit))
        AddLine("", "Total Liabilities and Equity", Amount(Liabilities + Equity + Profit))
        aDataAccess.Dispose()
        Me.ReportDetailsTableAdapter.Fill(Me.MyDatabaseDataSet.ReportDetails)
    End Sub
End Class
