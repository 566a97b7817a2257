' Empty until its issue lands: MainForm opens it.
Public Class CI
End Class
