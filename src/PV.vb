' Empty until its issue lands: MainForm opens it.
Public Class PV
End Class
