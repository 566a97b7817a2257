' Empty until its issue lands: MainForm opens it.
Public Class CustSuppMatch
    Public CustomerSupplier As String
End Class
