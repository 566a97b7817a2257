''' <summary>
''' The customers (AR_AP = "AR": accounts under 103 with an AR row) or the suppliers ("AP":
''' accounts under 203 with an AP row), with their COA name and their AR / AP details. A new one
''' gets its COA row and its AR / AP row.
''' </summary>
Public Class ARAP
    Public AR_AP As String

    Private Sub ARAP_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Dim Group As String
        If AR_AP = "AR" Then
            Me.Text = "Customers (AR)"
            Group = "103"
        Else
            Me.Text = "Suppliers (AP)"
            Group = "203"
        End If
        ' AR_AP names the table: AR or AP.
        ShowList(ListOf("SELECT P.ACC_CODE, COA.ACC_NAME, P.ADDRESS, P.PHONE, P.FAX, P.EMAIL, P.POSTAL_ADDRESS, P.REMARKS, P.CREDIT_PERIOD, P.BRANCH, P.DEPT FROM " & AR_AP & " P INNER JOIN COA ON COA.ACC_CODE = P.ACC_CODE WHERE SUBSTRING(P.ACC_CODE, 1, 3) = @group", New SqlCeParameter("@group", Group)), _
                 AR_AP, {"ACC_NAME", "ADDRESS", "PHONE", "FAX", "EMAIL", "POSTAL_ADDRESS", "REMARKS", "CREDIT_PERIOD", "BRANCH", "DEPT"}, _
                 "Code", "Name", "Address", "Phone", "Fax", "Email", "Postal Address", "Remarks", "Credit Period", "Branch", "Department")
    End Sub

    ' The account, not a main account, then its AR / AP row.
    Protected Overrides Sub InsertRow(ByVal aRow As DataRow)
        Dim ARAdapter As New MyDatabaseDataSetTableAdapters.ARTableAdapter
        Dim APAdapter As New MyDatabaseDataSetTableAdapters.APTableAdapter
        Dim Insert As Func(Of String, String, String, String, String, String, String, Decimal?, String, String, Integer)
        If AR_AP = "AR" Then Insert = AddressOf ARAdapter.Insert Else Insert = AddressOf APAdapter.Insert
        Call New MyDatabaseDataSetTableAdapters.COATableAdapter().Insert(CStr(aRow("ACC_CODE")), CStr(Field(aRow, "ACC_NAME")), False)
        Insert(CStr(aRow("ACC_CODE")), CStr(Field(aRow, "ADDRESS")), CStr(Field(aRow, "PHONE")), CStr(Field(aRow, "FAX")), CStr(Field(aRow, "EMAIL")), CStr(Field(aRow, "POSTAL_ADDRESS")), CStr(Field(aRow, "REMARKS")), CType(Field(aRow, "CREDIT_PERIOD"), Decimal?), CStr(Field(aRow, "BRANCH")), CStr(Field(aRow, "DEPT")))
    End Sub

    ' The name is the COA row's; the details are the AR / AP row's.
    Protected Overrides Sub UpdateRow(ByVal aRow As DataRow)
        UpdateTable("COA", aRow, "ACC_NAME")
        UpdateTable(AR_AP, aRow, "ADDRESS", "PHONE", "FAX", "EMAIL", "POSTAL_ADDRESS", "REMARKS", "CREDIT_PERIOD", "BRANCH", "DEPT")
    End Sub
End Class
