''' <summary>
''' The posting forms CI, SI, DNCN (DN / CN), RV, PV and JV, opened from MainForm's buttons on a
''' registered copy: numbering, the rows each document writes with its party on its side, the
''' refusals, and Check Balance keeping what they post.
''' </summary>
Public Class PostingTests
    Inherits ProgramTest

    Private Const Customer As String = "10300010001"
    Private Const Supplier As String = "20300010001"
    Private ReadOnly Form As New NORLEVO.MainForm

    Public Sub New()
        Dim db As New NORLEVO.DataAccess
        ' The customer and the supplier each get a non-main COA account and an AR or AP row with
        ' only branch and department set.
        db.ExecuteCommand("INSERT INTO COA VALUES('" & Customer & "', 'Customer 1', 0)")
        db.ExecuteCommand("INSERT INTO AR (ACC_CODE, BRANCH, DEPT) VALUES('" & Customer & "', '01', '01')")
        db.ExecuteCommand("INSERT INTO COA VALUES('" & Supplier & "', 'Supplier 1', 0)")
        db.ExecuteCommand("INSERT INTO AP (ACC_CODE, BRANCH, DEPT) VALUES('" & Supplier & "', '01', '01')")
        db.Dispose()
        ' The copy is marked registered before login, which the tests rely on for the posting
        ' buttons they click.
        NORLEVO.PublicVariables.MyBaseLine = "REGISTERED"
        LogIn(Form, "ADMIN", "PASSWORD")
    End Sub

    ' A line, entered in the grid's new row: the account picked from its cell's own list, then the
    ' amount in the column the form shows (a JV's: debit when positive, else credit).
    Private Shared Sub AddLine(ByVal f As NORLEVO.Voucher, ByVal account As String, ByVal amount As Decimal)
        ' The row is held as an object, so it still refers to the same line after the edit commits
        ' and the grid adds a new empty row.
        Dim row As DataGridViewRow = f.Lines.Rows(f.Lines.NewRowIndex)
        f.Lines.CurrentCell = row.Cells(f.LineAccount.Index)
        ' BeginEdit creates the cell's editing ComboBox, so the account is picked from the cell's
        ' own list.
        f.Lines.BeginEdit(True)
        Dim list As ComboBox = CType(f.Lines.EditingControl, ComboBox)
        ' FindStringExact matches the whole item text, so the account must appear in the list
        ' exactly as given.
        list.SelectedIndex = list.FindStringExact(account)
        f.Lines.EndEdit()
        ' A JV's negative amount goes to credit as its absolute value, so −90 becomes a credit of
        ' 90; on other forms the amount goes to the visible column.
        If f.LineDebit.Visible And amount > 0 Then row.Cells(f.LineDebit.Index).Value = amount Else row.Cells(f.LineCredit.Index).Value = Math.Abs(amount)
    End Sub

    ' Enters a document: its date, its party (Nothing for none) and pairs of account and amount.
    Private Shared Sub Enter(ByVal f As NORLEVO.Voucher, ByVal day As Date, ByVal party As String, ByVal lines() As Object)
        f.DocDate.Value = day
        f.Narration.Text = "Narration"
        If party IsNot Nothing Then f.Party.SelectedValue = party
        ' The lines array alternates account and amount, so an odd length would make lines(i + 1)
        ' fail.
        For i As Integer = 0 To lines.Length - 1 Step 2
            AddLine(f, CStr(lines(i)), CDec(lines(i + 1)))
        Next
    End Sub

    ' Opens the form from its button, enters the document, saves it and closes the form; gives what
    ' the dialogs said (the title, then the save's message).
    Private Function Post(ByVal button As String, ByVal day As Date, ByVal party As String, ByVal ParamArray lines() As Object) As List(Of String)
        ' The button is found by its name in MainForm's controls, so the name is also the document
        ' prefix.
        Return ClickAnswering(Form.Controls(button), Sub(dialog)
                                                         Enter(CType(dialog, NORLEVO.Voucher), day, party, lines)
                                                         Click(CType(dialog, NORLEVO.Voucher).SaveButton)
                                                         dialog.Close()
                                                     End Sub, Dialogs.Press("OK"))
    End Function

    <Theory>
    <InlineData("CI", Customer, "CUSTOMER", "CREDIT", "DEBIT", "401", "402")>
    <InlineData("SI", Supplier, "SUPPLIER", "DEBIT", "CREDIT", "502", "503")>
    <InlineData("DN", Customer, "DR_ACCOUNT", "CREDIT", "DEBIT", "402", "403")>
    <InlineData("CN", Supplier, "CR_ACCOUNT", "DEBIT", "CREDIT", "502", "503")>
    <InlineData("RV", Customer, "CUSTOMER", "DEBIT", "CREDIT", "104", "104")>
    <InlineData("PV", Supplier, "SUPPLIER", "CREDIT", "DEBIT", "104", "104")>
    Public Sub APartyDocumentIsPostedWithItsPartyOnItsSide(ByVal button As String, ByVal party As String, ByVal partyColumn As String, ByVal linesSide As String, ByVal partySide As String, ByVal first As String, ByVal second As String)
        ' The first document for January 2009 is the prefix, then 2009, 01 and 0001.
        Dim doc As String = button & "2009010001"
        ' The two lines total 100.1 + 50.15 = 150.25, which every check below expects.
        Assert.Equal("Saved as " & doc, Post(button, #1/5/2009#, party, first, 100.1D, second, 50.15D)(1))

        ' The party column differs by form: CUSTOMER or SUPPLIER, DR_ACCOUNT for DN and CR_ACCOUNT
        ' for CN.
        Assert.Equal(1L, Scalar("SELECT COUNT(*) FROM " & button & "_MASTER WHERE " & button & "_NO = '" & doc & "' AND " & partyColumn & " = '" & party & "' AND " & button & "_DATE = '05-Jan-2009'"))
        Assert.Equal(150.25D, CDec(Scalar("SELECT SUM(" & linesSide & ") FROM " & button & "_DETAILS WHERE " & button & "_NO = '" & doc & "' AND SL_NO IN (2, 3) AND ACC_CODE IN ('" & first & "', '" & second & "') AND BRANCH = '01'")))
        ' GL: SL_NO 1 the party with the total, the lines on the other side, balanced.
        Assert.Equal(150.25D, CDec(Scalar("SELECT " & partySide & " FROM GL WHERE DOC_NO = '" & doc & "' AND SL_NO = 1 AND ACC_CODE = '" & party & "'")))
        ' The lines sit on the side opposite the party, and the last check shows the document nets
        ' to zero.
        Assert.Equal(150.25D, CDec(Scalar("SELECT SUM(" & linesSide & ") FROM GL WHERE DOC_NO = '" & doc & "' AND SL_NO IN (2, 3)")))
        Assert.Equal(0D, CDec(Scalar("SELECT SUM(DEBIT - CREDIT) FROM GL WHERE DOC_NO = '" & doc & "'")))
    End Sub

    <Fact>
    Public Sub AJVIsSavedOnlyWhenItsDebitsEqualItsCredits()
        Dim said = ClickAnswering(Form.JV, Sub(dialog)
                                               Dim f = CType(dialog, NORLEVO.Voucher)
                                               ' A debit of 100 against a credit of 90 does not
                                               ' balance, so the first save is refused.
                                               Enter(f, #3/31/2009#, Nothing, {"104", 100D, "301", -90D})
                                               Click(f.SaveButton)
                                               ' Nothing reaches GL while the JV is unbalanced.
                                               Assert.Equal(0L, Scalar("SELECT COUNT(*) FROM GL"))
                                               ' Raising the second line's credit to 100 balances
                                               ' the JV, and the second save passes.
                                               f.Lines.Rows(1).Cells(f.LineCredit.Index).Value = 100D
                                               Click(f.SaveButton)
                                               dialog.Close()
                                           End Sub, Dialogs.Press("OK"), Dialogs.Press("OK"))
        Assert.Equal({"Journal Voucher", "Total debits must equal total credits", "Saved as JV2009030001"}, said)
        Assert.Equal(1L, Scalar("SELECT COUNT(*) FROM JV_MASTER WHERE JV_NO = 'JV2009030001' AND JV_DATE = '31-Mar-2009'"))
        ' The JV's details keep each line on its own side, with SL_NO counting from 1 because a JV
        ' has no party line.
        Assert.Equal(2L, Scalar("SELECT COUNT(*) FROM JV_DETAILS WHERE JV_NO = 'JV2009030001' AND ((SL_NO = 1 AND ACC_CODE = '104' AND DEBIT = 100) OR (SL_NO = 2 AND ACC_CODE = '301' AND CREDIT = 100))"))
        Assert.Equal(2L, Scalar("SELECT COUNT(*) FROM GL WHERE DOC_NO = 'JV2009030001' AND ((SL_NO = 1 AND ACC_CODE = '104' AND DEBIT = 100 AND CREDIT = 0) OR (SL_NO = 2 AND ACC_CODE = '301' AND CREDIT = 100 AND DEBIT = 0))"))
    End Sub

    <Fact>
    Public Sub NumbersFollowTheMonthsHighestAndEachPrefixCountsApart()
        Dim db As New NORLEVO.DataAccess
        ' The earlier number exists only in GL, so numbering reads GL, and January's next CI
        ' number is 0008.
        db.ExecuteCommand("INSERT INTO GL VALUES('402', 'CI2009010007', 2, '20-Jan-2009', 'Earlier', 0, 5, '01', '01')")
        db.Dispose()
        ' One opening of the form: after each save it is empty, ready for the next document.
        Dim said = ClickAnswering(Form.CI, Sub(dialog)
                                               Dim f = CType(dialog, NORLEVO.Voucher)
                                               For Each day As Date In {#1/5/2009#, #2/1/2009#, #1/31/2009#}
                                                   Enter(f, day, Customer, {"402", 10D})
                                                   Click(f.SaveButton)
                                                   ' Each save clears the party, narration and lines,
                                                   ' so the loop's next document starts empty.
                                                   Assert.Equal(-1, f.Party.SelectedIndex)
                                                   Assert.Equal("", f.Narration.Text)
                                                   Assert.Equal(0, f.Lines.Rows.Cast(Of DataGridViewRow)().Count(Function(row) Not row.IsNewRow))
                                               Next
                                               dialog.Close()
                                           End Sub, Dialogs.Press("OK"), Dialogs.Press("OK"), Dialogs.Press("OK"))
        ' February starts again at 0001, and the January date after it continues at 0009 from
        ' January's highest number.
        Assert.Equal({"Customer Invoice", "Saved as CI2009010008", "Saved as CI2009020001", "Saved as CI2009010009"}, said)

        ' DN and CN each start at 0001 although CI numbers exist, because each prefix counts
        ' apart.
        Assert.Equal({"Debit Note", "Saved as DN2009010001"}, Post("DN", #1/6/2009#, Supplier, "502", 1D))
        Assert.Equal({"Credit Note", "Saved as CN2009010001"}, Post("CN", #1/6/2009#, Customer, "402", 1D))
        Assert.Equal(1L, Scalar("SELECT COUNT(*) FROM CN_MASTER"))
    End Sub

    <Fact>
    Public Sub EachFormRefusesADocumentWithoutLinesOrPartyAndWritesNothing()
        Dim buttons() As String = {"CI", "SI", "DN", "CN", "RV", "PV", "JV"}
        ' The entries pair with the first six buttons, and JV has no party, so it has no entry.
        Dim second() As String = {"customer", "supplier", "account", "account", "customer", "supplier"}
        For i As Integer = 0 To buttons.Length - 1
            Dim said = ClickAnswering(Form.Controls(buttons(i)), Sub(dialog)
                                                                     Dim f = CType(dialog, NORLEVO.Voucher)
                                                                     ' The first save has no lines, and every form
                                                                     ' refuses it first for that.
                                                                     Click(f.SaveButton)
                                                                     ' The second try has one line and no party, so party
                                                                     ' forms ask for the party, and JV, with a debit
                                                                     ' only, is refused as unbalanced.
                                                                     Enter(f, #1/5/2009#, Nothing, {"104", 10D})
                                                                     Click(f.SaveButton)
                                                                     dialog.Close()
                                                                 End Sub, Dialogs.Press("OK"), Dialogs.Press("OK"))
            Assert.Equal("Please enter the document's lines", said(1))
            Assert.Equal(If(i < 6, "Please choose the " & second(i), "Total debits must equal total credits"), said(2))
            ' Neither refusal writes a master or a details row, and GL stays empty for all seven
            ' forms.
            Assert.Equal(0L, Scalar("SELECT COUNT(*) FROM " & buttons(i) & "_MASTER"))
            Assert.Equal(0L, Scalar("SELECT COUNT(*) FROM " & buttons(i) & "_DETAILS"))
        Next
        Assert.Equal(0L, Scalar("SELECT COUNT(*) FROM GL"))
    End Sub

    <Fact>
    Public Sub CheckBalanceKeepsEveryDocumentTheFormsPost()
        ' The small amounts 0.1 and 0.2 total 0.3 on each document.
        Post("CI", #1/5/2009#, Customer, "401", 0.1D, "402", 0.2D)
        Post("SI", #1/5/2009#, Supplier, "502", 0.1D, "503", 0.2D)
        Post("DN", #1/5/2009#, Supplier, "502", 0.1D, "503", 0.2D)
        Post("CN", #1/5/2009#, Customer, "401", 0.1D, "402", 0.2D)
        Post("RV", #1/5/2009#, Customer, "104", 0.1D, "104", 0.2D)
        Post("PV", #1/5/2009#, Supplier, "104", 0.1D, "104", 0.2D)
        Post("JV", #1/5/2009#, Nothing, "104", 0.3D, "301", -0.1D, "302", -0.2D)
        ' Six party documents of three GL rows each and the JV's three rows give 6 × 3 + 3 = 21.
        Assert.Equal(21L, Scalar("SELECT COUNT(*) FROM GL"))

        ' Check Balance asks to confirm, which Yes answers, then reports, which OK closes.
        Dim said = ClickAnswering(Form.CheckBalance, Dialogs.Press("Yes"), Dialogs.Press("OK"))
        Assert.Equal("Checking done" & vbLf & vbLf & "All entries are balanced", said(1))
        ' The check leaves all 21 rows and the JV's master row in place.
        Assert.Equal(21L, Scalar("SELECT COUNT(*) FROM GL"))
        Assert.Equal(1L, Scalar("SELECT COUNT(*) FROM JV_MASTER"))
    End Sub
End Class
