''' <summary>
''' The reports: Ledger, Trial Balance, Profit / Loss, Balance Sheet, Expenses and Ageing, each
''' through its form on known postings, then the rules they rest on.
''' </summary>
Public Class ReportTests
    Inherits ProgramTest

    ''' <summary>
    ''' The base constructor has already rebuilt the database and set the licence state before this
    ''' field's initializer runs, so each test gets a new MainForm over fresh data, and the base
    ''' Dispose closes it with every other open form.
    ''' </summary>
    Private ReadOnly Form As New NORLEVO.MainForm

    ' Capital before 2009; in January a customer invoice partly received, a supplier invoice and
    ' an expense; in February a debit note to the customer and a part payment to the supplier.
    Public Sub New()
        Dim db As New NORLEVO.DataAccess
        ' The postings go in positionally as account, voucher, line, date, text, debit, credit,
        ' branch and department codes, and each voucher balances. For example, CI2009010001 debits
        ' the customer 500 and credits sales 500.
        For Each Row As String In {
                "'104', 'JV2008120001', 1, '31-Dec-2008', 'Capital', 1000, 0, '01', '01'",
                "'301', 'JV2008120001', 2, '31-Dec-2008', 'Capital', 0, 1000, '01', '01'",
                "'10300010001', 'CI2009010001', 1, '01-Jan-2009', 'Invoice', 500, 0, '01', '01'",
                "'402', 'CI2009010001', 2, '01-Jan-2009', 'Sale', 0, 500, '01', '01'",
                "'503', 'SI2009010001', 2, '15-Jan-2009', 'Repairs', 200, 0, '02', '02'",
                "'20300010001', 'SI2009010001', 1, '15-Jan-2009', 'Invoice', 0, 200, '02', '02'",
                "'104', 'RV2009010001', 1, '20-Jan-2009', 'Receipt', 300, 0, '01', '01'",
                "'10300010001', 'RV2009010001', 2, '20-Jan-2009', 'Receipt', 0, 300, '01', '01'",
                "'504', 'JV2009010002', 1, '31-Jan-2009', 'Bank charges', 40, 0, '01', '01'",
                "'104', 'JV2009010002', 2, '31-Jan-2009', 'Bank charges', 0, 40, '01', '01'",
                "'10300010001', 'DN2009020001', 1, '10-Feb-2009', 'Debit note', 50, 0, '01', '01'",
                "'403', 'DN2009020001', 2, '10-Feb-2009', 'Debit note', 0, 50, '01', '01'",
                "'20300010001', 'PV2009020001', 1, '20-Feb-2009', 'Payment', 80, 0, '02', '02'",
                "'104', 'PV2009020001', 2, '20-Feb-2009', 'Payment', 0, 80, '02', '02'"}
            ' Because the insert names no columns, these values must follow the GL column order of
            ' the shipped script.
            db.ExecuteCommand("INSERT INTO GL VALUES(" & Row & ")")
        Next
        ' The customer and supplier accounts are added to COA, AR and AP so that the reports can
        ' show them as Customer One and Supplier One.
        db.ExecuteCommand("INSERT INTO COA VALUES('10300010001', 'Customer One', 0)")
        db.ExecuteCommand("INSERT INTO AR VALUES('10300010001', '', '', '', '', '', '', 30, '01', '01')")
        db.ExecuteCommand("INSERT INTO COA VALUES('20300010001', 'Supplier One', 0)")
        db.ExecuteCommand("INSERT INTO AP VALUES('20300010001', '', '', '', '', '', '', 30, '01', '01')")
        ' Branch and department 02 are needed because the supplier postings carry '02', and the
        ' Expenses report shows them by those names.
        db.ExecuteCommand("INSERT INTO BRANCH VALUES('02', 'Branch 02')")
        db.ExecuteCommand("INSERT INTO DEPT VALUES('02', 'Dept 02')")
        ' These matches leave 500 - 300 = 200 of the customer invoice open and 200 - 80 = 120 of
        ' the supplier invoice open, which are the amounts the ageing tests expect.
        db.ExecuteCommand("INSERT INTO CUST_MATCH VALUES('10300010001', 'RV2009010001', 'CI2009010001', 300)")
        db.ExecuteCommand("INSERT INTO SUPP_MATCH VALUES('20300010001', 'PV2009020001', 'SI2009010001', 80)")
        db.Dispose()
        ' The report buttons are only used after a successful login, so every test starts logged
        ' in.
        LogIn(Form, "ADMIN", "PASSWORD")
    End Sub

    ' A report table's lines, each as its values joined by spaces (dates as yyyy-MM-dd).
    Private Shared Function Lines(ByVal aTable As DataTable) As String()
        ' DBNull and empty cells give an empty string, so a missing voucher number shows as a
        ' double space, and TrimEnd drops the empty trailing branch and department of
        ' opening-balance lines. A date held as text keeps its own form, as in 01-Jan-2009.
        Return aTable.Rows.Cast(Of DataRow)().Select(Function(r) String.Join(" ", r.ItemArray.Select(Function(v) If(TypeOf v Is Date, CDate(v).ToString("yyyy-MM-dd"), v.ToString()))).TrimEnd()).ToArray()
    End Function

    ''' <summary>
    ''' These helpers read the tables that the last report filled. The tests check those tables
    ''' rather than anything drawn on screen.
    ''' </summary>
    Private Shared Function ReportLines() As String()
        Return Lines(New NORLEVO.MyDatabaseDataSetTableAdapters.ReportDetailsTableAdapter().GetData())
    End Function

    Private Shared Function LedgerLines() As String()
        Return Lines(New NORLEVO.MyDatabaseDataSetTableAdapters.GL_REPTableAdapter().GetData())
    End Function

    Private Shared Function TBLines() As String()
        Return Lines(New NORLEVO.MyDatabaseDataSetTableAdapters.TB_REPTableAdapter().GetData())
    End Function

    ' Sets the report form's date, or its start and end dates, and presses Show.
    Private Shared Sub Show(ByVal dialog As Form, ByVal ParamArray Dates() As Date)
        ' A single date goes to AtDate, which the Balance Sheet and Ageing forms use. Two dates
        ' are a range. A form that lacks the named control makes CType give Nothing, and setting
        ' Value then throws.
        If Dates.Length = 1 Then
            CType(dialog.Controls("AtDate"), DateTimePicker).Value = Dates(0)
        Else
            CType(dialog.Controls("FromDate"), DateTimePicker).Value = Dates(0)
            CType(dialog.Controls("ToDate"), DateTimePicker).Value = Dates(1)
        End If
        ' Click goes through OnClick, so it raises the event even when ShowReport is hidden.
        Click(dialog.Controls("ShowReport"))
    End Sub

    ' Opens the report from MainForm's button, shows it for the dates and closes it; gives what it said.
    Private Function Report(ByVal aButton As Button, ByVal ParamArray Dates() As Date) As List(Of String)
        ' The one answer handles the first dialog the button opens. Closing it lets ClickAnswering
        ' return, and the result holds that dialog's title, such as Trial Balance.
        Return ClickAnswering(aButton, Sub(dialog)
                                           Show(dialog, Dates)
                                           dialog.Close()
                                       End Sub)
    End Function

    <Fact>
    Public Sub LedgerGivesEachAccountUnderTheMainAccountItsOpeningBalanceAndLines()
        Dim said = ClickAnswering(Form.Ledger, Sub(dialog)
                                                   Dim aLedger = CType(dialog, NORLEVO.Ledger)
                                                   ' Main account 1 takes both accounts under it,
                                                   ' 10300010001 and 104. Each gets an opening line
                                                   ' plus its January lines: 1 + 2 for the customer and
                                                   ' 1 + 2 for cash, which is six rows.
                                                   aLedger.Account.SelectedValue = "1"
                                                   Show(aLedger, #1/1/2009#, #1/31/2009#)
                                                   Assert.Equal(6, aLedger.Report.Rows.Count)
                                                   aLedger.Close()
                                               End Sub)
        Assert.Equal({"General Ledger Reports"}, said)
        Assert.Equal({"10300010001 Customer One  2009-01-01 Opening Balance 0 0",
                      "10300010001 Customer One CI2009010001 2009-01-01 Invoice 500 0 Branch 01 Dept 01",
                      "10300010001 Customer One RV2009010001 2009-01-20 Receipt 0 300 Branch 01 Dept 01",
                      "104 Cash and Bank  2009-01-01 Opening Balance 1000 0",
                      "104 Cash and Bank RV2009010001 2009-01-20 Receipt 300 0 Branch 01 Dept 01",
                      "104 Cash and Bank JV2009010002 2009-01-31 Bank charges 0 40 Branch 01 Dept 01"}, LedgerLines())
    End Sub

    <Fact>
    Public Sub TrialBalanceGivesEachMainAccountTheFiguresOfItsAccountsAndBalances()
        Assert.Equal({"Trial Balance"}, Report(Form.TrialBalance, #1/1/2009#, #1/31/2009#))
        ' Assets open at 1000 from the December capital, take debits of 500 + 300 = 800 and
        ' credits of 300 + 40 = 340. Credit balances open negative, as Equity's -1000 shows.
        Assert.Equal({"1 Assets 1000 800 340", "2 Liabilities 0 0 200", "3 Equity -1000 0 0", "4 Income 0 0 500", "5 Expenses 0 240 0"}, TBLines())
        Assert.Equal({"10300010001 0 500 300", "104 1000 300 40", "20300010001 0 0 200", "301 -1000 0 0", "402 0 0 500", "503 0 200 0", "504 0 40 0"},
                     Lines(New NORLEVO.MyDatabaseDataSetTableAdapters.TB_REP_CLONETableAdapter().GetData()))
        ' OB + DEBIT - CREDIT over the main accounts gives 1460 - 200 - 1000 - 500 + 240 = 0, so
        ' the trial balance agrees. The sum comes back as a Long.
        Assert.Equal(0L, Scalar("SELECT SUM(OB + DEBIT - CREDIT) FROM TB_REP WHERE ACC_CODE IN ('1', '2', '3', '4', '5')"))
    End Sub

    <Fact>
    Public Sub ProfitLossGivesIncomeExpensesAndTheNetProfit()
        Assert.Equal({"Profit / Loss"}, Report(Form.ProfitLoss, #1/1/2009#, #1/31/2009#))
        ' The net profit is 500 income less 240 expenses, which is 260.
        Assert.Equal({"4 Income 500.00", "5 Expenses 240.00", " Net Profit 260.00"}, ReportLines())

        Report(Form.ProfitLoss, #1/20/2009#, #1/31/2009#)
        ' From 20 January, the invoice of the 1st and the repairs of the 15th fall outside the
        ' range, leaving only the 40 of bank charges. A loss is shown as a positive amount under
        ' its own label.
        Assert.Equal({"4 Income 0.00", "5 Expenses 40.00", " Net Loss 40.00"}, ReportLines())
    End Sub

    <Fact>
    Public Sub BalanceSheetPutsTheProfitUnderEquityAndItsTotalsAgree()
        Assert.Equal({"Balance Sheet"}, Report(Form.BalanceSheet, #1/31/2009#))
        ' Assets are 1000 + 800 - 340 = 1460, and 200 + 1000 + 260 gives the same 1460 on the
        ' other side, with the period's profit placed under equity.
        Assert.Equal({"1 Assets 1460.00", " Total Assets 1460.00", "2 Liabilities 200.00", "3 Equity 1000.00", " Profit / Loss 260.00", " Total Liabilities and Equity 1460.00"}, ReportLines())
    End Sub

    <Fact>
    Public Sub ExpensesGivesTheMainAccountsByBranchAndDepartmentAndEachBranchTotal()
        ' Once 503 is a main account, it gets its own line beside 5 Expenses, yet the branch 02
        ' total stays at 200 rather than 400.
        Scalar("UPDATE COA SET MAIN_ACC = 1 WHERE ACC_CODE = '503'")
        Assert.Equal({"Expenses"}, Report(Form.Expenses, #1/1/2009#, #1/31/2009#))
        Assert.Equal({"Branch 01 Dept 01 5 Expenses 40.00", "Branch 01 Total   40.00",
                      "Branch 02 Dept 02 5 Expenses 200.00", "Branch 02 Dept 02 503 Operating Expenses 200.00", "Branch 02 Total   200.00"}, ReportLines())
    End Sub

    <Fact>
    Public Sub AgeingGivesEachPartysOpenDocumentsByAge()
        Assert.Equal({"Customer Ageing"}, Report(Form.CustAgeing, #2/28/2009#))
        ' On 28 February, the invoice of 1 January, 200 open, falls in a later age column than the
        ' debit note of 10 February, 50 open.
        Assert.Equal({"10300010001 Customer One CI2009010001 01-Jan-2009 0.00 200.00 0.00 0.00 200.00",
                      "10300010001 Customer One DN2009020001 10-Feb-2009 50.00 0.00 0.00 0.00 50.00",
                      "10300010001 Customer One Total  50.00 200.00 0.00 0.00 250.00",
                      " Grand Total   50.00 200.00 0.00 0.00 250.00"}, ReportLines())

        Assert.Equal({"Supplier Ageing"}, Report(Form.SuppAgeing, #6/1/2009#))
        ' By 1 June, the supplier invoice of 15 January, with 120 still open after the payment,
        ' has moved to the last column.
        Assert.Equal({"20300010001 Supplier One SI2009010001 15-Jan-2009 0.00 0.00 0.00 120.00 120.00",
                      "20300010001 Supplier One Total  0.00 0.00 0.00 120.00 120.00",
                      " Grand Total   0.00 0.00 0.00 120.00 120.00"}, ReportLines())
    End Sub

    <Fact>
    Public Sub AMainAccountTakesEveryAccountUnderItAndAnotherOnlyItself()
        Dim Ledger103 = Sub(dialog As Form)
                            ' No posting uses account 103 itself, so while 103 is not a main
                            ' account its ledger is empty.
                            CType(dialog, NORLEVO.Ledger).Account.SelectedValue = "103"
                            Show(dialog, #1/1/2009#, #1/31/2009#)
                            dialog.Close()
                        End Sub
        ClickAnswering(Form.Ledger, Ledger103)
        Assert.Empty(LedgerLines())

        Scalar("UPDATE COA SET MAIN_ACC = 1 WHERE ACC_CODE = '103'")
        ClickAnswering(Form.Ledger, Ledger103)
        ' As a main account, 103 takes the customer's opening line, invoice and receipt, three
        ' lines in all.
        Assert.Equal(3, LedgerLines().Length)
        Assert.All(LedgerLines(), Sub(line) Assert.StartsWith("10300010001 Customer One", line))
        Report(Form.TrialBalance, #1/1/2009#, #1/31/2009#)
        Assert.Equal({"1 Assets 1000 800 340", "103 Customers 0 500 300"}, TBLines().Take(2))
    End Sub

    <Fact>
    Public Sub TheOpeningBalanceTakesAllBeforeTheStartDateAndThePeriodEndsOnItsLastDay()
        ClickAnswering(Form.Ledger, Sub(dialog)
                                        Dim aLedger = CType(dialog, NORLEVO.Ledger)
                                        aLedger.Account.SelectedValue = "104"
                                        Show(aLedger, #1/20/2009#, #1/30/2009#)
                                        ' The receipt dated on the start day belongs to the
                                        ' period, and the opening balance holds only what came
                                        ' before it, the 1000 of capital. An end of the 30th
                                        ' leaves out the bank charges of the 31st.
                                        Assert.Equal({"104 Cash and Bank  2009-01-20 Opening Balance 1000 0", "104 Cash and Bank RV2009010001 2009-01-20 Receipt 300 0 Branch 01 Dept 01"}, LedgerLines())
                                        Show(aLedger, #1/21/2009#, #1/31/2009#)
                                        ' From the 21st, cash opens at 1000 + 300 = 1300, and the
                                        ' charges of the 31st are included.
                                        Assert.Equal({"104 Cash and Bank  2009-01-21 Opening Balance 1300 0", "104 Cash and Bank JV2009010002 2009-01-31 Bank charges 0 40 Branch 01 Dept 01"}, LedgerLines())
                                        ' A credit balance opens on the credit side.
                                        aLedger.Account.SelectedValue = "3"
                                        Show(aLedger, #1/21/2009#, #1/31/2009#)
                                        Assert.Equal({"301 Capital  2009-01-21 Opening Balance 0 1000"}, LedgerLines())
                                        aLedger.Close()
                                    End Sub)
        Report(Form.TrialBalance, #1/21/2009#, #1/31/2009#)
        ' Opening balances before the 21st are 1000 + 500 + 300 - 300 = 1500 for assets, -200 for
        ' liabilities, -500 for income and 200 for expenses. Only the 40 of bank charges moves in
        ' the period.
        Assert.Equal({"1 Assets 1500 0 40", "2 Liabilities -200 0 0", "3 Equity -1000 0 0", "4 Income -500 0 0", "5 Expenses 200 40 0"}, TBLines())
    End Sub

    <Fact>
    Public Sub WhatIsMatchedByTheDateLeavesTheAgeing()
        ' The receipt matched against the invoice is dated after the 15th.
        Report(Form.CustAgeing, #1/15/2009#)
        ' The receipt of 20 January is not yet counted on the 15th, so the whole 500 is open and
        ' falls in the first column.
        Assert.Equal("10300010001 Customer One CI2009010001 01-Jan-2009 500.00 0.00 0.00 0.00 500.00", ReportLines()(0))

        ' A document matched in full is no longer open.
        Scalar("INSERT INTO CUST_MATCH VALUES('10300010001', 'RV2009010001', 'DN2009020001', 50)")
        Report(Form.CustAgeing, #2/28/2009#)
        Assert.Equal({"10300010001 Customer One CI2009010001 01-Jan-2009 0.00 200.00 0.00 0.00 200.00",
                      "10300010001 Customer One Total  0.00 200.00 0.00 0.00 200.00",
                      " Grand Total   0.00 200.00 0.00 0.00 200.00"}, ReportLines())
    End Sub

    <Fact>
    Public Sub ARangeEndingBeforeItsStartIsRefused()
        For Each aButton As Button In {Form.Ledger, Form.TrialBalance, Form.ProfitLoss, Form.Expenses}
            ' The second answer presses OK on the message that the refusal opens, and that message
            ' comes second in what was said, after the report's title.
            Dim said = ClickAnswering(aButton, Sub(dialog)
                                                   Show(dialog, #1/31/2009#, #1/1/2009#)
                                                   dialog.Close()
                                               End Sub, Dialogs.Press("OK"))
            Assert.Equal("The end date comes before the start date", said(1))
        Next
        ' No report ran on the fresh database, so every report table is still empty.
        Assert.Empty(LedgerLines())
        Assert.Empty(TBLines())
        Assert.Empty(ReportLines())
    End Sub
End Class
