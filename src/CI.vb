' A customer invoice: the customer is debited with the total, the lines (income) credited. Voucher
' enters and posts it.
Public Class CI
    Protected Overrides Function Prefix() As String
        Return "CI"
    End Function
End Class
