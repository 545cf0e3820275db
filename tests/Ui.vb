Imports System.Reflection
Imports System.Threading

' Runs the tests' steps on one thread with a message loop, as the program's own UI thread, so every
' step sees the same default form instances (My.Forms), and answers the dialogs a step opens, in
' order. The program works in $STAMPGRAB_WORK/app, beside the FTP folder and the mailbox that
' test.sh gives its servers.
Friend NotInheritable Class Ui
    Private Shared marshal As Control
    Private Shared ReadOnly answers As New Queue(Of Action(Of Form))
    Private Shared ReadOnly seen As New HashSet(Of Form)
    Private Shared ReadOnly messages As New List(Of String)
    Friend Shared ReadOnly Work As String = Environment.GetEnvironmentVariable("STAMPGRAB_WORK")

    Shared Sub New()
        Directory.CreateDirectory(Path.Combine(Work, "app"))
        Environment.CurrentDirectory = Path.Combine(Work, "app")
        ' The loop thread must not touch this class's fields while this constructor runs.
        Dim started As New ManualResetEvent(False)
        Dim created As Control = Nothing
        Dim loopThread As New Thread(
            Sub()
                created = New Control()
                created.CreateControl()
                Dim timer As New System.Windows.Forms.Timer() With {.Interval = 100}
                AddHandler timer.Tick, AddressOf AnswerDialogs
                timer.Start()
                started.Set()
                Application.Run()
            End Sub)
        loopThread.SetApartmentState(ApartmentState.STA)
        loopThread.IsBackground = True
        loopThread.Start()
        started.WaitOne()
        marshal = created
    End Sub

    ' The program's main form, shown once as the program shows it at start.
    Friend Shared ReadOnly Property Main As Form1
        Get
            Return StampGrab3.My.MyProject.Forms.Form1
        End Get
    End Property

    ' The program's default form instances.
    Friend Shared ReadOnly Property Forms As StampGrab3.My.MyProject.MyForms
        Get
            Return StampGrab3.My.MyProject.Forms
        End Get
    End Property

    ' Runs body on the UI thread; the dialogs it opens get the answers in order. Returns the texts
    ' of the message boxes answered. Every answer must have been used.
    Friend Shared Function Run(body As Action, ParamArray dialogAnswers As Action(Of Form)()) As List(Of String)
        Dim texts As List(Of String) = Nothing
        Dim running = marshal.BeginInvoke(CType(
            Sub()
                answers.Clear()
                messages.Clear()
                For Each answer In dialogAnswers
                    answers.Enqueue(answer)
                Next
                If Not Main.Visible Then Main.Show()
                body()
                texts = New List(Of String)(messages)
                Assert.True(answers.Count = 0, "dialogs not opened: " & answers.Count & "; messages: " & String.Join(" | ", texts))
            End Sub, MethodInvoker))
        If Not running.AsyncWaitHandle.WaitOne(TimeSpan.FromMinutes(2)) Then
            Throw New TimeoutException("the step did not end; messages: " & String.Join(" | ", messages))
        End If
        marshal.EndInvoke(running)
        Return texts
    End Function

    Friend Shared Function Run(body As Action) As List(Of String)
        Return Run(body, New Action(Of Form)() {})
    End Function

    Private Shared Sub AnswerDialogs(sender As Object, e As EventArgs)
        For Each f In Application.OpenForms.Cast(Of Form)().ToList()
            If f.Modal AndAlso f.Visible AndAlso seen.Add(f) Then
                ' A default instance may be shown again at once; it is a new dialog then.
                AddHandler f.VisibleChanged, Sub() If Not f.Visible Then seen.Remove(f)
                Dim text = MessageText(f)
                If text IsNot Nothing Then messages.Add(text)
                If answers.Count = 0 Then
                    messages.Add("unexpected dialog: " & f.Text & " " & text)
                    f.DialogResult = DialogResult.Cancel
                Else
                    answers.Dequeue()(f)
                End If
            End If
        Next
    End Sub

    ' The text of a message box, or Nothing for another dialog.
    Private Shared Function MessageText(f As Form) As String
        Dim field = f.GetType().GetField("msgbox_text", BindingFlags.NonPublic Or BindingFlags.Instance)
        Return If(field Is Nothing, Nothing, CStr(field.GetValue(f)))
    End Function

    ' Answers: a button of a message box, a text typed into an input box, or a click on a named
    ' button of the program's own dialogs after setting it up.
    Friend Shared ReadOnly Ok As Action(Of Form) = Sub(f) f.DialogResult = DialogResult.OK
    Friend Shared ReadOnly Yes As Action(Of Form) = Sub(f) f.DialogResult = DialogResult.Yes
    Friend Shared ReadOnly No As Action(Of Form) = Sub(f) f.DialogResult = DialogResult.No

    Friend Shared Function Typed(text As String) As Action(Of Form)
        Return Sub(f)
                   f.Controls.OfType(Of TextBox)().Single().Text = text
                   f.DialogResult = DialogResult.OK
               End Sub
    End Function

    ' Presses the dialog's button with this text, as the file and folder dialogs have.
    Friend Shared Function Pressed(text As String) As Action(Of Form)
        Return Sub(f) f.Controls.OfType(Of Button)().First(Function(b) b.Text = text).PerformClick()
    End Function

    ' Types a path into the file dialog's file name box and opens it.
    Friend Shared Function Chosen(file As String) As Action(Of Form)
        Return Sub(f)
                   f.Controls.OfType(Of ComboBox)().First(Function(c) c.GetType() Is GetType(ComboBox) AndAlso c.DropDownStyle = ComboBoxStyle.DropDown).Text = file
                   Pressed("Open")(f)
               End Sub
    End Function

    ' Raises a control's event the way the mouse or keyboard would, through its On... method.
    Friend Shared Sub Raise(target As Control, method As String, e As EventArgs)
        GetType(Control).GetMethod(method, BindingFlags.NonPublic Or BindingFlags.Instance).Invoke(target, {e})
    End Sub

    Friend Shared Function Click(Of T As Form)(setup As Action(Of T), button As Func(Of T, Button)) As Action(Of Form)
        Return Sub(f)
                   setup(CType(f, T))
                   button(CType(f, T)).PerformClick()
               End Sub
    End Function
End Class
