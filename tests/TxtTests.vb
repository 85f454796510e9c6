Imports LMHypTxtWRP5
Imports LMWebCreatorKernelRes5

''' <summary>
''' Drives the text object's dialogs: the main text dialog, highlight colour, paragraph, tab stops
''' and text link. Each is reached through a different class of the same late-bound COM library. The
''' constructor gives the kernel a 640×480 page and hands the kernel to the CLMTxt. Only the link
''' test also adds the text to the kernel, so that its scripts can be named from it. Every helper
''' queues the dialog step with Driver.OnNextDialog before the call and runs Driver.Check after it,
''' and results are read back through the text's getters.
''' </summary>
Public Class TxtTests
    Private ReadOnly kernel As New CLMKernel
    Private ReadOnly txt As New CLMTxt

    Public Sub New()
        kernel.AddObject(New LMHypPageWRP5.CLMPage With {.ObjectName = "Page", .w = 640, .h = 480})
        txt.SetKernel(kernel)
    End Sub

    ''' <summary>
    ''' The result stays Object because the classes differ: ComClass and ComTab are asserted as
    ''' Boolean, while ComParagraph gives a number the test converts with CLng.
    ''' </summary>
    Private Function Execute(ByVal comClass As String, ByVal stepOnDialog As Action(Of Form)) As Object
        Driver.OnNextDialog(stepOnDialog)
        Dim result As Object = CreateObject("LMWebCreatorTxtRes5." & comClass).Execute(txt, "en-US")
        Driver.Check()
        Return result
    End Function

    ' A new text: the General tab names it, OK writes the margins and the ruler.
    <Fact>
    Public Sub TextMarginsRulerAndBackground()
        Dim result As Object = Execute("ComClass", Sub(dlg)
                                                       Driver.Find(Of NumericUpDown)(dlg, "NUDTopMargin").Value = 5
                                                       Driver.Find(Of NumericUpDown)(dlg, "NUDRightMargin").Value = 12
                                                       Driver.Find(Of CheckBox)(dlg, "CheckRuler").Checked = True
                                                       Driver.Find(Of CheckBox)(dlg, "CheckTransDocumentBkColor").Checked = True
                                                       Driver.Click(dlg, "ButOk")
                                                   End Sub)
        Dim r, g, b As Integer, transparent As Boolean
        ' The background colour is read after the dialog, so the transparent flag shows what OK
        ' wrote from CheckTransDocumentBkColor.
        txt.GetDocumentBackgroundColor(r, g, b, transparent)
        Assert.True(result)
        Assert.Equal("Txt1", txt.ObjectName)
        Assert.Equal(5, txt.margetop)
        Assert.Equal(12, txt.margeright)
        Assert.True(txt.ShowTabRuler)
        Assert.True(transparent)
    End Sub

    Private Function HighLight(ByRef r As Byte, ByRef g As Byte, ByRef b As Byte, ByRef inv As Byte, ByVal stepOnDialog As Action(Of Form)) As Long
        Driver.OnNextDialog(stepOnDialog)
        ' The colour and Inv bytes go ByRef so the dialog can write into the caller's variables;
        ' as the test shows, the result is -1 on OK and 0 on Cancel.
        Dim result As Long = CreateObject("LMWebCreatorTxtRes5.ComHighLight").Execute(kernel, r, g, b, inv, "en-US")
        Driver.Check()
        Return result
    End Function

    ' A transparent start shows yellow; OK gives it back with Inv as 1 or 0; Cancel gives nothing back.
    <Fact>
    Public Sub HighLightWrittenBackOnlyOnOk()
        ' Inv starts at 5, which is neither 0 nor 1; the dialog still opens with transparency
        ' ticked, and the later asserts show it was overwritten.
        Dim r As Byte = 10, g As Byte = 20, b As Byte = 30, inv As Byte = 5
        Assert.Equal(-1L, HighLight(r, g, b, inv, Sub(dlg)
                                                      Assert.True(Driver.Find(Of CheckBox)(dlg, "CheckTransColor").Checked)
                                                      Driver.Click(dlg, "ButOk")
                                                  End Sub))
        Assert.Equal(New Byte() {255, 255, 0, 1}, New Byte() {r, g, b, inv})

        ' This run starts from the 255,255,0 just written back; unticking transparency shows that
        ' yellow in the sample, and OK writes Inv 0.
        Assert.Equal(-1L, HighLight(r, g, b, inv, Sub(dlg)
                                                      Driver.Find(Of CheckBox)(dlg, "CheckTransColor").Checked = False
                                                      Assert.Equal(Color.FromArgb(255, 255, 0).ToArgb(), Driver.Find(Of Panel)(dlg, "PanelSample").BackColor.ToArgb())
                                                      Driver.Click(dlg, "ButOk")
                                                  End Sub))
        Assert.Equal(0, inv)

        ' Cancel keeps all four bytes unchanged even though the box was ticked.
        r = 1 : g = 2 : b = 3 : inv = 0
        Assert.Equal(0L, HighLight(r, g, b, inv, Sub(dlg)
                                                     Driver.Find(Of CheckBox)(dlg, "CheckTransColor").Checked = True
                                                     Driver.Click(dlg, "ButCancel")
                                                 End Sub))
        Assert.Equal(New Byte() {1, 2, 3, 0}, New Byte() {r, g, b, inv})
    End Sub

    ' OK gives 1, "Apply to all paragraphs" 2 with the same values written, Cancel 0 and no change.
    <Fact>
    Public Sub ParagraphOkApplyToAllAndCancel()
        ' The first value is the alignment: 1 shows as centred, and the runs below write 3 for
        ' justify and 2 for right. The next values are the left, right and first-line indents.
        txt.SetParagraph(1, 10, 20, 30)
        Assert.Equal(1L, CLng(Execute("ComParagraph", Sub(dlg)
                                                          Assert.True(Driver.Find(Of RadioButton)(dlg, "RadCenter").Checked)
                                                          Assert.Equal(20D, Driver.Find(Of NumericUpDown)(dlg, "NUDRightIndent").Value)
                                                          Driver.Find(Of RadioButton)(dlg, "RadJustify").Checked = True
                                                          Driver.Find(Of NumericUpDown)(dlg, "NUDFirstLineIndent").Value = -15
                                                          Driver.Click(dlg, "ButOk")
                                                      End Sub)))
        ' The untouched left and right indents keep 10 and 20, and a first-line indent may be
        ' negative.
        AssertParagraph(3, 10, 20, -15)

        Assert.Equal(2L, CLng(Execute("ComParagraph", Sub(dlg)
                                                          Driver.Find(Of RadioButton)(dlg, "RadRight").Checked = True
                                                          Driver.Find(Of NumericUpDown)(dlg, "NUDLeftIndent").Value = 40
                                                          Driver.Click(dlg, "ButApplyAll")
                                                      End Sub)))
        AssertParagraph(2, 40, 20, -15)

        Assert.Equal(0L, CLng(Execute("ComParagraph", Sub(dlg)
                                                          Driver.Find(Of RadioButton)(dlg, "RadLeft").Checked = True
                                                          Driver.Find(Of NumericUpDown)(dlg, "NUDLeftIndent").Value = 0
                                                          Driver.Click(dlg, "ButCancel")
                                                      End Sub)))
        ' Cancel leaves the values written by the Apply all run.
        AssertParagraph(2, 40, 20, -15)
    End Sub

    Private Sub AssertParagraph(ByVal ParamArray expected As Integer())
        ' Four slots for the alignment and the three indents, filled ByRef by GetParagraph.
        Dim values(3) As Integer
        txt.GetParagraph(values(0), values(1), values(2), values(3))
        Assert.Equal(expected, values)
    End Sub

    Private Sub AddTab(ByVal dlg As Form, ByVal text As String)
        Driver.Find(Of TextBox)(dlg, "TextPosition").Text = text
        Driver.Click(dlg, "ButAdd")
    End Sub

    ' Added positions go in order; the selected one is removed; OK writes the list.
    <Fact>
    Public Sub TabStopsAddRemoveInOrder()
        ' Worked order: {100, 300} plus 200 and 50 gives 50, 100, 200, 300, and removing 300
        ' leaves {50, 100, 200}.
        txt.SetTabStops(New Integer() {100, 300})
        Assert.True(Execute("ComTab", Sub(dlg)
                                          AddTab(dlg, "200")
                                          AddTab(dlg, "50")
                                          Driver.Find(Of ListBox)(dlg, "ListTabs").SelectedItem = 300
                                          Driver.Click(dlg, "ButRemove")
                                          Driver.Click(dlg, "ButOk")
                                      End Sub))
        Dim tabs As Integer()
        txt.GetTabStops(tabs)
        Assert.Equal(New Integer() {50, 100, 200}, tabs)
    End Sub

    ' A position that is not a positive whole number, or is already listed, is refused with a
    ' message; Cancel leaves the tab stops as they were.
    <Fact>
    Public Sub TabStopsRefusedPositions()
        txt.SetTabStops(New Integer() {100})
        Assert.False(Execute("ComTab", Sub(dlg)
                                           ' Each refused entry shows a message, so an answer is
                                           ' queued before every click; after each one the list
                                           ' still holds only 100.
                                           For Each text As String In New String() {"abc", "0", "-20", "1.5", "", "100"}
                                               Driver.AnswerMessage(DialogResult.OK)
                                               AddTab(dlg, text)
                                               Assert.Equal(1, Driver.Find(Of ListBox)(dlg, "ListTabs").Items.Count)
                                           Next
                                           ' 150 is accepted in the dialog, but Cancel discards
                                           ' it, so GetTabStops still gives only 100.
                                           AddTab(dlg, "150")
                                           Driver.Click(dlg, "ButCancel")
                                       End Sub))
        Dim tabs As Integer()
        txt.GetTabStops(tabs)
        Assert.Equal(New Integer() {100}, tabs)
    End Sub

    Private Function TextLink(ByVal txtbranch As CLMTxtBranch, ByVal branch As CLMBranch, ByVal stepOnDialog As Action(Of Form)) As Long
        Driver.OnNextDialog(stepOnDialog)
        ' A fresh CLMToolTip is passed each time, and the text's ObjectName supplies the name used
        ' in the generated script, as the Text1_Link1 assert shows.
        Dim result As Long = CreateObject("LMWebCreatorTxtRes5.ComTxtBranch").Execute(txt, txtbranch, branch, New CLMToolTip, txt.ObjectName, "en-US")
        Driver.Check()
        Return result
    End Function

    Private Function NewBranch() As CLMBranch
        ' Each branch is tied to the shared kernel, the same one whose LMScript the link test
        ' inspects.
        Dim branch As New CLMBranch
        branch.SetKernel(kernel)
        Return branch
    End Function

    ' 1 when OK with a link or an action, 0 when OK with neither, -1 on Cancel; the look of the
    ' link reaches the text's link, and a visited look starts from the text's background.
    <Fact>
    Public Sub TextLinkLookAndResult()
        ' The name and the kernel entry matter because the rollover script below is named from
        ' Text1 and the branch name Link1.
        txt.ObjectName = "Text1"
        kernel.AddObject(txt)
        ' This non-transparent background of 10,20,30 is what a visited-link look starts from.
        txt.SetDocumentBackgroundColor(10, 20, 30, False)
        Dim txtbranch As New CLMTxtBranch With {.BranchName = "Link1"}
        Dim branch As CLMBranch = NewBranch()

        ' Only the link look changes here, with no link or action, so the result is 0; the looks
        ' are still written.
        Assert.Equal(0L, TextLink(txtbranch, branch, Sub(dlg)
                                                         Driver.Find(Of CheckBox)(dlg, "CheckAStrike").Checked = True
                                                         Driver.Find(Of CheckBox)(dlg, "CheckVLink").Checked = True
                                                         Driver.Click(dlg, "ButOk")
                                                     End Sub))
        Dim used, strike, underline, transparent As Boolean, r, g, b, br, bg, bb As Integer
        txtbranch.GetDataActiveLink(used, r, g, b, strike, underline, br, bg, bb, transparent)
        Assert.True(used And strike)
        txtbranch.GetDataVisitedLink(used, r, g, b, strike, underline, br, bg, bb, transparent)
        Assert.True(used)
        ' The visited colour defaults to 128,0,128, and its background 10,20,30 is copied from the
        ' text.
        Assert.Equal(New Integer() {128, 0, 128, 10, 20, 30}, New Integer() {r, g, b, br, bg, bb})
        Assert.False(transparent)

        Assert.Equal(1L, TextLink(txtbranch, branch, Sub(dlg)
                                                         ' Ticking the first rollover entry counts as an
                                                         ' action, giving 1 and a Text1_Link1_OnMouseEnter
                                                         ' entry in the kernel script.
                                                         Driver.Find(Of LMCheckedListBox)(dlg, "lbRollOver").SetItemChecked(0, True)
                                                         Driver.Click(dlg, "ButOk")
                                                     End Sub))
        Assert.Contains("Text1_Link1_OnMouseEnter", kernel.LMScript)

        ' Cancel gives -1 even with an action ticked.
        Assert.Equal(-1L, TextLink(New CLMTxtBranch, NewBranch(), Sub(dlg)
                                                                     Driver.Find(Of LMCheckedListBox)(dlg, "lbRollOver").SetItemChecked(0, True)
                                                                     Driver.Click(dlg, "ButCancel")
                                                                 End Sub))
        Dim linked As CLMBranch = NewBranch()
        Assert.Equal(1L, TextLink(New CLMTxtBranch, linked, Sub(dlg)
                                                                ' The tab at index 2 holds butNewPage; creating a
                                                                ' page there sets the branch's LinkTo to a .pag file
                                                                ' name.
                                                                Driver.Find(Of TabControl)(dlg, "TabControl1").SelectedIndex = 2
                                                                Driver.Click(dlg, "butNewPage")
                                                                Driver.Click(dlg, "ButOk")
                                                            End Sub))
        Assert.EndsWith(".pag", linked.LinkTo)
    End Sub
End Class
