' Empty until its issue lands: MainForm opens it.
Public Class Ledger
End Class
