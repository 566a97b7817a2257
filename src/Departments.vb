''' <summary>
''' The departments (DEPT): code and description.
''' </summary>
Public Class Departments

    Private Sub Departments_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' On saved rows only DEPT_DESC stays editable. DEPT is the code that updates and deletes
        ' match on.
        ShowList(New MyDatabaseDataSetTableAdapters.DEPTTableAdapter().GetData(), "DEPT", {"DEPT_DESC"}, "Code", "Description")
    End Sub

    Protected Overrides Sub InsertRow(ByVal aRow As DataRow)
        ' An empty description is passed as Nothing.
        Call New MyDatabaseDataSetTableAdapters.DEPTTableAdapter().Insert(CStr(aRow("DEPT")), CStr(Field(aRow, "DEPT_DESC")))
    End Sub
End Class
