''' <summary>
''' Builds the customer or supplier ageing report into ReportDetails and shows it. CustomerSupplier,
''' set before the form loads, picks AR, CUST_MATCH and customer documents for "Customer", and AP,
''' SUPP_MATCH and supplier documents otherwise. ShowReport_Click works through each party account
''' and its documents and hands each open amount to AgeLine. AgeLine writes the line and rolls the
''' figures into the account total, and each account total is rolled into the grand total.
''' </summary>
Public Class Ageing
    Public CustomerSupplier As String

    Private Sub Ageing_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Me.Text = CustomerSupplier & " Ageing"
    End Sub

    ' At the date, each customer's (AR) open invoices and debit notes or each supplier's (AP) open
    ' invoices and credit notes: the document's amount less what CUST_MATCH / SUPP_MATCH matched
    ' against it with documents dated by then, aged from its date into 0-30, 31-60, 61-90 and over
    ' 90 days; then a total line per account and one for all.
    Private Sub ShowReport_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ShowReport.Click
        Dim aDataAccess As New DataAccess
        Dim Parties, Matches, Party, MatchedDoc, OtherDoc, Side, DocTypes As String
        Dim Figures(4), AccountTotal(4), GrandTotal(4) As Decimal
        Dim Days As Integer
        ' Any value other than "Customer" takes the supplier branch. Side makes the party's own
        ' documents come out positive: a customer invoice is a debit, and a supplier invoice is a
        ' credit.
        If CustomerSupplier = "Customer" Then
            Parties = "AR" : Matches = "CUST_MATCH" : Party = "CUSTOMER" : MatchedDoc = "DR_DOC" : OtherDoc = "CR_DOC"
            Side = "DEBIT - CREDIT" : DocTypes = "'CI', 'DN'"
        Else
            Parties = "AP" : Matches = "SUPP_MATCH" : Party = "SUPPLIER" : MatchedDoc = "CR_DOC" : OtherDoc = "DR_DOC"
            Side = "CREDIT - DEBIT" : DocTypes = "'SI', 'CN'"
        End If
        aDataAccess.ExecuteCommand("DELETE ReportDetails")
        For Each Account As Object() In Rows(aDataAccess, "SELECT P.ACC_CODE, C.ACC_NAME FROM " & Parties & " P LEFT JOIN COA C ON C.ACC_CODE = P.ACC_CODE ORDER BY P.ACC_CODE")
            ' The arrays are declared with upper bound 4, so each holds five slots: the four ages
            ' and the total.
            Array.Clear(AccountTotal, 0, 5)
            For Each Document As Object() In Rows(aDataAccess, "SELECT DOC_NO, TRANS_DATE, SUM(" & Side & ") FROM GL WHERE ACC_CODE = @account AND SUBSTRING(DOC_NO, 1, 2) IN (" & DocTypes & ") " & _
                    "AND TRANS_DATE <= @date GROUP BY DOC_NO, TRANS_DATE ORDER BY TRANS_DATE, DOC_NO", New SqlCeParameter("@account", Account(0)), New SqlCeParameter("@date", AtDate.Value.Date))
                Array.Clear(Figures, 0, 5)
                ' The open amount is the document's net for this account less the matches whose
                ' other document has a GL line dated by the report date. For example, an invoice
                ' of 500 with 200 matched leaves 300.
                Figures(4) = CDec(Document(2)) - CDec(aDataAccess.GetScalar("SELECT COALESCE(SUM(AMOUNT), 0) FROM " & Matches & " WHERE " & Party & " = @account AND " & MatchedDoc & " = @doc " & _
                    "AND " & OtherDoc & " IN (SELECT DOC_NO FROM GL WHERE TRANS_DATE <= @date)", New SqlCeParameter("@account", Account(0)), New SqlCeParameter("@doc", Document(0)), New SqlCeParameter("@date", AtDate.Value.Date)))
                If Figures(4) > 0 Then
                    ' This counts whole days from the document date to the report date. For
                    ' example, 15 Jan to 31 Mar is 75 days, so the 300 goes to the 61-90 slot. A
                    ' document dated on the report date is 0 days old.
                    Days = (AtDate.Value.Date - CDate(Document(1))).Days
                    Select Case Days
                        Case Is <= 30
                            Figures(0) = Figures(4)
                        Case Is <= 60
                            Figures(1) = Figures(4)
                        Case Is <= 90
                            Figures(2) = Figures(4)
                        Case Else
                            Figures(3) = Figures(4)
                    End Select
                    AgeLine(Account(0).ToString(), Account(1).ToString(), Document(0).ToString(), CDate(Document(1)).ToString("dd-MMM-yyyy"), Figures, AccountTotal)
                End If
            Next
            ' An account with nothing open gets no total line. The account's total is added into
            ' GrandTotal here.
            If AccountTotal(4) <> 0 Then AgeLine(Account(0).ToString(), Account(1).ToString(), "Total", "", AccountTotal, GrandTotal)
        Next
        ' Passing Nothing writes the grand total without adding it anywhere.
        AgeLine("", "Grand Total", "", "", GrandTotal, Nothing)
        aDataAccess.Dispose()
        Me.ReportDetailsTableAdapter.Fill(Me.MyDatabaseDataSet.ReportDetails)
    End Sub

    ' A line of the four ages and their total; the figures are added to Total where there is one.
    Private Sub AgeLine(ByVal AccCode As String, ByVal AccName As String, ByVal DocNo As String, ByVal DocDate As String, ByVal Figures() As Decimal, ByVal Total() As Decimal)
        Dim i As Integer
        AddLine(AccCode, AccName, DocNo, DocDate, Amount(Figures(0)), Amount(Figures(1)), Amount(Figures(2)), Amount(Figures(3)), Amount(Figures(4)))
        If Total IsNot Nothing Then
            For i = 0 To 4
                Total(i) += Figures(i)
            Next
        End If
    End Sub
End Class
