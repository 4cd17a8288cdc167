
''' <summary>
''' Drives the program's forms from a test as a user would: calls their handlers, reads their
''' fields, and answers the message boxes they show (the answer is given with AnswerBoxes).
''' </summary>
Public Module TestUi
    Private Const Any As BindingFlags = BindingFlags.Instance Or BindingFlags.Static Or BindingFlags.Public Or BindingFlags.NonPublic
    Private WithEvents Answerer As Timer
    Private Answer As DialogResult = DialogResult.OK
    Public BoxTexts As New List(Of String)

    ''' <summary>
    ''' Runs act after the program's own start-up steps (MyApplication_Startup), then takes away the
    ''' handlers and message filters they leave in the process, so the other tests run without them.
    ''' </summary>
    Public Sub AfterStart(act As Action)
        Dim app As New MelsaDex.My.MyApplication()
        CallPrivate(app, "MyApplication_Startup", app, Nothing)
        Try
            act()
        Finally
            GetType(Application).GetField("ThreadException", BindingFlags.Static Or BindingFlags.NonPublic).SetValue(Nothing, Nothing)
            CType(GetType(Application).GetField("message_filters", BindingFlags.Static Or BindingFlags.NonPublic).GetValue(Nothing), ArrayList).Clear()
        End Try
    End Sub

    Public Function CallPrivate(target As Object, name As String, ParamArray args() As Object) As Object
        Dim t As Type = target.GetType()
        Do
            Dim m = t.GetMethod(name, Any Or BindingFlags.DeclaredOnly)
            If m IsNot Nothing Then Return m.Invoke(target, args)
            t = t.BaseType
        Loop
    End Function

    Public Function GetPrivate(target As Object, name As String) As Object
        Dim t As Type = target.GetType()
        Do
            Dim f = t.GetField(name, Any Or BindingFlags.DeclaredOnly)
            If f IsNot Nothing Then Return f.GetValue(target)
            Dim p = t.GetProperty(name, Any Or BindingFlags.DeclaredOnly)
            If p IsNot Nothing Then Return p.GetValue(target, Nothing)
            t = t.BaseType
        Loop
    End Function

    ''' <summary>From now on every message box is closed with this answer, and its text kept in BoxTexts.</summary>
    Public Sub AnswerBoxes(result As DialogResult)
        Answer = result
        If Answerer Is Nothing Then
            Answerer = New Timer With {.Interval = 100}
            Answerer.Start()
        End If
    End Sub

    Private Sub Answerer_Tick(sender As Object, e As EventArgs) Handles Answerer.Tick
        For Each f As Form In Application.OpenForms.Cast(Of Form)().ToList()
            If f.GetType().Name.Contains("MessageBox") Then
                BoxTexts.Add(String.Join(" ", f.Controls.Cast(Of Control)().Select(Function(c) c.Text)) & " " & f.Text)
                f.DialogResult = Answer
            End If
        Next
    End Sub

    Public ReadOnly Steps As New Queue(Of KeyValuePair(Of Type, Action(Of Form)))
    Private WithEvents Stepper As Timer

    ''' <summary>Runs act (posted, so it may open dialogs) once a form of type T is the topmost open form.</summary>
    Public Sub OnTop(Of T As Form)(act As Action(Of T))
        Steps.Enqueue(New KeyValuePair(Of Type, Action(Of Form))(GetType(T), Sub(f) act(CType(f, T))))
        If Stepper Is Nothing Then Stepper = New Timer With {.Interval = 100} : Stepper.Start()
    End Sub

    Private Sub Stepper_Tick(sender As Object, e As EventArgs) Handles Stepper.Tick
        If Steps.Count = 0 Then Return
        Dim top = Application.OpenForms.Cast(Of Form)().LastOrDefault(Function(f) f.Visible)
        If top IsNot Nothing AndAlso top.GetType() Is Steps.Peek().Key Then
            Dim s = Steps.Dequeue()
            top.BeginInvoke(Sub() s.Value.Invoke(top))
        End If
    End Sub

    Private Declare Function XOpenDisplay Lib "libX11" (name As IntPtr) As IntPtr
    Private Declare Function XSetInputFocus Lib "libX11" (display As IntPtr, window As IntPtr, revertTo As Integer, time As IntPtr) As Integer
    Private Declare Function XSync Lib "libX11" (display As IntPtr, discard As Boolean) As Integer
    Private Display As IntPtr

    ''' <summary>
    ''' Runs act while the form's window has the display's input focus, as the start command's
    ''' window manager gives it when the user works in it (Mono's SendKeys types into the window that
    ''' has it), and gives the focus back to the pointer's window after.
    ''' </summary>
    Public Sub WithFocus(f As Form, act As Action)
        If Display = IntPtr.Zero Then Display = XOpenDisplay(IntPtr.Zero)
        XSetInputFocus(Display, f.Handle, 1, IntPtr.Zero)
        XSync(Display, False)
        Pump(100)
        act()
        XSetInputFocus(Display, New IntPtr(1), 1, IntPtr.Zero)
        XSync(Display, False)
    End Sub

    ''' <summary>Lets the forms handle their pending events (Shown, timers) for a while.</summary>
    Public Sub Pump(Optional ms As Integer = 300)
        Dim until As Date = Now.AddMilliseconds(ms)
        Do While Now < until
            Application.DoEvents()
            Threading.Thread.Sleep(10)
        Loop
    End Sub
End Module
