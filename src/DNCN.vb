' A debit note debits its account (a customer or a supplier) with the total and credits the lines;
' a credit note does the reverse. Voucher enters and posts it.
Public Class DNCN
    ' "Dr" for a debit note, "Cr" for a credit note; MainForm sets it.
    Public DrCr As String

    Protected Overrides Function Prefix() As String
        If DrCr = "Dr" Then Return "DN" Else Return "CN"
    End Function

    Private Sub DNCN_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        If DrCr = "Dr" Then Me.Text = "Debit Note" Else Me.Text = "Credit Note"
    End Sub
End Class
