Imports LMWebCreatorKernelRes5

Public Class KernelTests
    Private ReadOnly kernel As New CLMKernel
    Private ReadOnly branch As New CLMBranch

    Public Sub New()
        branch.SetKernel(kernel)
    End Sub

    Private Function Execute() As Boolean
        Dim result As Boolean = CreateObject("LMWebCreatorKernelRes5.ComBranch").Execute(branch, "en-US")
        Driver.Check()
        Return result
    End Function

    <Fact>
    Public Sub WebLinkInNewWindowWithSize()
        Driver.OnNextDialog(Sub(dlg)
                                Driver.OnNextDialog(Sub(url)
                                                        Driver.Find(Of TextBox)(url, "txtURL").Text = "www.example.org"
                                                        Driver.Find(Of RadioButton)(url, "radNewWindow").Checked = True
                                                        Driver.Find(Of TextBox)(url, "txtWindowName").Text = "Preview"
                                                        Driver.Find(Of CheckBox)(url, "chkDimension").Checked = True
                                                        Driver.Find(Of TextBox)(url, "txtWidth").Text = "800"
                                                        Driver.Click(url, "butOK")
                                                    End Sub)
                                Driver.Click(dlg, "butURL")
                                Driver.Click(dlg, "butOK")
                            End Sub)
        Assert.True(Execute())
        Assert.Equal("http://www.example.org", branch.LinkTo)
        Assert.NotEqual(0, branch.BrowserOpenInNewWindow)
        Assert.Equal(800, branch.BrowserW)
        Assert.Equal(480, branch.BrowserH)
    End Sub
End Class
