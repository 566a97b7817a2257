' Empty until its issue lands: MainForm opens it.
Public Class FA
End Class
