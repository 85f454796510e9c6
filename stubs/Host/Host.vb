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
            Case "project"
                Dim project As New LMHypAppWRP5.CLMProject With {.Filename = kernel.ScnPath & "Site.scn", .FirstPageFilename = kernel.ScnPath & "Pages" & IO.Path.DirectorySeparatorChar & "Page1.pag"}
                Dim player As LMHypAppWRP5.CLMPlayer, metatag As LMHypAppWRP5.CLMMetaTag
                project.GetPlayer(player)
                project.GetMetatag(metatag)
                player.w = 640 : player.h = 480
                result = CreateObject("LMWebCreatorAppRes5.ComProject").Execute(project, kernel, lang)
                Console.WriteLine("Execute: " & result)
                Console.WriteLine("FirstPageFilename=" & project.FirstPageFilename & " SoundFilename=" & project.SoundFilename & " LoopSound=" & project.LoopSound)
                Console.WriteLine("Player w=" & player.w & " h=" & player.h & " Description=" & metatag.Description & " Keywords=" & metatag.Keywords)
            Case "preference"
                Dim p As New LMHypAppWRP5.CLMPreference With {.HistoryActive = -1, .HistoryElement = 4, .GridW = 10, .GridH = 10, .GridColorR = 192, .GridColorG = 192, .GridColorB = 192, .Compression = 5}
                result = CreateObject("LMWebCreatorAppRes5.ComPreference").Execute(p, kernel, lang)
                Console.WriteLine("Execute: " & result)
                Console.WriteLine("HistoryActive=" & p.HistoryActive & " HistoryElement=" & p.HistoryElement & " AutoSave=" & p.AutoSave & _
                    " GridVisible=" & p.GridVisible & " GridActive=" & p.GridActive & " Grid=" & p.GridW & "x" & p.GridH & _
                    " GridColor=" & p.GridColorR & "," & p.GridColorG & "," & p.GridColorB & " Compression=" & p.Compression)
                Console.WriteLine("InternetExplorer=" & p.InternetExplorer & " Netscape=" & p.Netscape & " Netscape6andMore=" & p.Netscape6andMore)
            Case "text", "paragraph", "tab", "textlink"
                Dim txt As New LMHypTxtWRP5.CLMTxt With {.ObjectName = "Text1"}
                kernel.AddObject(txt)
                If kind = "textlink" Then
                    Dim txtbranch As New LMHypTxtWRP5.CLMTxtBranch With {.BranchName = "Link1"}
                    Dim branch As New CLMBranch, tooltip As New CLMToolTip
                    branch.SetKernel(kernel)
                    result = CreateObject("LMWebCreatorTxtRes5.ComTxtBranch").Execute(txt, txtbranch, branch, tooltip, txt.ObjectName, lang)
                    Console.WriteLine("Execute: " & result)
                    Dim used As Boolean, r, g, b, br, bg, bb As Integer, strike, underline, trans As Boolean
                    txtbranch.GetDataActiveLink(used, r, g, b, strike, underline, br, bg, bb, trans)
                    Console.WriteLine("Active link: on=" & used & " colour=" & r & "," & g & "," & b & " strike=" & strike & " underline=" & underline & " background=" & br & "," & bg & "," & bb & " transparent=" & trans)
                    txtbranch.GetDataVisitedLink(used, r, g, b, strike, underline, br, bg, bb, trans)
                    Console.WriteLine("Visited link: on=" & used & " colour=" & r & "," & g & "," & b & " strike=" & strike & " underline=" & underline & " background=" & br & "," & bg & "," & bb & " transparent=" & trans)
                    PrintBranch(branch, "")
                Else
                    result = CreateObject("LMWebCreatorTxtRes5." & If(kind = "text", "ComClass", If(kind = "tab", "ComTab", "ComParagraph"))).Execute(txt, lang)
                    Console.WriteLine("Execute: " & result)
                    PrintTxt(txt)
                End If
            Case "highlight"
                Dim r As Byte = 255, g As Byte = 255, b As Byte = 0, inv As Byte = 0
                result = CreateObject("LMWebCreatorTxtRes5.ComHighLight").Execute(kernel, r, g, b, inv, lang)
                Console.WriteLine("Execute: " & result)
                Console.WriteLine("R=" & r & " G=" & g & " B=" & b & " Inv=" & inv)
            Case "image"
                Dim img As New LMHypImageWRP5.CLMImage With {.ObjectName = "Image1", .x = 20, .y = 20, .w = 64, .h = 48}
                img.Filename = kernel.ScnPath & "sample.png"
                Using bmp As New Bitmap(64, 48), g As Graphics = Graphics.FromImage(bmp)
                    g.FillEllipse(Brushes.SteelBlue, 4, 4, 56, 40)
                    bmp.Save(img.Filename)
                End Using
                kernel.AddObject(img)
                result = CreateObject("LMWebCreatorImageRes5.ComClass").Execute(img, lang)
                Console.WriteLine("Execute: " & result)
                Dim tip As CLMToolTip, branch As CLMBranch, l, t, r, b, red, green, blue As Integer, invisible As Boolean
                img.GetToolTip(tip)
                img.GetCropRgn(l, t, r, b)
                img.GetTransColor(red, green, blue, invisible)
                Console.WriteLine("ObjectName=" & img.ObjectName & " Filename=" & img.Filename & " x=" & img.x & " y=" & img.y & " w=" & img.w & " h=" & img.h & _
                    " IsMaximize=" & img.IsMaximize & " IsInitialyVisible=" & img.IsInitialyVisible & " EffectAppId=" & img.EffectAppId)
                Console.WriteLine("Compression=" & img.Compression & " IsAspectRatio=" & img.IsAspectRatio & " Rotation=" & img.Rotation & " FlipHorz=" & img.FlipHorz & _
                    " FlipVert=" & img.FlipVert & " Crop=" & l & "," & t & "," & r & "," & b & " TransColor=" & red & "," & green & "," & blue & " Invisible=" & invisible)
                Console.WriteLine("ToolTip=" & tip.Message & " delay=" & tip.delay & " SoundFilename=" & tip.SoundFilename)
                img.GetBranch(0, branch)
                PrintBranch(branch, "")
            Case "page"
                page.Filename = kernel.ScnPath & "Pages" & IO.Path.DirectorySeparatorChar & "Page1.pag"
                page.CaptionTitle = "Welcome"
                result = CreateObject("LMWebCreatorPageRes5.ComClass").Execute(page, lang)
                Console.WriteLine("Execute: " & result)
                PrintPage(page)
            Case "sound"
                Dim sound As New LMHypSoundWRP5.CLMSound With {.ObjectName = "Snd1"}
                kernel.AddObject(sound)
                result = CreateObject("LMWebCreatorSoundRes5.ComClass").Execute(sound, lang)
                Console.WriteLine("Execute: " & result)
                Console.WriteLine("ObjectName=" & sound.ObjectName & " Filename=" & sound.Filename & " IsInitialyVisible=" & sound.IsInitialyVisible & _
                    " DelayApp=" & sound.DelayApp & " DelayDisp=" & sound.DelayDisp)
            Case "button"
                Dim button As New LMHypButtonWrp5.CLMButton With {.ObjectName = "Button1", .x = 20, .y = 20, .w = 100, .h = 30}
                kernel.AddObject(button)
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

    Sub PrintTxt(ByVal t As LMHypTxtWRP5.CLMTxt)
        Dim r, g, b, align, left, right, first As Integer, trans As Boolean, tabs As Integer()
        t.GetDocumentBackgroundColor(r, g, b, trans)
        t.GetParagraph(align, left, right, first)
        t.GetTabStops(tabs)
        Console.WriteLine("ObjectName=" & t.ObjectName & " x=" & t.x & " y=" & t.y & " w=" & t.w & " h=" & t.h)
        Console.WriteLine("Margins top=" & t.margetop & " bottom=" & t.margebottom & " left=" & t.margeleft & " right=" & t.margeright & _
            " ShowTabRuler=" & t.ShowTabRuler & " Background=" & r & "," & g & "," & b & " transparent=" & trans)
        Console.WriteLine("Paragraph align=" & align & " left=" & left & " right=" & right & " first line=" & first & " Tab stops=" & String.Join(",", tabs))
    End Sub

    Sub PrintPage(ByVal p As LMHypPageWRP5.CLMPage)
        Dim r, g, b As Byte, flag As Boolean
        p.GetColor(r, g, b, flag)
        Console.WriteLine("CaptionTitle=" & p.CaptionTitle & " Color=" & r & "," & g & "," & b & " BackgroundFile=" & p.BackgroundFile & _
            " BorderStyle=" & p.BorderStyle & " WindowModalState=" & p.WindowModalState & " WindowMemoryState=" & p.WindowMemoryState)
        Console.WriteLine("IsPassword=" & p.IsPassword & " Login=" & p.Login & " Password=" & p.Password & " TimeSession=" & p.TimeSession & _
            " IsMaximize=" & p.IsMaximize & " w=" & p.w & " h=" & p.h)
        Dim branch As CLMBranch
        p.GetBranch(0, branch)
        PrintBranch(branch, "")
    End Sub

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
