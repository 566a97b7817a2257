''' <summary>
''' Answers, one after another, the modal dialogs that the code under test opens: a message box, an
''' InputBox or one of the program's own forms. Seen keeps what each dialog said (a message box's
''' text, else the dialog's title); a dialog with no answer left is closed and noted as unexpected.
''' An answer that throws (a failed assertion) closes its dialog; Failure keeps the exception.
''' </summary>
Public NotInheritable Class Dialogs
    Implements IDisposable

    Public ReadOnly Seen As New List(Of String)
    Public Failure As Exception
    Private ReadOnly answers As Queue(Of Action(Of Form))
    Private ReadOnly answered As New List(Of Form)
    Private WithEvents ticker As New Timer With {.Interval = 20}

    Public Sub New(ByVal ParamArray answers() As Action(Of Form))
        Me.answers = New Queue(Of Action(Of Form))(answers)
        ticker.Start()
    End Sub

    ' Presses the dialog's button with this text ("Yes", "No", "OK").
    Public Shared Function Press(ByVal buttonText As String) As Action(Of Form)
        Return Sub(dialog) ButtonOf(dialog, buttonText).PerformClick()
    End Function

    ' Types the text into the InputBox and presses OK.
    Public Shared Function Type(ByVal text As String) As Action(Of Form)
        Return Sub(dialog)
                   AllControls(dialog).OfType(Of TextBox)().First().Text = text
                   ButtonOf(dialog, "OK").PerformClick()
               End Sub
    End Function

    Public Shared Function ButtonOf(ByVal dialog As Form, ByVal buttonText As String) As Button
        Return AllControls(dialog).OfType(Of Button)().First(Function(b) b.Text.Replace("&", "") = buttonText)
    End Function

    Public Shared Function AllControls(ByVal parent As Control) As IEnumerable(Of Control)
        Return parent.Controls.Cast(Of Control)().SelectMany(Function(c) {c}.Concat(AllControls(c)))
    End Function

    ' What the dialog says: Mono's message box keeps its text in a field of its own, an InputBox
    ' shows its prompt in a label.
    Private Shared Function Said(ByVal dialog As Form) As String
        Dim textField = dialog.GetType().GetField("msgbox_text", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance)
        If textField IsNot Nothing Then Return CStr(textField.GetValue(dialog))
        Dim prompt As Label = AllControls(dialog).OfType(Of Label)().FirstOrDefault()
        If prompt IsNot Nothing AndAlso dialog.GetType().Assembly IsNot GetType(NORLEVO.MainForm).Assembly Then Return prompt.Text
        Return dialog.Text
    End Function

    Private Sub Tick(ByVal sender As Object, ByVal e As EventArgs) Handles ticker.Tick
        Dim dialog As Form = Application.OpenForms.Cast(Of Form)().LastOrDefault(Function(f) f.Modal AndAlso f.Visible AndAlso Not answered.Contains(f))
        If dialog Is Nothing Then Return
        answered.Add(dialog)
        Seen.Add(Said(dialog))
        ' The answer runs from the message queue, not inside this tick, so that a dialog it opens
        ' in turn is answered too.
        If answers.Count = 0 Then
            Seen(Seen.Count - 1) = "unexpected: " & Seen(Seen.Count - 1)
            dialog.BeginInvoke(New MethodInvoker(AddressOf dialog.Close))
        Else
            Dim answer As Action(Of Form) = answers.Dequeue()
            dialog.BeginInvoke(New MethodInvoker(Sub()
                                                     Try
                                                         answer(dialog)
                                                     Catch ex As Exception
                                                         If Failure Is Nothing Then Failure = ex
                                                         dialog.Close()
                                                     End Try
                                                 End Sub))
        End If
    End Sub

    ' The dialogs are disposed too, the last opened first: Mono would otherwise finalize them when
    ' the tests end, after the forms that own them, and fail there.
    Public Sub Dispose() Implements IDisposable.Dispose
        ticker.Dispose()
        For Each dialog As Form In Enumerable.Reverse(answered)
            dialog.Dispose()
        Next
    End Sub
End Class
