''' <summary>
''' The chart of accounts (COA): code, name and whether the account is a main account.
''' </summary>
Public Class COA

    Private Sub COA_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ShowList(New MyDatabaseDataSetTableAdapters.COATableAdapter().GetData(), "COA", {"ACC_NAME", "MAIN_ACC"}, "Code", "Name", "Main Account")
    End Sub

    Protected Overrides Sub InsertRow(ByVal aRow As DataRow)
        Call New MyDatabaseDataSetTableAdapters.COATableAdapter().Insert(CStr(aRow("ACC_CODE")), CStr(Field(aRow, "ACC_NAME")), aRow("MAIN_ACC").Equals(True))
    End Sub
End Class
