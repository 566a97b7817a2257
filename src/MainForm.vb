' Declares the main window's buttons, labels, text boxes and tooltip as WithEvents fields, so
' event handlers can bind to them with Handles clauses. The constructor runs the base Form
' constructor and then InitializeComponent. Dispose releases the component container only when
' disposing is True, then always passes control to the base Form.
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class MainForm
    Inherits System.Windows.Forms.Form

#Region " Windows Form Designer generated code "

    <System.Diagnostics.DebuggerNonUserCode()> _
    Public Sub New()
        ' The base Form constructor runs first so the form's own state exists before
        ' InitializeComponent is called to set up the controls.
        MyBase.New()

        'This call is required by the Windows Form Designer.
        InitializeComponent()

        'Add any initialization after the InitializeComponent() call
    End Sub

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overloads Overrides Sub Dispose(ByVal disposing As Boolean)
        Try
            ' When disposing is False the call comes from finalization, where other managed
            ' objects must not be touched, so only the base cleanup runs.
            If disposing Then
                ' The Nothing check covers a form whose component container was never created.
                If Not (components Is Nothing) Then
                    components.Dispose()
                End If
            End If
        Finally
            ' Placed in Finally so the base Form still releases its own resources even if
            ' disposing the container throws.
            MyBase.Dispose(disposing)
        End Try
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    Friend WithEvents FA As System.Windows.Forms.Button
    Friend WithEvents ExitForm As System.Windows.Forms.Button
    Friend WithEvents AR As System.Windows.Forms.Button
    Friend WithEvents AP As System.Windows.Forms.Button
    Friend WithEvents COA As System.Windows.Forms.Button
    Friend WithEvents Branches As System.Windows.Forms.Button
    Friend WithEvents Departments As System.Windows.Forms.Button
    Friend WithEvents Users As System.Windows.Forms.Button
    Friend WithEvents CI As System.Windows.Forms.Button
    Friend WithEvents SI As System.Windows.Forms.Button
    Friend WithEvents DN As System.Windows.Forms.Button
    Friend WithEvents CN As System.Windows.Forms.Button
    ''' <summary>
    ''' A ToolTip has no visible area of its own; it supplies hover text for other controls.
    ''' </summary>
    Friend WithEvents ToolTip1 As System.Windows.Forms.ToolTip
    Friend WithEvents RV As System.Windows.Forms.Button
    Friend WithEvents PV As System.Windows.Forms.Button
    Friend WithEvents JV As System.Windows.Forms.Button
    ''' <summary>
    ''' The fields from here through Password make up the sign-in controls; LogonButton and Register
    ''' are typed as Label, not Button.
    ''' </summary>
    Friend WithEvents LoginBG As System.Windows.Forms.Label
    Friend WithEvents PasswordLabel As System.Windows.Forms.Label
    Friend WithEvents UserIDLabel As System.Windows.Forms.Label
    Friend WithEvents txtUserID As System.Windows.Forms.TextBox
    Friend WithEvents Password As System.Windows.Forms.TextBox
    Friend WithEvents ChangePW As System.Windows.Forms.Button
    Friend WithEvents Ledger As System.Windows.Forms.Button
    Friend WithEvents TrialBalance As System.Windows.Forms.Button
    Friend WithEvents ProfitLoss As System.Windows.Forms.Button
    Friend WithEvents CustAgeing As System.Windows.Forms.Button
    Friend WithEvents SuppAgeing As System.Windows.Forms.Button
    Friend WithEvents BalanceSheet As System.Windows.Forms.Button
    Friend WithEvents Expenses As System.Windows.Forms.Button
    Friend WithEvents CustomerMatching As System.Windows.Forms.Button
    Friend WithEvents SupplierMatching As System.Windows.Forms.Button
    Friend WithEvents CheckBalance As System.Windows.Forms.Button
    Friend WithEvents DataExport As System.Windows.Forms.Button
    Friend WithEvents Button1 As System.Windows.Forms.Button
    Friend WithEvents Button2 As System.Windows.Forms.Button
    Friend WithEvents CompanyInfo As System.Windows.Forms.Button
    Friend WithEvents Register As System.Windows.Forms.Label
    Friend WithEvents AboutNORLEVO As System.Windows.Forms.Button
    Friend WithEvents LogonButton As System.Windows.Forms.Label

#End Region

End Class
