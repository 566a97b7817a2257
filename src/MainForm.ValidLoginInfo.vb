Partial Public Class MainForm
    Inherits System.Windows.Forms.Form

    ' True when [USER] holds the typed user ID with the typed password.
    Private Function ValidLoginInfo() As Boolean
        Dim aDataAccess As New DataAccess
        Dim Found As Object = aDataAccess.GetScalar("SELECT COUNT(*) FROM [USER] WHERE [USER] = @user AND PASSWORD = @password", New SqlCeParameter("@user", txtUserID.Text), New SqlCeParameter("@password", Password.Text))
        aDataAccess.Dispose()
        Return CInt(Found) > 0
    End Function
End Class
