''' <summary>
''' What the report forms share: the check of a date range, the figures of the main accounts and
''' the lines of ReportDetails (Col1 to Col16, text), the table that PL, BS, Expenses and Ageing show.
''' </summary>
Public Module Reports
    Private ReportLines As New MyDatabaseDataSetTableAdapters.ReportDetailsTableAdapter

    ' A range whose end comes before its start is refused with a message.
    Public Function RangeRefused(ByVal FromDate As Date, ByVal ToDate As Date) As Boolean
        If ToDate.Date < FromDate.Date Then
            MessageBox.Show("The end date comes before the start date", Application.ProductName, MessageBoxButtons.OK, MessageBoxIcon.Error)
            Return True
        End If
        Return False
    End Function

    ' Every row the query gives, read to the end before anything is written: an open reader would
    ' keep the TableAdapters from writing to the database.
    Public Function Rows(ByVal db As DataAccess, ByVal SQLText As String, ByVal ParamArray Parameters() As SqlCeParameter) As List(Of Object())
        Dim cDR As SqlCeDataReader
        Rows = New List(Of Object())
        cDR = db.GetData(SQLText, Parameters)
        Do While cDR.Read
            Dim Values(cDR.FieldCount - 1) As Object
            cDR.GetValues(Values)
            Rows.Add(Values)
        Loop
        cDR.Close()
    End Function

    ' A main account's figure: DEBIT - CREDIT of the GL lines from FromDate to ToDate of every
    ' account whose code starts with its code.
    Public Function Balance(ByVal db As DataAccess, ByVal AccCode As String, ByVal FromDate As Date, ByVal ToDate As Date) As Decimal
        Return CDec(db.GetScalar("SELECT COALESCE(SUM(DEBIT - CREDIT), 0) FROM GL WHERE ACC_CODE LIKE @code + '%' AND TRANS_DATE >= @from AND TRANS_DATE <= @to", New SqlCeParameter("@code", AccCode), New SqlCeParameter("@from", FromDate.Date), New SqlCeParameter("@to", ToDate.Date)))
    End Function

    ' A line for each main account whose code starts with Group: code, name and its figure times
    ' Sign (-1 shows a credit balance as a positive amount). Gives the figure of Group itself times
    ' Sign, the total of the lines' accounts.
    Public Function AddMainAccounts(ByVal db As DataAccess, ByVal Group As String, ByVal Sign As Integer, ByVal FromDate As Date, ByVal ToDate As Date) As Decimal
        For Each Account As Object() In Rows(db, "SELECT ACC_CODE, ACC_NAME FROM COA WHERE MAIN_ACC = 1 AND ACC_CODE LIKE @group + '%' ORDER BY ACC_CODE", New SqlCeParameter("@group", Group))
            AddLine(Account(0).ToString(), Account(1).ToString(), Amount(Sign * Balance(db, Account(0).ToString(), FromDate, ToDate)))
        Next
        Return Sign * Balance(db, Group, FromDate, ToDate)
    End Function

    Public Function Amount(ByVal Value As Decimal) As String
        Return Value.ToString("0.00")
    End Function

    ' Adds a line to ReportDetails: the texts fill Col1 onwards and the other columns stay empty.
    Public Sub AddLine(ByVal ParamArray Cols() As String)
        Dim Line(15) As String
        Cols.CopyTo(Line, 0)
        ReportLines.Insert(Line(0), Line(1), Line(2), Line(3), Line(4), Line(5), Line(6), Line(7), Line(8), Line(9), Line(10), Line(11), Line(12), Line(13), Line(14), Line(15))
    End Sub
End Module
