' Empty until its issue lands: MainForm opens it.
Public Class SI
End Class
