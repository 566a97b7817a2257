' Empty until its issue lands: MainForm opens it.
Public Class Users
End Class
