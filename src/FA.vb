''' <summary>
''' The fixed assets (FA) with their names. A new asset gets its FA row, its COA accounts and its
''' postings: the procurement and, when it depreciates, each month's depreciation. A saved asset's
''' disposal date and sale price can be set.
''' </summary>
Public Class FA

    Private Sub FA_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ShowList(ListOf("SELECT FA.ACC_CODE, COA.ACC_NAME, FA.PURCHASE_DATE, FA.PURCHASE_PRICE, FA.LIFE_MONTHS, FA.BRANCH, FA.DEPT, FA.DEPRECIATE, FA.DISPOSAL_DATE, FA.SALE_PRICE FROM FA LEFT JOIN COA ON COA.ACC_CODE = FA.ACC_CODE"), _
                 "FA", {"DISPOSAL_DATE", "SALE_PRICE"}, _
                 "Code", "Name", "Purchase Date", "Purchase Price", "Life (Months)", "Branch", "Department", "Depreciate", "Disposal Date", "Sale Price")
        ' The name is made from the code when the asset is saved.
        Grid.Columns(1).ReadOnly = True
    End Sub

    Protected Overrides Sub InsertRow(ByVal aRow As DataRow)
        Dim Accounts As New MyDatabaseDataSetTableAdapters.COATableAdapter
        Dim Code As String = CStr(aRow("ACC_CODE"))
        Dim Depreciate As Boolean = aRow("DEPRECIATE").Equals(True)
        Dim DepMonths As Integer = 0
        Call New MyDatabaseDataSetTableAdapters.FATableAdapter().Insert(Code, CDate(aRow("PURCHASE_DATE")), CDec(aRow("PURCHASE_PRICE")), CShort(aRow("LIFE_MONTHS")), CStr(Field(aRow, "BRANCH")), CStr(Field(aRow, "DEPT")), CType(Field(aRow, "DISPOSAL_DATE"), Date?), CType(Field(aRow, "SALE_PRICE"), Decimal?), Depreciate)
        ' The asset's account and its 102 / 201 / 401 / 501 sister accounts, named as the stress
        ' test names them (MainForm.StressTest.vb).
        Accounts.Insert(Code, "ASSET " & Code, False)
        Accounts.Insert("102" & Code.Substring(3), "Acc. Dep. ASSET " & Code, False)
        Accounts.Insert("201" & Code.Substring(3), "FA Cost ASSET " & Code, False)
        Accounts.Insert("401" & Code.Substring(3), "FA Income ASSET " & Code, False)
        Accounts.Insert("501" & Code.Substring(3), "FA Dep. Expense ASSET " & Code, False)
        ' A non-depreciating asset posts its procurement alone.
        If Depreciate Then DepMonths = CInt(aRow("LIFE_MONTHS"))
        CType(Application.OpenForms("MainForm"), MainForm).AddDepEntries(Code, CDate(aRow("PURCHASE_DATE")), CInt(aRow("PURCHASE_PRICE")), DepMonths)
    End Sub
End Class
