''' <summary>
''' Before each test: a fresh database made from the shipped script where DataAccess opens it
''' (the program's folder), and the licence state of an unregistered copy. Helpers drive MainForm
''' as a user does.
''' </summary>
Public MustInherit Class ProgramTest
    Implements IDisposable

    Protected Sub New()
        Dim database As String = IO.Path.Combine(Application.StartupPath, "MyDatabase.sdf")
        IO.File.Delete(database)
        CreateDatabase.CreateDatabase.Create(IO.Path.Combine(Application.StartupPath, "MyDatabase.sql"), database)
        NORLEVO.PublicVariables.MyBaseLine = "00"
    End Sub

    ' Raises the control's Click, as a click does; hidden buttons too.
    Public Shared Sub Click(ByVal aControl As Control)
        GetType(Control).GetMethod("OnClick", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).Invoke(aControl, {EventArgs.Empty})
    End Sub

    ' Clicks the control and answers the dialogs it opens; gives what they said. An answer that
    ' failed fails the test here.
    Public Shared Function ClickAnswering(ByVal aControl As Control, ByVal ParamArray answers() As Action(Of Form)) As List(Of String)
        Using open As New Dialogs(answers)
            Click(aControl)
            If open.Failure IsNot Nothing Then Throw New Exception("A dialog's answer failed", open.Failure)
            Return open.Seen
        End Using
    End Function

    ' MainForm shown, with this user ID and password typed and Enter pressed in the password box;
    ' gives what the login said.
    Public Shared Function LogIn(ByVal form As NORLEVO.MainForm, ByVal user As String, ByVal password As String) As List(Of String)
        If Not form.Visible Then form.Show()
        form.txtUserID.Text = user
        form.Password.Text = password
        Using open As New Dialogs(Dialogs.Press("OK"))
            GetType(Control).GetMethod("OnKeyPress", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).Invoke(form.Password, {New KeyPressEventArgs(Chr(13))})
            Application.DoEvents()
            Return open.Seen
        End Using
    End Function

    Public Shared Function Scalar(ByVal sql As String) As Object
        Dim aDataAccess As New NORLEVO.DataAccess
        Scalar = aDataAccess.GetScalar(sql)
        aDataAccess.Dispose()
    End Function

    Public Sub Dispose() Implements IDisposable.Dispose
        For Each open As Form In Application.OpenForms.Cast(Of Form)().ToList()
            open.Dispose()
        Next
    End Sub
End Class
