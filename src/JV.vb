' A journal voucher: each line its own debit or credit, saved only when they balance. Voucher enters
' and posts it.
Public Class JV
    Protected Overrides Function Prefix() As String
        Return "JV"
    End Function
End Class
