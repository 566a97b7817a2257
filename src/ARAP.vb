' Empty until its issue lands: MainForm opens it.
Public Class ARAP
    Public AR_AP As String
End Class
