' Runs the main form's menu buttons and two ledger maintenance jobs over the SQL Server Compact
' store, reached through DataAccess. Most handlers open a modal dialog, wait for it to close and
' dispose it; a few first set a mode property so that one dialog class serves two buttons.
' CheckBalance_Click removes every document whose GL lines do not net to zero, together with its
' source and matching rows. AddDepEntries posts a fixed asset purchase and then one balanced
' depreciation document per month, numbering each document by prefix, year, month and a four-digit
' sequence.
Imports System.Data.SqlServerCe

Partial Public Class MainForm
    Inherits System.Windows.Forms.Form

    Private Sub MainForm_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' Fills in the login fields on start-up so they hold these values before the user types
        ' anything.
        txtUserID.Text = "ADMIN"
        Password.Text = "PASSWORD"
        ' Appends a registration notice to whatever text the Register control already holds.
        Register.Text = Register.Text & vbLf & vbLf & "If you want to enter more transactions" & vbLf & vbLf & "Please register your NORLEVO copy at" & vbLf & vbLf & "www.ledger-vendor.example"
        Me.Text = Application.ProductName
    End Sub

    Private Sub ChangePW_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ChangePW.Click
        Dim aDataAccess As DataAccess
        Dim NewPW, ConfirmNewPW As String
        NewPW = InputBox("Enter the new password")
        ' Only passwords of 1 to 16 characters go on. An empty answer, which is also what InputBox
        ' returns on Cancel, or a longer one ends the handler without any message.
        If NewPW.Length > 0 And NewPW.Length < 17 Then
            ConfirmNewPW = InputBox("Please confirm the new password")
            If NewPW = ConfirmNewPW Then
                aDataAccess = New DataAccess
                ' Single quotes are doubled so that a quote in the password or user ID stays
                ' inside the SQL literal. The row changed is the one for the user named in
                ' txtUserID.
                aDataAccess.ExecuteCommand("UPDATE [USER] SET PASSWORD = '" + NewPW.Replace("'", "''") + "' WHERE [USER] = '" + txtUserID.Text.Replace("'", "''") + "'")
                aDataAccess.Dispose()
                MessageBox.Show("Password changed", Application.ProductName, MessageBoxButtons.OK, MessageBoxIcon.Information)
            Else 'password confirmation failed
                MessageBox.Show("Password confirmation failed", Application.ProductName, MessageBoxButtons.OK, MessageBoxIcon.Error)
            End If
        End If
    End Sub

    Private Sub DN_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles DN.Click
        Dim aDNCN As DNCN
        aDNCN = New DNCN
        ' DNCN handles both buttons, and DrCr is the only difference; it is set before ShowDialog
        ' so the dialog has it when it opens.
        aDNCN.DrCr = "Dr"
        ' ShowDialog blocks until the dialog closes, and a form shown this way is not disposed on
        ' close, hence the explicit Dispose after it.
        aDNCN.ShowDialog()
        aDNCN.Dispose()
    End Sub

    Private Sub CN_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CN.Click
        Dim aDNCN As DNCN
        aDNCN = New DNCN
        aDNCN.DrCr = "Cr"
        aDNCN.ShowDialog()
        aDNCN.Dispose()
    End Sub

    Private Sub RV_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RV.Click
        Dim aRV As RV
        aRV = New RV
        aRV.ShowDialog()
        aRV.Dispose()
    End Sub

    Private Sub PV_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PV.Click
        Dim aPV As PV
        aPV = New PV
        aPV.ShowDialog()
        aPV.Dispose()
    End Sub

    Private Sub Ledger_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Ledger.Click
        Dim aGeneralLedger As Ledger
        aGeneralLedger = New Ledger
        aGeneralLedger.ShowDialog()
        aGeneralLedger.Dispose()
    End Sub

    Private Sub TrialBalance_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TrialBalance.Click
        Dim aTB As TB
        aTB = New TB
        aTB.ShowDialog()
        aTB.Dispose()
    End Sub

    Private Sub Expenses_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Expenses.Click
        Dim aExpenses As Expenses
        aExpenses = New Expenses
        aExpenses.ShowDialog()
        aExpenses.Dispose()
    End Sub

    Private Sub CustomerMatching_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CustomerMatching.Click
        Dim aCustSuppMatch As CustSuppMatch
        aCustSuppMatch = New CustSuppMatch
        ' Same pattern as the DN and CN buttons: CustSuppMatch is switched between customer and
        ' supplier by this string.
        aCustSuppMatch.CustomerSupplier = "Customer"
        aCustSuppMatch.ShowDialog()
        aCustSuppMatch.Dispose()
    End Sub

    Private Sub SupplierMatching_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles SupplierMatching.Click
        Dim aCustSuppMatch As CustSuppMatch
        aCustSuppMatch = New CustSuppMatch
        aCustSuppMatch.CustomerSupplier = "Supplier"
        aCustSuppMatch.ShowDialog()
        aCustSuppMatch.Dispose()
    End Sub

    Private Sub CustAgeing_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CustAgeing.Click
        Dim aAgeing As Ageing
        aAgeing = New Ageing
        aAgeing.CustomerSupplier = "Customer"
        aAgeing.ShowDialog()
        aAgeing.Dispose()
    End Sub

    Private Sub SuppAgeing_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles SuppAgeing.Click
        Dim aAgeing As Ageing
        aAgeing = New Ageing
        aAgeing.CustomerSupplier = "Supplier"
        aAgeing.ShowDialog()
        aAgeing.Dispose()
    End Sub

    Private Sub ProfitLoss_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ProfitLoss.Click
        Dim aPL As PL
        aPL = New PL
        aPL.ShowDialog()
        aPL.Dispose()
    End Sub

    Private Sub BalanceSheet_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BalanceSheet.Click
        Dim aBS As BS
        aBS = New BS
        aBS.ShowDialog()
        aBS.Dispose()
    End Sub

    Private Sub CheckBalance_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckBalance.Click
        Dim aDataAccess As DataAccess
        Dim aReply As Integer
        Dim cDR As SqlCeDataReader
        Dim DocNo As String
        ' Button2 (No) is the default, so pressing Enter does not start the deletion.
        aReply = MessageBox.Show("This process will delete any GL entry" & vbLf & vbLf & "where total Dr <> total Cr" & vbLf & vbLf & "(normaly does not happen)" & vbLf & vbLf & " Do you want to run this process", Application.ProductName, MessageBoxButtons.YesNo, MessageBoxIcon.Question, MessageBoxDefaultButton.Button2)
        If aReply = vbYes Then
            aDataAccess = New DataAccess
            ' Finds each document whose lines do not net to zero. For example, a document with 100
            ' in debits and 90 in credits sums to 10 and is selected.
            cDR = aDataAccess.GetData("SELECT DOC_NO FROM GL GROUP BY DOC_NO HAVING SUM(DEBIT-CREDIT) <> 0")
            Do While cDR.Read
                ' The escaped copy goes into the SQL, while the message below shows the raw value
                ' from the reader.
                DocNo = cDR.GetValue(0).ToString().Replace("'", "''")

                ' The document number alone says which document type it came from, so it is tried
                ' against every master/details pair. Tables that lack it simply delete nothing.
                aDataAccess.ExecuteCommand("DELETE CI_MASTER WHERE CI_NO = '" & DocNo & "'")
                aDataAccess.ExecuteCommand("DELETE CI_DETAILS WHERE CI_NO = '" & DocNo & "'")

                aDataAccess.ExecuteCommand("DELETE CN_MASTER WHERE CN_NO = '" & DocNo & "'")
                aDataAccess.ExecuteCommand("DELETE CN_DETAILS WHERE CN_NO = '" & DocNo & "'")

                aDataAccess.ExecuteCommand("DELETE DN_MASTER WHERE DN_NO = '" & DocNo & "'")
                aDataAccess.ExecuteCommand("DELETE DN_DETAILS WHERE DN_NO = '" & DocNo & "'")

                aDataAccess.ExecuteCommand("DELETE JV_MASTER WHERE JV_NO = '" & DocNo & "'")
                aDataAccess.ExecuteCommand("DELETE JV_DETAILS WHERE JV_NO = '" & DocNo & "'")

                aDataAccess.ExecuteCommand("DELETE PV_MASTER WHERE PV_NO = '" & DocNo & "'")
                aDataAccess.ExecuteCommand("DELETE PV_DETAILS WHERE PV_NO = '" & DocNo & "'")

                aDataAccess.ExecuteCommand("DELETE RV_MASTER WHERE RV_NO = '" & DocNo & "'")
                aDataAccess.ExecuteCommand("DELETE RV_DETAILS WHERE RV_NO = '" & DocNo & "'")

                aDataAccess.ExecuteCommand("DELETE SI_MASTER WHERE SI_NO = '" & DocNo & "'")
                aDataAccess.ExecuteCommand("DELETE SI_DETAILS WHERE SI_NO = '" & DocNo & "'")

                ' Matching rows are removed whether the document sits on the credit or the debit
                ' side of the match.
                aDataAccess.ExecuteCommand("DELETE CUST_MATCH WHERE CR_DOC = '" & DocNo & "'")
                aDataAccess.ExecuteCommand("DELETE CUST_MATCH WHERE DR_DOC = '" & DocNo & "'")
                aDataAccess.ExecuteCommand("DELETE SUPP_MATCH WHERE CR_DOC = '" & DocNo & "'")
                aDataAccess.ExecuteCommand("DELETE SUPP_MATCH WHERE DR_DOC = '" & DocNo & "'")

                ' The GL lines go last, after the rows that came from them.
                aDataAccess.ExecuteCommand("DELETE GL WHERE DOC_NO = '" & DocNo & "'")

                MessageBox.Show("Removed records for GL entry :" & vbLf & vbLf & cDR.GetValue(0), Application.ProductName, MessageBoxButtons.OK, MessageBoxIcon.Information)
            Loop
            cDR.Close()
            aDataAccess.Dispose()
            ' This message appears after the loop whatever it found, including when no document
            ' was out of balance.
            MessageBox.Show("Checking done" & vbLf & vbLf & "All entries are balanced", Application.ProductName, MessageBoxButtons.OK, MessageBoxIcon.Information)
        End If
    End Sub

    ''' <summary>
    ''' Posts the purchase under an FA number dated PurchaseDate, then DepMonths depreciation
    ''' documents under AD numbers. AccCode must be at least three characters long, because its text
    ''' from the fourth character on is reused under other prefixes. With DepMonths of zero or less
    ''' the loop never runs, so only the purchase is posted.
    ''' </summary>
    Friend Sub AddDepEntries(ByVal AccCode As String, ByVal PurchaseDate As Date, ByVal PurchasePrice As Integer, ByVal DepMonths As Integer)
        Dim SeqDA As DataAccess
        Dim SubSeq As Object
        Dim MainSeq As String
        Dim SubCat, MainCat As Object
        Dim MthDepAmt As Double
        Dim ctr As Integer
        Dim aDate As Date

        SeqDA = New DataAccess
        ' Every GL line posted here carries "01" as both category values.
        SubCat = "01"
        MainCat = "01"
        ' Dividing two Integers with / gives a Double. The monthly share is rounded to cents, and
        ' the last month absorbs the rounding difference.
        MthDepAmt = Math.Round(PurchasePrice / DepMonths, 2)
        aDate = PurchaseDate

        ' The next number is the highest existing one for this prefix and month plus one.
        ' Substring(8) skips the prefix and the six date digits, so a highest number ending in
        ' 0007 yields 8. The SQL SUBSTRING is 1-based over 8 characters, which matches the 0-based
        ' skip of 8.
        SubSeq = SeqDA.GetScalar("SELECT MAX(DOC_NO) FROM GL WHERE SUBSTRING(DOC_NO, 1, 8) = 'FA" & aDate.ToString("yyyyMM") & "'")
        ' MAX over no rows gives NULL, so the first document of a month gets sequence 1.
        If IsDBNull(SubSeq) Then
            SubSeq = 1
        Else
            SubSeq = Val(CStr(SubSeq).Substring(8)) + 1
        End If
        ' Pads to four digits; a sequence above 9999 simply yields a longer number.
        MainSeq = "FA" & aDate.Year.ToString("0000") & aDate.Month.ToString("00") & CInt(SubSeq).ToString("0000")
        SeqDA.ExecuteCommand("INSERT INTO GL VALUES('" & AccCode.Replace("'", "''") & "', '" & MainSeq & "', 1, '" & aDate.ToString("dd-MMM-yyyy") & "', 'Fixed Asset Procurement', " & PurchasePrice & ", 0, '" & MainCat & "', '" & SubCat & "')")
        SeqDA.ExecuteCommand("INSERT INTO GL VALUES('" & "201" & AccCode.Substring(3).Replace("'", "''") & "', '" & MainSeq & "', 2, '" & aDate.ToString("dd-MMM-yyyy") & "', 'Fixed Asset Procurement', 0, " & PurchasePrice & ", '" & MainCat & "', '" & SubCat & "')")

        For ctr = 0 To DepMonths - 1
            ' Each month posts on the day before the same day of the following month: a purchase
            ' on the 15th posts month 1 on the 14th of the next month. AddMonths clamps to shorter
            ' months, so a purchase on the 31st posts on the 27th or 28th of February.
            aDate = PurchaseDate.AddMonths(ctr + 1).AddDays(-1)
            ' The lookup runs after the earlier inserts, so several documents falling in the same
            ' month get successive sequence numbers.
            SubSeq = SeqDA.GetScalar("SELECT MAX(DOC_NO) FROM GL WHERE SUBSTRING(DOC_NO, 1, 8) = 'AD" & aDate.ToString("yyyyMM") & "'")
            If IsDBNull(SubSeq) Then
                SubSeq = 1
            Else
                SubSeq = Val(CStr(SubSeq).Substring(8)) + 1
            End If
            MainSeq = "AD" & aDate.Year.ToString("0000") & aDate.Month.ToString("00") & CInt(SubSeq).ToString("0000")
            ' The last month takes the remainder instead of the rounded amount, so the months add
            ' up to the purchase price exactly. For example, 1000 over 3 months gives 333.33,
            ' 333.33 and then 1000 - 666.66 = 333.34. The amount is written with a point before its
            ' decimals whatever the culture, as SQL reads it.
            SeqDA.ExecuteCommand("INSERT INTO GL VALUES('" & "501" & AccCode.Substring(3).Replace("'", "''") & "', '" & MainSeq & "', 1, '" & aDate.ToString("dd-MMM-yyyy") & "', 'Month No. " & ctr + 1 & "', " & Convert.ToString(IIf(ctr = DepMonths - 1, PurchasePrice - MthDepAmt * (DepMonths - 1), MthDepAmt), Globalization.CultureInfo.InvariantCulture) & ", 0, '" & MainCat & "', '" & SubCat & "')")
            ' The credit must use the same amount expression as the debit above. If the two
            ' differ, the AD document no longer nets to zero, and CheckBalance_Click would delete
            ' it.
            SeqDA.ExecuteCommand("INSERT INTO GL VALUES('" & "102" & AccCode.Substring(3).Replace("'", "''") & "', '" & MainSeq & "', 2, '" & aDate.ToString("dd-MMM-yyyy") & "', 'Month No. " & ctr + 1 & "', 0, " & Convert.ToString(IIf(ctr = DepMonths - 1, PurchasePrice - MthDepAmt * (DepMonths - 1), MthDepAmt), Globalization.CultureInfo.InvariantCulture) & ", '" & MainCat & "', '" & SubCat & "')")
        Next ctr

        SeqDA.Dispose()
    End Sub

End Class
