' The host's part, and no more: `Host KIND LANG [OPTION...]` builds a small scene in the kernel
' stand-in (a page with one object of each kind and an empty script), sets the named application
' options, calls KIND's Execute as the host does, and prints the result, the edited object's values
' and the script.
Imports LMHypKernelWrp5

Module Host

    Function Main(ByVal args As String()) As Integer
        If args.Length < 2 Then
            Console.WriteLine("usage: Host KIND LANG [OPTION...]")
            Return 2
        End If
        Dim kind As String = args(0), lang As String = args(1)
        Dim kernel As New CLMKernel
        kernel.ScnPath = IO.Path.Combine(IO.Path.GetTempPath(), "LMHostProject") & IO.Path.DirectorySeparatorChar
        IO.Directory.CreateDirectory(kernel.ScnPath & "Pages")
        For Each opt As String In args.Skip(2)
            kernel.SetApplicationOption(opt)
        Next
        Dim page As New LMHypPageWRP5.CLMPage With {.ObjectName = "Page", .w = 640, .h = 480}
        kernel.AddObject(page)

        Dim result As Object
        Select Case kind
            Case "branch"
                Dim branch As CLMBranch
                page.GetBranch(0, branch)
                result = CreateObject("LMWebCreatorKernelRes5.ComBranch").Execute(branch, lang)
                Console.WriteLine("Execute: " & result)
                PrintBranch(branch, "")
            Case "button"
                ' A new button, placed but not yet in the scene: closing the dialog validates its
                ' General tab, which refuses a name already in use.
                Dim button As New LMHypButtonWrp5.CLMButton With {.ObjectName = "Button1", .x = 20, .y = 20, .w = 100, .h = 30}
                button.SetKernel(kernel)
                result = CreateObject("LMWebCreatorButtonRes5.ComClass").Execute(button, lang)
                Console.WriteLine("Execute: " & result)
                PrintButton(button)
            Case Else
                Console.WriteLine("unknown KIND: " & kind)
                Return 2
        End Select
        Console.WriteLine("Script:" & vbCrLf & kernel.LMScript)
        Return 0
    End Function

    Sub PrintObject(ByVal o As CLMObject)
        Console.WriteLine("ObjectName=" & o.ObjectName & " x=" & o.x & " y=" & o.y & " w=" & o.w & " h=" & o.h & " IsMaximize=" & o.IsMaximize & _
            " IsInitialyVisible=" & o.IsInitialyVisible & " EffectAppId=" & o.EffectAppId & " DelayApp=" & o.DelayApp & " DelayDisp=" & o.DelayDisp)
    End Sub

    Sub PrintButton(ByVal b As LMHypButtonWrp5.CLMButton)
        Dim r, g, bl As Integer, trans As Boolean, tip As CLMToolTip
        PrintObject(b)
        b.GetBackgroundColor(r, g, bl, trans)
        Console.WriteLine("ButtonStyle=" & b.ButtonStyle & " Is2States=" & b.Is2States & " IsPressOnStart=" & b.IsPressOnStart & _
            " FrameWidth=" & b.FrameWidth & " Background=" & r & "," & g & "," & bl & " transparent=" & trans)
        b.GetFrameColor(r, g, bl, trans)
        Console.WriteLine("Frame=" & r & "," & g & "," & bl & " transparent=" & trans & " UseTxtRaisedText=" & b.UseTxtRaisedText & _
            " UseTxtRaisedSetting=" & b.UseTxtRaisedSetting)
        For i As Integer = 0 To 3
            Console.WriteLine("Bitmap " & i & "=" & b.GetBmpFilename(i) & If(i < 3, " rotation=" & b.GetRotation(i) & _
                " flips=" & b.GetFlipHorz(i) & "," & b.GetFlipVert(i), ""))
        Next
        Dim labels(1) As LMHypButtonWrp5.CLMLabel, color, outline, shadow As Long, isOutline As Boolean
        b.GetLabelUp(labels(0))
        b.GetLabelDn(labels(1))
        For i As Integer = 0 To 1
            labels(i).GetTextColor(color, outline, shadow, isOutline)
            Console.WriteLine(If(i = 0, "Raised", "Pressed") & " label: Text=" & labels(i).Text & " Style=" & labels(i).Style & _
                " Position=" & labels(i).Position & " OffsetX=" & labels(i).OffsetX & " OffsetY=" & labels(i).OffsetY & " Color=" & Hex(color))
        Next
        b.GetToolTip(tip)
        Console.WriteLine("ToolTip=" & tip.Message)
        For i As Integer = 0 To 1
            Dim branch As CLMBranch
            b.GetBranch(i, branch)
            Console.WriteLine("Branch " & i & If(i = 0, " (pressed)", " (raised)") & ": IsShowStamp=" & branch.IsShowStamp)
            PrintBranch(branch, "  ")
        Next
    End Sub

    Sub PrintBranch(ByVal b As CLMBranch, ByVal indent As String)
        Console.WriteLine(indent & "LinkTo=" & b.LinkTo & " Parameter=" & b.Parameter & " CmdShow=" & b.CmdShow & _
            " IsProgDependant=" & b.IsProgDependant & " IsCloseApp=" & b.IsCloseApp & " GadgetID=" & b.GadgetID)
        Console.WriteLine(indent & "BrowserOpenInNewWindow=" & b.BrowserOpenInNewWindow & " BrowserWindowName=" & b.BrowserWindowName & _
            " BrowserSetDefaultWH=" & b.BrowserSetDefaultWH & " BrowserW=" & b.BrowserW & " BrowserH=" & b.BrowserH & _
            " BrowserResizeEnable=" & b.BrowserResizeEnable & " BrowserMenuBar=" & b.BrowserMenuBar & " BrowserToolBar=" & b.BrowserToolBar & _
            " BrowserStatus=" & b.BrowserStatus & " BrowserScrollBar=" & b.BrowserScrollBar)
        Console.WriteLine(indent & "SoundName=" & b.SoundName & " delay=" & b.delay)
        For i As Integer = 0 To b.NBranch - 1
            Dim s As CLMBranch
            b.GetBranch(i, s)
            Console.WriteLine(indent & "Sub-branch " & i & ": return code " & s.IDofErrorLevelBranchOnDepExeRetCode)
            PrintBranch(s, indent & "  ")
        Next
    End Sub

End Module
