' Drives the dialogs as a person would: a step armed before the host's call runs on the next
' dialog that opens, once it is active (its own timer, so a step may arm another for a nested
' dialog or a message box), or on a dialog already open once it is active again.
Module Driver
    Private failure As Exception
    Private WithEvents watchdog As Timer
    Private ReadOnly armed As New List(Of Timer)

    Sub OnNextDialog(ByVal stepOnDialog As Action(Of Form), Optional ByVal again As Form = Nothing)
        If watchdog Is Nothing Then
            watchdog = New Timer With {.Interval = 30000}
            watchdog.Start()
        End If
        Dim before As Form() = Application.OpenForms.Cast(Of Form)().ToArray()
        Dim t As New Timer With {.Interval = 100}
        armed.Add(t)
        Dim waited, active As Integer
        AddHandler t.Tick, Sub()
                               Dim dlg As Form = If(again, Application.OpenForms.Cast(Of Form)().LastOrDefault(Function(f) f.Visible AndAlso Not before.Contains(f)))
                               waited += 1
                               ' The window manager activates the dialog a moment after it shows, and the dialog
                               ' fills itself on the Activated event that follows: the step waits a tick more.
                               active = If(dlg IsNot Nothing AndAlso Form.ActiveForm Is dlg, active + 1, 0)
                               If active < 2 AndAlso waited < 100 Then Return
                               t.Stop()
                               armed.Remove(t)
                               t.Dispose()
                               Try
                                   If dlg Is Nothing Then Throw New TimeoutException("no dialog opened")
                                   stepOnDialog(dlg)
                               Catch ex As Exception
                                   Fail(ex)
                               End Try
                           End Sub
        t.Start()
    End Sub

    ' A dialog left open (an unexpected message box, say) fails the test instead of hanging it.
    Private Sub watchdog_Tick(ByVal sender As Object, ByVal e As EventArgs) Handles watchdog.Tick
        Fail(New TimeoutException("a dialog was left open"))
    End Sub

    Private Sub Fail(ByVal ex As Exception)
        If failure Is Nothing Then failure = ex
        ' A dialog is ended by its result: Mono's Close validates every box, and a refusal keeps it open.
        For Each f As Form In Application.OpenForms.Cast(Of Form)().Reverse().ToArray()
            If f.Modal Then f.DialogResult = DialogResult.Cancel Else f.Close()
        Next
    End Sub

    ' Rethrows what went wrong inside a step, once the host's call has returned.
    Sub Check()
        watchdog.Dispose()
        watchdog = Nothing
        ' A step that found no dialog does not wait for the next test's.
        If armed.Count > 0 AndAlso failure Is Nothing Then failure = New InvalidOperationException("a step's dialog never opened")
        For Each t As Timer In armed.ToArray()
            t.Dispose()
        Next
        armed.Clear()
        Dim ex As Exception = failure
        failure = Nothing
        If ex IsNot Nothing Then Throw New Exception("step failed: " & ex.Message, ex)
    End Sub

    Function Find(Of T As Control)(ByVal root As Control, ByVal name As String) As T
        Dim found As Control() = root.Controls.Find(name, True)
        If found.Length = 0 Then Throw New ArgumentException("no control " & name & " in " & root.Name)
        Return CType(found(0), T)
    End Function

    ' Focuses the button first, as a mouse click does, so that the box left behind is validated.
    Sub Click(ByVal root As Control, ByVal name As String)
        Dim button As Button = Find(Of Button)(root, name)
        button.Focus()
        button.PerformClick()
    End Sub

    ' Types text into a box and moves on, as a person does, so that the box's Validating runs.
    Sub Type(ByVal root As Control, ByVal name As String, ByVal text As String)
        Dim box As Control = Find(Of Control)(root, name)
        box.Focus()
        box.Text = text
        box.FindForm().SelectNextControl(box, True, True, True, True)
    End Sub

    ' Types path into the file dialog that opens next and presses Open.
    Sub ChooseFile(ByVal path As String)
        OnNextDialog(Sub(dlg) ChooseFile(dlg, path))
    End Sub

    ' Picks a file in Mono's file dialog: types its path into the file name box and presses Open.
    Sub ChooseFile(ByVal dlg As Form, ByVal file As String)
        dlg.Controls.OfType(Of ComboBox)().First(Function(c) c.GetType() Is GetType(ComboBox) AndAlso c.DropDownStyle = ComboBoxStyle.DropDown).Text = file
        dlg.Controls.OfType(Of Button)().First(Function(b) b.Text = "Open").PerformClick()
    End Sub

    ' Key presses reach the dialog as the X server sends a keyboard's.
    Private Declare Function XOpenDisplay Lib "libX11" (ByVal name As IntPtr) As IntPtr
    Private Declare Function XDefaultRootWindow Lib "libX11" (ByVal display As IntPtr) As IntPtr
    Private Declare Function XKeysymToKeycode Lib "libX11" (ByVal display As IntPtr, ByVal keysym As IntPtr) As Integer
    Private Declare Function XSendEvent Lib "libX11" (ByVal display As IntPtr, ByVal window As IntPtr, ByVal propagate As Boolean, ByVal mask As IntPtr, ByVal xevent As Long()) As Integer
    Private Declare Function XSync Lib "libX11" (ByVal display As IntPtr, ByVal discard As Boolean) As Integer
    Private ReadOnly display As IntPtr = XOpenDisplay(IntPtr.Zero)
    Public Const XK_Escape As Integer = &HFF1B
    Public Const XK_Return As Integer = &HFF0D
    Public Const XK_BackSpace As Integer = &HFF08

    ' Each key (an X keysym: a digit is its character code) is pressed and released; Enter and Escape
    ' reach the dialog once the step has returned.
    Sub Press(ByVal dlg As Form, ByVal ParamArray keys As Integer())
        For Each keysym As Integer In keys
            For type As Integer = 2 To 3
                ' An XKeyEvent in the 24 longs of an XEvent: type, window, root, then state and
                ' keycode in one long, same_screen.
                Dim xevent(23) As Long
                xevent(0) = type
                xevent(4) = dlg.Handle.ToInt64()
                xevent(5) = XDefaultRootWindow(display).ToInt64()
                xevent(10) = CLng(XKeysymToKeycode(display, New IntPtr(keysym))) << 32
                xevent(11) = 1
                XSendEvent(display, dlg.Handle, False, New IntPtr(type - 1), xevent)
            Next
        Next
        XSync(display, False)
    End Sub

    ' Types text into a box (a text or a number box) key by key; the keys are handled before this returns.
    Sub TypeKeys(ByVal dlg As Form, ByVal box As Object, ByVal text As String)
        ' What the window manager still sends after a message box is handled before the box takes the focus.
        Settle()
        box.Focus()
        box.Select(0, box.Text.Length)
        Press(dlg, text.Select(Function(c) AscW(c)).ToArray())
        Settle()
    End Sub

    Private Sub Settle()
        For i As Integer = 1 To 5
            Application.DoEvents()
            Threading.Thread.Sleep(20)
        Next
    End Sub

    ' Types a refused value into a box and presses Enter; answers the message that follows and,
    ' once the dialog is active again, types the accepted value and presses Enter.
    Sub EnterRefusedThenAccepted(ByVal dlg As Form, ByVal box As Control, ByVal refused As String, ByVal accepted As String)
        OnNextDialog(Sub(message)
                         message.DialogResult = DialogResult.OK
                         OnNextDialog(Sub(again)
                                          TypeKeys(dlg, box, accepted)
                                          Press(dlg, XK_Return)
                                      End Sub, dlg)
                     End Sub)
        TypeKeys(dlg, box, refused)
        Press(dlg, XK_Return)
    End Sub

    ' Answers a message box with the given button, after checking that it opened.
    Sub AnswerMessage(ByVal result As DialogResult)
        OnNextDialog(Sub(box) box.DialogResult = result)
    End Sub
End Module
