' A payment to a supplier: the supplier is debited with the total, the cash / bank lines credited.
' Voucher enters and posts it.
Public Class PV
    Protected Overrides Function Prefix() As String
        Return "PV"
    End Function
End Class
