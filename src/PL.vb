' Empty until its issue lands: MainForm opens it.
Public Class PL
End Class
