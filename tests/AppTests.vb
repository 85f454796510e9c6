Imports LMHypAppWRP5

''' <summary>
''' Each test sets up, through Driver, what the next dialog should do and only then calls Execute,
''' which opens that dialog. The asserts afterwards read the values the dialog wrote back into the
''' project or preference object. xUnit builds a new instance of this class for each Fact, so the
''' constructor runs once per test.
''' </summary>
Public Class AppTests
    Private ReadOnly kernel As New CLMKernel
    ''' <summary>
    ''' Every file the tests create goes into this one temp folder, which stays between runs, so
    ''' ChooseFile simply overwrites a file that is already there.
    ''' </summary>
    Private ReadOnly folder As String = IO.Path.Combine(IO.Path.GetTempPath(), "LMAppTests")

    Public Sub New()
        IO.Directory.CreateDirectory(IO.Path.Combine(folder, "Pages"))
        ' ScnPath ends in a separator, so it reads like "...\LMAppTests\" and not like the bare
        ' folder name.
        kernel.ScnPath = folder & IO.Path.DirectorySeparatorChar
    End Sub

    ' Chooses a new file of the temp folder in the file dialog that opens next: enters its path in
    ' the file name box and presses Open.
    Private Function ChooseFile(ByVal name As String) As String
        Dim path As String = IO.Path.Combine(folder, name)
        ' The empty file makes the path exist, since an OpenFileDialog by default refuses a file
        ' name that does not exist.
        IO.File.WriteAllText(path, "")
        Driver.ChooseFile(path)
        Return path
    End Function

    ' Picks red, green and blue in the colour dialog that opens next.
    Private Sub ChooseColour(ByVal red As Integer, ByVal green As Integer, ByVal blue As Integer)
        Driver.OnNextDialog(Sub(dlg)
                                ' The boxes are sorted by column and then by row, and the first
                                ' three are dropped. Boxes 0 to 2 are therefore the top three of
                                ' the second column, in order from top to bottom.
                                Dim boxes As TextBox() = dlg.Controls.OfType(Of TextBox)().OrderBy(Function(t) t.Left).ThenBy(Function(t) t.Top).Skip(3).ToArray()
                                Driver.TypeKeys(dlg, boxes(0), CStr(red))
                                Driver.TypeKeys(dlg, boxes(1), CStr(green))
                                Driver.TypeKeys(dlg, boxes(2), CStr(blue))
                                ' Single throws unless exactly one button has the text "OK", so a
                                ' dialog laid out differently fails here rather than silently
                                ' picking the wrong button.
                                dlg.Controls.OfType(Of Button)().Single(Function(b) b.Text = "OK").PerformClick()
                            End Sub)
    End Sub

    Private Function NewProject() As CLMProject
        ' These starting values are the ones EscapeLeavesProjectAndPreferencesAsTheyWere expects
        ' to find untouched: a width of 640 and "Old description".
        Dim project As New CLMProject With {.Filename = "C:\Web\Site.scn", .FirstPageFilename = IO.Path.Combine(folder, "Pages", "Page1.pag"), .SoundFilename = "", .LoopSound = 0}
        Dim player As CLMPlayer, metatag As CLMMetaTag
        project.GetPlayer(player)
        project.GetMetatag(metatag)
        player.w = 640 : player.h = 480
        metatag.Description = "Old description" : metatag.Keywords = "old"
        Return project
    End Function

    Private Function NewPreferences() As CLMPreference
        ' The flags use the Visual Basic True value -1 and 0 for False. The preference test flips
        ' HistoryActive to -1, AutoSave to 0, GridVisible to -1 and GridActive to 0, so each check
        ' shows a real change. GridW 10 is the value the Escape test expects to survive.
        Return New CLMPreference With {.HistoryActive = 0, .HistoryElement = 4, .AutoSave = -1, .GridVisible = 0, .GridActive = -1, .GridW = 10, .GridH = 10, _
            .GridColorR = 192, .GridColorG = 192, .GridColorB = 192, .InternetExplorer = "", .Netscape = "", .Netscape6andMore = "", .Compression = 5}
    End Function

    Private Function Execute(ByVal progId As String, ByVal obj As Object) As Boolean
        ' The call is late bound: CreateObject builds the component from its ProgID, and Execute
        ' is resolved at run time with the object to edit, the kernel and a language name.
        ' Driver.Check runs only after the dialog has closed.
        Dim result As Boolean = CreateObject(progId).Execute(obj, kernel, "en-US")
        Driver.Check()
        Return result
    End Function

    <Fact>
    Public Sub ProjectNewFirstPageSoundPlayerAndMetaTags()
        Dim project As CLMProject = NewProject()
        Dim page As String = "", sound As String = "", warning As String = ""
        ' In each handler, a choice that opens a file or colour dialog is registered before the
        ' button that opens that dialog is clicked. The order of ChooseFile and Click below
        ' therefore matters.
        Driver.OnNextDialog(Sub(dlg)
                                page = ChooseFile("Page2.pag")
                                Driver.Click(dlg, "ButFirstPageFile")
                                sound = ChooseFile("Music.wav")
                                Driver.Click(dlg, "ButSoundFile")
                                Driver.Find(Of CheckBox)(dlg, "chkLoop").Checked = True
                                Driver.Find(Of TextBox)(dlg, "TextW").Text = "800"
                                Driver.Find(Of TextBox)(dlg, "TextH").Text = "600"
                                ' The description and keyword boxes are edited only after the
                                ' second tab is selected.
                                Driver.Find(Of TabControl)(dlg, "TabControlProject").SelectedIndex = 1
                                Driver.Find(Of TextBox)(dlg, "TextDescription").Text = "A site about gardens"
                                Driver.Find(Of TextBox)(dlg, "TextKeywords").Text = "garden, flowers"
                                ' The message box opens during the ButOk click, so its handler has
                                ' to be registered first. The handler records the box title and
                                ' closes the box with OK.
                                Driver.OnNextDialog(Sub(box)
                                                        warning = box.Text
                                                        box.DialogResult = DialogResult.OK
                                                    End Sub)
                                Driver.Click(dlg, "ButOk")
                            End Sub)
        Assert.True(Execute("LMWebCreatorAppRes5.ComProject", project))
        ' Saving these settings is expected to show exactly one message titled "Warning" before
        ' the dialog closes with True.
        Assert.Equal("Warning", warning)
        Dim player As CLMPlayer, metatag As CLMMetaTag
        project.GetPlayer(player)
        project.GetMetatag(metatag)
        Assert.Equal(page, project.FirstPageFilename)
        Assert.Equal(sound, project.SoundFilename)
        ' The ticked chkLoop box is stored as -1, the Visual Basic True value.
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
                                Driver.Find(Of CheckBox)(dlg, "CheckRecentlyUsedFile").Checked = True
                                Driver.Find(Of NumericUpDown)(dlg, "NumericUpDownUsedFile").Value = 8
                                Driver.Find(Of CheckBox)(dlg, "CheckAutomaticSave").Checked = False
                                Driver.Find(Of CheckBox)(dlg, "CheckGridVisible").Checked = True
                                Driver.Find(Of CheckBox)(dlg, "CheckGridActive").Checked = False
                                Driver.Find(Of TextBox)(dlg, "TextGridW").Text = "1"
                                ' The width of 1 and the height of 0 are both below the smallest
                                ' size the dialog accepts.
                                Driver.Find(Of TextBox)(dlg, "TextGridH").Text = "0"
                                Driver.Find(Of TabControl)(dlg, "TabControlPreference").SelectedIndex = 1
                                ChooseColour(10, 20, 30)
                                ' Button3 opens the colour dialog that ChooseColour answered just
                                ' before.
                                Driver.Click(dlg, "Button3")
                                Driver.Find(Of TabControl)(dlg, "TabControlPreference").SelectedIndex = 2
                                ie = ChooseFile("explorer.exe")
                                ' This first click stores the path of explorer.exe. The next click
                                ' is cancelled and must leave that path in place, which the assert
                                ' on ie checks.
                                Driver.Click(dlg, "butFNSelUp")
                                ' A cancelled choice keeps the browser that was there.
                                Driver.OnNextDialog(Sub(files) files.Controls.OfType(Of Button)().First(Function(b) b.Text = "Cancel").PerformClick())
                                Driver.Click(dlg, "butFNSelUp")
                                ns4 = ChooseFile("navigator4.exe")
                                Driver.Click(dlg, "ButNetscape4")
                                ns6 = ChooseFile("navigator6.exe")
                                Driver.Click(dlg, "ButNetscape6")
                                ' Compression starts at 5 in NewPreferences, so a result of 9
                                ' proves that the box was written back.
                                Driver.Find(Of NumericUpDown)(dlg, "NumericUpDownCompression").Value = 9
                                Driver.Click(dlg, "ButOk")
                            End Sub)
        Assert.True(Execute("LMWebCreatorAppRes5.ComPreference", prefs))
        ' The fields are Short, so Assert.Equal(Of Short) compares them as Short values.
        Assert.Equal(Of Short)(-1, prefs.HistoryActive)
        Assert.Equal(8, prefs.HistoryElement)
        Assert.Equal(Of Short)(0, prefs.AutoSave)
        Assert.Equal(Of Short)(-1, prefs.GridVisible)
        Assert.Equal(Of Short)(0, prefs.GridActive)
        ' The typed grid sizes are raised to 2: a width of "1" becomes 2 and a height of "0"
        ' becomes 2.
        Assert.Equal(2, prefs.GridW)
        Assert.Equal(2, prefs.GridH)
        Assert.Equal({10, 20, 30}, {prefs.GridColorR, prefs.GridColorG, prefs.GridColorB})
        Assert.Equal({ie, ns4, ns6}, {prefs.InternetExplorer, prefs.Netscape, prefs.Netscape6andMore})
        Assert.Equal(9, prefs.Compression)
    End Sub

    ' A width or height that is no number shows a message and keeps the dialog open.
    <Fact>
    Public Sub SizesThatAreNoNumbersAreRefused()
        Dim project As CLMProject = NewProject()
        Dim stillOpen As Boolean
        Driver.OnNextDialog(Sub(dlg)
                                Driver.Find(Of TextBox)(dlg, "TextW").Text = ""
                                ' The answer to the message has to be queued before the click,
                                ' because the message box appears while ButOk is handling the
                                ' click.
                                Driver.AnswerMessage(DialogResult.OK)
                                Driver.Click(dlg, "ButOk")
                                ' Visible is read right after the refused click, so True means the
                                ' empty width kept the dialog open. The second click, with "800",
                                ' then closes it.
                                stillOpen = dlg.Visible
                                Driver.Find(Of TextBox)(dlg, "TextW").Text = "800"
                                Driver.Click(dlg, "ButOk")
                            End Sub)
        Assert.True(Execute("LMWebCreatorAppRes5.ComProject", project))
        Assert.True(stillOpen)
        Dim player As CLMPlayer
        project.GetPlayer(player)
        Assert.Equal(800, player.w)

        Dim prefs As CLMPreference = NewPreferences()
        Driver.OnNextDialog(Sub(dlg)
                                Driver.Find(Of TabControl)(dlg, "TabControlPreference").SelectedIndex = 1
                                ' "ab" has to be refused before "12" is accepted, and the accepted
                                ' value is what the assert reads back as GridW.
                                Driver.EnterRefusedThenAccepted(dlg, Driver.Find(Of TextBox)(dlg, "TextGridW"), "ab", "12")
                            End Sub)
        Assert.True(Execute("LMWebCreatorAppRes5.ComPreference", prefs))
        Assert.Equal(12, prefs.GridW)

        ' A number box emptied and left with Enter takes a value back, as when OK is clicked.
        Driver.OnNextDialog(Sub(dlg)
                                Driver.TypeKeys(dlg, Driver.Find(Of NumericUpDown)(dlg, "NumericUpDownUsedFile"), ChrW(Driver.XK_BackSpace))
                                Driver.Press(dlg, Driver.XK_Return)
                            End Sub)
        ' This run reuses the prefs object from the previous one, which already holds GridW 12.
        ' Only the result is checked: Enter has to close the dialog with True even though the box
        ' was emptied.
        Assert.True(Execute("LMWebCreatorAppRes5.ComPreference", prefs))
    End Sub

    <Fact>
    Public Sub EscapeLeavesProjectAndPreferencesAsTheyWere()
        Dim project As CLMProject = NewProject()
        Driver.OnNextDialog(Sub(dlg)
                                Driver.Find(Of TextBox)(dlg, "TextDescription").Text = "New description"
                                Driver.TypeKeys(dlg, Driver.Find(Of TextBox)(dlg, "TextW"), "1")
                                ' Escape comes after a field has been changed and a key typed, so
                                ' the test shows that edits already made are thrown away as well.
                                Driver.Press(dlg, Driver.XK_Escape)
                            End Sub)
        ' Execute returns False on Escape, and the project keeps the values from NewProject.
        Assert.False(Execute("LMWebCreatorAppRes5.ComProject", project))
        Dim player As CLMPlayer, metatag As CLMMetaTag
        project.GetPlayer(player)
        project.GetMetatag(metatag)
        Assert.Equal(640, player.w)
        Assert.Equal("Old description", metatag.Description)

        Dim prefs As CLMPreference = NewPreferences()
        Driver.OnNextDialog(Sub(dlg)
                                Driver.Find(Of CheckBox)(dlg, "CheckRecentlyUsedFile").Checked = True
                                Driver.Find(Of TabControl)(dlg, "TabControlPreference").SelectedIndex = 1
                                Driver.TypeKeys(dlg, Driver.Find(Of TextBox)(dlg, "TextGridW"), "1")
                                Driver.Press(dlg, Driver.XK_Escape)
                            End Sub)
        Assert.False(Execute("LMWebCreatorAppRes5.ComPreference", prefs))
        ' HistoryActive stays 0 even though its box was ticked before Escape, and GridW keeps the
        ' 10 set in NewPreferences.
        Assert.Equal(Of Short)(0, prefs.HistoryActive)
        Assert.Equal(10, prefs.GridW)
    End Sub
End Class
