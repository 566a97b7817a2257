' Empty until its issue lands: MainForm opens it.
Public Class CompanyInfo
End Class
