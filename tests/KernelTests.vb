Imports LMWebCreatorKernelRes5

''' <summary>
''' Each test drives the link dialog of a lone branch, arming nested steps for the sub-dialogs
''' before clicking the button that opens each one.
''' </summary>
Public Class KernelTests
    Private ReadOnly kernel As New CLMKernel
    Private ReadOnly branch As New CLMBranch

    Public Sub New()
        ' This fixed folder under the temp path is shared by every test, and Pages is created
        ' inside it.
        kernel.ScnPath = IO.Path.Combine(IO.Path.GetTempPath(), "LMKernelTests") & IO.Path.DirectorySeparatorChar
        IO.Directory.CreateDirectory(kernel.ScnPath & "Pages")
        branch.SetKernel(kernel)
    End Sub

    Private Function Execute() As Boolean
        ' The branch dialog is reached through ComBranch; it answers True on OK and False on
        ' Cancel, and Check then rethrows step failures.
        Dim result As Boolean = CreateObject("LMWebCreatorKernelRes5.ComBranch").Execute(branch, "en-US")
        Driver.Check()
        Return result
    End Function

    ''' <summary>
    ''' Reads the return code stored on the child branch at index of parent.
    ''' </summary>
    Private Shared Function Code(ByVal parent As CLMBranch, ByVal index As Integer) As Integer
        Dim b As CLMBranch
        parent.GetBranch(index, b)
        Return b.IDofErrorLevelBranchOnDepExeRetCode
    End Function

    <Fact>
    Public Sub WebLinkInNewWindowWithSize()
        Driver.OnNextDialog(Sub(dlg)
                                Driver.OnNextDialog(Sub(url)
                                                        Driver.Find(Of TextBox)(url, "txtURL").Text = "www.example.org"
                                                        Driver.Find(Of RadioButton)(url, "radNewWindow").Checked = True
                                                        ' Enter in the window name box validates it first: a name that is no
                                                        ' object name is refused, and nothing is saved.
                                                        Driver.OnNextDialog(Sub(box)
                                                                                ' The refusal is answered, and a step is armed for
                                                                                ' the URL dialog itself, passed as again, to run
                                                                                ' once that dialog is active again.
                                                                                box.DialogResult = DialogResult.OK
                                                                                Driver.OnNextDialog(Sub(again)
                                                                                                        ' The refused window name has saved nothing yet, so
                                                                                                        ' the link is still empty.
                                                                                                        Assert.Equal("", branch.LinkTo)
                                                                                                        Driver.Find(Of TextBox)(url, "txtWindowName").Text = "Preview"
                                                                                                        Driver.Find(Of CheckBox)(url, "chkDimension").Checked = True
                                                                                                        Driver.Find(Of TextBox)(url, "txtWidth").Text = "800"
                                                                                                        ' Only the width is typed; the test expects 800 for
                                                                                                        ' the width and 480 for the height.
                                                                                                        Driver.Click(url, "butOK")
                                                                                                    End Sub, url)
                                                                            End Sub)
                                                        ' The second tab is shown before typing into
                                                        ' txtWindowName, since the keys go to the focused
                                                        ' box.
                                                        Driver.Find(Of TabControl)(url, "TabControl1").SelectedIndex = 1
                                                        Driver.TypeKeys(url, Driver.Find(Of TextBox)(url, "txtWindowName"), "2nd")
                                                        ' Return is sent as a key, so it reaches the dialog
                                                        ' after this step returns, and the step already
                                                        ' armed answers the message.
                                                        Driver.Press(url, Driver.XK_Return)
                                                    End Sub)
                                Driver.Click(dlg, "butURL")
                                Driver.Click(dlg, "butOK")
                            End Sub)
        Assert.True(Execute())
        Assert.Equal("http://www.example.org", branch.LinkTo)
        Assert.Equal("Preview", branch.BrowserWindowName)
        Assert.NotEqual(0, branch.BrowserOpenInNewWindow)
        Assert.Equal(800, branch.BrowserW)
        Assert.Equal(480, branch.BrowserH)
    End Sub

    <Fact>
    Public Sub WebLinkRefusesUnknownProtocolAndWidthOutOfRange()
        ' This records whether the URL dialog was still visible after each refused OK, checked
        ' once all dialogs have closed.
        Dim stillOpen As New List(Of Boolean)
        Dim linkShown As String = Nothing
        Driver.OnNextDialog(Sub(dlg)
                                Driver.OnNextDialog(Sub(url)
                                                        Driver.Find(Of TextBox)(url, "txtURL").Text = "example.org"
                                                        Driver.AnswerMessage(DialogResult.OK)
                                                        Driver.Click(url, "butOK")
                                                        stillOpen.Add(url.Visible)
                                                        Driver.Find(Of TextBox)(url, "txtURL").Text = "https://example.org"
                                                        Driver.Find(Of RadioButton)(url, "radNewWindow").Checked = True
                                                        Driver.Find(Of TextBox)(url, "txtWindowName").Text = "Preview"
                                                        Driver.Find(Of CheckBox)(url, "chkDimension").Checked = True
                                                        ' A width of 10001 is refused the same way, after a
                                                        ' valid https address and window name are set.
                                                        Driver.Find(Of TextBox)(url, "txtWidth").Text = "10001"
                                                        Driver.AnswerMessage(DialogResult.OK)
                                                        Driver.Click(url, "butOK")
                                                        stillOpen.Add(url.Visible)
                                                        Driver.Click(url, "butCancel")
                                                    End Sub)
                                Driver.Click(dlg, "butURL")
                                ' This is read after the URL dialog's Cancel, and the link box in
                                ' the main dialog must still be empty.
                                linkShown = Driver.Find(Of Control)(dlg, "txtLink").Text
                                Driver.Click(dlg, "butCancel")
                            End Sub)
        Assert.False(Execute())
        Assert.Equal({True, True}, stillOpen)
        ' A refused address, then Cancel, leaves the link box as it was.
        Assert.Equal("", linkShown)
        Assert.Equal("", branch.LinkTo)
    End Sub

    <Fact>
    Public Sub EmailLink()
        Driver.OnNextDialog(Sub(dlg)
                                Driver.OnNextDialog(Sub(box)
                                                        ' The e-mail box's first text box takes the address,
                                                        ' and the box is closed through its AcceptButton.
                                                        box.Controls.OfType(Of TextBox)().First().Text = "info@example.org"
                                                        CType(box.AcceptButton, Button).PerformClick()
                                                    End Sub)
                                Driver.Click(dlg, "butEmail")
                                Driver.Click(dlg, "butOK")
                            End Sub)
        Assert.True(Execute())
        ' The address is saved with a mailto: prefix.
        Assert.Equal("mailto:info@example.org", branch.LinkTo)
    End Sub

    <Fact>
    Public Sub ProgramLinkWithParameterAndReturnCodeBranch()
        ' An empty file is enough for the file dialog, and its path is saved as the link as given.
        Dim program As String = kernel.ScnPath & "tool.exe"
        IO.File.WriteAllText(program, "")
        Driver.OnNextDialog(Sub(dlg)
                                ' Armed before butExistingPage, which opens the file dialog.
                                Driver.ChooseFile(program)
                                Driver.Click(dlg, "butExistingPage")
                                Driver.OnNextDialog(Sub(param)
                                                        Driver.Find(Of TextBox)(param, "txtParameter").Text = "-quiet"
                                                        ' radDependent is saved as a nonzero
                                                        ' IsProgDependant.
                                                        Driver.Find(Of RadioButton)(param, "radDependent").Checked = True
                                                        ' The return-code dialog is armed before butAddLink
                                                        ' opens it, and code 3 is entered and accepted.
                                                        Driver.OnNextDialog(Sub(ret)
                                                                                Driver.Find(Of TextBox)(ret, "txtRetCode").Text = "3"
                                                                                Driver.Click(ret, "butOK")
                                                                            End Sub)
                                                        Driver.Click(param, "butAddLink")
                                                        Driver.Click(param, "butOK")
                                                    End Sub)
                                Driver.Click(dlg, "butLinkParam")
                                Driver.Click(dlg, "butOK")
                            End Sub)
        Assert.True(Execute())
        Assert.Equal(program, branch.LinkTo)
        Assert.Equal("-quiet", branch.Parameter)
        Assert.NotEqual(0, branch.IsProgDependant)
        ' There are two children after one add, with the new one at index 1 carrying code 3.
        Assert.Equal(2, branch.NBranch)
        Assert.Equal(3, Code(branch, 1))
    End Sub

    ' A return code already used is refused, a deleted branch is gone after OK, and Cancel leaves
    ' the branches as they were.
    <Fact>
    Public Sub ReturnCodeBranchRules()
        branch.LinkTo = "tool.exe"
        ' Any nonzero value marks the link as dependent.
        branch.IsProgDependant = &HFF
        For Each c As Integer In {0, 1, 2}
            ' Children with codes 0, 1 and 2 exist before the dialog opens.
            branch.AddBranch(New CLMBranch With {.IDofErrorLevelBranchOnDepExeRetCode = c})
        Next
        Driver.OnNextDialog(Sub(dlg)
                                Driver.OnNextDialog(Sub(param)
                                                        Driver.OnNextDialog(Sub(ret)
                                                                                Driver.Find(Of TextBox)(ret, "txtRetCode").Text = "1"
                                                                                ' Code 1 is already used, so OK brings a message,
                                                                                ' the dialog stays open, and Cancel then closes it
                                                                                ' without adding.
                                                                                Driver.AnswerMessage(DialogResult.OK)
                                                                                Driver.Click(ret, "butOK")
                                                                                Driver.Click(ret, "butCancel")
                                                                            End Sub)
                                                        Driver.Click(param, "butAddLink")
                                                        ' Row 2 is selected and its deletion confirmed with
                                                        ' Yes; OK below keeps the deletion, and index 1
                                                        ' still holds code 1.
                                                        Driver.Find(Of ListBox)(param, "lbLinks").SelectedIndex = 2
                                                        Driver.AnswerMessage(DialogResult.Yes)
                                                        Driver.Click(param, "butDelLink")
                                                        Driver.Click(param, "butOK")
                                                    End Sub)
                                Driver.Click(dlg, "butLinkParam")
                                Driver.Click(dlg, "butOK")
                            End Sub)
        Assert.True(Execute())
        Assert.Equal(2, branch.NBranch)
        Assert.Equal(1, Code(branch, 1))

        Driver.OnNextDialog(Sub(dlg)
                                Driver.OnNextDialog(Sub(param)
                                                        Driver.Find(Of ListBox)(param, "lbLinks").SelectedIndex = 1
                                                        Driver.AnswerMessage(DialogResult.Yes)
                                                        Driver.Click(param, "butDelLink")
                                                        ' Deleting row 1 and then cancelling the parameter
                                                        ' dialog leaves the count at 2, even though the main
                                                        ' dialog is closed with OK.
                                                        Driver.Click(param, "butCancel")
                                                    End Sub)
                                Driver.Click(dlg, "butLinkParam")
                                Driver.Click(dlg, "butOK")
                            End Sub)
        Assert.True(Execute())
        Assert.Equal(2, branch.NBranch)
    End Sub

    ' A link of one or two characters is shown as it is, as a program that takes options.
    <Fact>
    Public Sub ShortLinkIsShown()
        branch.LinkTo = "go"
        ' The values are read inside the step and asserted after Execute, once the dialog has
        ' closed.
        Dim shown As String = Nothing, options As Boolean
        Driver.OnNextDialog(Sub(dlg)
                                shown = Driver.Find(Of Control)(dlg, "txtLink").Text
                                ' The options button is enabled for this short link.
                                options = Driver.Find(Of Button)(dlg, "butLinkParam").Enabled
                                Driver.Click(dlg, "butCancel")
                            End Sub)
        Assert.False(Execute())
        Assert.Equal("go", shown)
        Assert.True(options)
    End Sub

    <Fact>
    Public Sub SoundAndDelay()
        ' An empty .wav file is enough to be chosen through the file dialog that butSoundFromFile
        ' opens.
        Dim sound As String = kernel.ScnPath & "ring.wav"
        IO.File.WriteAllText(sound, "")
        Dim shown As String = ""
        Driver.OnNextDialog(Sub(dlg)
                                Driver.ChooseFile(sound)
                                Driver.Click(dlg, "butSoundFromFile")
                                ' Type moves the focus on, so Validating runs: "soon" is replaced
                                ' by "0", and "2.5" is kept and saved as delay.
                                Driver.Type(dlg, "txtDelay", "soon")
                                shown = Driver.Find(Of TextBox)(dlg, "txtDelay").Text
                                Driver.Type(dlg, "txtDelay", "2.5")
                                Driver.Click(dlg, "butOK")
                            End Sub)
        Assert.True(Execute())
        Assert.Equal("0", shown)
        Assert.Equal(sound, branch.SoundName)
        Assert.Equal(2.5!, branch.delay)
    End Sub

    <Fact>
    Public Sub ObjectNameRules()
        Dim helpers As New VBHelpers
        ' The name is checked against the given kernel, and an empty name, a leading digit, a
        ' hyphen and "new" are all refused.
        Assert.False(helpers.IsObjectNameValid(kernel, ""))
        Assert.False(helpers.IsObjectNameValid(kernel, "1st"))
        Assert.False(helpers.IsObjectNameValid(kernel, "my-image"))
        Assert.False(helpers.IsObjectNameValid(kernel, "new"))
        ' "newItem_2" passes, so letters, later digits and underscore are allowed, and "new" is
        ' refused only as the whole name.
        Assert.True(helpers.IsObjectNameValid(kernel, "newItem_2"))
    End Sub
End Class
