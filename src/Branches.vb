''' <summary>
''' The branches (BRANCH): code and description.
''' </summary>
Public Class Branches

    Private Sub Branches_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' On saved rows only BRANCH_DESC can change. BRANCH is the code that updates and deletes
        ' match on.
        ShowList(New MyDatabaseDataSetTableAdapters.BRANCHTableAdapter().GetData(), "BRANCH", {"BRANCH_DESC"}, "Code", "Description")
    End Sub

    Protected Overrides Sub InsertRow(ByVal aRow As DataRow)
        ' An empty description reaches Insert as Nothing.
        Call New MyDatabaseDataSetTableAdapters.BRANCHTableAdapter().Insert(CStr(aRow("BRANCH")), CStr(Field(aRow, "BRANCH_DESC")))
    End Sub
End Class
