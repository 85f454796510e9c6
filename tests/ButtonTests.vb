Imports LMHypButtonWrp5

''' <summary>
''' Each test arms a Driver step for the dialog before calling Execute. Execute blocks on the modal
''' dialog, and the step runs on a timer meanwhile. xUnit builds a fresh instance, kernel and button
''' for every test.
''' </summary>
Public Class ButtonTests
    ''' <summary>
    ''' ScnPath keeps a trailing separator because the tests append folder names to it directly, as
    ''' in kernel.ScnPath &amp; "Images".
    ''' </summary>
    Private ReadOnly kernel As New CLMKernel With {.ScnPath = IO.Path.Combine(IO.Path.GetTempPath(), "LMButtonTests") & IO.Path.DirectorySeparatorChar}
    Private ReadOnly button As New CLMButton With {.ObjectName = "Button1", .w = 100, .h = 30}

    Public Sub New()
        ' The page is added first, and its 640 by 480 size is what a new image is centred on.
        kernel.AddObject(New LMHypPageWRP5.CLMPage With {.ObjectName = "Page", .w = 640, .h = 480})
        kernel.AddObject(button)
    End Sub

    Private Function Execute() As Boolean
        ' This late-bound COM call shows the button dialog and returns only after it closes: True
        ' on OK, False on Escape.
        Dim result As Boolean = CreateObject("LMWebCreatorButtonRes5.ComClass").Execute(button, "en-US")
        ' Check must come after the call, since a step's failure is recorded while the dialog is
        ' open and only rethrown here.
        Driver.Check()
        Return result
    End Function

    Private Shared Function HasSecondLinkTab(ByVal dlg As Form) As Boolean
        ' This is True only while TabControlLink holds a page named TabLink1, which the two-state
        ' boxes add and remove.
        Return Driver.Find(Of TabControl)(dlg, "TabControlLink").TabPages.Cast(Of TabPage)().Any(Function(p) p.Name = "TabLink1")
    End Function

    <Fact>
    Public Sub BitmapButtonWithLabelsAndTwoStates()
        ' The file dialog opens in the project folder; an image listed there would start Mono's
        ' thumbnail thread, which can deadlock with a quick Open, so the image sits one folder down.
        If IO.Directory.Exists(kernel.ScnPath) Then IO.Directory.Delete(kernel.ScnPath, True)
        ' The folder was wiped just before, so each run starts with only this 120 by 40 picture in
        ' Images.
        Dim up As String = IO.Path.Combine(IO.Directory.CreateDirectory(kernel.ScnPath & "Images").FullName, "up.png")
        Using bmp As New Bitmap(120, 40)
            bmp.Save(up, Imaging.ImageFormat.Png)
        End Using
        Driver.OnNextDialog(Sub(dlg)
                                Driver.Find(Of RadioButton)(dlg, "radImage").Checked = True
                                ' This arms the file dialog that the next click opens.
                                ' PerformClick returns once that dialog closes, so the size checks
                                ' below see the chosen image.
                                Driver.ChooseFile(up)
                                Driver.Click(dlg, "butFNSelUp")
                                ' The first image of an empty button gives it its size, centred on the page.
                                Assert.Equal("120", Driver.Find(Of TextBox)(dlg, "txtWidth").Text)
                                ' 260 is (640 - 120) / 2, and the matching top is (480 - 40) / 2 =
                                ' 220.
                                Assert.Equal("260", Driver.Find(Of TextBox)(dlg, "txtLeft").Text)
                                Driver.Find(Of TextBox)(dlg, "txtButTextRaised").Text = "Go"
                                Driver.Find(Of RadioButton)(dlg, "radEmbossedRaised").Checked = True
                                ' These are the label offsets for the pressed state, read back
                                ' below as labelDn's OffsetX and OffsetY.
                                Driver.Find(Of TextBox)(dlg, "txtLeftPressed").Text = "2"
                                Driver.Find(Of TextBox)(dlg, "txtTopPressed").Text = "3"
                                Driver.Find(Of CheckBox)(dlg, "chk2stateBitmap").Checked = True
                                Driver.Click(dlg, "ButOk")
                            End Sub)
        Assert.True(Execute())
        Dim labelUp, labelDn As CLMLabel
        button.GetLabelUp(labelUp)
        button.GetLabelDn(labelDn)
        Assert.Equal(3, button.ButtonStyle)
        Assert.Equal(up, button.FilenameBitmapNotPress)
        Assert.Equal({260, 220, 120, 40}, {button.x, button.y, button.w, button.h})
        Assert.Equal("Go", labelUp.Text)
        Assert.Equal(2, labelUp.Style)
        Assert.Equal({2, 3}, {labelDn.OffsetX, labelDn.OffsetY})
        Assert.NotEqual(0, button.Is2States)
    End Sub

    <Fact>
    Public Sub InvisibleStyleClearsPressedShowStamp()
        Dim pressed As CLMBranch
        ' Branch 0 gets its stamp flag set to -1 before the dialog opens, so that choosing
        ' radInvisible is seen to reset it to 0.
        button.GetBranch(0, pressed)
        pressed.IsShowStamp = -1
        Driver.OnNextDialog(Sub(dlg)
                                Driver.Find(Of RadioButton)(dlg, "radInvisible").Checked = True
                                Driver.Click(dlg, "ButOk")
                            End Sub)
        Assert.True(Execute())
        Assert.Equal(0, button.ButtonStyle)
        Assert.Equal(0, pressed.IsShowStamp)
    End Sub

    <Fact>
    Public Sub OffsetThatIsNotANumberKeepsOldValue()
        Dim labelDn As CLMLabel
        button.GetLabelDn(labelDn)
        ' A known offset of 4 is set first; the text "left" in the pressed box must leave it as it
        ' was, while OK still answers True.
        labelDn.OffsetX = 4
        Driver.OnNextDialog(Sub(dlg)
                                Driver.Find(Of TextBox)(dlg, "txtLeftPressed").Text = "left"
                                Driver.Click(dlg, "ButOk")
                            End Sub)
        Assert.True(Execute())
        Assert.Equal(4, labelDn.OffsetX)
    End Sub

    <Fact>
    Public Sub TwoStateBoxesMirrorAndShowTheSecondLinkTab()
        Driver.OnNextDialog(Sub(dlg)
                                Assert.False(HasSecondLinkTab(dlg))
                                ' Ticking the 3D box also ticks the bitmap box and adds TabLink1.
                                ' Unticking the bitmap box clears both and removes the tab, so the
                                ' saved flag ends at 0.
                                Driver.Find(Of CheckBox)(dlg, "chk2state3d").Checked = True
                                Assert.True(Driver.Find(Of CheckBox)(dlg, "chk2stateBitmap").Checked)
                                Assert.True(HasSecondLinkTab(dlg))
                                Driver.Find(Of CheckBox)(dlg, "chk2stateBitmap").Checked = False
                                Assert.False(Driver.Find(Of CheckBox)(dlg, "chk2state3d").Checked)
                                Assert.False(HasSecondLinkTab(dlg))
                                Driver.Click(dlg, "ButOk")
                            End Sub)
        Assert.True(Execute())
        Assert.Equal(0, button.Is2States)
    End Sub

    <Fact>
    Public Sub EscapeReturnsFalse()
        Driver.OnNextDialog(Sub(dlg)
                                ' Escape goes to the dialog as a real X key event, not a click,
                                ' and Execute then answers False.
                                Driver.Press(dlg, Driver.XK_Escape)
                            End Sub)
        Assert.False(Execute())
    End Sub
End Class
