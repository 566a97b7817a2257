' Rebuilds the accounting database with a large set of generated test data when Button1 is
' clicked. First it clears the transaction and matching tables. It then trims the master tables
' back to the root and three-digit chart of accounts, branch and department '01', and the ADMIN
' user. Next it adds branches, departments, customer and supplier sub-accounts, fixed assets, and
' randomly dated documents of each voucher kind, each posted to GL. Every step is a concatenated
' SQL string passed to one DataAccess instance through ExecuteCommand. Order matters: codes
' created early are referenced later, and the per-month counter arrays must be zeroed before each
' document kind.
Imports System.Data.SqlServerCe

Partial Public Class MainForm
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Runs every statement in turn on the UI thread, so the form stays unresponsive until the
    ''' "DONE" message appears. The sender and event arguments are not used.
    ''' </summary>
    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        ' One DataAccess serves all statements and is disposed at the end. There is no Try block,
        ' so an exception from any statement ends the handler before Dispose and leaves the data
        ' partly built.
        Dim db As New DataAccess

        '---Delete previous records
        db.ExecuteCommand("DELETE AP")
        db.ExecuteCommand("DELETE AR")
        ' Branch '01' is kept because the AR, AP and zero-value FA rows below are inserted with
        ' branch and department '01'.
        db.ExecuteCommand("DELETE BRANCH WHERE BRANCH <>'01'")
        db.ExecuteCommand("DELETE CI_DETAILS")
        db.ExecuteCommand("DELETE CI_MASTER")
        db.ExecuteCommand("DELETE CN_DETAILS")
        db.ExecuteCommand("DELETE CN_MASTER")
        ' The kept codes are the one-digit roots and the three-digit accounts that later inserts
        ' post to or build sub-accounts under, such as 103, 203, 104 and 401 to 503.
        db.ExecuteCommand("DELETE COA WHERE ACC_CODE NOT IN('1', '2', '3', '4', '5', '101', '102', '103', '104', '201', '202', '203', '204', '301', '302', '303', '401', '402', '403', '404', '501', '502', '503', '504')")
        db.ExecuteCommand("UPDATE COA SET MAIN_ACC = 1 WHERE LEN(ACC_CODE) = 1")
        db.ExecuteCommand("UPDATE COA SET MAIN_ACC = 0 WHERE LEN(ACC_CODE) > 1")
        db.ExecuteCommand("DELETE CUST_MATCH")
        db.ExecuteCommand("DELETE DEPT WHERE DEPT <>'01'")
        db.ExecuteCommand("DELETE DN_DETAILS")
        db.ExecuteCommand("DELETE DN_MASTER")
        db.ExecuteCommand("DELETE FA WHERE ACC_CODE <> '101'")
        db.ExecuteCommand("DELETE GL")
        db.ExecuteCommand("DELETE GL_REP")
        db.ExecuteCommand("DELETE JV_DETAILS")
        db.ExecuteCommand("DELETE JV_MASTER")
        db.ExecuteCommand("DELETE PV_DETAILS")
        db.ExecuteCommand("DELETE PV_MASTER")
        db.ExecuteCommand("DELETE ReportDetails")
        db.ExecuteCommand("DELETE RV_DETAILS")
        db.ExecuteCommand("DELETE RV_MASTER")
        db.ExecuteCommand("DELETE SI_DETAILS")
        db.ExecuteCommand("DELETE SI_MASTER")
        db.ExecuteCommand("DELETE SUPP_MATCH")
        db.ExecuteCommand("DELETE TB_REP")
        db.ExecuteCommand("DELETE TB_REP_CLONE")
        ' USER is bracketed because it is a reserved word in SQL Server Compact.
        db.ExecuteCommand("DELETE [USER] WHERE [USER] <> 'ADMIN'")

        '---Add Branch and Dept
        Dim i, j, k As Integer
        ' s holds the customer or supplier leaf account code chosen for the current document.
        Dim s As String
        ' Starts at 2 because '01' was kept. The "00" format turns 2 into '02' and 10 into '10',
        ' so codes 01 to 10 exist for the random branch and department codes used below.
        For i = 2 To 10
            db.ExecuteCommand("INSERT INTO BRANCH VALUES('" & i.ToString("00") & "', 'Branch " & i.ToString("00") & "')")
            db.ExecuteCommand("INSERT INTO DEPT VALUES('" & i.ToString("00") & "', 'Dept " & i.ToString("00") & "')")
        Next

        '---Add AR and AP COA
        db.ExecuteCommand("INSERT INTO COA VALUES('1030001', 'AR - Group 1', 1)")
        db.ExecuteCommand("INSERT INTO COA VALUES('1030002', 'AR - Group 2', 1)")
        db.ExecuteCommand("INSERT INTO COA VALUES('1030003', 'AR - Group 3', 1)")
        db.ExecuteCommand("INSERT INTO COA VALUES('1030004', 'AR - Group 4', 1)")
        db.ExecuteCommand("INSERT INTO COA VALUES('2030001', 'AP - Group 1', 1)")
        db.ExecuteCommand("INSERT INTO COA VALUES('2030002', 'AP - Group 2', 1)")
        db.ExecuteCommand("INSERT INTO COA VALUES('2030003', 'AP - Group 3', 1)")
        db.ExecuteCommand("INSERT INTO COA VALUES('2030004', 'AP - Group 4', 1)")

        ' Each pass creates eight 11-character leaf accounts, made of the group code plus i in
        ' four digits (i = 7 gives '10300010007'), each with a matching AR or AP row, 800 in all.
        ' Math.Round(Rnd() * 6) gives a whole number from 0 to 6.
        For i = 1 To 100
            '---Add COA for AR and AP
            db.ExecuteCommand("INSERT INTO COA VALUES('1030001" & i.ToString("0000") & "', 'AR - Group 1 - Acc. " & i.ToString("000") & "', 0)")
            db.ExecuteCommand("INSERT INTO AR VALUES('1030001" & i.ToString("0000") & "', 'Address of Account 1030001" & i.ToString("0000") & "', 'Phone " & i & "', 'Fax " & i & "', 'Email " & i & "', 'Post Address " & i & "', 'Remarks " & i & "', " & Math.Round(Rnd() * 6) & ", '01', '01')")
            db.ExecuteCommand("INSERT INTO COA VALUES('1030002" & i.ToString("0000") & "', 'AR - Group 2 - Acc. " & i.ToString("000") & "', 0)")
            db.ExecuteCommand("INSERT INTO AR VALUES('1030002" & i.ToString("0000") & "', 'Address of Account 1030001" & i.ToString("0000") & "', 'Phone " & i & "', 'Fax " & i & "', 'Email " & i & "', 'Post Address " & i & "', 'Remarks " & i & "', " & Math.Round(Rnd() * 6) & ", '01', '01')")
            db.ExecuteCommand("INSERT INTO COA VALUES('1030003" & i.ToString("0000") & "', 'AR - Group 3 - Acc. " & i.ToString("000") & "', 0)")
            db.ExecuteCommand("INSERT INTO AR VALUES('1030003" & i.ToString("0000") & "', 'Address of Account 1030001" & i.ToString("0000") & "', 'Phone " & i & "', 'Fax " & i & "', 'Email " & i & "', 'Post Address " & i & "', 'Remarks " & i & "', " & Math.Round(Rnd() * 6) & ", '01', '01')")
            db.ExecuteCommand("INSERT INTO COA VALUES('1030004" & i.ToString("0000") & "', 'AR - Group 4 - Acc. " & i.ToString("000") & "', 0)")
            db.ExecuteCommand("INSERT INTO AR VALUES('1030004" & i.ToString("0000") & "', 'Address of Account 1030001" & i.ToString("0000") & "', 'Phone " & i & "', 'Fax " & i & "', 'Email " & i & "', 'Post Address " & i & "', 'Remarks " & i & "', " & Math.Round(Rnd() * 6) & ", '01', '01')")
            db.ExecuteCommand("INSERT INTO COA VALUES('2030001" & i.ToString("0000") & "', 'AP - Group 1 - Acc. " & i.ToString("000") & "', 0)")
            db.ExecuteCommand("INSERT INTO AP VALUES('2030001" & i.ToString("0000") & "', 'Address of Account 2030001" & i.ToString("0000") & "', 'Phone " & i & "', 'Fax " & i & "', 'Email " & i & "', 'Post Address " & i & "', 'Remarks " & i & "', " & Math.Round(Rnd() * 6) & ", '01', '01')")
            db.ExecuteCommand("INSERT INTO COA VALUES('2030002" & i.ToString("0000") & "', 'AP - Group 2 - Acc. " & i.ToString("000") & "', 0)")
            db.ExecuteCommand("INSERT INTO AP VALUES('2030002" & i.ToString("0000") & "', 'Address of Account 2030001" & i.ToString("0000") & "', 'Phone " & i & "', 'Fax " & i & "', 'Email " & i & "', 'Post Address " & i & "', 'Remarks " & i & "', " & Math.Round(Rnd() * 6) & ", '01', '01')")
            db.ExecuteCommand("INSERT INTO COA VALUES('2030003" & i.ToString("0000") & "', 'AP - Group 3 - Acc. " & i.ToString("000") & "', 0)")
            db.ExecuteCommand("INSERT INTO AP VALUES('2030003" & i.ToString("0000") & "', 'Address of Account 2030001" & i.ToString("0000") & "', 'Phone " & i & "', 'Fax " & i & "', 'Email " & i & "', 'Post Address " & i & "', 'Remarks " & i & "', " & Math.Round(Rnd() * 6) & ", '01', '01')")
            db.ExecuteCommand("INSERT INTO COA VALUES('2030004" & i.ToString("0000") & "', 'AP - Group 4 - Acc. " & i.ToString("000") & "', 0)")
            db.ExecuteCommand("INSERT INTO AP VALUES('2030004" & i.ToString("0000") & "', 'Address of Account 2030001" & i.ToString("0000") & "', 'Phone " & i & "', 'Fax " & i & "', 'Email " & i & "', 'Post Address " & i & "', 'Remarks " & i & "', " & Math.Round(Rnd() * 6) & ", '01', '01')")
        Next

        '---Change AR and AP accounts to Main Accounts so AP & AR report is more legible
        db.ExecuteCommand("UPDATE COA SET MAIN_ACC = 1 WHERE ACC_CODE IN ('103', '203')")

        '---Add FA and COA Accounts
        db.ExecuteCommand("INSERT INTO FA VALUES('1010001', '01-JAN-2009', 0, 0, '01', '01', '01-JAN-2009', 0, 1)")
        db.ExecuteCommand("INSERT INTO FA VALUES('1010002', '01-JAN-2009', 0, 0, '01', '01', '01-JAN-2009', 0, 1)")
        db.ExecuteCommand("INSERT INTO FA VALUES('1010003', '01-JAN-2009', 0, 0, '01', '01', '01-JAN-2009', 0, 1)")
        db.ExecuteCommand("INSERT INTO FA VALUES('1010004', '01-JAN-2009', 0, 0, '01', '01', '01-JAN-2009', 0, 1)")
        ' Seven-digit group accounts in the 101, 102, 201, 401 and 501 families, all main. The
        ' leaf accounts for each asset are added at the end of the handler.
        db.ExecuteCommand("INSERT INTO COA VALUES('1010001', 'Group 1', 1)")
        db.ExecuteCommand("INSERT INTO COA VALUES('1010002', 'Group 2', 1)")
        db.ExecuteCommand("INSERT INTO COA VALUES('1010003', 'Group 3', 1)")
        db.ExecuteCommand("INSERT INTO COA VALUES('1010004', 'Group 4', 1)")
        db.ExecuteCommand("INSERT INTO COA VALUES('1020001', 'Acc. Dep. - Group 1', 1)")
        db.ExecuteCommand("INSERT INTO COA VALUES('1020002', 'Acc. Dep. - Group 2', 1)")
        db.ExecuteCommand("INSERT INTO COA VALUES('1020003', 'Acc. Dep. - Group 3', 1)")
        db.ExecuteCommand("INSERT INTO COA VALUES('1020004', 'Acc. Dep. - Group 4', 1)")
        db.ExecuteCommand("INSERT INTO COA VALUES('2010001', 'FA Cost Group 1', 1)")
        db.ExecuteCommand("INSERT INTO COA VALUES('2010002', 'FA Cost Group 2', 1)")
        db.ExecuteCommand("INSERT INTO COA VALUES('2010003', 'FA Cost Group 3', 1)")
        db.ExecuteCommand("INSERT INTO COA VALUES('2010004', 'FA Cost Group 4', 1)")
        db.ExecuteCommand("INSERT INTO COA VALUES('4010001', 'FA Income Group 1', 1)")
        db.ExecuteCommand("INSERT INTO COA VALUES('4010002', 'FA Income Group 2', 1)")
        db.ExecuteCommand("INSERT INTO COA VALUES('4010003', 'FA Income Group 3', 1)")
        db.ExecuteCommand("INSERT INTO COA VALUES('4010004', 'FA Income Group 4', 1)")
        db.ExecuteCommand("INSERT INTO COA VALUES('5010001', 'FA Dep. Expense - Group 1', 1)")
        db.ExecuteCommand("INSERT INTO COA VALUES('5010002', 'FA Dep. Expense - Group 2', 1)")
        db.ExecuteCommand("INSERT INTO COA VALUES('5010003', 'FA Dep. Expense - Group 3', 1)")
        db.ExecuteCommand("INSERT INTO COA VALUES('5010004', 'FA Dep. Expense - Group 4', 1)")

        '---Add GL for FA and COA
        For i = 1 To 25
            Dim odt As Date
            Dim l As Integer
            Dim amt As Integer
            ' The start date is Jan 2000 plus 0 to 100 months (01-Jan-2000 to 01-May-2008). The
            ' life l is 12 to 112 months. The amount runs from 1000 to 101000 in steps of 1000.
            odt = DateSerial(2000, 1, 1).AddMonths(Math.Round(100 * Rnd()))
            l = 12 + Math.Round(100 * Rnd())
            amt = 1000 + 1000 * Math.Round(100 * Rnd())
            ' The last date column is the start plus l months; for example, 01-Mar-2003 with l =
            ' 40 gives 01-Jul-2006. Dates use dd-MMM-yyyy, so the month abbreviation comes from
            ' the current culture.
            db.ExecuteCommand("INSERT INTO FA VALUES('1010001" & i.ToString("0000") & "', '" & odt.ToString("dd-MMM-yyyy") & "', " & amt & ", " & l & ", '01', '01', '" & odt.AddMonths(l).ToString("dd-MMM-yyyy") & "', 0, 1)")
            ' AddDepEntries receives the same code, start date, amount and life as the FA row just
            ' written.
            AddDepEntries("1010001" & i.ToString("0000"), odt, amt, l)

            odt = DateSerial(2000, 1, 1).AddMonths(Math.Round(100 * Rnd()))
            l = 12 + Math.Round(100 * Rnd())
            amt = 1000 + 1000 * Math.Round(100 * Rnd())
            db.ExecuteCommand("INSERT INTO FA VALUES('1010002" & i.ToString("0000") & "', '" & odt.ToString("dd-MMM-yyyy") & "', " & amt & ", " & l & ", '01', '01', '" & odt.AddMonths(l).ToString("dd-MMM-yyyy") & "', 0, 1)")
            AddDepEntries("1010002" & i.ToString("0000"), odt, amt, l)

            odt = DateSerial(2000, 1, 1).AddMonths(Math.Round(100 * Rnd()))
            l = 12 + Math.Round(100 * Rnd())
            amt = 1000 + 1000 * Math.Round(100 * Rnd())
            db.ExecuteCommand("INSERT INTO FA VALUES('1010003" & i.ToString("0000") & "', '" & odt.ToString("dd-MMM-yyyy") & "', " & amt & ", " & l & ", '01', '01', '" & odt.AddMonths(l).ToString("dd-MMM-yyyy") & "', 0, 1)")
            AddDepEntries("1010003" & i.ToString("0000"), odt, amt, l)

            odt = DateSerial(2000, 1, 1).AddMonths(Math.Round(100 * Rnd()))
            l = 12 + Math.Round(100 * Rnd())
            amt = 1000 + 1000 * Math.Round(100 * Rnd())
            db.ExecuteCommand("INSERT INTO FA VALUES('1010004" & i.ToString("0000") & "', '" & odt.ToString("dd-MMM-yyyy") & "', " & amt & ", " & l & ", '01', '01', '" & odt.AddMonths(l).ToString("dd-MMM-yyyy") & "', 0, 1)")
            AddDepEntries("1010004" & i.ToString("0000"), odt, amt, l)
        Next

        '---Add SI, PV, CI, RV SL
        Dim dt1(26) As Integer, dt2(26) As Integer
        Dim p As Integer
        Dim dt As Date, sino, pvno As String, taxc As Integer
        ' These hold the line amounts of the current document. Each has 30 slots because the line
        ' count never exceeds 30.
        Dim entr(29), entr1(29) As Integer
        Dim xx As Integer
        For p = 1 To 50
            ' dt falls between 01-Jan-2009 and about 27-Dec-2010. Fractional days add a time part
            ' that the date formats drop.
            dt = DateSerial(2009, 1, 1).AddDays(725 * Rnd())
            dt1(DateDiff(DateInterval.Month, DateSerial(2009, 1, 1), dt)) += 1
            dt2(3 + DateDiff(DateInterval.Month, DateSerial(2009, 1, 1), dt)) += 1
            ' For example, the third SI dated in Mar 2009 bumps dt1(2) to 3 and becomes
            ' 'SI2009030003'. Offset plus 3 equals the month offset of dt.AddMonths(3), so PV
            ' numbers count per PV month: a Mar 2009 SI gets a Jun 2009 PV counted in dt2(5).
            sino = "SI" & dt.ToString("yyyyMM") & dt1(DateDiff(DateInterval.Month, DateSerial(2009, 1, 1), dt)).ToString("0000")
            pvno = "PV" & dt.AddMonths(3).ToString("yyyyMM") & dt2(3 + DateDiff(DateInterval.Month, DateSerial(2009, 1, 1), dt)).ToString("0000")
            s = "203000"
            ' Int(1 + 3 * Rnd()) gives 1 to 3 and Int(1 + 99 * Rnd()) gives 1 to 99, so s is a
            ' supplier leaf such as '20300020042'. Group 4 and account 0100 are never picked.
            s &= Int(1 + 3 * Rnd()).ToString("0") & Int(1 + 99 * Rnd()).ToString("0000")
            ' (1 + 9 * Rnd()).ToString("00") rounds a value in [1, 10) to a code from '01' to
            ' '10', all of which were inserted earlier.
            db.ExecuteCommand("INSERT INTO SI_MASTER VALUES('" & sino & "', '" & dt.ToString("dd-MMM-yyyy") & "', 'Narration for SI No. " & p & "', '" & s & "', '" & (1 + 9 * Rnd()).ToString("00") & "', '" & (1 + 9 * Rnd()).ToString("00") & "')")
            ' Assigning to an Integer rounds the value, so xx is 1 to 30 lines.
            xx = 1 + 29 * Rnd()
            taxc = 0
            For i = 1 To xx
                entr(i - 1) = Int(1000 * Rnd())
                taxc += entr(i - 1)
                ' Math.Round(2 + Rnd()) is 2 or 3, giving account '502' or '503'.
                Dim accid As String = "50" & Math.Round(2 + Rnd())
                db.ExecuteCommand("INSERT INTO SI_DETAILS VALUES('" & sino & "', " & i + 1 & ", '" & accid & "', 'Description " & i & "', " & entr(i - 1) & ", '" & (1 + 9 * Rnd()).ToString("00") & "', '" & (1 + 9 * Rnd()).ToString("00") & "')")
                db.ExecuteCommand("INSERT INTO GL VALUES('" & accid & "', '" & sino & "', " & i + 1 & ", '" & dt.ToString("dd-MMM-yyyy") & "', 'Description " & i & "', " & entr(i - 1) & ", 0, '" & (1 + 9 * Rnd()).ToString("00") & "', '" & (1 + 9 * Rnd()).ToString("00") & "')")
            Next
            ' The header carries the total taxc in the second amount column, so the document's GL
            ' lines balance. For example, lines of 120 and 300 give a header of 420.
            db.ExecuteCommand("INSERT INTO GL VALUES('" & s & "', '" & sino & "', 1, '" & dt.ToString("dd-MMM-yyyy") & "', 'Narration for CI No. " & p & "', 0, " & taxc & ", '" & (1 + 9 * Rnd()).ToString("00") & "', '" & (1 + 9 * Rnd()).ToString("00") & "')")

            ' The PV is dated three months after the SI, for the same supplier s, and pays the
            ' full taxc against account 104.
            db.ExecuteCommand("INSERT INTO PV_MASTER VALUES('" & pvno & "', '" & dt.AddMonths(3).ToString("dd-MMM-yyyy") & "', 'Narration for PV No. " & p & "', '" & s & "', '" & (1 + 9 * Rnd()).ToString("00") & "', '" & (1 + 9 * Rnd()).ToString("00") & "')")
            db.ExecuteCommand("INSERT INTO PV_DETAILS VALUES('" & pvno & "', 2, '" & "104" & "', 'Description " & 1 & "', " & taxc & ", '" & (1 + 9 * Rnd()).ToString("00") & "', '" & (1 + 9 * Rnd()).ToString("00") & "')")
            db.ExecuteCommand("INSERT INTO GL VALUES('" & s & "', '" & pvno & "', 1, '" & dt.AddMonths(3).ToString("dd-MMM-yyyy") & "', 'Narration for PV No. " & p & "', " & taxc & ", 0, '" & (1 + 9 * Rnd()).ToString("00") & "', '" & (1 + 9 * Rnd()).ToString("00") & "')")
            db.ExecuteCommand("INSERT INTO GL VALUES('104', '" & pvno & "', 2, '" & dt.AddMonths(3).ToString("dd-MMM-yyyy") & "', 'Narration for PV No. " & p & "', 0, " & taxc & ", '" & (1 + 9 * Rnd()).ToString("00") & "', '" & (1 + 9 * Rnd()).ToString("00") & "')")

            ' Links supplier, PV, SI and amount, so each SI is fully matched by exactly one PV.
            db.ExecuteCommand("INSERT INTO SUPP_MATCH VALUES ('" & s & "', '" & pvno & "', '" & sino & "', " & taxc & ")")
        Next

        ' Clears both counters so CI and RV numbering restarts at 0001 per month, apart from the
        ' SI and PV numbers.
        For p = 0 To 26
            dt1(p) = 0
            dt2(p) = 0
        Next

        ' Mirrors the SI/PV block for customers. s comes from the 103 groups, the details post to
        ' 401 to 403, and the amount columns are swapped: details go in the second column and the
        ' header in the first.
        For p = 1 To 50
            dt = DateSerial(2009, 1, 1).AddDays(725 * Rnd())
            dt1(DateDiff(DateInterval.Month, DateSerial(2009, 1, 1), dt)) += 1
            dt2(3 + DateDiff(DateInterval.Month, DateSerial(2009, 1, 1), dt)) += 1
            sino = "CI" & dt.ToString("yyyyMM") & dt1(DateDiff(DateInterval.Month, DateSerial(2009, 1, 1), dt)).ToString("0000")
            pvno = "RV" & dt.AddMonths(3).ToString("yyyyMM") & dt2(3 + DateDiff(DateInterval.Month, DateSerial(2009, 1, 1), dt)).ToString("0000")
            s = "103000"
            s &= Int(1 + 3 * Rnd()).ToString("0") & Int(1 + 99 * Rnd()).ToString("0000")
            db.ExecuteCommand("INSERT INTO CI_MASTER VALUES('" & sino & "', '" & dt.ToString("dd-MMM-yyyy") & "', 'Narration for CI No. " & p & "', '" & s & "', '" & (1 + 9 * Rnd()).ToString("00") & "', '" & (1 + 9 * Rnd()).ToString("00") & "')")
            xx = 1 + 29 * Rnd()
            taxc = 0
            For i = 1 To xx
                entr1(i - 1) = Int(1000 * Rnd())
                taxc += entr1(i - 1)
                ' Math.Round(1 + 2 * Rnd()) gives 1, 2 or 3. Rounding to even sends both halves to
                ' 2, so '402' comes up about half the time.
                Dim accid As String = "40" & Math.Round(1 + 2 * Rnd())
                db.ExecuteCommand("INSERT INTO CI_DETAILS VALUES('" & sino & "', " & i + 1 & ", '" & accid & "', 'Description " & i & "', " & entr1(i - 1) & ", '" & (1 + 9 * Rnd()).ToString("00") & "', '" & (1 + 9 * Rnd()).ToString("00") & "')")
                db.ExecuteCommand("INSERT INTO GL VALUES('" & accid & "', '" & sino & "', " & i + 1 & ", '" & dt.ToString("dd-MMM-yyyy") & "', 'Description " & i & "', 0, " & entr1(i - 1) & ", '" & (1 + 9 * Rnd()).ToString("00") & "', '" & (1 + 9 * Rnd()).ToString("00") & "')")
            Next
            db.ExecuteCommand("INSERT INTO GL VALUES('" & s & "', '" & sino & "', 1, '" & dt.ToString("dd-MMM-yyyy") & "', 'Narration for CI No. " & p & "', " & taxc & ", 0, '" & (1 + 9 * Rnd()).ToString("00") & "', '" & (1 + 9 * Rnd()).ToString("00") & "')")

            db.ExecuteCommand("INSERT INTO RV_MASTER VALUES('" & pvno & "', '" & dt.AddMonths(3).ToString("dd-MMM-yyyy") & "', 'Narration for RV No. " & p & "', '" & s & "', '" & (1 + 9 * Rnd()).ToString("00") & "', '" & (1 + 9 * Rnd()).ToString("00") & "')")
            db.ExecuteCommand("INSERT INTO RV_DETAILS VALUES('" & pvno & "', 2, '" & "104" & "', 'Description " & 1 & "', " & taxc & ", '" & (1 + 9 * Rnd()).ToString("00") & "', '" & (1 + 9 * Rnd()).ToString("00") & "')")
            db.ExecuteCommand("INSERT INTO GL VALUES('" & s & "', '" & pvno & "', 2, '" & dt.AddMonths(3).ToString("dd-MMM-yyyy") & "', 'Narration for RV No. " & p & "', 0, " & taxc & ", '" & (1 + 9 * Rnd()).ToString("00") & "', '" & (1 + 9 * Rnd()).ToString("00") & "')")
            db.ExecuteCommand("INSERT INTO GL VALUES('104', '" & pvno & "', 1, '" & dt.AddMonths(3).ToString("dd-MMM-yyyy") & "', 'Narration for RV No. " & p & "', " & taxc & ", 0, '" & (1 + 9 * Rnd()).ToString("00") & "', '" & (1 + 9 * Rnd()).ToString("00") & "')")

            ' Links customer, RV, CI and amount, so each CI is fully matched by one RV.
            db.ExecuteCommand("INSERT INTO CUST_MATCH VALUES ('" & s & "', '" & pvno & "', '" & sino & "', " & taxc & ")")
        Next

        '---Add DN
        For p = 0 To 23
            dt1(p) = 0
        Next

        For p = 1 To 10
            dt = DateSerial(2009, 1, 1).AddDays(725 * Rnd())
            dt1(DateDiff(DateInterval.Month, DateSerial(2009, 1, 1), dt)) += 1
            sino = "DN" & dt.ToString("yyyyMM") & dt1(DateDiff(DateInterval.Month, DateSerial(2009, 1, 1), dt)).ToString("0000")
            ' Math.Round(1 + 1 * Rnd()) is 1 or 2, so s is a customer leaf ('103000...') or a
            ' supplier leaf ('203000...').
            s = Math.Round(1 + 1 * Rnd()) & "03000"
            s &= Int(1 + 3 * Rnd()).ToString("0") & Int(1 + 99 * Rnd()).ToString("0000")
            db.ExecuteCommand("INSERT INTO DN_MASTER VALUES('" & sino & "', '" & dt.ToString("dd-MMM-yyyy") & "', 'Narration for DN No. " & p & "', '" & s & "', '" & (1 + 9 * Rnd()).ToString("00") & "', '" & (1 + 9 * Rnd()).ToString("00") & "')")
            xx = 1 + 29 * Rnd()
            taxc = 0
            For i = 1 To xx
                entr1(i - 1) = Int(1000 * Rnd())
                taxc += entr1(i - 1)
                ' IIf evaluates both arguments, so both Rnd calls run every time. Customer notes
                ' post to income 401 to 403 and supplier notes to 502 or 503. The Object result is
                ' converted to String.
                Dim accid As String = IIf(s.Substring(0, 1) = "1", "40" & Math.Round(1 + 2 * Rnd()), "50" & Math.Round(2 + Rnd()))
                db.ExecuteCommand("INSERT INTO DN_DETAILS VALUES('" & sino & "', " & i + 1 & ", '" & accid & "', 'Description " & i & "', " & entr1(i - 1) & ", '" & (1 + 9 * Rnd()).ToString("00") & "', '" & (1 + 9 * Rnd()).ToString("00") & "')")
                ' DN details go in the second amount column and the header at 227 in the first.
                ' The CN block below uses the opposite columns.
                db.ExecuteCommand("INSERT INTO GL VALUES('" & accid & "', '" & sino & "', " & i + 1 & ", '" & dt.ToString("dd-MMM-yyyy") & "', 'Description " & i & "', 0, " & entr1(i - 1) & ", '" & (1 + 9 * Rnd()).ToString("00") & "', '" & (1 + 9 * Rnd()).ToString("00") & "')")
            Next
            db.ExecuteCommand("INSERT INTO GL VALUES('" & s & "', '" & sino & "', 1, '" & dt.ToString("dd-MMM-yyyy") & "', 'Narration for DN No. " & p & "', " & taxc & ", 0, '" & (1 + 9 * Rnd()).ToString("00") & "', '" & (1 + 9 * Rnd()).ToString("00") & "')")
        Next


        '---Add CN
        For p = 0 To 23
            dt1(p) = 0
        Next

        ' Same numbering and account choice as the DN block, with dt1 just cleared so CN numbers
        ' start at 0001 per month.
        For p = 1 To 10
            dt = DateSerial(2009, 1, 1).AddDays(725 * Rnd())
            dt1(DateDiff(DateInterval.Month, DateSerial(2009, 1, 1), dt)) += 1
            sino = "CN" & dt.ToString("yyyyMM") & dt1(DateDiff(DateInterval.Month, DateSerial(2009, 1, 1), dt)).ToString("0000")
            s = Math.Round(1 + 1 * Rnd()) & "03000"
            s &= Int(1 + 3 * Rnd()).ToString("0") & Int(1 + 99 * Rnd()).ToString("0000")
            db.ExecuteCommand("INSERT INTO CN_MASTER VALUES('" & sino & "', '" & dt.ToString("dd-MMM-yyyy") & "', 'Narration for CN No. " & p & "', '" & s & "', '" & (1 + 9 * Rnd()).ToString("00") & "', '" & (1 + 9 * Rnd()).ToString("00") & "')")
            xx = 1 + 29 * Rnd()
            taxc = 0
            For i = 1 To xx
                entr1(i - 1) = Int(1000 * Rnd())
                taxc += entr1(i - 1)
                Dim accid As String = IIf(s.Substring(0, 1) = "1", "40" & Math.Round(1 + 2 * Rnd()), "50" & Math.Round(2 + Rnd()))
                db.ExecuteCommand("INSERT INTO CN_DETAILS VALUES('" & sino & "', " & i + 1 & ", '" & accid & "', 'Description " & i & "', " & entr1(i - 1) & ", '" & (1 + 9 * Rnd()).ToString("00") & "', '" & (1 + 9 * Rnd()).ToString("00") & "')")
                ' CN details go in the first amount column and the header at 252 takes the total
                ' in the second.
                db.ExecuteCommand("INSERT INTO GL VALUES('" & accid & "', '" & sino & "', " & i + 1 & ", '" & dt.ToString("dd-MMM-yyyy") & "', 'Description " & i & "', " & entr1(i - 1) & ", 0, '" & (1 + 9 * Rnd()).ToString("00") & "', '" & (1 + 9 * Rnd()).ToString("00") & "')")
            Next
            db.ExecuteCommand("INSERT INTO GL VALUES('" & s & "', '" & sino & "', 1, '" & dt.ToString("dd-MMM-yyyy") & "', 'Narration for CN No. " & p & "', 0, " & taxc & ", '" & (1 + 9 * Rnd()).ToString("00") & "', '" & (1 + 9 * Rnd()).ToString("00") & "')")
        Next

        ' The pool of accounts JV lines may post to. Math.Round(9 * Rnd()) picks an index from 0
        ' to 9, with 0 and 9 drawn about half as often as the others.
        Dim allowableacc() As String = {"104", "202", "301", "302", "303", "401", "402", "403", "502", "503"}
        '---Add JV
        For p = 0 To 23
            dt1(p) = 0
        Next
        For p = 1 To 50
            dt = DateSerial(2009, 1, 1).AddDays(725 * Rnd())
            dt1(DateDiff(DateInterval.Month, DateSerial(2009, 1, 1), dt)) += 1
            sino = "JV" & dt.ToString("yyyyMM") & dt1(DateDiff(DateInterval.Month, DateSerial(2009, 1, 1), dt)).ToString("0000")
            db.ExecuteCommand("INSERT INTO JV_MASTER VALUES('" & sino & "', '" & dt.ToString("dd-MMM-yyyy") & "', 'Narration for JV No. " & p & "')")
            ' Gives 1 to 15 pairs, so entr1 is used only up to index 14.
            xx = 1 + 14 * Rnd()
            For i = 1 To xx
                Dim accid As String
                Dim accid1 As String
                entr1(i - 1) = Int(1000 * Rnd())
                accid = allowableacc(Math.Round(9 * Rnd()))
                accid1 = allowableacc(Math.Round(9 * Rnd()))
                db.ExecuteCommand("INSERT INTO JV_DETAILS VALUES('" & sino & "', " & (i - 1) * 2 + 1 & ", '" & accid & "', 'Description " & i & "', " & entr1(i - 1) & ", 0, '" & (1 + 9 * Rnd()).ToString("00") & "', '" & (1 + 9 * Rnd()).ToString("00") & "')")
                db.ExecuteCommand("INSERT INTO JV_DETAILS VALUES('" & sino & "', " & (i - 1) * 2 + 2 & ", '" & accid1 & "', 'Description " & i & "', 0, " & entr1(i - 1) & ", '" & (1 + 9 * Rnd()).ToString("00") & "', '" & (1 + 9 * Rnd()).ToString("00") & "')")

                db.ExecuteCommand("INSERT INTO GL VALUES('" & accid & "', '" & sino & "', " & (i - 1) * 2 + 1 & ", '" & dt.ToString("dd-MMM-yyyy") & "', 'Description " & i & "', " & entr1(i - 1) & ", 0, '" & (1 + 9 * Rnd()).ToString("00") & "', '" & (1 + 9 * Rnd()).ToString("00") & "')")
                db.ExecuteCommand("INSERT INTO GL VALUES('" & accid1 & "', '" & sino & "', " & (i - 1) * 2 + 2 & ", '" & dt.ToString("dd-MMM-yyyy") & "', 'Description " & i & "', 0, " & entr1(i - 1) & ", '" & (1 + 9 * Rnd()).ToString("00") & "', '" & (1 + 9 * Rnd()).ToString("00") & "')")
            Next
        Next

        ' Promotes the fixed-asset families after all postings are written.
        db.ExecuteCommand("UPDATE COA SET MAIN_ACC = 1 WHERE ACC_CODE IN ('101', '102', '501', '201', '401')") '---Change FA accounts to Main Accounts so FA & AR report is more legible

        ' Adds a leaf account for each of the 100 generated assets. The length filter leaves out
        ' '101' and the four seven-digit group rows.
        db.ExecuteCommand("INSERT INTO COA SELECT ACC_CODE, 'ASSET ' + ACC_CODE, 0 FROM FA WHERE LEN(ACC_CODE) = 11")
        ' SUBSTRING(ACC_CODE, 4, 8) keeps the eight characters after '101', so '10100020013'
        ' becomes '10200020013', under group 1020002. The 201, 401 and 501 lines below build their
        ' codes the same way.
        db.ExecuteCommand("INSERT INTO COA SELECT '102'+SUBSTRING(ACC_CODE, 4, 8) , 'Acc. Dep. ASSET ' + ACC_CODE, 0 FROM FA WHERE LEN(ACC_CODE) = 11")
        db.ExecuteCommand("INSERT INTO COA SELECT '201'+SUBSTRING(ACC_CODE, 4, 8) , 'FA Cost ASSET ' + ACC_CODE, 0 FROM FA WHERE LEN(ACC_CODE) = 11")
        db.ExecuteCommand("INSERT INTO COA SELECT '401'+SUBSTRING(ACC_CODE, 4, 8) , 'FA Income ASSET ' + ACC_CODE, 0 FROM FA WHERE LEN(ACC_CODE) = 11")
        db.ExecuteCommand("INSERT INTO COA SELECT '501'+SUBSTRING(ACC_CODE, 4, 8) , 'FA Dep. Expense ASSET ' + ACC_CODE, 0 FROM FA WHERE LEN(ACC_CODE) = 11")


        ' Released before the message box, so the database work is finished when "DONE" shows.
        db.Dispose()
        MessageBox.Show("DONE")
    End Sub

End Class
