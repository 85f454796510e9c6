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
            Case "sound"
                Dim sound As New LMHypSoundWRP5.CLMSound With {.ObjectName = "Snd1"}
                kernel.AddObject(sound)
                result = CreateObject("LMWebCreatorSoundRes5.ComClass").Execute(sound, lang)
                Console.WriteLine("Execute: " & result)
                Console.WriteLine("ObjectName=" & sound.ObjectName & " Filename=" & sound.Filename & " IsInitialyVisible=" & sound.IsInitialyVisible & _
                    " DelayApp=" & sound.DelayApp & " DelayDisp=" & sound.DelayDisp)
            Case Else
                Console.WriteLine("unknown KIND: " & kind)
                Return 2
        End Select
        Console.WriteLine("Script:" & vbCrLf & kernel.LMScript)
        Return 0
    End Function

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
