' Empty until its issue lands: MainForm opens it.
Public Class Branches
End Class
