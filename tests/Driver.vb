' Drives the dialogs as a person would: a step armed before the host's call runs on the next
' dialog that opens (its own timer, so a step may arm another for a nested dialog or a message box).
Module Driver
    Private failure As Exception
    Private WithEvents watchdog As New Timer With {.Interval = 30000}

    Sub OnNextDialog(ByVal stepOnDialog As Action(Of Form))
        watchdog.Start()
        Dim before As Form() = Application.OpenForms.Cast(Of Form)().ToArray()
        Dim t As New Timer With {.Interval = 100}
        Dim waited As Integer
        AddHandler t.Tick, Sub()
                               Dim dlg As Form = Application.OpenForms.Cast(Of Form)().LastOrDefault(Function(f) f.Visible AndAlso Not before.Contains(f))
                               waited += 1
                               If (dlg Is Nothing OrElse Form.ActiveForm IsNot dlg) AndAlso waited < 100 Then Return
                               t.Stop()
                               t.Dispose()
                               Try
                                   If dlg Is Nothing Then Throw New TimeoutException("no dialog opened")
                                   Application.DoEvents()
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
        For Each f As Form In Application.OpenForms.Cast(Of Form)().Reverse().ToArray()
            f.Close()
        Next
    End Sub

    ' Rethrows what went wrong inside a step, once the host's call has returned.
    Sub Check()
        watchdog.Stop()
        Dim ex As Exception = failure
        failure = Nothing
        If ex IsNot Nothing Then Throw New Exception("step failed: " & ex.Message, ex)
    End Sub

    Function Find(Of T As Control)(ByVal root As Control, ByVal name As String) As T
        Dim found As Control() = root.Controls.Find(name, True)
        If found.Length = 0 Then Throw New ArgumentException("no control " & name & " in " & root.Name)
        Return CType(found(0), T)
    End Function

    Sub Click(ByVal root As Control, ByVal name As String)
        Find(Of Button)(root, name).PerformClick()
    End Sub

    ' Answers a message box with the given button, after checking that it opened.
    Sub AnswerMessage(ByVal result As DialogResult)
        OnNextDialog(Sub(box) box.DialogResult = result)
    End Sub
End Module
