' A supplier invoice: the supplier is credited with the total, the lines debited. Voucher enters and
' posts it.
Public Class SI
    Protected Overrides Function Prefix() As String
        Return "SI"
    End Function
End Class
