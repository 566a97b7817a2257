''' <summary>
''' MainForm's own jobs: start, log in, Change PW, Check Balance, Data Export, Stress Test, Reset DB,
''' About and Exit; and the DataAccess that every job shares.
''' </summary>
Public Class MainFormTests
    Inherits ProgramTest

    ''' <summary>
    ''' xUnit builds a new test-class instance for each test, so each test starts with a MainForm of
    ''' its own that no earlier test has logged into.
    ''' </summary>
    Private ReadOnly Form As New NORLEVO.MainForm

    <Fact>
    Public Sub StartShowsTheLoginBoxFilledInWithItsImages()
        Form.Show()
        Assert.Equal("ADMIN", Form.txtUserID.Text)
        Assert.Equal("PASSWORD", Form.Password.Text)
        Assert.True(Form.LoginBG.Visible And Form.Password.Visible And Form.LogonButton.Visible)
        Assert.False(Form.COA.Visible)
        Assert.NotNull(Form.BackgroundImage)
        Assert.NotNull(Form.LogonButton.Image)
    End Sub

    <Fact>
    Public Sub LogInShowsTheMenuAndAWrongPasswordIsRefused()
        ' The wrong password is answered by one message box. The password box is then cleared,
        ' while the user ID and the hidden menu stay as they were.
        Assert.Equal({"Invalid UserID/Password"}, LogIn(Form, "ADMIN", "WRONG"))
        Assert.Equal("", Form.Password.Text)
        Assert.Equal("ADMIN", Form.txtUserID.Text)
        Assert.False(Form.COA.Visible)

        Assert.Empty(LogIn(Form, "ADMIN", "PASSWORD"))
        Assert.False(Form.Password.Visible)
        Assert.True(Form.COA.Visible And Form.Users.Visible And Form.CompanyInfo.Visible And Form.Ledger.Visible)
        ' A successful login leaves the user ID in the shared PublicVariables, where the menu and
        ' later jobs can read it.
        Assert.Equal("ADMIN", NORLEVO.PublicVariables.UserID)
    End Sub

    <Fact>
    Public Sub ClickingTheLogonImageLogsIn()
        Form.Show()
        ClickAnswering(Form.LogonButton)
        Assert.True(Form.COA.Visible)
    End Sub

    <Fact>
    Public Sub UsersAndCompanyInfoAreForAdminAlone()
        ' VB needs Call to invoke a method directly on a New expression. The adapter inserts a
        ' non-admin user whose login should show the menu without Users or CompanyInfo.
        Call New NORLEVO.MyDatabaseDataSetTableAdapters.USERTableAdapter().Insert("CLERK", "A Clerk", "SECRET")
        Assert.Empty(LogIn(Form, "CLERK", "SECRET"))
        Assert.True(Form.COA.Visible)
        Assert.False(Form.Users.Visible Or Form.CompanyInfo.Visible)

        ' User IDs compare without regard to case, as SQL Server Compact compares them; the menu
        ' then asks for ADMIN exactly.
        Dim second As New NORLEVO.MainForm
        Assert.Empty(LogIn(second, "admin", "PASSWORD"))
        Assert.False(second.Users.Visible)
    End Sub

    <Fact>
    Public Sub AnUnregisteredCopyHidesPostingAndExportAndShowsTheNotice()
        LogIn(Form, "ADMIN", "PASSWORD")
        Assert.False(Form.CI.Visible Or Form.JV.Visible Or Form.DataExport.Visible)
        Assert.True(Form.Register.Visible)

        ' MyBaseLine is shared state, so only forms that log in after this line see "0". For this
        ' second form, both Register and CI stay hidden.
        NORLEVO.PublicVariables.MyBaseLine = "0"
        Dim second As New NORLEVO.MainForm
        LogIn(second, "ADMIN", "PASSWORD")
        Assert.False(second.Register.Visible Or second.CI.Visible)
    End Sub

    <Fact>
    Public Sub ChangePWStoresTheNewPasswordForTheNextLogin()
        LogIn(Form, "ADMIN", "PASSWORD")
        ' The three answers go, in order, to the new-password InputBox, the confirmation InputBox
        ' and the closing message box. The two logins that follow check that the new password was
        ' stored in the USER table.
        Assert.Equal({"Enter the new password", "Please confirm the new password", "Password changed"}, ClickAnswering(Form.ChangePW, Dialogs.Type("NEWPW"), Dialogs.Type("NEWPW"), Dialogs.Press("OK")))
        Assert.Equal({"Invalid UserID/Password"}, LogIn(New NORLEVO.MainForm, "ADMIN", "PASSWORD"))
        Assert.Empty(LogIn(New NORLEVO.MainForm, "ADMIN", "NEWPW"))
    End Sub

    <Fact>
    Public Sub ChangePWRefusesAConfirmationThatDiffers()
        LogIn(Form, "ADMIN", "PASSWORD")
        ' Only the last message is checked. The login with the old password that follows shows
        ' that nothing was stored.
        Assert.Equal("Password confirmation failed", ClickAnswering(Form.ChangePW, Dialogs.Type("NEWPW"), Dialogs.Type("OTHER"), Dialogs.Press("OK")).Last())
        Assert.Empty(LogIn(New NORLEVO.MainForm, "ADMIN", "PASSWORD"))
    End Sub

    <Fact>
    Public Sub CheckBalanceRemovesAnUnbalancedDocumentFromEveryTableAndKeepsBalancedOnes()
        ' The rows go in through a connection of the test's own, which is disposed before the form
        ' logs in and opens its own.
        Dim db As New NORLEVO.DataAccess
        ' CI2009010001 balances in cents; CI2009010002 is 1.00 short.
        db.ExecuteCommand("INSERT INTO GL VALUES('1030001', 'CI2009010001', 1, '05-Jan-2009', 'Invoice', 0.30, 0, '01', '01')")
        ' Summed as doubles, 0.10 + 0.20 would be 0.30000000000000004 and never equal the 0.30
        ' debit. The exact SUM of the SqlCe stub makes the difference 0, so this document counts
        ' as balanced.
        db.ExecuteCommand("INSERT INTO GL VALUES('402', 'CI2009010001', 2, '05-Jan-2009', 'Line', 0, 0.10, '01', '01')")
        db.ExecuteCommand("INSERT INTO GL VALUES('402', 'CI2009010001', 3, '05-Jan-2009', 'Line', 0, 0.20, '01', '01')")
        For Each doc As String In {"CI2009010001", "CI2009010002"}
            db.ExecuteCommand("INSERT INTO CI_MASTER VALUES('" & doc & "', '05-Jan-2009', 'Invoice', '1030001', '01', '01')")
            db.ExecuteCommand("INSERT INTO CI_DETAILS VALUES('" & doc & "', 2, '402', 'Line', 0.30, '01', '01')")
            db.ExecuteCommand("INSERT INTO CUST_MATCH VALUES('1030001', 'RV2009010001', '" & doc & "', 0.30)")
        Next
        ' CI2009010002 has a 2.00 debit against a 1.00 credit, a difference of 1.00. Both
        ' documents have matching CI_MASTER, CI_DETAILS and CUST_MATCH rows, so the removal can be
        ' checked table by table.
        db.ExecuteCommand("INSERT INTO GL VALUES('1030001', 'CI2009010002', 1, '05-Jan-2009', 'Invoice', 2.00, 0, '01', '01')")
        db.ExecuteCommand("INSERT INTO GL VALUES('402', 'CI2009010002', 2, '05-Jan-2009', 'Line', 0, 1.00, '01', '01')")
        db.Dispose()
        LogIn(Form, "ADMIN", "PASSWORD")

        ' The dialogs come in this order: the Yes confirmation, a message that ends with the
        ' unbalanced document's number, and the closing summary.
        Dim said = ClickAnswering(Form.CheckBalance, Dialogs.Press("Yes"), Dialogs.Press("OK"), Dialogs.Press("OK"))

        Assert.Equal(3, said.Count)
        Assert.EndsWith("CI2009010002", said(1))
        Assert.StartsWith("Checking done", said(2))
        ' Each entry ends in the document-number column, so "GL WHERE DOC_NO" becomes SELECT
        ' COUNT(*) FROM GL WHERE DOC_NO = 'CI2009010002'.
        For Each table As String In {"GL WHERE DOC_NO", "CI_MASTER WHERE CI_NO", "CI_DETAILS WHERE CI_NO", "CUST_MATCH WHERE DR_DOC"}
            ' The counts are compared as Long (0L), since SQLite returns COUNT(*) as a 64-bit
            ' integer.
            Assert.Equal(0L, Scalar("SELECT COUNT(*) FROM " & table & " = 'CI2009010002'"))
            Assert.NotEqual(0L, Scalar("SELECT COUNT(*) FROM " & table & " = 'CI2009010001'"))
        Next
    End Sub

    <Fact>
    Public Sub DataAccessKeepsTheWorkOfATransactionWhenDisposed()
        Dim db As New NORLEVO.DataAccess
        ' The transaction is never committed, yet the row is counted after Dispose. Disposing
        ' DataAccess therefore commits rather than rolls back.
        db.BeginTransaction()
        db.ExecuteCommand("INSERT INTO BRANCH VALUES('02', 'Second')")
        db.Dispose()
        Assert.Equal(1L, Scalar("SELECT COUNT(*) FROM BRANCH WHERE BRANCH = '02'"))
    End Sub

    <Fact>
    Public Sub DataExportWritesACsvFilePerTable()
        ' An unregistered copy hides DataExport, as the earlier test shows, so the form must be
        ' registered before it logs in.
        NORLEVO.PublicVariables.MyBaseLine = "REGISTERED"
        LogIn(Form, "ADMIN", "PASSWORD")
        Dim folder As String = IO.Path.Combine(IO.Path.GetTempPath(), "norlevo-export")
        IO.Directory.CreateDirectory(folder)
        ' A description holding a comma, and an amount with decimals where the culture writes a
        ' decimal comma: each stays one field.
        Dim db As New NORLEVO.DataAccess
        db.ExecuteCommand("INSERT INTO JV_DETAILS VALUES('JV2009010001', 1, '504', 'Rent, December', 12.50, 0, '01', '01')")
        db.Dispose()
        Dim here As String = Environment.CurrentDirectory
        Dim culture As Globalization.CultureInfo = Threading.Thread.CurrentThread.CurrentCulture
        Environment.CurrentDirectory = folder
        ' de-DE writes 12.50 as "12,5". The expected "12.5" on the last line shows that the export
        ' writes numbers without the current culture.
        Threading.Thread.CurrentThread.CurrentCulture = New Globalization.CultureInfo("de-DE")
        Try
            Assert.Equal(2, ClickAnswering(Form.DataExport, Dialogs.Press("Yes"), Dialogs.Press("OK")).Count)
        Finally
            Environment.CurrentDirectory = here
            Threading.Thread.CurrentThread.CurrentCulture = culture
        End Try
        ' There are 24 files, one per table. COA.csv has 25 lines: its header plus the 24 initial
        ' COA rows that the reset test also counts.
        Assert.Equal(24, IO.Directory.GetFiles(folder, "*.csv").Length)
        Dim coa As String() = IO.File.ReadAllLines(IO.Path.Combine(folder, "COA.csv"))
        Assert.Equal("ACC_CODE,ACC_NAME,MAIN_ACC", coa(0))
        Assert.Equal(25, coa.Length)
        Assert.Contains("101,Fixed Assets,False", coa)
        Assert.Equal({"USER,USER_NAME", "ADMIN,Administrator"}, IO.File.ReadAllLines(IO.Path.Combine(folder, "USER.csv")))
        ' GL starts empty, so its file holds just the header line.
        Assert.Single(IO.File.ReadAllLines(IO.Path.Combine(folder, "GL.csv")))
        ' The field with the comma is quoted, so the line still splits into eight fields.
        Assert.Equal("JV2009010001,1,504,""Rent, December"",12.5,0,01,01", IO.File.ReadAllLines(IO.Path.Combine(folder, "JV_DETAILS.csv"))(1))
    End Sub

    <Fact>
    Public Sub StressTestFillsBalancedDataAndResetDBLeavesTheInitialData()
        Form.Show()
        ' Both test buttons are hidden on the login screen. The test still clicks them, without
        ' logging in.
        Assert.False(Form.Button1.Visible Or Form.Button2.Visible)
        Assert.Equal({"DONE"}, ClickAnswering(Form.Button1, Dialogs.Press("OK")))
        ' LEN here is rewritten to SQLite's LENGTH by the SqlCe stub.
        Assert.Equal(800L, Scalar("SELECT COUNT(*) FROM COA WHERE LEN(ACC_CODE) = 11 AND SUBSTRING(ACC_CODE, 1, 3) IN ('103', '203')"))
        Assert.Equal(400L, Scalar("SELECT COUNT(*) FROM AR"))
        Assert.Equal(400L, Scalar("SELECT COUNT(*) FROM AP"))
        Assert.Equal(100L, Scalar("SELECT COUNT(*) FROM FA WHERE LEN(ACC_CODE) = 11"))
        Assert.Equal(50L, Scalar("SELECT COUNT(*) FROM JV_MASTER"))
        Assert.Equal(50L, Scalar("SELECT COUNT(*) FROM SUPP_MATCH"))
        ' The date literal becomes '2000-01-01 00:00:00' before it runs, so this text comparison
        ' orders the stored dates by time and not by day name or month.
        Assert.Equal(0L, Scalar("SELECT COUNT(*) FROM GL WHERE TRANS_DATE < '01-Jan-2000'"))
        ' Skip(1) drops the confirmation question, leaving only the summary that reports no
        ' unbalanced document.
        Assert.Equal({"Checking done" & vbLf & vbLf & "All entries are balanced"}, ClickAnswering(Form.CheckBalance, Dialogs.Press("Yes"), Dialogs.Press("OK")).Skip(1))

        ' Reset DB asks twice before it runs. Skip(2) drops both questions, leaving only DONE.
        Assert.Equal({"DONE"}, ClickAnswering(Form.Button2, Dialogs.Press("Yes"), Dialogs.Press("Yes"), Dialogs.Press("OK")).Skip(2))
        Assert.Equal(24L, Scalar("SELECT COUNT(*) FROM COA"))
        Assert.Equal(5L, Scalar("SELECT COUNT(*) FROM COA WHERE MAIN_ACC = 1"))
        For Each table As String In {"GL", "AR", "AP", "CI_MASTER", "JV_DETAILS", "CUST_MATCH", "SUPP_MATCH"}
            Assert.Equal(0L, Scalar("SELECT COUNT(*) FROM " & table))
        Next
        ' USER is bracketed because it is an SQL keyword. Each of these tables keeps exactly one
        ' initial row after the reset.
        For Each table As String In {"FA", "[USER]", "BRANCH", "DEPT"}
            Assert.Equal(1L, Scalar("SELECT COUNT(*) FROM " & table))
        Next
    End Sub

    <Fact>
    Public Sub AboutShowsTheProductVersionCopyrightAndLicence()
        LogIn(Form, "ADMIN", "PASSWORD")
        Dim about As NORLEVO.AboutBox1 = Nothing
        ' This answer both checks the About box and closes it. A failed assertion is caught by
        ' Dialogs, which keeps the exception in Failure and closes the dialog.
        ClickAnswering(Form.AboutNORLEVO, Sub(dialog)
                                                  about = CType(dialog, NORLEVO.AboutBox1)
                                                  Assert.Equal("NORLEVO", about.LabelProductName.Text)
                                                  Assert.Equal("Version 1.0.0.0", about.LabelVersion.Text)
                                                  Assert.Contains("NORLEVO Systems", about.LabelCopyright.Text)
                                                  Assert.StartsWith("END-USER LICENSE AGREEMENT FOR NORLEVO", about.TextBoxDescription.Text)
                                                  Dialogs.Press("OK")(dialog)
                                              End Sub)
        ' A non-null about shows that the dialog was opened and answered. Not Visible shows that
        ' OK closed it.
        Assert.NotNull(about)
        Assert.False(about.Visible)
    End Sub

    <Fact>
    Public Sub ExitClosesTheProgram()
        LogIn(Form, "ADMIN", "PASSWORD")
        Click(Form.ExitForm)
        ' Exit leaves the form disposed, not just hidden.
        Assert.True(Form.IsDisposed)
    End Sub
End Class
