''' <summary>
''' The users who may log in ([USER]): user ID and name. The password is in the list but is not
''' shown; a new user's password is asked for when the user is saved.
''' </summary>
Public Class Users

    Private Sub Users_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ShowList(New MyDatabaseDataSetTableAdapters.USERTableAdapter().GetData(), "[USER]", {"USER_NAME"}, "User", "Name")
    End Sub

    Protected Overrides Sub InsertRow(ByVal aRow As DataRow)
        Call New MyDatabaseDataSetTableAdapters.USERTableAdapter().Insert(CStr(aRow("USER")), CStr(Field(aRow, "USER_NAME")), InputBox("Enter the password for " & CStr(aRow("USER"))))
    End Sub
End Class
