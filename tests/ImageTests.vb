Imports LMHypImageWRP5

' The image dialog, and through it the Kernel's shared General, Action and Link tabs.
Public Class ImageTests
    Implements IDisposable
    ''' <summary>
    ''' Image2 exists so that its name can be refused as a duplicate and can serve as a rollover and
    ''' action target.
    ''' </summary>
    Private ReadOnly kernel As New CLMKernel
    Private ReadOnly img As New CLMImage With {.ObjectName = "Image1"}
    Private ReadOnly other As New CLMImage With {.ObjectName = "Image2"}
    ''' <summary>
    ''' A GUID-named folder per instance keeps the tests apart, and Dispose deletes it with its
    ''' contents after each test.
    ''' </summary>
    Private ReadOnly folder As String = IO.Path.Combine(IO.Path.GetTempPath(), "LMImageTests" & Guid.NewGuid().ToString("N"))

    Public Sub New()
        ' Pages is made up front because the link test writes its page file there.
        IO.Directory.CreateDirectory(IO.Path.Combine(folder, "Pages"))
        kernel.ScnPath = folder & IO.Path.DirectorySeparatorChar
        ' The page is not called "Page" here, so that the name is seen refused for itself.
        kernel.AddObject(New LMHypPageWRP5.CLMPage With {.ObjectName = "Home", .w = 640, .h = 480})
        kernel.AddObject(img)
        kernel.AddObject(other)
    End Sub

    Public Sub Dispose() Implements IDisposable.Dispose
        IO.Directory.Delete(folder, True)
    End Sub

    Private Function Execute() As Boolean
        ' This returns after the image dialog closes, True on OK and False on Cancel, and Check
        ' then rethrows any step failure.
        Dim result As Boolean = CreateObject("LMWebCreatorImageRes5.ComClass").Execute(img, "en-US")
        Driver.Check()
        Return result
    End Function

    Private Shared Sub ShowTab(ByVal dlg As Form, ByVal name As String)
        ' Tab pages are picked by name through the TabPages key, such as TabGeneral, TabAction or
        ' TabLink.
        Dim tabs As TabControl = Driver.Find(Of TabControl)(dlg, "TabControl1")
        tabs.SelectedTab = tabs.TabPages(name)
    End Sub

    ' Types into a box and moves on to the next one, as a person does; a refused value keeps the focus.
    Private Shared Sub Enter(ByVal box As Control, ByVal text As String, ByVal nextBox As Control)
        box.Focus()
        box.Text = text
        ' Moving the focus runs Validating on box. When it refuses, the message box opens inside
        ' this call, so a step for it must already be armed.
        nextBox.Focus()
    End Sub

    <Fact>
    Public Sub ChosenFileRateAndAspectAreKept()
        Dim file As String = IO.Path.Combine(folder, "photo.png")
        Using bmp As New Bitmap(40, 30)
            bmp.Save(file)
        End Using
        Driver.OnNextDialog(Sub(dlg)
                                ' This is armed inside the dialog's step, before the click that
                                ' opens the file dialog; the click returns once the file has been
                                ' chosen.
                                Driver.OnNextDialog(Sub(fd) Driver.ChooseFile(fd, file))
                                Driver.Click(dlg, "butFNSelUp")
                                Driver.Find(Of RadioButton)(dlg, "radDefineComp").Checked = True
                                ' radDefineComp is chosen first, then the rate is typed key by key
                                ' into the number box and must come back as Compression 60.
                                Driver.TypeKeys(dlg, Driver.Find(Of NumericUpDown)(dlg, "nudCompRate"), "60")
                                Driver.OnNextDialog(Sub(setup)
                                                        ' The aspect dialog's step is armed before
                                                        ' butConfigAspect opens it; rotation 90 and the
                                                        ' horizontal flip are saved, and the vertical flip
                                                        ' stays off.
                                                        Driver.Find(Of ComboBox)(setup, "cboRotation").SelectedItem = 90
                                                        Driver.Find(Of CheckBox)(setup, "chkFlipHorz").Checked = True
                                                        Driver.Click(setup, "butOK")
                                                    End Sub)
                                Driver.Click(dlg, "butConfigAspect")
                                Driver.Click(dlg, "ButOk")
                            End Sub)
        Assert.True(Execute())
        ' The position asserted below works out as 300 = (640 - 40) / 2 and 225 = (480 - 30) / 2.
        Assert.Equal(file, img.Filename)
        Assert.Equal(60, img.Compression)
        Assert.Equal(90, img.Rotation)
        Assert.True(img.FlipHorz)
        Assert.False(img.FlipVert)
        ' A first file gives the object the picture's size, centred on the page.
        Assert.Equal({300, 225, 40, 30}, {img.x, img.y, img.w, img.h})

        ' Opening it again keeps the rate; Cancel answers False.
        Driver.OnNextDialog(Sub(dlg) Driver.Click(dlg, "ButCancel"))
        ' Cancel writes nothing, so the rate saved by the first run still reads 60.
        Assert.False(Execute())
        Assert.Equal(60, img.Compression)
    End Sub

    <Fact>
    Public Sub GeneralTabRenamesAndRefusesBadValues()
        Driver.OnNextDialog(Sub(dlg)
                                ShowTab(dlg, "TabGeneral")
                                Dim name As TextBox = Driver.Find(Of TextBox)(dlg, "txtName")
                                Dim width As TextBox = Driver.Find(Of TextBox)(dlg, "txtWidth")
                                ' Each bad name (empty, Image2's name, "Page" or "function")
                                ' brings a message box that the armed step answers, and the object
                                ' keeps the name Image1.
                                For Each bad As String In {"", "Image2", "Page", "function"}
                                    ' This is armed before Enter, since the message opens while
                                    ' the focus moves.
                                    Driver.AnswerMessage(DialogResult.OK)
                                    Enter(name, bad, width)
                                    Assert.Equal("Image1", img.ObjectName)
                                Next
                                Enter(name, "Logo", width)
                                ' An accepted name shows in the caption at once.
                                Assert.Equal("Image (Logo)", dlg.Text)
                                Driver.AnswerMessage(DialogResult.OK)
                                ' A non-numeric width is refused with a message, then 120 is
                                ' accepted and saved as w.
                                Enter(width, "wide", name)
                                Enter(width, "120", name)
                                Driver.Click(dlg, "ButOk")
                            End Sub)
        Assert.True(Execute())
        Assert.Equal("Logo", img.ObjectName)
        Assert.Equal(120, img.w)

        ' Enter validates the box it leaves, as OK does: a refused height keeps the dialog open.
        Driver.OnNextDialog(Sub(dlg)
                                ShowTab(dlg, "TabGeneral")
                                ' "tall" is refused and "90" accepted, each ended by Enter; the
                                ' dialog closes on the second, so Execute answers True.
                                Driver.EnterRefusedThenAccepted(dlg, Driver.Find(Of TextBox)(dlg, "txtHeight"), "tall", "90")
                            End Sub)
        Assert.True(Execute())
        Assert.Equal(90, img.h)
    End Sub

    <Fact>
    Public Sub ActionTabWritesTheScriptAndShowsItAgain()
        Driver.OnNextDialog(Sub(dlg)
                                ShowTab(dlg, "TabAction")
                                Driver.Find(Of TextBox)(dlg, "txtToolTip").Text = "Our logo"
                                ' Rows list the objects after the page: Image1, Image2.
                                Driver.Find(Of LMWebCreatorKernelRes5.LMCheckedListBox)(dlg, "lbRollOver").SetItemChecked(1, True)
                                ' These indices choose the event, object and action that the list
                                ' later shows as "OnClick : Image2.Hide".
                                Driver.Find(Of ComboBox)(dlg, "cbEAEvents").SelectedIndex = 0
                                Driver.Find(Of ComboBox)(dlg, "cbEAObjects").SelectedIndex = 2
                                Driver.Find(Of ComboBox)(dlg, "cbEAActions").SelectedIndex = 1
                                Driver.Click(dlg, "ButAddAction")
                                Driver.Click(dlg, "ButOk")
                            End Sub)
        Assert.True(Execute())
        Dim tip As CLMToolTip
        img.GetToolTip(tip)
        Assert.Equal("Our logo", tip.Message)
        ' Checking Image2 as a rollover writes an OnMouseEnter that shows it and an OnMouseLeave
        ' that hides it, each function written as CRLF-separated lines of the kernel's script.
        Assert.Contains("function Image1_OnMouseEnter()" & vbCrLf & "{" & vbCrLf & "ShowObject(""Image2"");" & vbCrLf & "}", kernel.LMScript)
        Assert.Contains("function Image1_OnMouseLeave()" & vbCrLf & "{" & vbCrLf & "HideObject(""Image2"");" & vbCrLf & "}", kernel.LMScript)
        Assert.Contains("function Image1_OnClick()" & vbCrLf & "{" & vbCrLf & "Image2.Hide();" & vbCrLf & "}", kernel.LMScript)
        ' Being a rollover target is expected to make Image2 start hidden.
        Assert.Equal(0, other.IsInitialyVisible)

        Driver.OnNextDialog(Sub(dlg)
                                ShowTab(dlg, "TabAction")
                                Assert.Equal("Our logo", Driver.Find(Of TextBox)(dlg, "txtToolTip").Text)
                                Dim roll As LMWebCreatorKernelRes5.LMCheckedListBox = Driver.Find(Of LMWebCreatorKernelRes5.LMCheckedListBox)(dlg, "lbRollOver")
                                ' Reopening rebuilds the tab from what was saved: one checked
                                ' rollover item, Image2, and one event-action row.
                                Assert.Equal({1, "Image2"}, {roll.CheckedItemsCount(), roll.GetCheckedItem(0)})
                                Assert.Equal({"OnClick : Image2.Hide"}, Driver.Find(Of ListBox)(dlg, "lbEventAction").Items.Cast(Of String)())
                                Driver.Click(dlg, "ButCancel")
                            End Sub)
        Assert.False(Execute())
    End Sub

    <Fact>
    Public Sub LinkTabLinksToAnExistingPage()
        Dim pageFile As String = IO.Path.Combine(folder, "Pages", "Page2.pag")
        ' An empty .pag file in Pages is enough for the file dialog to choose, and its full path
        ' ends up as the link on branch 0.
        IO.File.WriteAllText(pageFile, "")
        Driver.OnNextDialog(Sub(dlg)
                                ShowTab(dlg, "TabLink")
                                Driver.OnNextDialog(Sub(fd) Driver.ChooseFile(fd, pageFile))
                                Driver.Click(dlg, "butExistingPage")
                                Driver.Click(dlg, "ButOk")
                            End Sub)
        Assert.True(Execute())
        Dim branch As CLMBranch
        img.GetBranch(0, branch)
        Assert.Equal(pageFile, branch.LinkTo)
    End Sub
End Class
