' Empty until its issue lands: MainForm opens it.
Public Class JV
End Class
