''' <summary>
''' Matches a customer's receipts and credit notes against its invoices and debit notes
''' (CustomerSupplier = "Customer", CUST_MATCH), or a supplier's payments and debit notes against its
''' invoices and credit notes ("Supplier", SUPP_MATCH).
''' </summary>
Public Class CustSuppMatch
    Public CustomerSupplier As String

    ' The party's table and account group, and the matching table with its party column: AR, 103,
    ' CUST_MATCH and CUSTOMER, or AP, 203, SUPP_MATCH and SUPPLIER. Both matching tables name the
    ' debit document DR_DOC and the credit document CR_DOC.
    Dim PartyTable, PartyGroup, MatchTable, PartyColumn As String

    Private Sub CustSuppMatch_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Dim aDataAccess As DataAccess
        Dim Parties As New DataTable
        If CustomerSupplier = "Customer" Then
            Me.Text = "Match Customer Receipts and Credit Notes Against Customer Invoices and Debit Notes"
            PartyLabel.Text = "Customer"
            DebitLabel.Text = "Invoices and Debit Notes"
            CreditLabel.Text = "Receipts and Credit Notes"
            PartyTable = "AR"
            PartyGroup = "103"
            MatchTable = "CUST_MATCH"
            PartyColumn = "CUSTOMER"
        Else
            Me.Text = "Match Supplier Payments and Debit Notes Against Supplier Invoices and Credit Notes"
            PartyLabel.Text = "Supplier"
            DebitLabel.Text = "Payments and Debit Notes"
            CreditLabel.Text = "Invoices and Credit Notes"
            PartyTable = "AP"
            PartyGroup = "203"
            MatchTable = "SUPP_MATCH"
            PartyColumn = "SUPPLIER"
        End If

        ' The parties are the accounts of the group that have an AR (AP) row.
        aDataAccess = New DataAccess
        Parties.Load(aDataAccess.GetData("SELECT COA.ACC_CODE, COA.ACC_CODE + ' ' + COA.ACC_NAME AS PARTY_NAME FROM COA INNER JOIN " & PartyTable & " ON " & PartyTable & ".ACC_CODE = COA.ACC_CODE WHERE SUBSTRING(COA.ACC_CODE, 1, 3) = @group ORDER BY COA.ACC_CODE", New SqlCeParameter("@group", PartyGroup)))
        aDataAccess.Dispose()
        ' The members are set before the list, so that the first selection already gives the code.
        Party.DisplayMember = "PARTY_NAME"
        Party.ValueMember = "ACC_CODE"
        Party.DataSource = Parties
    End Sub

    Private Sub Party_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Party.SelectedIndexChanged
        ShowDocs()
    End Sub

    Private Sub ShowDocs()
        FillDocs(DebitDocs, "DEBIT", "DR_DOC")
        FillDocs(CreditDocs, "CREDIT", "CR_DOC")
    End Sub

    ' Lists the party's documents on one side of its account (Side is DEBIT or CREDIT, grouped by
    ' DOC_NO) with what is still unmatched: the amount less what the matching table's MatchColumn
    ' (DR_DOC or CR_DOC) already matched for it. A fully matched document leaves the list.
    Private Sub FillDocs(ByVal Docs As DataGridView, ByVal Side As String, ByVal MatchColumn As String)
        Dim aDataAccess As DataAccess
        Dim cDR As SqlCeDataReader
        Dim DocList As New DataTable
        Dim Unmatched As Decimal
        DocList.Columns.Add("Document", GetType(String))
        DocList.Columns.Add("Date", GetType(Date))
        DocList.Columns.Add("Unmatched", GetType(Decimal))

        aDataAccess = New DataAccess
        cDR = aDataAccess.GetData("SELECT D.DOC_NO, D.TRANS_DATE, D.AMOUNT, COALESCE(M.MATCHED, 0) FROM (SELECT DOC_NO, MIN(TRANS_DATE) AS TRANS_DATE, SUM(" & Side & ") AS AMOUNT FROM GL WHERE ACC_CODE = @party AND " & Side & " > 0 GROUP BY DOC_NO) D LEFT OUTER JOIN (SELECT " & MatchColumn & " AS DOC_NO, SUM(AMOUNT) AS MATCHED FROM " & MatchTable & " WHERE " & PartyColumn & " = @party GROUP BY " & MatchColumn & ") M ON M.DOC_NO = D.DOC_NO ORDER BY D.TRANS_DATE, D.DOC_NO", New SqlCeParameter("@party", Party.SelectedValue))
        Do While cDR.Read
            Unmatched = CDec(cDR.GetValue(2)) - CDec(cDR.GetValue(3))
            If Unmatched > 0 Then DocList.Rows.Add(cDR.GetValue(0), cDR.GetValue(1), Unmatched)
        Loop
        cDR.Close()
        aDataAccess.Dispose()

        Docs.DataSource = DocList
        Docs.Columns("Date").DefaultCellStyle.Format = "dd-MMM-yyyy"
        Docs.Columns("Unmatched").DefaultCellStyle.Format = "0.00"
    End Sub

    ' Match works once a document is picked on each side; the amount offered is the smaller
    ' unmatched amount.
    Private Sub Docs_CurrentCellChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles DebitDocs.CurrentCellChanged, CreditDocs.CurrentCellChanged
        MatchButton.Enabled = DebitDocs.CurrentRow IsNot Nothing And CreditDocs.CurrentRow IsNot Nothing
        If MatchButton.Enabled Then Amount.Text = Math.Min(UnmatchedOf(DebitDocs), UnmatchedOf(CreditDocs)).ToString("0.00")
    End Sub

    Private Function UnmatchedOf(ByVal Docs As DataGridView) As Decimal
        Return CDec(Docs.CurrentRow.Cells("Unmatched").Value)
    End Function

    Private Sub MatchButton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MatchButton.Click
        Dim MatchAmount As Decimal
        Dim DrDoc, CrDoc As String
        ' Text that is not a number counts as zero.
        Decimal.TryParse(Amount.Text, MatchAmount)
        If MatchAmount <= 0 Then
            MessageBox.Show("The amount must be more than zero", Application.ProductName, MessageBoxButtons.OK, MessageBoxIcon.Error)
        ElseIf MatchAmount > UnmatchedOf(DebitDocs) Or MatchAmount > UnmatchedOf(CreditDocs) Then
            MessageBox.Show("The amount is more than what is still unmatched of one of the documents", Application.ProductName, MessageBoxButtons.OK, MessageBoxIcon.Error)
        Else
            DrDoc = DebitDocs.CurrentRow.Cells("Document").Value
            CrDoc = CreditDocs.CurrentRow.Cells("Document").Value
            ' The two tables keep their columns in different orders: CUST_MATCH (CUSTOMER, CR_DOC,
            ' DR_DOC, AMOUNT), SUPP_MATCH (SUPPLIER, DR_DOC, CR_DOC, AMOUNT).
            If CustomerSupplier = "Customer" Then
                Call New MyDatabaseDataSetTableAdapters.CUST_MATCHTableAdapter().Insert(Party.SelectedValue, CrDoc, DrDoc, MatchAmount)
            Else
                Call New MyDatabaseDataSetTableAdapters.SUPP_MATCHTableAdapter().Insert(Party.SelectedValue, DrDoc, CrDoc, MatchAmount)
            End If
            ShowDocs()
        End If
    End Sub
End Class
