' Empty until its issue lands: MainForm opens it.
Public Class DNCN
    Public DrCr As String
End Class
