' Empty until its issue lands: MainForm opens it.
Public Class TB
End Class
