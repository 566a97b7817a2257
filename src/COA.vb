' Empty until its issue lands: MainForm opens it.
Public Class COA
End Class
