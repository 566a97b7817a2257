' Empty until its issue lands: MainForm opens it.
Public Class BS
End Class
