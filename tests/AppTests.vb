Imports LMHypAppWRP5

Public Class AppTests
    Private ReadOnly kernel As New CLMKernel
    Private ReadOnly folder As String = IO.Path.Combine(IO.Path.GetTempPath(), "LMAppTests")

    Public Sub New()
        IO.Directory.CreateDirectory(IO.Path.Combine(folder, "Pages"))
        kernel.ScnPath = folder & IO.Path.DirectorySeparatorChar
    End Sub

    ' Xvfb runs no window manager, so no window is ever activated and a form's Activated event never
    ' fires. A window manager activates the window a person clicks on by naming it in the root
    ' window's _NET_ACTIVE_WINDOW property; Activate does the same and waits for the form to be
    ' active. Press sends key events to the active dialog as the X server does for a keyboard.
    Private Declare Function XOpenDisplay Lib "libX11" (ByVal name As IntPtr) As IntPtr
    Private Declare Function XDefaultRootWindow Lib "libX11" (ByVal display As IntPtr) As IntPtr
    Private Declare Function XInternAtom Lib "libX11" (ByVal display As IntPtr, ByVal name As String, ByVal onlyIfExists As Boolean) As IntPtr
    Private Declare Function XChangeProperty Lib "libX11" (ByVal display As IntPtr, ByVal window As IntPtr, ByVal prop As IntPtr, ByVal type As IntPtr, ByVal format As Integer, ByVal mode As Integer, ByVal data As IntPtr(), ByVal count As Integer) As Integer
    Private Declare Function XKeysymToKeycode Lib "libX11" (ByVal display As IntPtr, ByVal keysym As IntPtr) As Integer
    Private Declare Function XSendEvent Lib "libX11" (ByVal display As IntPtr, ByVal window As IntPtr, ByVal propagate As Boolean, ByVal mask As IntPtr, ByVal xevent As Long()) As Integer
    Private Declare Function XSync Lib "libX11" (ByVal display As IntPtr, ByVal discard As Boolean) As Integer
    Private Shared ReadOnly display As IntPtr = XOpenDisplay(IntPtr.Zero)
    Private Const XK_Escape As Integer = &HFF1B

    Private Shared Sub Activate(ByVal dlg As Form)
        Const XA_WINDOW As Integer = 33
        XChangeProperty(display, XDefaultRootWindow(display), XInternAtom(display, "_NET_ACTIVE_WINDOW", False), New IntPtr(XA_WINDOW), 32, 0, New IntPtr() {dlg.Handle}, 1)
        XSync(display, False)
        Dim waited As Integer
        While Form.ActiveForm IsNot dlg
            waited += 1
            If waited > 100 Then Throw New TimeoutException(dlg.Text & " was not activated")
            Application.DoEvents()
            Threading.Thread.Sleep(20)
        End While
        Application.DoEvents()
    End Sub

    ' Each key (an X keysym: a digit is its character code) is pressed and released; the dialog's
    ' message loop handles them.
    Private Shared Sub Press(ByVal dlg As Form, ByVal keys As IEnumerable(Of Integer))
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

    ' Typed keys are handled before this returns.
    Private Shared Sub TypeInto(ByVal dlg As Form, ByVal box As TextBox, ByVal text As String)
        box.Focus()
        box.SelectAll()
        Press(dlg, text.Select(Function(c) AscW(c)))
        For i As Integer = 1 To 5
            Application.DoEvents()
            Threading.Thread.Sleep(20)
        Next
    End Sub

    ' Chooses a new file of the temp folder in the file dialog that opens next: enters its path in
    ' the file name box and presses Open.
    Private Function ChooseFile(ByVal name As String) As String
        Dim path As String = IO.Path.Combine(folder, name)
        IO.File.WriteAllText(path, "")
        Driver.OnNextDialog(Sub(dlg)
                                dlg.Controls.OfType(Of ComboBox)().Single(Function(c) c.DropDownStyle = ComboBoxStyle.DropDown).Text = path
                                dlg.Controls.OfType(Of Button)().Single(Function(b) b.Text = "Open").PerformClick()
                            End Sub)
        Return path
    End Function

    ' Picks red, green and blue in the colour dialog that opens next.
    Private Sub ChooseColour(ByVal red As Integer, ByVal green As Integer, ByVal blue As Integer)
        Driver.OnNextDialog(Sub(dlg)
                                Activate(dlg)
                                Dim boxes As TextBox() = dlg.Controls.OfType(Of TextBox)().OrderBy(Function(t) t.Left).ThenBy(Function(t) t.Top).Skip(3).ToArray()
                                TypeInto(dlg, boxes(0), CStr(red))
                                TypeInto(dlg, boxes(1), CStr(green))
                                TypeInto(dlg, boxes(2), CStr(blue))
                                dlg.Controls.OfType(Of Button)().Single(Function(b) b.Text = "OK").PerformClick()
                            End Sub)
    End Sub

    Private Function NewProject() As CLMProject
        Dim project As New CLMProject With {.Filename = "C:\Web\Site.scn", .FirstPageFilename = IO.Path.Combine(folder, "Pages", "Page1.pag"), .SoundFilename = "", .LoopSound = 0}
        Dim player As CLMPlayer, metatag As CLMMetaTag
        project.GetPlayer(player)
        project.GetMetatag(metatag)
        player.w = 640 : player.h = 480
        metatag.Description = "Old description" : metatag.Keywords = "old"
        Return project
    End Function

    Private Function NewPreferences() As CLMPreference
        Return New CLMPreference With {.HistoryActive = 0, .HistoryElement = 4, .AutoSave = -1, .GridVisible = 0, .GridActive = -1, .GridW = 10, .GridH = 10, _
            .GridColorR = 192, .GridColorG = 192, .GridColorB = 192, .InternetExplorer = "", .Netscape = "", .Netscape6andMore = "", .Compression = 5}
    End Function

    Private Function Execute(ByVal progId As String, ByVal obj As Object) As Boolean
        Dim result As Boolean = CreateObject(progId).Execute(obj, kernel, "en-US")
        Driver.Check()
        Return result
    End Function

    <Fact>
    Public Sub ProjectNewFirstPageSoundPlayerAndMetaTags()
        Dim project As CLMProject = NewProject()
        Dim page As String = "", sound As String = "", warning As String = ""
        Driver.OnNextDialog(Sub(dlg)
                                Activate(dlg)
                                page = ChooseFile("Page2.pag")
                                Driver.Click(dlg, "ButFirstPageFile")
                                sound = ChooseFile("Music.wav")
                                Driver.Click(dlg, "ButSoundFile")
                                Driver.Find(Of CheckBox)(dlg, "chkLoop").Checked = True
                                Driver.Find(Of TextBox)(dlg, "TextW").Text = "800"
                                Driver.Find(Of TextBox)(dlg, "TextH").Text = "600"
                                Driver.Find(Of TabControl)(dlg, "TabControlProject").SelectedIndex = 1
                                Driver.Find(Of TextBox)(dlg, "TextDescription").Text = "A site about gardens"
                                Driver.Find(Of TextBox)(dlg, "TextKeywords").Text = "garden, flowers"
                                Driver.OnNextDialog(Sub(box)
                                                        warning = box.Text
                                                        box.DialogResult = DialogResult.OK
                                                    End Sub)
                                Driver.Click(dlg, "ButOk")
                            End Sub)
        Assert.True(Execute("LMWebCreatorAppRes5.ComProject", project))
        Assert.Equal("Warning", warning)
        Dim player As CLMPlayer, metatag As CLMMetaTag
        project.GetPlayer(player)
        project.GetMetatag(metatag)
        Assert.Equal(page, project.FirstPageFilename)
        Assert.Equal(sound, project.SoundFilename)
        Assert.Equal(-1, project.LoopSound)
        Assert.Equal(800, player.w)
        Assert.Equal(600, player.h)
        Assert.Equal("A site about gardens", metatag.Description)
        Assert.Equal("garden, flowers", metatag.Keywords)
    End Sub

    <Fact>
    Public Sub PreferencesFlagsGridColourBrowsersAndCompression()
        Dim prefs As CLMPreference = NewPreferences()
        Dim ie As String = "", ns4 As String = "", ns6 As String = ""
        Driver.OnNextDialog(Sub(dlg)
                                Activate(dlg)
                                Driver.Find(Of CheckBox)(dlg, "CheckRecentlyUsedFile").Checked = True
                                Driver.Find(Of NumericUpDown)(dlg, "NumericUpDownUsedFile").Value = 8
                                Driver.Find(Of CheckBox)(dlg, "CheckAutomticSave").Checked = False
                                Driver.Find(Of CheckBox)(dlg, "CheckGridVisible").Checked = True
                                Driver.Find(Of CheckBox)(dlg, "CheckGridActive").Checked = False
                                Driver.Find(Of TextBox)(dlg, "TextGridW").Text = "1"
                                Driver.Find(Of TextBox)(dlg, "TextGridH").Text = "0"
                                Driver.Find(Of TabControl)(dlg, "TabControlPreference").SelectedIndex = 1
                                ChooseColour(10, 20, 30)
                                Driver.Click(dlg, "Button3")
                                Driver.Find(Of TabControl)(dlg, "TabControlPreference").SelectedIndex = 2
                                ie = ChooseFile("explorer.exe")
                                Driver.Click(dlg, "butFNSelUp")
                                ns4 = ChooseFile("navigator4.exe")
                                Driver.Click(dlg, "ButNetscape4")
                                ns6 = ChooseFile("navigator6.exe")
                                Driver.Click(dlg, "ButNetscape6")
                                Driver.Find(Of NumericUpDown)(dlg, "NumericUpDownCompression").Value = 9
                                Driver.Click(dlg, "ButOk")
                            End Sub)
        Assert.True(Execute("LMWebCreatorAppRes5.ComPreference", prefs))
        Assert.Equal(Of Short)(-1, prefs.HistoryActive)
        Assert.Equal(8, prefs.HistoryElement)
        Assert.Equal(Of Short)(0, prefs.AutoSave)
        Assert.Equal(Of Short)(-1, prefs.GridVisible)
        Assert.Equal(Of Short)(0, prefs.GridActive)
        Assert.Equal(2, prefs.GridW)
        Assert.Equal(2, prefs.GridH)
        Assert.Equal({10, 20, 30}, {prefs.GridColorR, prefs.GridColorG, prefs.GridColorB})
        Assert.Equal({ie, ns4, ns6}, {prefs.InternetExplorer, prefs.Netscape, prefs.Netscape6andMore})
        Assert.Equal(9, prefs.Compression)
    End Sub

    <Fact>
    Public Sub EscapeLeavesProjectAndPreferencesAsTheyWere()
        Dim project As CLMProject = NewProject()
        Driver.OnNextDialog(Sub(dlg)
                                Activate(dlg)
                                Driver.Find(Of TextBox)(dlg, "TextDescription").Text = "New description"
                                TypeInto(dlg, Driver.Find(Of TextBox)(dlg, "TextW"), "1")
                                Press(dlg, {XK_Escape})
                            End Sub)
        Assert.False(Execute("LMWebCreatorAppRes5.ComProject", project))
        Dim player As CLMPlayer, metatag As CLMMetaTag
        project.GetPlayer(player)
        project.GetMetatag(metatag)
        Assert.Equal(640, player.w)
        Assert.Equal("Old description", metatag.Description)

        Dim prefs As CLMPreference = NewPreferences()
        Driver.OnNextDialog(Sub(dlg)
                                Activate(dlg)
                                Driver.Find(Of CheckBox)(dlg, "CheckRecentlyUsedFile").Checked = True
                                Driver.Find(Of TabControl)(dlg, "TabControlPreference").SelectedIndex = 1
                                TypeInto(dlg, Driver.Find(Of TextBox)(dlg, "TextGridW"), "1")
                                Press(dlg, {XK_Escape})
                            End Sub)
        Assert.False(Execute("LMWebCreatorAppRes5.ComPreference", prefs))
        Assert.Equal(Of Short)(0, prefs.HistoryActive)
        Assert.Equal(10, prefs.GridW)
    End Sub
End Class
