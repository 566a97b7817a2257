' Handles several main-window menu and button clicks: a twice-confirmed reset that wipes
' transaction data back to a seed state, the company-info dialog that can unlock the main
' features, an about box, and logon. The reset runs one fixed sequence of SQL commands through a
' single DataAccess instance and disposes it at the end. The company-info handler checks Register
' and MyBaseLine only after its dialog has closed, so edits made in the dialog decide whether the
' hidden document buttons appear.
Partial Public Class MainForm
  Inherits System.Windows.Forms.Form

#Region "Logon & Logout"
  Private Sub Button2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button2.Click
    ' Both prompts default to No (Button2), so pressing Enter on either one cancels the reset.
    If MessageBox.Show("Are you sure" & vbLf & vbLf & "This will reset your database to initial setup" & vbLf & vbLf & "Effectively Erasing All Entered Information", Application.ProductName, MessageBoxButtons.YesNo, MessageBoxIcon.Exclamation, MessageBoxDefaultButton.Button2) = DialogResult.Yes Then
      If MessageBox.Show("Are you sure" & vbLf & vbLf & "You want to do this" & vbLf & vbLf & "Last chance to backup" & vbLf & vbLf & "Don't say I did not warn you", Application.ProductName, MessageBoxButtons.YesNo, MessageBoxIcon.Exclamation, MessageBoxDefaultButton.Button2) = DialogResult.Yes Then
        Dim MyAccess As New DataAccess
        ' A DELETE with no WHERE clause empties the whole table.
        MyAccess.ExecuteCommand("DELETE AP")
        MyAccess.ExecuteCommand("DELETE AR")
        ' Branch '01' is kept so that a branch still exists after the reset.
        MyAccess.ExecuteCommand("DELETE BRANCH WHERE BRANCH <>'01'")
        MyAccess.ExecuteCommand("DELETE CI_DETAILS")
        MyAccess.ExecuteCommand("DELETE CI_MASTER")
        MyAccess.ExecuteCommand("DELETE CN_DETAILS")
        MyAccess.ExecuteCommand("DELETE CN_MASTER")
        ' Only the listed one-digit and three-digit accounts survive.
        MyAccess.ExecuteCommand("DELETE COA WHERE ACC_CODE NOT IN('1', '2', '3', '4', '5', '101', '102', '103', '104', '201', '202', '203', '204', '301', '302', '303', '401', '402', '403', '404', '501', '502', '503', '504')")
        ' This must run after the delete above, because it re-flags the rows that were kept: code
        ' '4' (length 1) gets MAIN_ACC 1, and '401' gets 0.
        MyAccess.ExecuteCommand("UPDATE COA SET MAIN_ACC = 1 WHERE LEN(ACC_CODE) = 1")
        MyAccess.ExecuteCommand("UPDATE COA SET MAIN_ACC = 0 WHERE LEN(ACC_CODE) > 1")
        MyAccess.ExecuteCommand("DELETE CUST_MATCH")
        MyAccess.ExecuteCommand("DELETE DEPT WHERE DEPT <>'01'")
        MyAccess.ExecuteCommand("DELETE DN_DETAILS")
        MyAccess.ExecuteCommand("DELETE DN_MASTER")
        MyAccess.ExecuteCommand("DELETE FA WHERE ACC_CODE <> '101'")
        MyAccess.ExecuteCommand("DELETE GL")
        MyAccess.ExecuteCommand("DELETE GL_REP")
        MyAccess.ExecuteCommand("DELETE JV_DETAILS")
        MyAccess.ExecuteCommand("DELETE JV_MASTER")
        MyAccess.ExecuteCommand("DELETE PV_DETAILS")
        MyAccess.ExecuteCommand("DELETE PV_MASTER")
        MyAccess.ExecuteCommand("DELETE ReportDetails")
        MyAccess.ExecuteCommand("DELETE RV_DETAILS")
        MyAccess.ExecuteCommand("DELETE RV_MASTER")
        MyAccess.ExecuteCommand("DELETE SI_DETAILS")
        MyAccess.ExecuteCommand("DELETE SI_MASTER")
        MyAccess.ExecuteCommand("DELETE SUPP_MATCH")
        MyAccess.ExecuteCommand("DELETE TB_REP")
        MyAccess.ExecuteCommand("DELETE TB_REP_CLONE")
        ' Keeping the ADMIN row leaves an account that can still log on.
        MyAccess.ExecuteCommand("DELETE [USER] WHERE [USER] <> 'ADMIN'")
        MyAccess.ExecuteCommand("DELETE CK")
        MyAccess.Dispose()
        MessageBox.Show("DONE")
      End If
    End If
  End Sub

#End Region

#Region "CompanyInfo and About Forms"
  Private Sub CompanyInfo_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CompanyInfo.Click
    Dim MyCompanyInfo As New CompanyInfo
    MyCompanyInfo.ShowDialog()
    MyCompanyInfo.Dispose()
    ' Both conditions must hold, for example Register still showing and a MyBaseLine three
    ' characters long; otherwise the buttons stay as they are.
    If Register.Visible = True And MyBaseLine.Length > 2 Then
      Register.Visible = False
      CI.Visible = True
      SI.Visible = True
      DN.Visible = True
      CN.Visible = True
      RV.Visible = True
      PV.Visible = True
      JV.Visible = True
      DataExport.Visible = True
      MessageBox.Show("Thank you for registering your NORLEVO copy", Application.ProductName, MessageBoxButtons.OK, MessageBoxIcon.Information)
    End If
  End Sub

  Private Sub AboutNORLEVO_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles AboutNORLEVO.Click
    Dim MyAboutBox As New AboutBox1
    MyAboutBox.ShowDialog()
  End Sub

#End Region

#Region "Form Controls"
  Private Sub LogonButton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles LogonButton.Click
    ' All logon checking is left to ValidateUserLogin.
    ValidateUserLogin()
  End Sub
#End Region
End Class
