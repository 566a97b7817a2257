' Empty until its issue lands: MainForm opens it.
Public Class Ageing
    Public CustomerSupplier As String
End Class
