''' <summary>
''' The master data forms, each opened from MainForm after ADMIN's login: Branches, Departments,
''' Users, COA, AR / AP, FA and Company Info.
''' </summary>
Public Class MasterDataTests
    Inherits ProgramTest

    ''' <summary>
    ''' xUnit builds a new instance of the class for each test, so every test drives its own
    ''' MainForm and none shares one with another.
    ''' </summary>
    Private ReadOnly Form As New NORLEVO.MainForm

    <Fact>
    Public Sub BranchesAddsChangesAndDeletesBranches()
        ' The table name goes into the helper's SQL unquoted, so it must be the real table behind
        ' the list the button opens.
        AddChangeDeleteAndReopen(Form.Branches, "BRANCH")
    End Sub

    <Fact>
    Public Sub DepartmentsAddsChangesAndDeletesDepartments()
        AddChangeDeleteAndReopen(Form.Departments, "DEPT")
    End Sub

    <Fact>
    Public Sub ANewRowWithoutACodeIsRefused()
        ' LogIn comes before the button is clicked, because the master data forms are opened from
        ' MainForm after ADMIN has logged in.
        LogIn(Form, "ADMIN", "PASSWORD")
        ' Dialogs.Press("OK") answers the refusal's message box, so said holds the form's title
        ' and then that message.
        Dim said = ClickAnswering(Form.Branches, Sub(dialog)
                                                     Dim list = CType(dialog, NORLEVO.Branches)
                                                     ' Nothing leaves the code cell empty, and the name
                                                     ' cell gets the text.
                                                     AddRow(list, Nothing, "No code")
                                                     Click(list.Save)
                                                     ' The refusal leaves the form open, so the close
                                                     ' must be clicked here for the dialog to end.
                                                     Assert.True(list.Visible)
                                                     Click(list.CloseForm)
                                                 End Sub, Dialogs.Press("OK"))
        Assert.Equal({"Branches", "A new row needs a code"}, said)
        ' Only the existing row 01 is counted, so the save wrote nothing when it refused the row.
        Assert.Equal(1L, Scalar("SELECT COUNT(*) FROM BRANCH"))
    End Sub

    <Fact>
    Public Sub UsersAddsAUserWhoCanLogInAndChangesAndDeletesUsers()
        ' CLERK is written through the table adapter before login, so the list opens with it
        ' already there to be deleted.
        Call New NORLEVO.MyDatabaseDataSetTableAdapters.USERTableAdapter().Insert("CLERK", "A Clerk", "SECRET")
        LogIn(Form, "ADMIN", "PASSWORD")
        Dim said = ClickAnswering(Form.Users, Sub(dialog)
                                                  Dim list = CType(dialog, NORLEVO.Users)
                                                  ' Only the User and Name columns are visible, so the
                                                  ' third value stored for a user, inserted above for
                                                  ' CLERK, never shows in the grid.
                                                  Assert.Equal({"User", "Name"}, list.Grid.Columns.Cast(Of DataGridViewColumn)().Where(Function(c) c.Visible).Select(Function(c) c.HeaderText))
                                                  AddRow(list, "AUDITOR", "An Auditor")
                                                  RowOf(list, "ADMIN").Cells(1).Value = "The Administrator"
                                                  Delete(list, "CLERK")
                                                  Click(list.Save)
                                              End Sub, Dialogs.Type("AUDITPW"))
        Assert.Equal({"Users", "Enter the password for AUDITOR"}, said)
        Assert.Equal("The Administrator", Scalar("SELECT USER_NAME FROM [USER] WHERE [USER] = 'ADMIN'"))
        Assert.Equal(0L, Scalar("SELECT COUNT(*) FROM [USER] WHERE [USER] = 'CLERK'"))
        ' A fresh MainForm logs in as the new user with the typed password, and the empty result
        ' means the login raised no message.
        Assert.Empty(LogIn(New NORLEVO.MainForm, "AUDITOR", "AUDITPW"))
    End Sub

    <Fact>
    Public Sub COAAddsChangesAndDeletesAccounts()
        LogIn(Form, "ADMIN", "PASSWORD")
        ClickAnswering(Form.COA, Sub(dialog)
                                     Dim list = CType(dialog, NORLEVO.COA)
                                     ' The third cell is the main account flag that is checked
                                     ' below as MAIN_ACC = 1.
                                     AddRow(list, "505", "Rent", True)
                                     RowOf(list, "504").Cells(1).Value = "Bank Charges"
                                     RowOf(list, "103").Cells(2).Value = True
                                     Delete(list, "404")
                                     Click(list.Save)
                                 End Sub)
        ' One account is added and one deleted, so this count is the chart's count before the
        ' edit.
        Assert.Equal(24L, Scalar("SELECT COUNT(*) FROM COA"))
        Assert.Equal(1L, Scalar("SELECT COUNT(*) FROM COA WHERE ACC_CODE = '505' AND ACC_NAME = 'Rent' AND MAIN_ACC = 1"))
        Assert.Equal("Bank Charges", Scalar("SELECT ACC_NAME FROM COA WHERE ACC_CODE = '504'"))
        Assert.Equal(1L, Scalar("SELECT COUNT(*) FROM COA WHERE ACC_CODE = '103' AND MAIN_ACC = 1"))
        Assert.Equal(0L, Scalar("SELECT COUNT(*) FROM COA WHERE ACC_CODE = '404'"))
    End Sub

    <Fact>
    Public Sub ARListsCustomersAddsOneWithItsAccountAndChangesDetails()
        Dim db As New NORLEVO.DataAccess
        ' The customer and supplier rows are written before login, so the AR list opens with
        ' exactly one row.
        db.ExecuteCommand("INSERT INTO COA VALUES('10300010001', 'First Customer', 0)")
        db.ExecuteCommand("INSERT INTO AR VALUES('10300010001', 'Street 1', 'Phone 1', 'Fax 1', 'Email 1', 'Box 1', 'Remarks 1', 30, '01', '01')")
        db.ExecuteCommand("INSERT INTO COA VALUES('20300010001', 'First Supplier', 0)")
        db.ExecuteCommand("INSERT INTO AP VALUES('20300010001', 'Road 1', 'Phone 1', 'Fax 1', 'Email 1', 'Box 1', 'Remarks 1', 30, '01', '01')")
        db.Dispose()
        LogIn(Form, "ADMIN", "PASSWORD")
        Dim said = ClickAnswering(Form.AR, Sub(dialog)
                                               Dim list = CType(dialog, NORLEVO.ARAP)
                                               ' Only the AR party is listed, and the supplier with
                                               ' its AP row does not show in the customers' list.
                                               Assert.Equal({"10300010001"}, list.Grid.Rows.Cast(Of DataGridViewRow)().Select(Function(r) CStr(r.Cells(0).Value)))
                                               Assert.Equal("First Customer", RowOf(list, "10300010001").Cells(1).Value)
                                               ' The values fill the cells in column order, from
                                               ' code and name through remarks, then credit period
                                               ' 45, branch and department.
                                               AddRow(list, "10300010002", "Second Customer", "Street 2", "Phone 2", "Fax 2", "Email 2", "Box 2", "Remarks 2", 45, "01", "01")
                                               RowOf(list, "10300010001").Cells(1).Value = "Customer One"
                                               RowOf(list, "10300010001").Cells(3).Value = "Phone 9"
                                               Click(list.Save)
                                           End Sub)
        ' The title is all that was said, so the save raised no message.
        Assert.Equal({"Customers (AR)"}, said)
        ' One save writes both tables: a non-main COA account holding the name and an AR row
        ' holding the details.
        Assert.Equal(1L, Scalar("SELECT COUNT(*) FROM COA WHERE ACC_CODE = '10300010002' AND ACC_NAME = 'Second Customer' AND MAIN_ACC = 0"))
        Assert.Equal(1L, Scalar("SELECT COUNT(*) FROM AR WHERE ACC_CODE = '10300010002' AND ADDRESS = 'Street 2' AND REMARKS = 'Remarks 2' AND CREDIT_PERIOD = 45 AND DEPT = '01'"))
        ' Changing the name cell updates COA, while the phone cell in column 3 updates AR.
        Assert.Equal("Customer One", Scalar("SELECT ACC_NAME FROM COA WHERE ACC_CODE = '10300010001'"))
        Assert.Equal("Phone 9", Scalar("SELECT PHONE FROM AR WHERE ACC_CODE = '10300010001'"))
    End Sub

    <Fact>
    Public Sub APAddsASupplierWithItsAccountAndItsAPRowAlone()
        LogIn(Form, "ADMIN", "PASSWORD")
        Assert.Equal({"Suppliers (AP)"}, AddAndSave(Form.AP, {"20300010001", "A Supplier", "Road 1"}))
        Assert.Equal(1L, Scalar("SELECT COUNT(*) FROM COA WHERE ACC_CODE = '20300010001' AND ACC_NAME = 'A Supplier' AND MAIN_ACC = 0"))
        Assert.Equal("Road 1", Scalar("SELECT ADDRESS FROM AP WHERE ACC_CODE = '20300010001'"))
        ' The AP form writes its row to AP only, and AR stays empty.
        Assert.Equal(0L, Scalar("SELECT COUNT(*) FROM AR"))
    End Sub

    <Fact>
    Public Sub FAAddsAnAssetWithItsAccountsAndPostingsAndSetsItsDisposal()
        LogIn(Form, "ADMIN", "PASSWORD")
        ' The row holds the code, no name, the purchase date, price 1200, a life of 12 months,
        ' branch, department and the depreciate flag.
        AddAndSave(Form.FA, {"10100010001", Nothing, #1/1/2009#, 1200D, 12, "01", "01", True})
        Assert.Equal(1L, Scalar("SELECT COUNT(*) FROM FA WHERE ACC_CODE = '10100010001' AND PURCHASE_DATE = '01-Jan-2009' AND PURCHASE_PRICE = 1200 AND LIFE_MONTHS = 12 AND DEPRECIATE = 1"))
        ' The save names the asset itself and opens four more accounts with the same suffix under
        ' groups 102, 201, 401 and 501, each named after the asset.
        Assert.Equal("ASSET 10100010001|Acc. Dep. ASSET 10100010001|FA Cost ASSET 10100010001|FA Income ASSET 10100010001|FA Dep. Expense ASSET 10100010001",
                     String.Join("|", {"101", "102", "201", "401", "501"}.Select(Function(group) Scalar("SELECT ACC_NAME FROM COA WHERE ACC_CODE = '" & group & "00010001'"))))
        ' The procurement is document FA2009010001 (prefix, year, month and sequence): a debit to
        ' the asset and a credit to its 201 account.
        Assert.Equal(1200D, Scalar("SELECT DEBIT FROM GL WHERE DOC_NO = 'FA2009010001' AND ACC_CODE = '10100010001'"))
        Assert.Equal(1200D, Scalar("SELECT CREDIT FROM GL WHERE DOC_NO = 'FA2009010001' AND ACC_CODE = '20100010001'"))
        ' A price of 1200 over 12 months gives 12 monthly debits of 100 to the depreciation
        ' expense account.
        Assert.Equal(12L, Scalar("SELECT COUNT(*) FROM GL WHERE ACC_CODE = '50100010001' AND DEBIT = 100"))

        ClickAnswering(Form.FA, Sub(dialog)
                                    Dim list = CType(dialog, NORLEVO.FA)
                                    ' The name left empty at entry now shows as "ASSET " followed
                                    ' by the code.
                                    Assert.Equal("ASSET 10100010001", RowOf(list, "10100010001").Cells(1).Value)
                                    ' Cells 8 and 9 take the disposal date and the sale price.
                                    RowOf(list, "10100010001").Cells(8).Value = #6/30/2010#
                                    RowOf(list, "10100010001").Cells(9).Value = 700D
                                    Click(list.Save)
                                End Sub)
        ' Setting the disposal leaves the purchase price as it was.
        Assert.Equal(1L, Scalar("SELECT COUNT(*) FROM FA WHERE ACC_CODE = '10100010001' AND DISPOSAL_DATE = '30-Jun-2010' AND SALE_PRICE = 700 AND PURCHASE_PRICE = 1200"))
    End Sub

    <Fact>
    Public Sub FAPostingsBalanceTheLastMonthTakesTheRemainderAndANonDepreciatingAssetPostsItsProcurementAlone()
        LogIn(Form, "ADMIN", "PASSWORD")
        ' Where the culture writes a decimal comma too.
        Dim culture As Globalization.CultureInfo = Threading.Thread.CurrentThread.CurrentCulture
        ' Under de-DE, decimals are written with a comma, so this checks that amounts still post
        ' correctly.
        Threading.Thread.CurrentThread.CurrentCulture = New Globalization.CultureInfo("de-DE")
        Try
            AddAndSave(Form.FA, {"10100010001", Nothing, #1/1/2009#, 1000D, 3, "01", "01", True}, {"10100010002", Nothing, #1/15/2009#, 500D, 12, "01", "01", False})
        Finally
            ' The old culture is restored in Finally, so a failed save cannot leave other tests on
            ' de-DE.
            Threading.Thread.CurrentThread.CurrentCulture = culture
        End Try
        ' No document in GL has debits and credits that differ.
        Assert.Equal(0L, Scalar("SELECT COUNT(*) FROM (SELECT DOC_NO FROM GL GROUP BY DOC_NO HAVING SUM(DEBIT - CREDIT) <> 0) AS UNBALANCED"))
        ' 1000 over 3 months is 333.33 for each of the first two, and the last takes the
        ' remainder, 1000 − 666.66 = 333.34.
        Assert.Equal({333.33D, 333.33D, 333.34D}, DepreciationOf("10200010001"))
        ' The non-depreciating asset posts only its procurement's two GL rows.
        Assert.Equal(2L, Scalar("SELECT COUNT(*) FROM GL WHERE DOC_NO = 'FA2009010002'"))
        ' That asset has no credits to its accumulated depreciation account.
        Assert.Empty(DepreciationOf("10200010002"))
    End Sub

    <Fact>
    Public Sub CompanyInfoSavesTheCompanyAndRefusesTheKey()
        LogIn(Form, "ADMIN", "PASSWORD")
        Dim said = ClickAnswering(Form.CompanyInfo, Sub(dialog)
                                                        Dim info = CType(dialog, NORLEVO.CompanyInfo)
                                                        info.Company.Text = "Example Traders"
                                                        info.RegKey.Text = "ABCD-1234"
                                                        Click(info.Save)
                                                    End Sub, Dialogs.Press("OK"))
        Assert.Equal({"Company and License Information", "The registration key was not accepted"}, said)
        ' The refused key leaves MyBaseLine at "00", as before the save.
        Assert.Equal("00", NORLEVO.PublicVariables.MyBaseLine)
        Assert.False(Form.CI.Visible)
        ' With the key refused, MainForm hides CI and keeps Register visible.
        Assert.True(Form.Register.Visible)
        ' Reopening the form shows that the company name and the refused key were saved anyway.
        ClickAnswering(Form.CompanyInfo, Sub(dialog)
                                             Dim info = CType(dialog, NORLEVO.CompanyInfo)
                                             Assert.Equal("Example Traders", info.Company.Text)
                                             Assert.Equal("ABCD-1234", info.RegKey.Text)
                                             Click(info.CloseForm)
                                         End Sub)
        ' CK holds a single row after the save.
        Assert.Equal(1L, Scalar("SELECT COUNT(*) FROM CK"))
    End Sub

    <Fact>
    Public Sub CompanyInfoUnlocksAndThanksWhenTheLicenceWasRaised()
        LogIn(Form, "ADMIN", "PASSWORD")
        Dim said = ClickAnswering(Form.CompanyInfo, Sub(dialog)
                                                        ' The value is raised while the form is open, so its
                                                        ' close sees a registered copy and thanks the user.
                                                        NORLEVO.PublicVariables.MyBaseLine = "REGISTERED"
                                                        Click(CType(dialog, NORLEVO.CompanyInfo).CloseForm)
                                                    End Sub, Dialogs.Press("OK"))
        Assert.Equal({"Company and License Information", "Thank you for registering your NORLEVO copy"}, said)
        ' Registration makes the CI, JV and DataExport buttons visible and hides Register.
        Assert.True(Form.CI.Visible And Form.JV.Visible And Form.DataExport.Visible)
        Assert.False(Form.Register.Visible)
    End Sub

    ' Branches or Departments, on its table with rows 01 and 02: adds 03, changes 01, deletes 02
    ' and saves; the list opened again shows it so.
    Private Sub AddChangeDeleteAndReopen(ByVal button As Button, ByVal table As String)
        ' Row 02 is added to the existing row 01, so the list opens with two rows to change and
        ' delete.
        Dim db As New NORLEVO.DataAccess
        db.ExecuteCommand("INSERT INTO " & table & " VALUES('02', 'Second')")
        db.Dispose()
        LogIn(Form, "ADMIN", "PASSWORD")
        ClickAnswering(button, Sub(dialog)
                                   Dim list = CType(dialog, NORLEVO.ListForm)
                                   AddRow(list, "03", "Third")
                                   RowOf(list, "01").Cells(1).Value = "Head Office"
                                   Delete(list, "02")
                                   Click(list.Save)
                               End Sub)
        ClickAnswering(button, Sub(dialog)
                                   Dim list = CType(dialog, NORLEVO.ListForm)
                                   ' The rows are sorted before comparing, so the test does not
                                   ' depend on the grid's row order.
                                   Assert.Equal({"01 Head Office", "03 Third"}, list.Grid.Rows.Cast(Of DataGridViewRow)().Select(Function(r) r.Cells(0).Value & " " & r.Cells(1).Value).OrderBy(Function(s) s))
                                   Click(list.CloseForm)
                               End Sub)
    End Sub

    ' Opens the list from its button, adds these rows and saves; gives what the dialogs said.
    Private Shared Function AddAndSave(ByVal button As Button, ByVal ParamArray rows As Object()()) As List(Of String)
        ' Each array in rows is one row's cell values in column order, and all of them are entered
        ' before the single save.
        Return ClickAnswering(button, Sub(dialog)
                                          Dim list = CType(dialog, NORLEVO.ListForm)
                                          For Each values As Object() In rows
                                              AddRow(list, values)
                                          Next
                                          Click(list.Save)
                                      End Sub)
    End Function

    ' Adds a row with the Add button and fills in its cells; Nothing leaves a cell empty.
    Private Shared Sub AddRow(ByVal list As NORLEVO.ListForm, ByVal ParamArray values() As Object)
        ' The Add button makes the new row the current row, which the loop then fills by column
        ' index.
        Click(list.AddNew)
        For i As Integer = 0 To values.Length - 1
            ' A value at index i goes into column i.
            If values(i) IsNot Nothing Then list.Grid.CurrentRow.Cells(i).Value = values(i)
        Next
    End Sub

    Private Shared Function RowOf(ByVal list As NORLEVO.ListForm, ByVal code As String) As DataGridViewRow
        ' First throws when no row has the code in column 0, which fails the test on a missing
        ' row.
        Return list.Grid.Rows.Cast(Of DataGridViewRow)().First(Function(r) CStr(r.Cells(0).Value) = code)
    End Function

    Private Shared Sub Delete(ByVal list As NORLEVO.ListForm, ByVal code As String)
        ' The Delete button acts on the current row, so the row is selected through its first
        ' cell.
        list.Grid.CurrentCell = RowOf(list, code).Cells(0)
        Click(list.Delete)
    End Sub

    ' The monthly credits to an accumulated depreciation account, by date.
    Private Shared Function DepreciationOf(ByVal account As String) As List(Of Decimal)
        ' GetData loads every GL row, and the filter and sort run in memory on the DataTable.
        Dim table As DataTable = New NORLEVO.MyDatabaseDataSetTableAdapters.GLTableAdapter().GetData()
        ' Sorting by TRANS_DATE puts the credits in month order, so the last month's remainder
        ' comes last.
        Return table.Select("ACC_CODE = '" & account & "'", "TRANS_DATE").Select(Function(r) CDec(r("CREDIT"))).ToList()
    End Function
End Class
