' Exports the accounting tables of the SQL Server Compact database into one CSV file per table
' after the user confirms. Each table goes through the same steps in a fixed order.
' DataAccess.GetData runs a query and returns a reader, File.CreateText opens the target file, a
' fixed header line is written, then one line per row. A single reader variable and a single
' writer variable serve every table, and each pair is closed before the next is opened. The
' Finally block closes the last pair and disposes the DataAccess, while CsvField formats and
' quotes only the fields passed to it.
Imports System.Data.SqlServerCe
Imports System.IO
Imports System.Globalization
Partial Public Class MainForm
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Nothing is read or written unless the user answers Yes. An exception from any query or file
    ''' stops the export at that table and leaves the Sub after the Finally, so files written
    ''' earlier in this run stay and later tables are not exported.
    ''' </summary>
    Private Sub DataExport_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles DataExport.Click
        ' Button1 is the Yes button, so pressing Enter starts the export.
        Dim doExport As Boolean = MessageBox.Show("Do you want to export your" & vbLf & "Data to csv files", Application.ProductName, MessageBoxButtons.YesNo, MessageBoxIcon.Question, MessageBoxDefaultButton.Button1) = Windows.Forms.DialogResult.Yes
        If doExport Then
            ' One DataAccess serves all 24 queries below and is disposed only in the Finally,
            ' after the last reader has been closed.
            Dim db As New DataAccess
            ' Both start as Nothing so the Finally can tell whether a reader or writer was ever
            ' opened; if GetData fails for the first table, only db is disposed.
            Dim reader As SqlCeDataReader = Nothing
            Dim sw As StreamWriter = Nothing
            Try
                ' SELECT * returns columns in the table's own order and the loop reads them by
                ' position, so the fixed header matches the data only while the table's columns
                ' keep that order.
                reader = db.GetData("SELECT * FROM AP ORDER BY ACC_CODE")
                ' CreateText creates the file or overwrites the previous export of the same name,
                ' writing UTF-8. The bare name is resolved against the process's current
                ' directory.
                sw = File.CreateText("AP.csv")
                sw.WriteLine("ACC_CODE,ADDRESS,PHONE,FAX,EMAIL,POSTAL_ADDRESS,REMARKS,CREDIT_PERIOD,BRANCH,DEPT")
                While reader.Read
                    ' A DBNull joined with a string by & becomes an empty string, so a null column
                    ' leaves an empty field between its commas. Dates are turned into text using the
                    ' current culture, amounts using the invariant culture (a point before the
                    ' decimals). Fields are joined by position, and a field holding a comma, quote or
                    ' line break is quoted.
                    sw.WriteLine(CsvField(reader.GetValue(0)) & "," & CsvField(reader.GetValue(1)) & "," & CsvField(reader.GetValue(2)) & "," & CsvField(reader.GetValue(3)) & "," & CsvField(reader.GetValue(4)) & "," & CsvField(reader.GetValue(5)) & "," & CsvField(reader.GetValue(6)) & "," & CsvField(reader.GetValue(7)) & "," & CsvField(reader.GetValue(8)) & "," & CsvField(reader.GetValue(9)))
                End While
                ' Closing the writer flushes its buffer. A file that an exception leaves half
                ' written is closed by the Finally below, short of its last rows.
                sw.Close()
                ' Closing here, before the variable is reused, keeps at most one reader and one
                ' file open at a time.
                reader.Close()

                ' AR has the same ten columns as AP and every field goes through CsvField, so an
                ' address or remark containing a comma or line break stays in one field.
                reader = db.GetData("SELECT * FROM AR ORDER BY ACC_CODE")
                sw = File.CreateText("AR.csv")
                sw.WriteLine("ACC_CODE,ADDRESS,PHONE,FAX,EMAIL,POSTAL_ADDRESS,REMARKS,CREDIT_PERIOD,BRANCH,DEPT")
                While reader.Read
                    sw.WriteLine(CsvField(reader.GetValue(0)) & "," & CsvField(reader.GetValue(1)) & "," & CsvField(reader.GetValue(2)) & "," & CsvField(reader.GetValue(3)) & "," & CsvField(reader.GetValue(4)) & "," & CsvField(reader.GetValue(5)) & "," & CsvField(reader.GetValue(6)) & "," & CsvField(reader.GetValue(7)) & "," & CsvField(reader.GetValue(8)) & "," & CsvField(reader.GetValue(9)))
                End While
                sw.Close()
                reader.Close()

                reader = db.GetData("SELECT * FROM BRANCH ORDER BY BRANCH")
                sw = File.CreateText("BRANCH.csv")
                sw.WriteLine("BRANCH,BRANCH_DESC")
                While reader.Read
                    ' Only the description goes through CsvField; the branch code is joined with &
                    ' as it stands and is never quoted.
                    sw.WriteLine(reader.GetValue(0) & "," & CsvField(reader.GetValue(1)))
                End While
                sw.Close()
                reader.Close()

                ' USER is bracketed because it is a reserved word in SQL. Naming the two columns
                ' means the file holds only these two, whatever else the table stores.
                reader = db.GetData("SELECT [USER], [USER_NAME] FROM [USER] ORDER BY [USER]")
                sw = File.CreateText("USER.csv")
                sw.WriteLine("USER,USER_NAME")
                While reader.Read
                    sw.WriteLine(reader.GetValue(0) & "," & CsvField(reader.GetValue(1)))
                End While
                sw.Close()
                reader.Close()

                reader = db.GetData("SELECT * FROM DEPT ORDER BY DEPT")
                sw = File.CreateText("DEPT.csv")
                sw.WriteLine("DEPT,DEPT_DESC")
                While reader.Read
                    sw.WriteLine(reader.GetValue(0) & "," & CsvField(reader.GetValue(1)))
                End While
                sw.Close()
                reader.Close()

                ' Details are sorted by document number and then SL_NO, so the lines of one
                ' document come out together and in their own order; each master below is sorted
                ' by document number alone.
                reader = db.GetData("SELECT * FROM CI_DETAILS ORDER BY CI_NO, SL_NO")
                sw = File.CreateText("CI_DETAILS.csv")
                sw.WriteLine("CI_NO,SL_NO,ACC_CODE,TRANS_DESC,CREDIT,BRANCH,DEPT")
                While reader.Read
                    ' The amount at position 4 goes through CsvField, so 1234.5 is written as
                    ' 1234.5 even under a culture that would print 1234,5 and split it into two
                    ' fields. The codes at positions 0 to 2, 5 and 6 are joined unquoted.
                    sw.WriteLine(reader.GetValue(0) & "," & reader.GetValue(1) & "," & reader.GetValue(2) & "," & CsvField(reader.GetValue(3)) & "," & CsvField(reader.GetValue(4)) & "," & reader.GetValue(5) & "," & reader.GetValue(6))
                End While
                sw.Close()
                reader.Close()

                reader = db.GetData("SELECT * FROM CI_MASTER ORDER BY CI_NO")
                sw = File.CreateText("CI_MASTER.csv")
                sw.WriteLine("CI_NO,CI_DATE,CI_NARRATION,CUSTOMER,BRANCH,DEPT")
                While reader.Read
                    ' The date at position 1 is joined with &, which turns it into text with the
                    ' current culture's format, so the same row can come out differently on
                    ' machines set to different cultures.
                    sw.WriteLine(reader.GetValue(0) & "," & reader.GetValue(1) & "," & CsvField(reader.GetValue(2)) & "," & reader.GetValue(3) & "," & reader.GetValue(4) & "," & reader.GetValue(5))
                End While
                sw.Close()
                reader.Close()

                reader = db.GetData("SELECT * FROM CN_DETAILS ORDER BY CN_NO, SL_NO")
                sw = File.CreateText("CN_DETAILS.csv")
                sw.WriteLine("CN_NO,SL_NO,ACC_CODE,TRANS_DESC,DEBIT,BRANCH,DEPT")
                While reader.Read
                    sw.WriteLine(reader.GetValue(0) & "," & reader.GetValue(1) & "," & reader.GetValue(2) & "," & CsvField(reader.GetValue(3)) & "," & CsvField(reader.GetValue(4)) & "," & reader.GetValue(5) & "," & reader.GetValue(6))
                End While
                sw.Close()
                reader.Close()

                reader = db.GetData("SELECT * FROM CN_MASTER ORDER BY CN_NO")
                sw = File.CreateText("CN_MASTER.csv")
                sw.WriteLine("CN_NO,CN_DATE,CN_NARRATION,CR_ACCOUNT,BRANCH,DEPT")
                While reader.Read
                    ' CR_ACCOUNT at position 3 is joined as it stands; only the narration can be
                    ' quoted.
                    sw.WriteLine(reader.GetValue(0) & "," & reader.GetValue(1) & "," & CsvField(reader.GetValue(2)) & "," & reader.GetValue(3) & "," & reader.GetValue(4) & "," & reader.GetValue(5))
                End While
                sw.Close()
                reader.Close()

                reader = db.GetData("SELECT * FROM DN_DETAILS ORDER BY DN_NO, SL_NO")
                sw = File.CreateText("DN_DETAILS.csv")
                sw.WriteLine("DN_NO,SL_NO,ACC_CODE,TRANS_DESC,CREDIT,BRANCH,DEPT")
                While reader.Read
                    sw.WriteLine(reader.GetValue(0) & "," & reader.GetValue(1) & "," & reader.GetValue(2) & "," & CsvField(reader.GetValue(3)) & "," & CsvField(reader.GetValue(4)) & "," & reader.GetValue(5) & "," & reader.GetValue(6))
                End While
                sw.Close()
                reader.Close()

                reader = db.GetData("SELECT * FROM DN_MASTER ORDER BY DN_NO")
                sw = File.CreateText("DN_MASTER.csv")
                sw.WriteLine("DN_NO,DN_DATE,DN_NARRATION,DR_ACCOUNT,BRANCH,DEPT")
                While reader.Read
                    sw.WriteLine(reader.GetValue(0) & "," & reader.GetValue(1) & "," & CsvField(reader.GetValue(2)) & "," & reader.GetValue(3) & "," & reader.GetValue(4) & "," & reader.GetValue(5))
                End While
                sw.Close()
                reader.Close()

                reader = db.GetData("SELECT * FROM PV_DETAILS ORDER BY PV_NO, SL_NO")
                sw = File.CreateText("PV_DETAILS.csv")
                sw.WriteLine("PV_NO,SL_NO,ACC_CODE,TRANS_DESC,CREDIT,BRANCH,DEPT")
                While reader.Read
                    sw.WriteLine(reader.GetValue(0) & "," & reader.GetValue(1) & "," & reader.GetValue(2) & "," & CsvField(reader.GetValue(3)) & "," & CsvField(reader.GetValue(4)) & "," & reader.GetValue(5) & "," & reader.GetValue(6))
                End While
                sw.Close()
                reader.Close()

                reader = db.GetData("SELECT * FROM PV_MASTER ORDER BY PV_NO")
                sw = File.CreateText("PV_MASTER.csv")
                sw.WriteLine("PV_NO,PV_DATE,PV_NARRATION,SUPPLIER,BRANCH,DEPT")
                While reader.Read
                    sw.WriteLine(reader.GetValue(0) & "," & reader.GetValue(1) & "," & CsvField(reader.GetValue(2)) & "," & reader.GetValue(3) & "," & reader.GetValue(4) & "," & reader.GetValue(5))
                End While
                sw.Close()
                reader.Close()

                reader = db.GetData("SELECT * FROM RV_DETAILS ORDER BY RV_NO, SL_NO")
                sw = File.CreateText("RV_DETAILS.csv")
                sw.WriteLine("RV_NO,SL_NO,ACC_CODE,TRANS_DESC,DEBIT,BRANCH,DEPT")
                While reader.Read
                    sw.WriteLine(reader.GetValue(0) & "," & reader.GetValue(1) & "," & reader.GetValue(2) & "," & CsvField(reader.GetValue(3)) & "," & CsvField(reader.GetValue(4)) & "," & reader.GetValue(5) & "," & reader.GetValue(6))
                End While
                sw.Close()
                reader.Close()

                reader = db.GetData("SELECT * FROM RV_MASTER ORDER BY RV_NO")
                sw = File.CreateText("RV_MASTER.csv")
                sw.WriteLine("RV_NO,RV_DATE,RV_NARRATION,CUSTOMER,BRANCH,DEPT")
                While reader.Read
                    sw.WriteLine(reader.GetValue(0) & "," & reader.GetValue(1) & "," & CsvField(reader.GetValue(2)) & "," & reader.GetValue(3) & "," & reader.GetValue(4) & "," & reader.GetValue(5))
                End While
                sw.Close()
                reader.Close()

                reader = db.GetData("SELECT * FROM SI_DETAILS ORDER BY SI_NO, SL_NO")
                sw = File.CreateText("SI_DETAILS.csv")
                sw.WriteLine("SI_NO,SL_NO,ACC_CODE,TRANS_DESC,DEBIT,BRANCH,DEPT")
                While reader.Read
                    sw.WriteLine(reader.GetValue(0) & "," & reader.GetValue(1) & "," & reader.GetValue(2) & "," & CsvField(reader.GetValue(3)) & "," & CsvField(reader.GetValue(4)) & "," & reader.GetValue(5) & "," & reader.GetValue(6))
                End While
                sw.Close()
                reader.Close()

                reader = db.GetData("SELECT * FROM SI_MASTER ORDER BY SI_NO")
                sw = File.CreateText("SI_MASTER.csv")
                sw.WriteLine("SI_NO,SI_DATE,SI_NARRATION,SUPPLIER,BRANCH,DEPT")
                While reader.Read
                    sw.WriteLine(reader.GetValue(0) & "," & reader.GetValue(1) & "," & CsvField(reader.GetValue(2)) & "," & reader.GetValue(3) & "," & reader.GetValue(4) & "," & reader.GetValue(5))
                End While
                sw.Close()
                reader.Close()

                ' JV lines carry both DEBIT and CREDIT, so this file has eight fields and both
                ' amounts go through CsvField. A null amount leaves an empty field between its
                ' commas.
                reader = db.GetData("SELECT * FROM JV_DETAILS ORDER BY JV_NO, SL_NO")
                sw = File.CreateText("JV_DETAILS.csv")
                sw.WriteLine("JV_NO,SL_NO,ACC_CODE,TRANS_DESC,DEBIT,CREDIT,BRANCH,DEPT")
                While reader.Read
                    sw.WriteLine(reader.GetValue(0) & "," & reader.GetValue(1) & "," & reader.GetValue(2) & "," & CsvField(reader.GetValue(3)) & "," & CsvField(reader.GetValue(4)) & "," & CsvField(reader.GetValue(5)) & "," & reader.GetValue(6) & "," & reader.GetValue(7))
                End While
                sw.Close()
                reader.Close()

                reader = db.GetData("SELECT * FROM JV_MASTER ORDER BY JV_NO")
                sw = File.CreateText("JV_MASTER.csv")
                ' JV_MASTER is written with only three fields and no BRANCH or DEPT, unlike the
                ' other masters.
                sw.WriteLine("JV_NO,JV_DATE,JV_NARRATION")
                While reader.Read
                    sw.WriteLine(reader.GetValue(0) & "," & reader.GetValue(1) & "," & CsvField(reader.GetValue(2)))
                End While
                sw.Close()
                reader.Close()

                reader = db.GetData("SELECT * FROM COA ORDER BY ACC_CODE")
                sw = File.CreateText("COA.csv")
                sw.WriteLine("ACC_CODE,ACC_NAME,MAIN_ACC")
                While reader.Read
                    ' MAIN_ACC at position 2 is joined unquoted; only the account name can be
                    ' quoted.
                    sw.WriteLine(reader.GetValue(0) & "," & CsvField(reader.GetValue(1)) & "," & reader.GetValue(2))
                End While
                sw.Close()
                reader.Close()

                ' Sorting by customer first keeps all matches for one customer together.
                ' SUPP_MATCH below sorts CR_DOC before DR_DOC instead.
                reader = db.GetData("SELECT * FROM CUST_MATCH ORDER BY CUSTOMER, DR_DOC, CR_DOC")
                sw = File.CreateText("CUST_MATCH.csv")
                sw.WriteLine("CUSTOMER,CR_DOC,DR_DOC,AMOUNT")
                While reader.Read
                    sw.WriteLine(reader.GetValue(0) & "," & reader.GetValue(1) & "," & reader.GetValue(2) & "," & CsvField(reader.GetValue(3)))
                End While
                sw.Close()
                reader.Close()

                reader = db.GetData("SELECT * FROM SUPP_MATCH ORDER BY SUPPLIER, CR_DOC, DR_DOC")
                sw = File.CreateText("SUPP_MATCH.csv")
                sw.WriteLine("SUPPLIER,DR_DOC,CR_DOC,AMOUNT")
                While reader.Read
                    sw.WriteLine(reader.GetValue(0) & "," & reader.GetValue(1) & "," & reader.GetValue(2) & "," & CsvField(reader.GetValue(3)))
                End While
                sw.Close()
                reader.Close()

                reader = db.GetData("SELECT * FROM FA ORDER BY ACC_CODE")
                sw = File.CreateText("FA.csv")
                sw.WriteLine("ACC_CODE,PURCHASE_DATE,PURCHASE_PRICE,LIFE_MONTHS,BRANCH,DEPT,DISPOSAL_DATE,SALE_PRICE,DEPRECIATE")
                While reader.Read
                    ' The purchase and disposal dates at positions 1 and 6 go through & with the
                    ' current culture, and a null disposal date leaves an empty field. Only the
                    ' two prices go through CsvField.
                    sw.WriteLine(reader.GetValue(0) & "," & reader.GetValue(1) & "," & CsvField(reader.GetValue(2)) & "," & reader.GetValue(3) & "," & reader.GetValue(4) & "," & reader.GetValue(5) & "," & reader.GetValue(6) & "," & CsvField(reader.GetValue(7)) & "," & reader.GetValue(8))
                End While
                sw.Close()
                reader.Close()

                ' GL is sorted by document and line rather than by ACC_CODE, its first column, so
                ' one account's entries are spread through the file.
                reader = db.GetData("SELECT * FROM GL ORDER BY DOC_NO, SL_NO")
                sw = File.CreateText("GL.csv")
                sw.WriteLine("ACC_CODE,DOC_NO,SL_NO,TRANS_DATE,TRANS_DESC,DEBIT,CREDIT,BRANCH,DEPT")
                While reader.Read
                    ' Three fields here go through CsvField: the description and both amounts. The
                    ' date at position 3 is joined with & and the current culture.
                    sw.WriteLine(reader.GetValue(0) & "," & reader.GetValue(1) & "," & reader.GetValue(2) & "," & reader.GetValue(3) & "," & CsvField(reader.GetValue(4)) & "," & CsvField(reader.GetValue(5)) & "," & CsvField(reader.GetValue(6)) & "," & reader.GetValue(7) & "," & reader.GetValue(8))
                End While
                sw.Close()
                reader.Close()

            Finally
                ' Runs on success and on error: closes the last writer and reader, then releases db.
                If sw IsNot Nothing Then sw.Close()
                If reader IsNot Nothing Then reader.Close()
                db.Dispose()
            End Try

            ' This line runs only when every table was exported, because an exception passes
            ' through the Finally and leaves the Sub before reaching it.
            MessageBox.Show("Data Export Done" & vbLf & "csv files are in your application folder", Application.ProductName, MessageBoxButtons.OK, MessageBoxIcon.Information, MessageBoxDefaultButton.Button1)

        End If
    End Sub

    ' A field's text, with a point before an amount's decimals whatever the culture, quoted where
    ' it holds a comma, quote or line break.
    Private Function CsvField(ByVal value As Object) As String
        ' Convert.ToString gives an empty string for DBNull and Nothing. With InvariantCulture it
        ' formats numbers and dates the same on every machine.
        Dim text As String = Convert.ToString(value, CultureInfo.InvariantCulture)
        ' For example, a remark Smith, J contains a comma and is returned as "Smith, J". A value
        ' holding none of the four characters is returned unchanged.
        If text.IndexOfAny(New Char() {","c, """"c, ControlChars.Cr, ControlChars.Lf}) >= 0 Then
            ' Inner quotes are doubled before wrapping, so He said "hi" becomes "He said ""hi""",
            ' which a CSV reader turns back into the original text.
            Return """" & text.Replace("""", """""") & """"
        End If
        Return text
    End Function

End Class
