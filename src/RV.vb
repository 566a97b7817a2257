' A receipt from a customer: the customer is credited with the total, the cash / bank lines debited.
' Voucher enters and posts it.
Public Class RV
    Protected Overrides Function Prefix() As String
        Return "RV"
    End Function
End Class
