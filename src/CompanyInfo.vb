''' <summary>
''' The company's name and its registration key (CK). Saving checks the key with the vendor's
''' registration check; a key it refuses leaves the copy's licence state (MyBaseLine) as it was.
''' </summary>
Public Class CompanyInfo

    Private Sub CompanyInfo_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Dim aDataAccess As New DataAccess
        Dim aReader As SqlCeDataReader = aDataAccess.GetData("SELECT COMPANY, REG_KEY FROM CK")
        If aReader.Read Then
            Company.Text = aReader.GetValue(0).ToString()
            RegKey.Text = aReader.GetValue(1).ToString()
        End If
        aReader.Close()
        aDataAccess.Dispose()
    End Sub

    ' CK holds one row: the one saved last.
    Private Sub Save_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Save.Click
        Dim aDataAccess As New DataAccess
        aDataAccess.ExecuteCommand("DELETE CK")
        aDataAccess.ExecuteCommand("INSERT INTO CK (COMPANY, REG_KEY) VALUES (@company, @key)", New SqlCeParameter("@company", Company.Text), New SqlCeParameter("@key", RegKey.Text))
        aDataAccess.Dispose()
        ' The licence state is the vendor's to raise for a key its check accepts; nothing here
        ' raises it.
        If Not RegistrationCheck.KeyAccepted(Company.Text, RegKey.Text) Then
            MessageBox.Show("The registration key was not accepted", Application.ProductName, MessageBoxButtons.OK, MessageBoxIcon.Error)
        End If
        Me.Close()
    End Sub
End Class
