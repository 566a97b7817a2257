' Empty until its issue lands: MainForm opens it.
Public Class Departments
End Class
