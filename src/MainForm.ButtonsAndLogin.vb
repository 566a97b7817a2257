' Handles the main form's menu buttons and its login step. Each menu handler creates a dialog
' form, shows it modally, and disposes it once it closes. The AR and AP buttons share one form
' type and tell it which mode to use through AR_AP before showing it. Pressing Enter in the user
' ID box moves focus to the password box, and pressing Enter there runs the login check. A
' successful login hides the login controls and shows the menu buttons; some buttons appear only
' for the ADMIN user, and others only when MyBaseLine is longer than two characters.
Partial Public Class MainForm
    Inherits System.Windows.Forms.Form

    ' main menu button action
    Private Sub ExitForm_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles ExitForm.Click
        ' Disposing the main form closes it, which ends the menu without any confirmation.
        Me.Dispose()
    End Sub

    Private Sub FA_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles FA.Click
        Dim FA1 As New FA
        FA1.ShowDialog()
        ' A form shown with ShowDialog is not disposed when it closes, so it is released here
        ' after it returns.
        FA1.Dispose()
    End Sub

    Private Sub AR_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles AR.Click
        Dim AcctRec As New ARAP
        ' AR_AP is set before ShowDialog so the shared form already knows its mode when it loads.
        AcctRec.AR_AP = "AR"
        AcctRec.ShowDialog()
        AcctRec.Dispose()
    End Sub

    Private Sub AP_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles AP.Click
        Dim AcctPay As New ARAP
        AcctPay.AR_AP = "AP"
        AcctPay.ShowDialog()
        AcctPay.Dispose()
    End Sub

    Private Sub COA_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles COA.Click
        Dim COA1 As New COA
        COA1.ShowDialog()
        COA1.Dispose()
    End Sub

    Private Sub CI_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles CI.Click
        Dim CI1 As New CI
        CI1.ShowDialog()
        CI1.Dispose()

    End Sub

    Private Sub SI_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles SI.Click
        Dim SI1 As New SI
        SI1.ShowDialog()
        SI1.Dispose()
    End Sub

    Private Sub JV_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles JV.Click
        Dim JV1 As New JV
        JV1.ShowDialog()
        JV1.Dispose()
    End Sub

    Private Sub Branches_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles Branches.Click
        Dim Branch1 As New Branches
        Branch1.ShowDialog()
        Branch1.Dispose()
    End Sub

    Private Sub Departments_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles Departments.Click
        Dim DepartmentList1 As New Departments
        DepartmentList1.ShowDialog()
        DepartmentList1.Dispose()
    End Sub

    Private Sub Users_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles Users.Click
        Dim UserList1 As New Users
        UserList1.ShowDialog()
        UserList1.Dispose()
    End Sub

    ' logon form action

    Private Sub UserID_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles txtUserID.KeyPress
        ' Chr(13) is the Enter key, so Enter acts like Tab from the user ID box to the password
        ' box.
        If e.KeyChar = Chr(13) Then Password.Focus()
    End Sub

    Private Sub Password_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles Password.KeyPress
        ' Pressing Enter in the password box is the only login trigger in this file.
        If e.KeyChar = Chr(13) Then ValidateUserLogin()
    End Sub

    Private Sub ValidateUserLogin()
        ' On success, UserID keeps the typed ID for later checks such as the ADMIN test below.
        If ValidLoginInfo() Then
            ' valid user/password; proceed
            UserID = txtUserID.Text

            LoginBG.Visible = False
            LogonButton.Visible = False
            UserIDLabel.Visible = False
            PasswordLabel.Visible = False
            txtUserID.Visible = False
            Password.Visible = False

            FA.Visible = True
            AR.Visible = True
            AP.Visible = True
            COA.Visible = True
            Branches.Visible = True
            Departments.Visible = True
            ' Only the exact text ADMIN shows the Users and CompanyInfo buttons; no other ID hides
            ' them here.
            If UserID = "ADMIN" Then
                Users.Visible = True
                CompanyInfo.Visible = True
            End If
            CheckBalance.Visible = True
            AboutNORLEVO.Visible = True

            ' For example, a length of 3 shows the voucher buttons, while a length of 2 hides them
            ' and shows Register instead (see the last step).
            If MyBaseLine.Length > 2 Then
                CI.Visible = True
                SI.Visible = True
                DN.Visible = True
                CN.Visible = True
                RV.Visible = True
                PV.Visible = True
                JV.Visible = True
            Else
                CI.Visible = False
                SI.Visible = False
                DN.Visible = False
                CN.Visible = False
                RV.Visible = False
                PV.Visible = False
                JV.Visible = False
            End If

            Ledger.Visible = True
            TrialBalance.Visible = True
            Expenses.Visible = True
            CustAgeing.Visible = True
            SuppAgeing.Visible = True
            ProfitLoss.Visible = True
            BalanceSheet.Visible = True

            ChangePW.Visible = True
            CustomerMatching.Visible = True
            SupplierMatching.Visible = True

            If MyBaseLine.Length > 2 Then
                DataExport.Visible = True
            Else
                DataExport.Visible = False
            End If
        Else
            ' The user ID is kept and only the password is cleared, so the user can retype just
            ' the password.
            MessageBox.Show("Invalid UserID/Password", Application.ProductName, MessageBoxButtons.OK, MessageBoxIcon.Error)
            Password.Text = ""
            Password.Focus()
        End If

        ' This runs after both branches, so Register's visibility is set even after a failed
        ' login; a length of 0 or 1 hides it as well.
        If MyBaseLine.Length = 2 Then Register.Visible = True Else Register.Visible = False
        ' BringToFront keeps Register above any controls that overlap it.
        Register.BringToFront()
    End Sub
End Class
