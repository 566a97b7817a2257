' Empty until its issue lands: MainForm opens it.
Public Class Expenses
End Class
