' Empty until its issue lands: MainForm opens it.
Public Class RV
End Class
