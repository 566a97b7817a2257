Partial Class MainForm
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(MainForm))
        Me.FA = New System.Windows.Forms.Button
        Me.ExitForm = New System.Windows.Forms.Button
        Me.AR = New System.Windows.Forms.Button
        Me.AP = New System.Windows.Forms.Button
        Me.COA = New System.Windows.Forms.Button
        Me.Branches = New System.Windows.Forms.Button
        Me.Departments = New System.Windows.Forms.Button
        Me.Users = New System.Windows.Forms.Button
        Me.CI = New System.Windows.Forms.Button
        Me.SI = New System.Windows.Forms.Button
        Me.DN = New System.Windows.Forms.Button
        Me.CN = New System.Windows.Forms.Button
        Me.RV = New System.Windows.Forms.Button
        Me.PV = New System.Windows.Forms.Button
        Me.JV = New System.Windows.Forms.Button
        Me.ToolTip1 = New System.Windows.Forms.ToolTip(Me.components)
        Me.txtUserID = New System.Windows.Forms.TextBox
        Me.Password = New System.Windows.Forms.TextBox
        Me.Ledger = New System.Windows.Forms.Button
        Me.TrialBalance = New System.Windows.Forms.Button
        Me.ProfitLoss = New System.Windows.Forms.Button
        Me.CustAgeing = New System.Windows.Forms.Button
        Me.SuppAgeing = New System.Windows.Forms.Button
        Me.BalanceSheet = New System.Windows.Forms.Button
        Me.Expenses = New System.Windows.Forms.Button
        Me.CustomerMatching = New System.Windows.Forms.Button
        Me.SupplierMatching = New System.Windows.Forms.Button
        Me.CheckBalance = New System.Windows.Forms.Button
        Me.DataExport = New System.Windows.Forms.Button
        Me.Button1 = New System.Windows.Forms.Button
        Me.ChangePW = New System.Windows.Forms.Button
        Me.Button2 = New System.Windows.Forms.Button
        Me.CompanyInfo = New System.Windows.Forms.Button
        Me.AboutNORLEVO = New System.Windows.Forms.Button
        Me.LogonButton = New System.Windows.Forms.Label
        Me.LoginBG = New System.Windows.Forms.Label
        Me.PasswordLabel = New System.Windows.Forms.Label
        Me.UserIDLabel = New System.Windows.Forms.Label
        Me.Register = New System.Windows.Forms.Label
        Me.SuspendLayout()
        '
        'FA
        '
        Me.FA.BackColor = System.Drawing.Color.LightGreen
        Me.FA.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.FA.Location = New System.Drawing.Point(12, 12)
        Me.FA.Name = "FA"
        Me.FA.Size = New System.Drawing.Size(87, 23)
        Me.FA.TabIndex = 0
        Me.FA.Text = "FA"
        Me.ToolTip1.SetToolTip(Me.FA, "Fixed Assets")
        Me.FA.UseVisualStyleBackColor = False
        Me.FA.Visible = False
        '
        'ExitForm
        '
        Me.ExitForm.BackColor = System.Drawing.Color.Tomato
        Me.ExitForm.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.ExitForm.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.ExitForm.Location = New System.Drawing.Point(396, 365)
        Me.ExitForm.Name = "ExitForm"
        Me.ExitForm.Size = New System.Drawing.Size(87, 23)
        Me.ExitForm.TabIndex = 25
        Me.ExitForm.Text = "Exit"
        Me.ToolTip1.SetToolTip(Me.ExitForm, "Exit NORLEVO")
        Me.ExitForm.UseVisualStyleBackColor = False
        '
        'AR
        '
        Me.AR.BackColor = System.Drawing.Color.LightGreen
        Me.AR.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.AR.Location = New System.Drawing.Point(12, 61)
        Me.AR.Name = "AR"
        Me.AR.Size = New System.Drawing.Size(87, 23)
        Me.AR.TabIndex = 1
        Me.AR.Text = "AR"
        Me.ToolTip1.SetToolTip(Me.AR, "Accounts Receivable")
        Me.AR.UseVisualStyleBackColor = False
        Me.AR.Visible = False
        '
        'AP
        '
        Me.AP.BackColor = System.Drawing.Color.LightGreen
        Me.AP.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.AP.Location = New System.Drawing.Point(12, 110)
        Me.AP.Name = "AP"
        Me.AP.Size = New System.Drawing.Size(87, 23)
        Me.AP.TabIndex = 2
        Me.AP.Text = "AP"
        Me.ToolTip1.SetToolTip(Me.AP, "Accounts Payable")
        Me.AP.UseVisualStyleBackColor = False
        Me.AP.Visible = False
        '
        'COA
        '
        Me.COA.BackColor = System.Drawing.Color.LightGreen
        Me.COA.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.COA.Location = New System.Drawing.Point(12, 159)
        Me.COA.Name = "COA"
        Me.COA.Size = New System.Drawing.Size(87, 23)
        Me.COA.TabIndex = 3
        Me.COA.Text = "COA"
        Me.ToolTip1.SetToolTip(Me.COA, "Chart of Accounts")
        Me.COA.UseVisualStyleBackColor = False
        Me.COA.Visible = False
        '
        'Branches
        '
        Me.Branches.BackColor = System.Drawing.Color.LightGreen
        Me.Branches.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Branches.Location = New System.Drawing.Point(12, 208)
        Me.Branches.Name = "Branches"
        Me.Branches.Size = New System.Drawing.Size(87, 23)
        Me.Branches.TabIndex = 4
        Me.Branches.Text = "Branches"
        Me.ToolTip1.SetToolTip(Me.Branches, "Branches")
        Me.Branches.UseVisualStyleBackColor = False
        Me.Branches.Visible = False
        '
        'Departments
        '
        Me.Departments.BackColor = System.Drawing.Color.LightGreen
        Me.Departments.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Departments.Location = New System.Drawing.Point(12, 257)
        Me.Departments.Name = "Departments"
        Me.Departments.Size = New System.Drawing.Size(87, 23)
        Me.Departments.TabIndex = 5
        Me.Departments.Text = "Departments"
        Me.ToolTip1.SetToolTip(Me.Departments, "Departments")
        Me.Departments.UseVisualStyleBackColor = False
        Me.Departments.Visible = False
        '
        'Users
        '
        Me.Users.BackColor = System.Drawing.Color.LightGreen
        Me.Users.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Users.Location = New System.Drawing.Point(12, 306)
        Me.Users.Name = "Users"
        Me.Users.Size = New System.Drawing.Size(87, 23)
        Me.Users.TabIndex = 6
        Me.Users.Text = "Users"
        Me.ToolTip1.SetToolTip(Me.Users, "Users")
        Me.Users.UseVisualStyleBackColor = False
        Me.Users.Visible = False
        '
        'CI
        '
        Me.CI.BackColor = System.Drawing.Color.Cyan
        Me.CI.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.CI.Location = New System.Drawing.Point(140, 61)
        Me.CI.Name = "CI"
        Me.CI.Size = New System.Drawing.Size(87, 23)
        Me.CI.TabIndex = 7
        Me.CI.Text = "CI"
        Me.ToolTip1.SetToolTip(Me.CI, "Customer Invoice")
        Me.CI.UseVisualStyleBackColor = False
        Me.CI.Visible = False
        '
        'SI
        '
        Me.SI.BackColor = System.Drawing.Color.Cyan
        Me.SI.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.SI.Location = New System.Drawing.Point(140, 110)
        Me.SI.Name = "SI"
        Me.SI.Size = New System.Drawing.Size(87, 23)
        Me.SI.TabIndex = 8
        Me.SI.Text = "SI"
        Me.ToolTip1.SetToolTip(Me.SI, "Supplier Invoice")
        Me.SI.UseVisualStyleBackColor = False
        Me.SI.Visible = False
        '
        'DN
        '
        Me.DN.BackColor = System.Drawing.Color.Cyan
        Me.DN.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.DN.Location = New System.Drawing.Point(140, 159)
        Me.DN.Name = "DN"
        Me.DN.Size = New System.Drawing.Size(87, 23)
        Me.DN.TabIndex = 9
        Me.DN.Text = "DN"
        Me.ToolTip1.SetToolTip(Me.DN, "Debit Note")
        Me.DN.UseVisualStyleBackColor = False
        Me.DN.Visible = False
        '
        'CN
        '
        Me.CN.BackColor = System.Drawing.Color.Cyan
        Me.CN.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.CN.Location = New System.Drawing.Point(140, 208)
        Me.CN.Name = "CN"
        Me.CN.Size = New System.Drawing.Size(87, 23)
        Me.CN.TabIndex = 10
        Me.CN.Text = "CN"
        Me.ToolTip1.SetToolTip(Me.CN, "Credit Note")
        Me.CN.UseVisualStyleBackColor = False
        Me.CN.Visible = False
        '
        'RV
        '
        Me.RV.BackColor = System.Drawing.Color.Cyan
        Me.RV.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.RV.Location = New System.Drawing.Point(140, 257)
        Me.RV.Name = "RV"
        Me.RV.Size = New System.Drawing.Size(87, 23)
        Me.RV.TabIndex = 11
        Me.RV.Text = "RV"
        Me.ToolTip1.SetToolTip(Me.RV, "Receipt Voucher")
        Me.RV.UseVisualStyleBackColor = False
        Me.RV.Visible = False
        '
        'PV
        '
        Me.PV.BackColor = System.Drawing.Color.Cyan
        Me.PV.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.PV.Location = New System.Drawing.Point(268, 61)
        Me.PV.Name = "PV"
        Me.PV.Size = New System.Drawing.Size(87, 23)
        Me.PV.TabIndex = 12
        Me.PV.Text = "PV"
        Me.ToolTip1.SetToolTip(Me.PV, "Payment Voucher")
        Me.PV.UseVisualStyleBackColor = False
        Me.PV.Visible = False
        '
        'JV
        '
        Me.JV.BackColor = System.Drawing.Color.Cyan
        Me.JV.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.JV.Location = New System.Drawing.Point(268, 110)
        Me.JV.Name = "JV"
        Me.JV.Size = New System.Drawing.Size(87, 23)
        Me.JV.TabIndex = 13
        Me.JV.Text = "JV"
        Me.ToolTip1.SetToolTip(Me.JV, "Journal Voucher")
        Me.JV.UseVisualStyleBackColor = False
        Me.JV.Visible = False
        '
        'txtUserID
        '
        Me.txtUserID.BackColor = System.Drawing.Color.WhiteSmoke
        Me.txtUserID.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.txtUserID.Location = New System.Drawing.Point(240, 171)
        Me.txtUserID.MaxLength = 16
        Me.txtUserID.Name = "txtUserID"
        Me.txtUserID.Size = New System.Drawing.Size(69, 20)
        Me.txtUserID.TabIndex = 0
        Me.ToolTip1.SetToolTip(Me.txtUserID, "Press Enter Key to move to PW field")
        '
        'Password
        '
        Me.Password.BackColor = System.Drawing.Color.WhiteSmoke
        Me.Password.Location = New System.Drawing.Point(240, 206)
        Me.Password.MaxLength = 16
        Me.Password.Name = "Password"
        Me.Password.PasswordChar = Global.Microsoft.VisualBasic.ChrW(42)
        Me.Password.Size = New System.Drawing.Size(69, 20)
        Me.Password.TabIndex = 1
        Me.ToolTip1.SetToolTip(Me.Password, "Press Enter Key to Login")
        '
        'Ledger
        '
        Me.Ledger.BackColor = System.Drawing.Color.Silver
        Me.Ledger.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Ledger.Location = New System.Drawing.Point(396, 12)
        Me.Ledger.Name = "Ledger"
        Me.Ledger.Size = New System.Drawing.Size(87, 23)
        Me.Ledger.TabIndex = 17
        Me.Ledger.Text = "Ledger"
        Me.ToolTip1.SetToolTip(Me.Ledger, "General Ledger Reports")
        Me.Ledger.UseVisualStyleBackColor = False
        Me.Ledger.Visible = False
        '
        'TrialBalance
        '
        Me.TrialBalance.BackColor = System.Drawing.Color.Silver
        Me.TrialBalance.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.TrialBalance.Location = New System.Drawing.Point(396, 61)
        Me.TrialBalance.Name = "TrialBalance"
        Me.TrialBalance.Size = New System.Drawing.Size(87, 23)
        Me.TrialBalance.TabIndex = 18
        Me.TrialBalance.Text = "Trial Balance"
        Me.ToolTip1.SetToolTip(Me.TrialBalance, "Trial Balance Report")
        Me.TrialBalance.UseVisualStyleBackColor = False
        Me.TrialBalance.Visible = False
        '
        'ProfitLoss
        '
        Me.ProfitLoss.BackColor = System.Drawing.Color.Silver
        Me.ProfitLoss.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.ProfitLoss.Location = New System.Drawing.Point(396, 257)
        Me.ProfitLoss.Name = "ProfitLoss"
        Me.ProfitLoss.Size = New System.Drawing.Size(87, 23)
        Me.ProfitLoss.TabIndex = 22
        Me.ProfitLoss.Text = "Profit / Loss"
        Me.ToolTip1.SetToolTip(Me.ProfitLoss, "Profit / Loss Report")
        Me.ProfitLoss.UseVisualStyleBackColor = False
        Me.ProfitLoss.Visible = False
        '
        'CustAgeing
        '
        Me.CustAgeing.BackColor = System.Drawing.Color.Silver
        Me.CustAgeing.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.CustAgeing.Location = New System.Drawing.Point(396, 159)
        Me.CustAgeing.Name = "CustAgeing"
        Me.CustAgeing.Size = New System.Drawing.Size(87, 23)
        Me.CustAgeing.TabIndex = 20
        Me.CustAgeing.Text = "Cust. Ageing"
        Me.ToolTip1.SetToolTip(Me.CustAgeing, "Customer Ageing Report")
        Me.CustAgeing.UseVisualStyleBackColor = False
        Me.CustAgeing.Visible = False
        '
        'SuppAgeing
        '
        Me.SuppAgeing.BackColor = System.Drawing.Color.Silver
        Me.SuppAgeing.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.SuppAgeing.Location = New System.Drawing.Point(396, 208)
        Me.SuppAgeing.Name = "SuppAgeing"
        Me.SuppAgeing.Size = New System.Drawing.Size(87, 23)
        Me.SuppAgeing.TabIndex = 21
        Me.SuppAgeing.Text = "Supp. Ageing"
        Me.ToolTip1.SetToolTip(Me.SuppAgeing, "Supplier Ageing Report")
        Me.SuppAgeing.UseVisualStyleBackColor = False
        Me.SuppAgeing.Visible = False
        '
        'BalanceSheet
        '
        Me.BalanceSheet.BackColor = System.Drawing.Color.Silver
        Me.BalanceSheet.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.BalanceSheet.Location = New System.Drawing.Point(396, 306)
        Me.BalanceSheet.Name = "BalanceSheet"
        Me.BalanceSheet.Size = New System.Drawing.Size(87, 23)
        Me.BalanceSheet.TabIndex = 23
        Me.BalanceSheet.Text = "Balance Sheet"
        Me.ToolTip1.SetToolTip(Me.BalanceSheet, "Balance Sheet Report")
        Me.BalanceSheet.UseVisualStyleBackColor = False
        Me.BalanceSheet.Visible = False
        '
        'Expenses
        '
        Me.Expenses.BackColor = System.Drawing.Color.Silver
        Me.Expenses.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Expenses.Location = New System.Drawing.Point(396, 110)
        Me.Expenses.Name = "Expenses"
        Me.Expenses.Size = New System.Drawing.Size(87, 23)
        Me.Expenses.TabIndex = 19
        Me.Expenses.Text = "Expenses"
        Me.ToolTip1.SetToolTip(Me.Expenses, "Expenses by Branch / Department ")
        Me.Expenses.UseVisualStyleBackColor = False
        Me.Expenses.Visible = False
        '
        'CustomerMatching
        '
        Me.CustomerMatching.BackColor = System.Drawing.Color.Cyan
        Me.CustomerMatching.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.CustomerMatching.Location = New System.Drawing.Point(268, 159)
        Me.CustomerMatching.Name = "CustomerMatching"
        Me.CustomerMatching.Size = New System.Drawing.Size(87, 23)
        Me.CustomerMatching.TabIndex = 14
        Me.CustomerMatching.Text = "Cust. Cr > Dr"
        Me.ToolTip1.SetToolTip(Me.CustomerMatching, "Match Customer Receipts and Credit Notes Against Customer Invoices and Debit Notes")
        Me.CustomerMatching.UseVisualStyleBackColor = False
        Me.CustomerMatching.Visible = False
        '
        'SupplierMatching
        '
        Me.SupplierMatching.BackColor = System.Drawing.Color.Cyan
        Me.SupplierMatching.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.SupplierMatching.Location = New System.Drawing.Point(268, 208)
        Me.SupplierMatching.Name = "SupplierMatching"
        Me.SupplierMatching.Size = New System.Drawing.Size(87, 23)
        Me.SupplierMatching.TabIndex = 15
        Me.SupplierMatching.Text = "Supp. Dr > Cr"
        Me.ToolTip1.SetToolTip(Me.SupplierMatching, "Match Supplier Payments and Debit Notes Against Supplier Invoices and Credit Notes")
        Me.SupplierMatching.UseVisualStyleBackColor = False
        Me.SupplierMatching.Visible = False
        '
        'CheckBalance
        '
        Me.CheckBalance.BackColor = System.Drawing.Color.Tomato
        Me.CheckBalance.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.CheckBalance.Location = New System.Drawing.Point(134, 335)
        Me.CheckBalance.Name = "CheckBalance"
        Me.CheckBalance.Size = New System.Drawing.Size(99, 23)
        Me.CheckBalance.TabIndex = 200
        Me.CheckBalance.TabStop = False
        Me.CheckBalance.Text = "Check Balance"
        Me.ToolTip1.SetToolTip(Me.CheckBalance, "Verify Transactions Balance")
        Me.CheckBalance.UseVisualStyleBackColor = False
        Me.CheckBalance.Visible = False
        '
        'DataExport
        '
        Me.DataExport.BackColor = System.Drawing.Color.Cyan
        Me.DataExport.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.DataExport.Location = New System.Drawing.Point(268, 257)
        Me.DataExport.Name = "DataExport"
        Me.DataExport.Size = New System.Drawing.Size(87, 23)
        Me.DataExport.TabIndex = 16
        Me.DataExport.Text = "Data Export"
        Me.ToolTip1.SetToolTip(Me.DataExport, "Export Data to csv Files")
        Me.DataExport.UseVisualStyleBackColor = False
        Me.DataExport.Visible = False
        '
        'Button1
        '
        Me.Button1.BackColor = System.Drawing.Color.Cyan
        Me.Button1.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button1.Location = New System.Drawing.Point(140, 286)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(87, 23)
        Me.Button1.TabIndex = 202
        Me.Button1.Text = "Stress Test"
        Me.ToolTip1.SetToolTip(Me.Button1, "Match Supplier Payments and Debit Notes Against Supplier Invoices and Credit Notes")
        Me.Button1.UseVisualStyleBackColor = False
        Me.Button1.Visible = False
        '
        'ChangePW
        '
        Me.ChangePW.BackColor = System.Drawing.Color.Tomato
        Me.ChangePW.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.ChangePW.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.ChangePW.Location = New System.Drawing.Point(12, 365)
        Me.ChangePW.Name = "ChangePW"
        Me.ChangePW.Size = New System.Drawing.Size(87, 23)
        Me.ChangePW.TabIndex = 24
        Me.ChangePW.Text = "Change PW"
        Me.ToolTip1.SetToolTip(Me.ChangePW, "Change User Password")
        Me.ChangePW.UseVisualStyleBackColor = False
        Me.ChangePW.Visible = False
        '
        'Button2
        '
        Me.Button2.BackColor = System.Drawing.Color.Red
        Me.Button2.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button2.Location = New System.Drawing.Point(277, 286)
        Me.Button2.Name = "Button2"
        Me.Button2.Size = New System.Drawing.Size(78, 23)
        Me.Button2.TabIndex = 203
        Me.Button2.Text = "Reset DB"
        Me.ToolTip1.SetToolTip(Me.Button2, "Verify Transactions Balance")
        Me.Button2.UseVisualStyleBackColor = False
        Me.Button2.Visible = False
        '
        'CompanyInfo
        '
        Me.CompanyInfo.BackColor = System.Drawing.Color.Tomato
        Me.CompanyInfo.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.CompanyInfo.Location = New System.Drawing.Point(262, 335)
        Me.CompanyInfo.Name = "CompanyInfo"
        Me.CompanyInfo.Size = New System.Drawing.Size(99, 23)
        Me.CompanyInfo.TabIndex = 204
        Me.CompanyInfo.TabStop = False
        Me.CompanyInfo.Text = "Company Info"
        Me.ToolTip1.SetToolTip(Me.CompanyInfo, "Company and License Information")
        Me.CompanyInfo.UseVisualStyleBackColor = False
        Me.CompanyInfo.Visible = False
        '
        'AboutNORLEVO
        '
        Me.AboutNORLEVO.BackColor = System.Drawing.Color.Silver
        Me.AboutNORLEVO.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.AboutNORLEVO.Location = New System.Drawing.Point(204, 365)
        Me.AboutNORLEVO.Name = "AboutNORLEVO"
        Me.AboutNORLEVO.Size = New System.Drawing.Size(87, 23)
        Me.AboutNORLEVO.TabIndex = 206
        Me.AboutNORLEVO.TabStop = False
        Me.AboutNORLEVO.Text = "About NORLEVO"
        Me.ToolTip1.SetToolTip(Me.AboutNORLEVO, "About NORLEVO")
        Me.AboutNORLEVO.UseVisualStyleBackColor = False
        Me.AboutNORLEVO.Visible = False
        '
        'LogonButton
        '
        Me.LogonButton.Image = CType(resources.GetObject("LogonButton.Image"), System.Drawing.Image)
        Me.LogonButton.Location = New System.Drawing.Point(320, 208)
        Me.LogonButton.Name = "LogonButton"
        Me.LogonButton.Size = New System.Drawing.Size(16, 16)
        Me.LogonButton.TabIndex = 207
        Me.ToolTip1.SetToolTip(Me.LogonButton, "Click Here to Login Or press Enter button in Password Field")
        '
        'LoginBG
        '
        Me.LoginBG.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.LoginBG.ForeColor = System.Drawing.Color.Yellow
        Me.LoginBG.Location = New System.Drawing.Point(151, 156)
        Me.LoginBG.Name = "LoginBG"
        Me.LoginBG.Size = New System.Drawing.Size(193, 84)
        Me.LoginBG.TabIndex = 195
        '
        'PasswordLabel
        '
        Me.PasswordLabel.AutoSize = True
        Me.PasswordLabel.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.PasswordLabel.ForeColor = System.Drawing.Color.Yellow
        Me.PasswordLabel.Location = New System.Drawing.Point(167, 208)
        Me.PasswordLabel.Name = "PasswordLabel"
        Me.PasswordLabel.Size = New System.Drawing.Size(69, 17)
        Me.PasswordLabel.TabIndex = 199
        Me.PasswordLabel.Text = "Password"
        '
        'UserIDLabel
        '
        Me.UserIDLabel.AutoSize = True
        Me.UserIDLabel.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.UserIDLabel.ForeColor = System.Drawing.Color.Yellow
        Me.UserIDLabel.Location = New System.Drawing.Point(167, 173)
        Me.UserIDLabel.Name = "UserIDLabel"
        Me.UserIDLabel.Size = New System.Drawing.Size(55, 17)
        Me.UserIDLabel.TabIndex = 198
        Me.UserIDLabel.Text = "User ID"
        '
        'Register
        '
        Me.Register.BackColor = System.Drawing.Color.Orange
        Me.Register.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Register.Location = New System.Drawing.Point(105, 61)
        Me.Register.Name = "Register"
        Me.Register.Size = New System.Drawing.Size(285, 219)
        Me.Register.TabIndex = 205
        Me.Register.Text = "Your Free Transactions limit is reached"
        Me.Register.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Register.Visible = False
        '
        'MainForm
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.Navy
        Me.BackgroundImage = CType(resources.GetObject("$this.BackgroundImage"), System.Drawing.Image)
        Me.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Center
        Me.ClientSize = New System.Drawing.Size(494, 398)
        Me.Controls.Add(Me.LogonButton)
        Me.Controls.Add(Me.AboutNORLEVO)
        Me.Controls.Add(Me.CompanyInfo)
        Me.Controls.Add(Me.Button2)
        Me.Controls.Add(Me.Button1)
        Me.Controls.Add(Me.DataExport)
        Me.Controls.Add(Me.CheckBalance)
        Me.Controls.Add(Me.SupplierMatching)
        Me.Controls.Add(Me.CustomerMatching)
        Me.Controls.Add(Me.Expenses)
        Me.Controls.Add(Me.BalanceSheet)
        Me.Controls.Add(Me.SuppAgeing)
        Me.Controls.Add(Me.CustAgeing)
        Me.Controls.Add(Me.ProfitLoss)
        Me.Controls.Add(Me.TrialBalance)
        Me.Controls.Add(Me.Ledger)
        Me.Controls.Add(Me.ChangePW)
        Me.Controls.Add(Me.JV)
        Me.Controls.Add(Me.PV)
        Me.Controls.Add(Me.RV)
        Me.Controls.Add(Me.CN)
        Me.Controls.Add(Me.DN)
        Me.Controls.Add(Me.SI)
        Me.Controls.Add(Me.CI)
        Me.Controls.Add(Me.Users)
        Me.Controls.Add(Me.Departments)
        Me.Controls.Add(Me.Branches)
        Me.Controls.Add(Me.COA)
        Me.Controls.Add(Me.AP)
        Me.Controls.Add(Me.AR)
        Me.Controls.Add(Me.FA)
        Me.Controls.Add(Me.ExitForm)
        Me.Controls.Add(Me.UserIDLabel)
        Me.Controls.Add(Me.PasswordLabel)
        Me.Controls.Add(Me.Password)
        Me.Controls.Add(Me.txtUserID)
        Me.Controls.Add(Me.LoginBG)
        Me.Controls.Add(Me.Register)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedToolWindow
        Me.Name = "MainForm"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

End Class
