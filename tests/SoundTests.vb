Imports System.IO

''' <summary>
''' Drives the sound properties dialog. The constructor points the kernel's scene path at a
''' temporary folder and registers the CLMSound. Each test queues its dialog steps with
''' Driver.OnNextDialog, and Execute opens the dialog through the late-bound COM class and returns
''' whether it was accepted. Results are read back from the sound object once the dialog has closed.
''' </summary>
Public Class SoundTests
    Private ReadOnly kernel As New CLMKernel
    Private ReadOnly sound As New LMHypSoundWRP5.CLMSound

    Public Sub New()
        kernel.ScnPath = Path.Combine(Path.GetTempPath(), "LMSoundTests") & Path.DirectorySeparatorChar
        Directory.CreateDirectory(kernel.ScnPath)
        kernel.AddObject(sound)
    End Sub

    Private Function Execute() As Boolean
        Dim result As Boolean = CreateObject("LMWebCreatorSoundRes5.ComClass").Execute(sound, "en-US")
        Driver.Check()
        Return result
    End Function

    ' Types into a box of the General tab; the tab takes the value when the focus leaves the box.
    Private Sub TypeInto(ByVal dlg As Form, ByVal name As String, ByVal text As String)
        Dim box As TextBox = Driver.Find(Of TextBox)(dlg, name)
        ' Focus goes in before the text, so moving the focus elsewhere afterwards is what commits
        ' the value.
        box.Focus()
        box.Text = text
    End Sub

    <Fact>
    Public Sub ChooseFileRenameAndDelays()
        Dim file As String = kernel.ScnPath & "intro.wav"
        ' The 44 zero bytes only make the file exist for the file dialog; the test checks just the
        ' chosen path.
        IO.File.WriteAllBytes(file, New Byte(43) {})
        Driver.OnNextDialog(Sub(dlg)
                                ' Mono's file dialog: its file name box is the editable combo box.
                                Driver.OnNextDialog(Sub(fd)
                                                        fd.Controls.OfType(Of ComboBox)().First(Function(c) c.DropDownStyle = ComboBoxStyle.DropDown).Text = file
                                                        fd.Controls.OfType(Of Button)().First(Function(b) b.Text = "Open").PerformClick()
                                                    End Sub)
                                ' The file dialog step is already queued, so this click opens it
                                ' and the step fills in the path.
                                Driver.Click(dlg, "butFNSelUp")
                                Driver.Find(Of TabControl)(dlg, "TabControl1").SelectedTab = Driver.Find(Of TabPage)(dlg, "TabGeneral")
                                TypeInto(dlg, "txtName", "Intro")
                                TypeInto(dlg, "txtApparitionDelay", "1.5")
                                TypeInto(dlg, "txtDisparitionDelay", "4")
                                ' Focusing OK first takes the focus off the last delay box, so its
                                ' value is committed before the click.
                                Driver.Find(Of Button)(dlg, "ButOk").Focus()
                                Driver.Click(dlg, "ButOk")
                            End Sub)
        Assert.True(Execute())
        Assert.Equal(file, sound.Filename)
        Assert.Equal("Intro", sound.ObjectName)
        ' The typed "1.5" and "4" come back as the Single values 1.5 and 4.0.
        Assert.Equal(1.5!, sound.DelayApp)
        Assert.Equal(4.0!, sound.DelayDisp)
    End Sub

    <Fact>
    Public Sub ClearFileAndCancel()
        sound.Filename = kernel.ScnPath & "intro.wav"
        Driver.OnNextDialog(Sub(dlg)
                                Assert.Equal(sound.Filename, Driver.Find(Of Control)(dlg, "txtFilename").Text)
                                Driver.Click(dlg, "butDelSound")
                                Assert.Equal("", Driver.Find(Of Control)(dlg, "txtFilename").Text)
                                Driver.Click(dlg, "ButCancel")
                            End Sub)
        ' Execute returns False, yet the cleared file name has already reached the sound, so
        ' butDelSound writes it without waiting for OK.
        Assert.False(Execute())
        Assert.Equal("", sound.Filename)
    End Sub
End Class
