Imports LMHypPageWRP5

''' <summary>
''' Drives the page properties dialog from start to finish. Each test sets up the shared CLMPage and
''' CLMKernel, queues the steps for the next dialog with Driver.OnNextDialog, then calls Execute,
''' which opens the dialog through the late-bound COM class and returns its Boolean result. The
''' constructor adds the page to the kernel, so the dialog can find it before any test runs.
''' Assertions inside a step check the dialog while it is open. Assertions after Execute read back
''' what OK wrote into the page.
''' </summary>
Public Class PageTests
    Private ReadOnly kernel As New CLMKernel
    Private ReadOnly page As New CLMPage With {.ObjectName = "Page", .w = 640, .h = 480}

    Public Sub New()
        kernel.AddObject(page)
    End Sub

    Private Function Execute() As Boolean
        ' Driver.Check runs after the dialog has returned and before the result is handed back, so
        ' anything it reports about the queued steps surfaces before the test's own assertions.
        Dim result As Boolean = CreateObject("LMWebCreatorPageRes5.ComClass").Execute(page, "en-US")
        Driver.Check()
        Return result
    End Function

    <Fact>
    Public Sub TitleBackgroundImageAndBorderWithCaption()
        ' The trailing separator matters because the image path below is built by plain
        ' concatenation onto ScnPath.
        kernel.ScnPath = IO.Path.Combine(IO.Path.GetTempPath(), "LMPageTests") & IO.Path.DirectorySeparatorChar
        IO.Directory.CreateDirectory(kernel.ScnPath)
        Dim image As String = kernel.ScnPath & "back.png"
        ' A 4 by 4 PNG is written so that the file really exists when the dialog picks it.
        Using bmp As New Bitmap(4, 4)
            bmp.Save(image, Imaging.ImageFormat.Png)
        End Using
        Driver.OnNextDialog(Sub(dlg)
                                Driver.Find(Of TextBox)(dlg, "TextTitle").Text = "Home"
                                Driver.Find(Of RadioButton)(dlg, "RadioBkFilename").Checked = True
                                ' The file dialog step must be queued before butFNSelUp is
                                ' clicked, since that click opens the file dialog as the next
                                ' dialog.
                                Driver.OnNextDialog(Sub(files)
                                                        ' Mono's file dialog: the box beside "File name:" and the Open button.
                                                        Dim caption As Label = files.Controls.OfType(Of Label)().First(Function(l) l.Text = "File name:")
                                                        ' The file name box is found as the combo box whose
                                                        ' Top matches the label's.
                                                        files.Controls.OfType(Of ComboBox)().First(Function(c) c.Top = caption.Top).Text = image
                                                        files.Controls.OfType(Of Button)().First(Function(b) b.Text = "Open").PerformClick()
                                                    End Sub)
                                Driver.Click(dlg, "butFNSelUp")
                                Driver.Find(Of RadioButton)(dlg, "RadioBorderCaption").Checked = True
                                Driver.Click(dlg, "ButOk")
                            End Sub)
        Assert.True(Execute())
        Assert.Equal("Home", page.CaptionTitle)
        Assert.Equal(image, page.BackgroundFile)
        ' The caption border option is read back as BorderStyle 2.
        Assert.Equal(2, page.BorderStyle)
    End Sub

    <Fact>
    Public Sub ProtectionNeedsAPasswordAndKeepsTheSessionInSeconds()
        ' The option makes the password panel visible, and the step checks that first.
        kernel.SetApplicationOption("SHOW_PAGEPASSWORD")
        Driver.OnNextDialog(Sub(dlg)
                                Assert.True(Driver.Find(Of Panel)(dlg, "MainPanelPassword").Visible)
                                Driver.Find(Of CheckBox)(dlg, "CheckPassword").Checked = True
                                Driver.Find(Of TextBox)(dlg, "TextLogin").Text = "guest"
                                ' The answer is queued before OK because, with the box ticked and
                                ' no password, OK shows a message, keeps the dialog open and
                                ' writes no Login.
                                Driver.AnswerMessage(DialogResult.OK)
                                Driver.Click(dlg, "ButOk")
                                Assert.True(dlg.Visible)
                                Assert.Equal("", page.Login)
                                Driver.Find(Of TextBox)(dlg, "TextPassword").Text = "secret"
                                ' Enter in the session box validates it first: no number, a message, the dialog stays.
                                Driver.EnterRefusedThenAccepted(dlg, Driver.Find(Of TextBox)(dlg, "TextSessionTime"), "abc", "30")
                            End Sub)
        Assert.True(Execute())
        Assert.NotEqual(0, page.IsPassword)
        Assert.Equal("guest", page.Login)
        Assert.Equal("secret", page.Password)
        ' The session time is typed in minutes and stored in seconds: 30 × 60 = 1800.
        Assert.Equal(1800, page.TimeSession)
    End Sub

    ' Unticked, the login boxes are disabled: OK checks none of them, empty as they are.
    <Fact>
    Public Sub UnprotectedPageClosesWithoutAMessage()
        kernel.SetApplicationOption("SHOW_PAGEPASSWORD")
        Driver.OnNextDialog(Sub(dlg) Driver.Click(dlg, "ButOk"))
        Assert.True(Execute())
        Assert.Equal(0, page.IsPassword)
    End Sub

    <Fact>
    Public Sub WithoutTheOptionTheLoginIsLeftAlone()
        ' These preset values let the test show that, with the panel hidden, OK writes nothing
        ' over them.
        page.IsPassword = -1
        page.Login = "guest"
        page.Password = "secret"
        page.TimeSession = 600
        Driver.OnNextDialog(Sub(dlg)
                                Assert.False(Driver.Find(Of Panel)(dlg, "MainPanelPassword").Visible)
                                Driver.Click(dlg, "ButOk")
                            End Sub)
        Assert.True(Execute())
        Assert.Equal(-1, page.IsPassword)
        Assert.Equal("guest", page.Login)
        Assert.Equal("secret", page.Password)
        Assert.Equal(600, page.TimeSession)
    End Sub
End Class
