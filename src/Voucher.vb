''' <summary>
''' Enters one document and posts it: the form that CI, SI, DNCN, RV, PV and JV inherit, each giving
''' only its two-letter prefix. The prefix picks the party accounts, the side the party takes and
''' the tables the document goes in.
''' </summary>
Public Class Voucher

    ' "Dr" when the party is debited with the document's total, "Cr" when it is credited; empty for
    ' a JV, which has no party.
    Private PartySide As String = ""

    ' CI SI DN CN RV PV or JV: each document's form gives its own.
    Protected Overridable Function Prefix() As String
        Return ""
    End Function

    Private Sub Voucher_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Dim Customers, Suppliers As Boolean
        ' Customers are accounts under 103 with an AR row, suppliers accounts under 203 with an AP
        ' row. A DN or a CN takes either.
        Select Case Prefix()
            Case "CI", "RV"
                Customers = True
                PartyLabel.Text = "Customer"
            Case "SI", "PV"
                Suppliers = True
                PartyLabel.Text = "Supplier"
            Case "DN", "CN"
                Customers = True
                Suppliers = True
        End Select
        ' The lines take the side the party does not; a JV's lines take either.
        Select Case Prefix()
            Case "CI", "DN", "PV"
                PartySide = "Dr"
            Case "SI", "CN", "RV"
                PartySide = "Cr"
        End Select
        PartyLabel.Visible = PartySide <> ""
        Party.Visible = PartySide <> ""
        LineDebit.Visible = PartySide <> "Dr"
        LineCredit.Visible = PartySide <> "Cr"

        Dim aDataAccess As New DataAccess
        Dim Parties As New DataTable
        Parties.Load(aDataAccess.GetData("SELECT ACC_CODE, ACC_CODE + ' ' + ACC_NAME AS ACC_TEXT FROM COA WHERE (SUBSTRING(ACC_CODE, 1, 3) = '103' AND ACC_CODE IN (SELECT ACC_CODE FROM AR) AND @customers = 1) OR (SUBSTRING(ACC_CODE, 1, 3) = '203' AND ACC_CODE IN (SELECT ACC_CODE FROM AP) AND @suppliers = 1)", New SqlCeParameter("@customers", IIf(Customers, 1, 0)), New SqlCeParameter("@suppliers", IIf(Suppliers, 1, 0))))
        aDataAccess.Dispose()
        Fill(Party, Parties)
        ' The party is chosen each time: none is taken for granted.
        Party.SelectedIndex = -1
        ' The document's and the lines' lists each get their own view of one read of the table.
        Dim Branches As DataTable = New MyDatabaseDataSetTableAdapters.BRANCHTableAdapter().GetData()
        Dim Depts As DataTable = New MyDatabaseDataSetTableAdapters.DEPTTableAdapter().GetData()
        Fill(Branch, Branches)
        Fill(Dept, Depts)
        Fill(LineAccount, New MyDatabaseDataSetTableAdapters.COATableAdapter().GetData())
        Fill(LineBranch, Branches)
        Fill(LineDept, Depts)
        ' The grid's new row was made before the columns had their lists: made again, it has them.
        Lines.AllowUserToAddRows = False
        Lines.AllowUserToAddRows = True
    End Sub

    ' The first column of the table (the code) is the value, the second what is shown; the list
    ' goes in order of code.
    Private Shared Sub Fill(ByVal aCombo As ComboBox, ByVal aTable As DataTable)
        aCombo.DataSource = New DataView(aTable, "", aTable.Columns(0).ColumnName, DataViewRowState.CurrentRows)
        aCombo.ValueMember = aTable.Columns(0).ColumnName
        aCombo.DisplayMember = aTable.Columns(1).ColumnName
    End Sub

    ' A grid column shows the codes themselves: Mono's combo cell keeps the text it shows as its
    ' value.
    Private Shared Sub Fill(ByVal aColumn As DataGridViewComboBoxColumn, ByVal aTable As DataTable)
        aColumn.DataSource = New DataView(aTable, "", aTable.Columns(0).ColumnName, DataViewRowState.CurrentRows)
        aColumn.ValueMember = aTable.Columns(0).ColumnName
        aColumn.DisplayMember = aTable.Columns(0).ColumnName
    End Sub

    ' The cell's value as text, or Otherwise where it is empty.
    Private Shared Function CellText(ByVal aRow As DataGridViewRow, ByVal aColumn As DataGridViewColumn, ByVal Otherwise As String) As String
        CellText = Convert.ToString(aRow.Cells(aColumn.Index).Value)
        If CellText = "" Then CellText = Otherwise
    End Function

    ' The line's amount in that column, to the cent as the tables keep it. The column the lines
    ' do not take is hidden and counts nothing.
    Private Shared Function Amount(ByVal aRow As DataGridViewRow, ByVal aColumn As DataGridViewColumn) As Decimal
        If aColumn.Visible AndAlso IsNumeric(aRow.Cells(aColumn.Index).Value) Then Return Math.Round(CDec(aRow.Cells(aColumn.Index).Value), 2)
        Return 0
    End Function

    Private Sub SaveButton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles SaveButton.Click
        Dim Entered As New List(Of DataGridViewRow)
        Dim TotalDebit, TotalCredit As Decimal
        Dim Refusal As String = ""
        ' A line is a row with an account.
        For Each aRow As DataGridViewRow In Lines.Rows
            If CellText(aRow, LineAccount, "") <> "" Then
                Entered.Add(aRow)
                TotalDebit += Amount(aRow, LineDebit)
                TotalCredit += Amount(aRow, LineCredit)
            End If
        Next
        ' A refused document writes nothing. A party's document balances by its party line; a JV
        ' must balance by its own lines.
        If Entered.Count = 0 Then
            Refusal = "Please enter the document's lines"
        ElseIf PartySide <> "" And Party.SelectedIndex < 0 Then
            Refusal = "Please choose the " & PartyLabel.Text.ToLower()
        ElseIf PartySide = "" And TotalDebit <> TotalCredit Then
            Refusal = "Total debits must equal total credits"
        End If
        If Refusal <> "" Then
            MessageBox.Show(Refusal, Application.ProductName, MessageBoxButtons.OK, MessageBoxIcon.Error)
        Else
            Post(Entered, TotalDebit, TotalCredit)
        End If
    End Sub

    ' Numbers the document and writes its master row, its detail rows and its GL rows, then clears
    ' the form for the next document; the date, branch and department stay.
    Private Sub Post(ByVal Entered As List(Of DataGridViewRow), ByVal TotalDebit As Decimal, ByVal TotalCredit As Decimal)
        Dim aDataAccess As New DataAccess
        Dim SubSeq As Object
        Dim DocDay As Date = DocDate.Value.Date
        Dim DocNo As String = Prefix() & DocDay.Year.ToString("0000") & DocDay.Month.ToString("00")
        ' As AddDepEntries numbers: one more than the highest number in GL with the same prefix,
        ' year and month, or 1 when the month has none yet.
        SubSeq = aDataAccess.GetScalar("SELECT MAX(DOC_NO) FROM GL WHERE SUBSTRING(DOC_NO, 1, 8) = @prefix", New SqlCeParameter("@prefix", DocNo))
        aDataAccess.Dispose()
        If IsDBNull(SubSeq) Then
            SubSeq = 1
        Else
            SubSeq = Val(CStr(SubSeq).Substring(8)) + 1
        End If
        DocNo &= CInt(SubSeq).ToString("0000")

        Dim PartyCode As String = CStr(Party.SelectedValue)
        Dim aBranch As String = CStr(Branch.SelectedValue)
        Dim aDept As String = CStr(Dept.SelectedValue)
        Dim GL As New MyDatabaseDataSetTableAdapters.GLTableAdapter
        Dim SlNo As Short = 1
        InsertMaster(DocNo, DocDay, PartyCode, aBranch, aDept)
        ' SL_NO 1 is the party's line with the lines' total on the other side; the lines follow
        ' from 2. A JV's lines start at 1.
        If PartySide <> "" Then
            GL.Insert(PartyCode, DocNo, SlNo, DocDay, Narration.Text, TotalCredit, TotalDebit, aBranch, aDept)
            SlNo = 2
        End If
        For Each aRow As DataGridViewRow In Entered
            ' A line without its own branch or department takes the document's.
            Dim AccCode As String = CellText(aRow, LineAccount, "")
            Dim TransDesc As String = CellText(aRow, LineDesc, "")
            Dim LineBranchCode As String = CellText(aRow, LineBranch, aBranch)
            Dim LineDeptCode As String = CellText(aRow, LineDept, aDept)
            InsertDetail(DocNo, SlNo, AccCode, TransDesc, Amount(aRow, LineDebit), Amount(aRow, LineCredit), LineBranchCode, LineDeptCode)
            GL.Insert(AccCode, DocNo, SlNo, DocDay, TransDesc, Amount(aRow, LineDebit), Amount(aRow, LineCredit), LineBranchCode, LineDeptCode)
            SlNo += 1
        Next

        MessageBox.Show("Saved as " & DocNo, Application.ProductName, MessageBoxButtons.OK, MessageBoxIcon.Information)
        Narration.Text = ""
        Party.SelectedIndex = -1
        Lines.Rows.Clear()
    End Sub

    ' The master row in the document's own table; the party goes in its CUSTOMER, SUPPLIER,
    ' DR_ACCOUNT or CR_ACCOUNT column.
    Private Sub InsertMaster(ByVal DocNo As String, ByVal DocDay As Date, ByVal PartyCode As String, ByVal aBranch As String, ByVal aDept As String)
        Select Case Prefix()
            Case "CI"
                Call New MyDatabaseDataSetTableAdapters.CI_MASTERTableAdapter().Insert(DocNo, DocDay, Narration.Text, PartyCode, aBranch, aDept)
            Case "SI"
                Call New MyDatabaseDataSetTableAdapters.SI_MASTERTableAdapter().Insert(DocNo, DocDay, Narration.Text, PartyCode, aBranch, aDept)
            Case "DN"
                Call New MyDatabaseDataSetTableAdapters.DN_MASTERTableAdapter().Insert(DocNo, DocDay, Narration.Text, PartyCode, aBranch, aDept)
            Case "CN"
                Call New MyDatabaseDataSetTableAdapters.CN_MASTERTableAdapter().Insert(DocNo, DocDay, Narration.Text, PartyCode, aBranch, aDept)
            Case "RV"
                Call New MyDatabaseDataSetTableAdapters.RV_MASTERTableAdapter().Insert(DocNo, DocDay, Narration.Text, PartyCode, aBranch, aDept)
            Case "PV"
                Call New MyDatabaseDataSetTableAdapters.PV_MASTERTableAdapter().Insert(DocNo, DocDay, Narration.Text, PartyCode, aBranch, aDept)
            Case "JV"
                Call New MyDatabaseDataSetTableAdapters.JV_MASTERTableAdapter().Insert(DocNo, DocDay, Narration.Text)
        End Select
    End Sub

    ' A detail row in the document's own table. A party's document keeps one amount, on the side
    ' its lines take (the other is 0); a JV keeps both.
    Private Sub InsertDetail(ByVal DocNo As String, ByVal SlNo As Short, ByVal AccCode As String, ByVal TransDesc As String, ByVal Debit As Decimal, ByVal Credit As Decimal, ByVal aBranch As String, ByVal aDept As String)
        Select Case Prefix()
            Case "CI"
                Call New MyDatabaseDataSetTableAdapters.CI_DETAILSTableAdapter().Insert(DocNo, SlNo, AccCode, TransDesc, Credit, aBranch, aDept)
            Case "SI"
                Call New MyDatabaseDataSetTableAdapters.SI_DETAILSTableAdapter().Insert(DocNo, SlNo, AccCode, TransDesc, Debit, aBranch, aDept)
            Case "DN"
                Call New MyDatabaseDataSetTableAdapters.DN_DETAILSTableAdapter().Insert(DocNo, SlNo, AccCode, TransDesc, Credit, aBranch, aDept)
            Case "CN"
                Call New MyDatabaseDataSetTableAdapters.CN_DETAILSTableAdapter().Insert(DocNo, SlNo, AccCode, TransDesc, Debit, aBranch, aDept)
            Case "RV"
                Call New MyDatabaseDataSetTableAdapters.RV_DETAILSTableAdapter().Insert(DocNo, SlNo, AccCode, TransDesc, Debit, aBranch, aDept)
            Case "PV"
                Call New MyDatabaseDataSetTableAdapters.PV_DETAILSTableAdapter().Insert(DocNo, SlNo, AccCode, TransDesc, Credit, aBranch, aDept)
            Case "JV"
                Call New MyDatabaseDataSetTableAdapters.JV_DETAILSTableAdapter().Insert(DocNo, SlNo, AccCode, TransDesc, Debit, Credit, aBranch, aDept)
        End Select
    End Sub

End Class
