''' <summary>
''' Matching (CustSuppMatch): Cust. Cr > Dr writes CUST_MATCH, Supp. Dr > Cr writes SUPP_MATCH.
''' </summary>
Public Class MatchingTests
    Inherits ProgramTest

    Private ReadOnly Form As New NORLEVO.MainForm

    ' A customer (103...) or supplier (203...) account with its AR / AP row.
    Private Shared Sub Party(ByVal account As String, ByVal table As String)
        Dim db As New NORLEVO.DataAccess
        ' The account is not a main account (0), and the AR or AP row is filled with placeholder
        ' details and branch and department 01.
        db.ExecuteCommand("INSERT INTO COA VALUES('" & account & "', 'Party " & account & "', 0)")
        db.ExecuteCommand("INSERT INTO " & table & " VALUES('" & account & "', 'Address', 'Phone', 'Fax', 'Email', 'Post', 'Remarks', 30, '01', '01')")
        db.Dispose()
    End Sub

    ' A document's GL rows as MainForm.StressTest.vb writes them: the party line (SL_NO 1) on the debit side
    ' (debit > 0) or the credit side, the other account's line (SL_NO 2) against it.
    Private Shared Sub Document(ByVal account As String, ByVal doc As String, ByVal day As Date, ByVal debit As Decimal, ByVal credit As Decimal, ByVal other As String)
        Dim db As New NORLEVO.DataAccess
        ' The party's row gets the debit and credit as given.
        db.ExecuteCommand("INSERT INTO GL VALUES(@acc, @doc, 1, @day, 'Party', @dr, @cr, '01', '01')", New SqlCeParameter("@acc", account), New SqlCeParameter("@doc", doc), New SqlCeParameter("@day", day), New SqlCeParameter("@dr", debit), New SqlCeParameter("@cr", credit))
        ' The other account's row swaps the two, so the pair balances: for example, 1000 and 0
        ' give the party a debit of 1000 and the other account a credit of 1000.
        db.ExecuteCommand("INSERT INTO GL VALUES(@acc, @doc, 2, @day, 'Line', @dr, @cr, '01', '01')", New SqlCeParameter("@acc", other), New SqlCeParameter("@doc", doc), New SqlCeParameter("@day", day), New SqlCeParameter("@dr", credit), New SqlCeParameter("@cr", debit))
        db.Dispose()
    End Sub

    ' What a list shows: document and unmatched amount, one string a row.
    Private Shared Function Listed(ByVal docs As DataGridView) As String()
        ' Each amount is formatted with two decimals, so 600 reads "600.00".
        Return docs.Rows.Cast(Of DataGridViewRow)().Select(Function(r) CStr(r.Cells("Document").Value) & " " & CDec(r.Cells("Unmatched").Value).ToString("0.00")).ToArray()
    End Function

    Private Shared Sub Pick(ByVal docs As DataGridView, ByVal doc As String)
        ' The document's row becomes current through its first cell, which is how the form learns
        ' which document is picked.
        docs.CurrentCell = docs.Rows.Cast(Of DataGridViewRow)().First(Function(r) CStr(r.Cells("Document").Value) = doc).Cells(0)
    End Sub

    Private Shared Function Matches(ByVal table As String) As String()
        Dim db As New NORLEVO.DataAccess
        Dim rows As New List(Of String)
        Dim reader As SqlCeDataReader = db.GetData("SELECT * FROM " & table)
        Do While reader.Read
            ' The first four columns are joined in table order, with the fourth as an amount to
            ' two decimals, giving strings such as "10300010001 RV2009020001 CI2009010001 400.00".
            rows.Add(reader.GetValue(0) & " " & reader.GetValue(1) & " " & reader.GetValue(2) & " " & CDec(reader.GetValue(3)).ToString("0.00"))
        Loop
        db.Dispose()
        Return rows.ToArray()
    End Function

    <Fact>
    Public Sub CustomerMatchesAReceiptAgainstAnInvoice()
        Party("10300010001", "AR")
        Party("20300010001", "AP")
        ' A main account under the customer prefix is added so the test can check that it stays
        ' out of the party list.
        Call New NORLEVO.MyDatabaseDataSetTableAdapters.COATableAdapter().Insert("1030002", "AR - Group 2", True)
        Document("10300010001", "CI2009010001", #1/5/2009#, 1000, 0, "402")
        Document("10300010001", "DN2009010001", #1/7/2009#, 200, 0, "403")
        Document("10300010001", "RV2009020001", #2/3/2009#, 0, 400, "104")
        LogIn(Form, "ADMIN", "PASSWORD")

        Dim said = ClickAnswering(Form.CustomerMatching, Sub(dialog)
                                                             Dim match = CType(dialog, NORLEVO.CustSuppMatch)
                                                             ' Only the customer account is offered: neither the
                                                             ' supplier nor the main account 1030002 is listed.
                                                             Assert.Equal({"10300010001"}, CType(match.Party.DataSource, DataTable).Rows.Cast(Of DataRow)().Select(Function(r) CStr(r("ACC_CODE"))))
                                                             ' Documents where the party is debited, CI and DN,
                                                             ' go to the debit list at their full amounts.
                                                             Assert.Equal({"CI2009010001 1000.00", "DN2009010001 200.00"}, Listed(match.DebitDocs))
                                                             Assert.Equal({"RV2009020001 400.00"}, Listed(match.CreditDocs))
                                                             Pick(match.DebitDocs, "CI2009010001")
                                                             ' The proposed amount is 400.00, which here is the
                                                             ' smaller of CI's 1000 and RV's 400 still unmatched.
                                                             Assert.Equal("400.00", match.Amount.Text)
                                                             Click(match.MatchButton)
                                                             ' After matching 400, CI shows 1000 − 400 = 600
                                                             ' still unmatched, and RV, now fully matched, leaves
                                                             ' the credit list.
                                                             Assert.Equal({"CI2009010001 600.00", "DN2009010001 200.00"}, Listed(match.DebitDocs))
                                                             Assert.Empty(Listed(match.CreditDocs))
                                                             match.Close()
                                                         End Sub)

        Assert.Equal({"Match Customer Receipts and Credit Notes Against Customer Invoices and Debit Notes"}, said)
        ' The match is saved as the party, the receipt, the invoice and the amount.
        Assert.Equal({"10300010001 RV2009020001 CI2009010001 400.00"}, Matches("CUST_MATCH"))
    End Sub

    <Fact>
    Public Sub SupplierMatchesPartOfAPaymentAgainstAnInvoice()
        Party("20300010001", "AP")
        ' The supplier invoice credits the party with 500, and the payment debits it with 300.
        Document("20300010001", "SI2009010001", #1/5/2009#, 0, 500, "502")
        Document("20300010001", "PV2009040001", #4/5/2009#, 300, 0, "104")
        LogIn(Form, "ADMIN", "PASSWORD")

        Dim said = ClickAnswering(Form.SupplierMatching, Sub(dialog)
                                                             Dim match = CType(dialog, NORLEVO.CustSuppMatch)
                                                             ' The proposal is 300.00, the smaller of PV's 300
                                                             ' and SI's 500.
                                                             Assert.Equal("300.00", match.Amount.Text)
                                                             match.Amount.Text = "120"
                                                             Click(match.MatchButton)
                                                             ' Matching 120 leaves PV with 300 − 120 = 180 and SI
                                                             ' with 500 − 120 = 380, and both stay listed.
                                                             Assert.Equal({"PV2009040001 180.00"}, Listed(match.DebitDocs))
                                                             Assert.Equal({"SI2009010001 380.00"}, Listed(match.CreditDocs))
                                                             match.Close()
                                                         End Sub)

        Assert.Equal({"Match Supplier Payments and Debit Notes Against Supplier Invoices and Credit Notes"}, said)
        ' The supplier's match names the payment before the invoice, as the customer's names the
        ' receipt first.
        Assert.Equal({"20300010001 PV2009040001 SI2009010001 120.00"}, Matches("SUPP_MATCH"))
    End Sub

    <Fact>
    Public Sub EarlierMatchesCountAndFullyMatchedDocumentsAreNotListed()
        Party("10300010001", "AR")
        Document("10300010001", "CI2009010001", #1/5/2009#, 1000, 0, "402")
        Document("10300010001", "CI2009010002", #1/6/2009#, 100.1D, 0, "402")
        Document("10300010001", "RV2009020001", #2/3/2009#, 0, 1000, "104")
        Document("10300010001", "CN2009020001", #2/4/2009#, 0, 50.1D, "402")
        Dim matches As New NORLEVO.MyDatabaseDataSetTableAdapters.CUST_MATCHTableAdapter
        ' The earlier matches are stored before the form opens, so the lists must subtract them.
        matches.Insert("10300010001", "RV2009020001", "CI2009010001", 1000)
        matches.Insert("10300010001", "CN2009020001", "CI2009010002", 40.05D)
        LogIn(Form, "ADMIN", "PASSWORD")

        ClickAnswering(Form.CustomerMatching, Sub(dialog)
                                                  Dim match = CType(dialog, NORLEVO.CustSuppMatch)
                                                  ' CI2009010001 is fully matched by RV's 1000, so
                                                  ' neither is listed, and CI2009010002 shows 100.10 −
                                                  ' 40.05 = 60.05.
                                                  Assert.Equal({"CI2009010002 60.05"}, Listed(match.DebitDocs))
                                                  ' CN shows 50.10 − 40.05 = 10.05.
                                                  Assert.Equal({"CN2009020001 10.05"}, Listed(match.CreditDocs))
                                                  match.Close()
                                              End Sub)
    End Sub

    <Fact>
    Public Sub ReturnAfterPickingAPartySavesNoMatch()
        Party("10300010001", "AR")
        Document("10300010001", "CI2009010001", #1/5/2009#, 100, 0, "402")
        Document("10300010001", "CN2009020001", #2/4/2009#, 0, 40, "402")
        LogIn(Form, "ADMIN", "PASSWORD")

        ClickAnswering(Form.CustomerMatching, Sub(dialog)
                                                  Dim match = CType(dialog, NORLEVO.CustSuppMatch)
                                                  match.Party.Focus()
                                                  match.Party.SelectedValue = "10300010001"
                                                  ' ProcessDialogKey is not public, so it is called
                                                  ' through reflection to press Return on the party
                                                  ' box as the keyboard would.
                                                  GetType(Control).GetMethod("ProcessDialogKey", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).Invoke(match.Party, {Keys.Return})
                                                  match.Close()
                                              End Sub)
        ' Pressing Return after picking the party writes no match.
        Assert.Equal(0L, Scalar("SELECT COUNT(*) FROM CUST_MATCH"))
    End Sub

    <Fact>
    Public Sub AnAmountOverEitherUnmatchedAmountOrZeroIsRefused()
        Party("10300010001", "AR")
        Document("10300010001", "CI2009010001", #1/5/2009#, 300, 0, "402")
        Document("10300010001", "RV2009020001", #2/3/2009#, 0, 500, "104")
        Document("10300010001", "CN2009020001", #2/4/2009#, 0, 100, "402")
        LogIn(Form, "ADMIN", "PASSWORD")

        Dim said = ClickAnswering(Form.CustomerMatching, Sub(dialog)
                                                             Dim match = CType(dialog, NORLEVO.CustSuppMatch)
                                                             ' The only debit document is CI with 300, so 300.01
                                                             ' exceeds it even though RV still has 500.
                                                             Pick(match.CreditDocs, "RV2009020001")
                                                             match.Amount.Text = "300.01"
                                                             Click(match.MatchButton)
                                                             Pick(match.CreditDocs, "CN2009020001")
                                                             ' 150 is within CI's 300 but over CN's 100, so it is
                                                             ' refused as well.
                                                             match.Amount.Text = "150"
                                                             Click(match.MatchButton)
                                                             match.Amount.Text = "0"
                                                             Click(match.MatchButton)
                                                             match.Close()
                                                         End Sub, Dialogs.Press("OK"), Dialogs.Press("OK"), Dialogs.Press("OK"))

        ' Skip(1) drops the title, leaving the three refusals in order.
        Assert.Equal({"The amount is more than what is still unmatched of one of the documents", "The amount is more than what is still unmatched of one of the documents", "The amount must be more than zero"}, said.Skip(1))
        ' None of the three attempts wrote a match.
        Assert.Equal(0L, Scalar("SELECT COUNT(*) FROM CUST_MATCH"))
    End Sub
End Class
