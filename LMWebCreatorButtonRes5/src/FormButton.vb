''' <summary>
''' Edits one button object in a tabbed dialog, with a live preview. The caller creates the form and
''' sets the public button field, and also lang and slang, which the action tab and the font dialog
''' use. The first OnActivated takes the kernel from the button, fills every tab from the button's
''' state and then sets m_blnInitDone. Most handlers return early until that flag is set, because
''' filling the controls raises their change events. After that, each handler writes the change
''' straight into the button, its two labels or a branch, and redraws Panel2, whose Paint handler
''' asks the button to draw itself. OK commits the action tab through LmTabAction and closes the
''' form. Cancel and Escape only close it, and nothing here reverts values already written to the
''' button.
''' </summary>
Public Class FormButton

    ''' <summary>
    ''' Its m_kernel is set in OnActivated. Every file-pick handler is blocked until then by the
    ''' m_blnInitDone guard.
    ''' </summary>
    Dim OpenFile As New LMWebCreatorKernelRes5.ClassOpenFile
    Dim KernelUtil As New LMWebCreatorKernelRes5.Util()
    ''' <summary>
    ''' Filled from button.GetKernel on first activation. Before that it is Nothing, so nothing that
    ''' uses it may run earlier.
    ''' </summary>
    Public m_kernel As LMHypKernelWrp5.CLMKernel
    ''' <summary>
    ''' Form caption as designed, saved once so that SetTitle can append the object name to the same
    ''' base each time instead of stacking names.
    ''' </summary>
    Private m_title As String
    'BUTTON CONSTANTS
    Private Const BUT_INVISIBLE = 0
    Private Const BUT_2D = 1
    Private Const BUT_3D = 2
    Private Const BUT_BITMAP = 3
    Private Const BUT_MIN = 0
    Private Const BUT_MAX = 3
    ''' <summary>
    ''' These values are compared with and assigned to the Style of m_labelUp and m_labelDown, and
    ''' they map to the engraved, none and embossed radio buttons.
    ''' </summary>
    Private Const TS_ENGRAVED = 0
    Private Const TS_NONE = 1
    Private Const TS_EMBOSSED = 2
    Private Const TS_MIN = 0
    Private Const TS_MAX = 2


    ''' <summary>
    ''' False while the controls are being filled, so that the Checked and TextChanged events raised
    ''' by filling do not write back into the button or redraw it. OnActivated sets it last and it
    ''' never goes back to False.
    ''' </summary>
    Private m_blnInitDone As Boolean = False

    ' Resource Manager
    Private ResMan As System.Resources.ResourceManager = New System.Resources.ResourceManager("LMWebCreatorButtonRes5.strings", MyBase.GetType().Assembly())

    'PUBLIC VARIABLES
    Public button As LMHypButtonWrp5.CLMButton
    ''' <summary>
    ''' Raised-state label, obtained in FillButtonTab. Text, position, style and font handlers edit
    ''' this object. It is Nothing before the first activation.
    ''' </summary>
    Public m_labelUp As LMHypButtonWrp5.CLMLabel
    ''' <summary>
    ''' Pressed-state label, obtained in FillButtonTab, which also carries the X and Y offsets
    ''' edited on the pressed tab.
    ''' </summary>
    Public m_labelDown As LMHypButtonWrp5.CLMLabel
    Public branch As LMHypKernelWrp5.CLMBranch
    Public lang As String
    Public slang As String

    'INTERFACE

    Public Sub New()
        MyBase.New()
        InitializeComponent()
    End Sub
    ''' <summary>
    ''' Unlike the parameterless constructor, this one localises the form and keeps the caption in
    ''' step with the object name.
    ''' </summary>
    Public Sub New(ByVal lang As String)
        MyBase.New()
        ' Both cultures are set before InitializeComponent, so the designer's localised resources
        ' and later ResMan lookups resolve in the requested language on this thread.
        System.Threading.Thread.CurrentThread.CurrentCulture = New System.Globalization.CultureInfo(lang)
        System.Threading.Thread.CurrentThread.CurrentUICulture = New System.Globalization.CultureInfo(lang)
        'This call is required by the Windows Form Designer.
        InitializeComponent()
        ' When the general tab reports a new object name, the caption is rebuilt from m_title.
        AddHandler lmObjTabGeneral.ObjectNameChanged, AddressOf SetTitle
    End Sub

    '______________________________________________________________________________________-
    '   PUSH BUTTON TAB
    '______________________________________________________________________________________-
    Private Sub ButOk_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButOk.Click
        ' Only the action tab is committed here. Other tabs have already written their values into
        ' the button as they were edited.
        LmTabAction.OK()
        Me.Close()
    End Sub

    Private Sub butConfigure_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles butConfigure.Click
        ' Configure button dimensions and orientation
        Dim fImg As LMImageSetup.FormImageSetup
        ' The image setup dialog gets one tab per image slot that has a file. Slots 0, 1 and 2 are
        ' normal, pressed and rollover.
        fImg = New LMImageSetup.FormImageSetup
        Dim imgIdx, ctrlIdx As Integer
        ' Prefill image information
        Dim entry As LMImageSetup.ImageInfo
        ' ctrlIdx counts only the filled slots, so it is the dialog's tab index. For example, if
        ' only slots 0 and 2 have files, tab 0 maps to slot 0 and tab 1 maps to slot 2.
        ctrlIdx = 0
        For imgIdx = 0 To 2
            If button.GetBmpFilename(imgIdx) <> "" Then
                entry = New LMImageSetup.ImageInfo
                entry.Filename = button.GetBmpFilename(imgIdx)
                ' The dialog always opens with proportional scaling off. The value it returns is
                ' not read back.
                entry.Proportional = False
                entry.Rotation = button.GetRotation(imgIdx)
                ' The colour, the invisible flag and the crop rectangle come back through ByRef
                ' arguments straight into the entry's fields.
                Call button.GetTransColor(imgIdx, entry.R, entry.G, entry.B, entry.Invisible)
                Call button.GetCropRgn(imgIdx, entry.cropLeft, entry.cropTop, entry.cropRight, entry.cropBottom)
                entry.FlipHorz = CBool(button.GetFlipHorz(imgIdx))
                entry.FlipVert = CBool(button.GetFlipVert(imgIdx))
                ' Both arrays grow by one per filled slot and keep earlier entries, so imgInfo and
                ' tabNames stay the same length and in step.
                ReDim Preserve fImg.imgInfo(ctrlIdx)
                ReDim Preserve fImg.tabNames(ctrlIdx)
                fImg.imgInfo(ctrlIdx) = entry
                Select Case imgIdx
                    Case 0
                        fImg.tabNames(ctrlIdx) = ResMan.GetString("RES_TABNORMAL")
                    Case 1
                        fImg.tabNames(ctrlIdx) = ResMan.GetString("RES_TABPRESSED")
                    Case 2
                        fImg.tabNames(ctrlIdx) = ResMan.GetString("RES_TABROLLOVER")
                End Select
                ctrlIdx += 1
            End If
        Next
        ' Results are applied only when the dialog closes with OK. Any other result leaves the
        ' button unchanged.
        If fImg.ShowDialog(Me) = DialogResult.OK Then
            ctrlIdx = 0
            For imgIdx = 0 To 2
                ' This repeats the first loop's filename test, so ctrlIdx again walks the dialog
                ' tabs in the same slot order as when they were built.
                If button.GetBmpFilename(imgIdx) <> "" Then
                    ' Set rotation
                    entry = fImg.imgInfo(ctrlIdx)
                    Call button.SetRotation(imgIdx, entry.Rotation)
                    Call button.SetTransColor(imgIdx, entry.R, entry.G, entry.B, entry.Invisible)
                    Call button.SetCropRgn(imgIdx, entry.cropLeft, entry.cropTop, entry.cropRight, entry.cropBottom)
                    Call button.SetFlipHorz(imgIdx, entry.FlipHorz)
                    Call button.SetFlipVert(imgIdx, entry.FlipVert)
                    ctrlIdx += 1
                End If
                Call button.SetButtonAfterConfigure()
                UpdatePreview()
            Next
        End If
    End Sub

    Private Sub btnSelFromLib_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnSelFromLib.Click
        ' Call new buttons lib
        Dim blnCheckSizeInfo As Boolean
        ' Tested before the library dialog opens, so the size is filled in only when the button
        ' had no image at all beforehand.
        If button.FilenameBitmapNotPress = "" And button.FilenameBitmapPress = "" And _
          button.FilenameBitmapMouseOver = "" Then
            ' Empty button, autofill dimensions
            blnCheckSizeInfo = True
        Else
            blnCheckSizeInfo = False
        End If
        ' Call button lib dialogbox
        Dim ret As Byte
        ' The library dialog reports its outcome through ret. Any value other than 1 leaves the
        ' text boxes and preview untouched.
        Call button.ChooseFromTemplate(ret)
        If ret = 1 Then ' BUTTON_LIB_OK
            ' The text boxes are refreshed from the button, because the library choice set the
            ' filenames on the button itself.
            txtFNup.Text = button.FilenameBitmapNotPress
            txtFNdown.Text = button.FilenameBitmapPress
            txtFNover.Text = button.FilenameBitmapMouseOver
            txtFNmask.Text = button.FilenameBitmapMask
            ' Setting this raises radImage_CheckedChanged, which switches the style to bitmap and
            ' shows the bitmap panel.
            radImage.Checked = True
            'transparency.. 255, 0, 255 is default
            If m_kernel.IsApplicationOptionSet("ButtonLib_Trans_255_0_255") = 1 Then
                ' The same colour goes on all three image slots, with the invisible flag on, and
                ' the button is then rebuilt once.
                Call button.SetTransColor(0, 255, 0, 255, True)
                Call button.SetTransColor(1, 255, 0, 255, True)
                Call button.SetTransColor(2, 255, 0, 255, True)
                Call button.SetButtonAfterConfigure()
            End If
            ' Autofill size if option was set
            If blnCheckSizeInfo Then
                ' This runs after the new filenames are set, so GetDefaultWH sees the chosen
                ' images' size.
                UpdateSizeTabGeneral()
            End If
            UpdatePreview()
        End If
    End Sub

    Private Sub ButCancel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButCancel.Click
        Me.Close()
    End Sub

    '______________________________________________________________________________________-
    '   PRIVATE SUBS
    '______________________________________________________________________________________-
    Private Sub InitializeControlStates()
        ' Set control enabled/disabled
        Dim blue, green As Integer
        Dim isTrans As Boolean
        Dim red As Integer
        CheckUseRaiseText.Checked = button.UseTxtRaisedText
        ' When the pressed state reuses the raised text, or the raised settings below, the
        ' matching pressed-label panel is disabled.
        panTxtRaisedText.Enabled = Not CheckUseRaiseText.Checked
        ' Use Raise Size
        CheckUseRaiseSetting.Checked = button.UseTxtRaisedSetting
        panTxtRaisedSetting.Enabled = Not CheckUseRaiseSetting.Checked
        ' Select appropriate button style panel
        Select Case button.ButtonStyle
            Case BUT_INVISIBLE
                Panel2D.Hide()
                Panel3D.Hide()
                PanelBitmap.Hide()
                ' An invisible button has no label to edit, so the label tab is disabled.
                TabControlLabel.Enabled = False
            Case BUT_2D
                Panel2D.Show()
                Panel3D.Hide()
                PanelBitmap.Hide()
                TabControlLabel.Enabled = True
            Case BUT_3D
                Panel2D.Hide()
                Panel3D.Show()
                PanelBitmap.Hide()
                TabControlLabel.Enabled = True
            Case BUT_BITMAP
                Panel2D.Hide()
                Panel3D.Hide()
                PanelBitmap.Show()
                TabControlLabel.Enabled = True
        End Select
        ' Only isTrans is used here. The colour is fetched because the call returns all four
        ' values together. Controls are only changed when transparent; otherwise the designer
        ' state stays.
        Call button.GetBackgroundColor(red, green, blue, isTrans)
        If isTrans Then
            butColFond.Enabled = False
            chkTransFond.Checked = True
        End If
        Call button.GetFrameColor(red, green, blue, isTrans)
        If isTrans Then
            butColBordure.Enabled = False
            chkTransBordure.Checked = True
        End If
        ' Starting in the pressed position only makes sense for a two-state button.
        chkDownPos3d.Enabled = button.Is2States
        chkDownPosBitmap.Enabled = button.Is2States
        ' Removing first means the page is added at most once and ends up as the last tab. The
        ' page exists only for two-state buttons.
        TabControlLink.TabPages.Remove(TabLink1)
        If button.Is2States Then TabControlLink.TabPages.Add(TabLink1)
    End Sub

    Private Sub butDelUp_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles butDelUp.Click

        ' Clearing the text box below raises txtFNup_TextChanged, which disables this delete
        ' button again.
        If Not m_blnInitDone Then Exit Sub
        ' Delete bitmap up
        txtFNup.Text = ""
        button.FilenameBitmapNotPress = ""
        UpdatePreview()
    End Sub

    Private Sub butDelDown_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles butDelDown.Click
        If Not m_blnInitDone Then Exit Sub
        ' Delete bitmap down
        txtFNdown.Text = ""
        button.FilenameBitmapPress = ""
        UpdatePreview()
    End Sub

    Private Sub butDelOver_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles butDelOver.Click
        If Not m_blnInitDone Then Exit Sub
        ' Delete bitmap over
        txtFNover.Text = ""
        button.FilenameBitmapMouseOver = ""
        UpdatePreview()
    End Sub

    Private Sub butDelMask_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles butDelMask.Click
        If Not m_blnInitDone Then Exit Sub
        ' Delete filename mask
        txtFNmask.Text = ""
        button.FilenameBitmapMask = ""
        UpdatePreview()
    End Sub

    Private Sub UpdateSizeTabGeneral()
        ' Long locals are narrowed by CInt for the general tab. A value outside the Integer range
        ' would throw there.
        Dim h, w, x, y As Long
        ' Get bitmap size and strechted size for select-button-from-lib
        Call button.GetDefaultWH(w, h)
        Call m_kernel.GetDefaultPosition(x, y, w, h)
        ' The general tab shows the new geometry, and the same values are also stored on the
        ' button directly.
        Call lmObjTabGeneral.ModifyObjectSizeAndPos(CInt(x), CInt(y), CInt(w), CInt(h))
        button.x = x
        button.y = y
        button.w = w
        button.h = h
    End Sub

    '______________________________________________________________________________________-
    '   BITMAP BUTTON TAB
    '______________________________________________________________________________________-
    Private Sub butFNSelUp_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles butFNSelUp.Click
        ' Select bitmap up
        Dim blnCheckSizeInfo As Boolean
        ' Captured before the new file is chosen, so autofill runs only when this image is the
        ' button's first.
        If button.FilenameBitmapNotPress = "" And button.FilenameBitmapPress = "" And _
         button.FilenameBitmapMouseOver = "" Then
            ' Empty button, autofill dimensions
            blnCheckSizeInfo = True
        Else
            blnCheckSizeInfo = False
        End If
        If Not m_blnInitDone Then Exit Sub
        ' The current filename is passed in, and whatever GetImageFile returns replaces it. This
        ' also sets the button's filename on the next line.
        txtFNup.Text = OpenFile.GetImageFile(Me, txtFNup.Text, True)
        button.FilenameBitmapNotPress = txtFNup.Text

        ' Autofill size if option was set
        If blnCheckSizeInfo Then
            UpdateSizeTabGeneral()
        End If
        UpdatePreview()
    End Sub

    Private Sub butFNSelDown_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles butFNSelDown.Click

        Dim blnCheckSizeInfo As Boolean
        ' Same first-image test as for the normal image, taken before the pressed file changes.
        If button.FilenameBitmapNotPress = "" And button.FilenameBitmapPress = "" And _
         button.FilenameBitmapMouseOver = "" Then
            ' Empty button, autofill dimensions
            blnCheckSizeInfo = True
        Else
            blnCheckSizeInfo = False
        End If
        If Not m_blnInitDone Then Exit Sub
        txtFNdown.Text = OpenFile.GetImageFile(Me, txtFNdown.Text, True)
        button.FilenameBitmapPress = txtFNdown.Text

        ' Autofill size if option was set
        If blnCheckSizeInfo Then
            UpdateSizeTabGeneral()
        End If
        UpdatePreview()
    End Sub

    Private Sub butFNSelOver_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles butFNSelOver.Click

        Dim blnCheckSizeInfo As Boolean
        ' Same first-image test, taken before the rollover file changes.
        If button.FilenameBitmapNotPress = "" And button.FilenameBitmapPress = "" And _
         button.FilenameBitmapMouseOver = "" Then
            ' Empty button, autofill dimensions
            blnCheckSizeInfo = True
        Else
            blnCheckSizeInfo = False
        End If
        If Not m_blnInitDone Then Exit Sub
        txtFNover.Text = OpenFile.GetImageFile(Me, txtFNover.Text, True)
        button.FilenameBitmapMouseOver = txtFNover.Text

        ' Autofill size if option was set
        If blnCheckSizeInfo Then
            UpdateSizeTabGeneral()
        End If
        UpdatePreview()
    End Sub

    Private Sub butFNSelMask_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles butFNSelMask.Click
        ' Select filename mask
        If Not m_blnInitDone Then Exit Sub
        ' A mask never triggers the size autofill.
        txtFNmask.Text = OpenFile.GetImageFile(Me, txtFNmask.Text, True)
        button.FilenameBitmapMask = txtFNmask.Text
        UpdatePreview()
    End Sub

    Private Sub UpdatePreview()
        ' Draw button
        Panel2.Invalidate()
        Panel2.Update()
    End Sub

    Private Sub FillActionTab()
        Dim toolTip As LMHypKernelWrp5.CLMToolTip
        Dim eventNames() As String
        Dim eventDescriptions() As String
        ' The tooltip and the event names and descriptions come from the button through ByRef
        ' arrays and are handed to the action tab in one call.
        Call button.GetToolTip(toolTip)
        Call button.GetEventsName(eventNames)
        Call button.GetEventsDescription(eventDescriptions)
        Call LmTabAction.SetTabActionData(lang, slang, m_kernel, button, "", True, True, True, _
                toolTip, eventNames, eventDescriptions)
    End Sub

    Private Sub FillGeneralTab()
        Dim w, h, x, y As Long
        ' The default size comes from the button. The kernel turns it into a default position, and
        ' both are given to the general tab before it gets the kernel and the object.
        Call button.GetDefaultWH(w, h)
        Call m_kernel.GetDefaultPosition(x, y, w, h)
        Call lmObjTabGeneral.SetDefaultSizeAndPos(CInt(x), CInt(y), CInt(w), CInt(h))
        lmObjTabGeneral.SetKernel(m_kernel)
        lmObjTabGeneral.SetObjet(button, "But")
    End Sub

    Private Sub FillBranchTab()
        lmTabBranchPressed.SetKernel(m_kernel)
        lmTabBranchRaised.SetKernel(m_kernel)
        Dim branch As LMHypKernelWrp5.CLMBranch
        ' Branch 0 goes to the pressed tab and branch 1 to the raised tab. The local variable is
        ' reused for both.
        Call button.GetBranch(0, branch)
        lmTabBranchPressed.SetBranch(branch)
        ' Set IsShowStamp checkbox on pressed tab correctly and show/hide based on button stype
        If button.ButtonStyle = BUT_INVISIBLE Then
            chkShowPressed.Visible = False
        ElseIf branch.IsShowStamp Then
            ' This raises chkShowPressed_CheckedChanged, which has no init guard. It writes back
            ' only when the value differs, so here it changes nothing.
            chkShowPressed.Checked = True
            chkShowPressed.Visible = True
        End If
        Call button.GetBranch(1, branch)
        lmTabBranchRaised.SetBranch(branch)
    End Sub

    Private Sub FillButtonTab()
        ' Fill button style and set correct panel shown
        Select Case button.ButtonStyle
            Case BUT_2D
                rad2D.Checked = True
            Case BUT_3D
                rad3D.Checked = True
            Case BUT_BITMAP
                radImage.Checked = True
            Case BUT_INVISIBLE
                radInvisible.Checked = True
        End Select
        ' Fill labels, bitmaps and other button-style specific stuff.
        chk2state3d.Checked = button.Is2States
        chkDownPos3d.Checked = button.IsPressOnStart
        TabControlLink.TabPages.Remove(TabLink1)
        If button.Is2States Then TabControlLink.TabPages.Add(TabLink1)

        chk2stateBitmap.Checked = button.Is2States
        chkDownPosBitmap.Checked = button.IsPressOnStart

        txtFNup.Text = button.FilenameBitmapNotPress
        txtFNdown.Text = button.FilenameBitmapPress
        txtFNover.Text = button.FilenameBitmapMouseOver
        txtFNmask.Text = button.FilenameBitmapMask

        'Largeur ligne bordure
        txtEpaisseur.Text = button.FrameWidth

        ' Get on-button-up label and fill correct controls
        Call button.GetLabelUp(m_labelUp)
        txtButTextRaised.Text = m_labelUp.Text
        LmTextPosRaised.Position = m_labelUp.Position
        ' A style outside the three constants leaves the raised radios as designed.
        Select Case m_labelUp.Style
            Case TS_ENGRAVED
                radEngravedRaised.Checked = True
                radEmbossedRaised.Checked = False
                radNoneRaised.Checked = False
            Case TS_NONE
                radEngravedRaised.Checked = False
                radEmbossedRaised.Checked = False
                radNoneRaised.Checked = True
            Case TS_EMBOSSED
                radEngravedRaised.Checked = False
                radEmbossedRaised.Checked = True
                radNoneRaised.Checked = False
        End Select
        ' Get active state label and fill correct controls
        Call button.GetLabelDn(m_labelDown)
        txtButTextPressed.Text = m_labelDown.Text
        LmTextPosPressed.Position = m_labelDown.Position
        txtLeftPressed.Text = m_labelDown.OffsetX
        txtTopPressed.Text = m_labelDown.OffsetY
        Select Case m_labelDown.Style
            Case TS_ENGRAVED
                radEngravedPressed.Checked = True
                radEmbossedPressed.Checked = False
                radNonePressed.Checked = False
            Case TS_NONE
                radEngravedPressed.Checked = False
                radEmbossedPressed.Checked = False
                radNonePressed.Checked = True
            Case TS_EMBOSSED
                radEngravedPressed.Checked = False
                radEmbossedPressed.Checked = True
                radNonePressed.Checked = False
        End Select
    End Sub

    Private Sub butColFond_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles butColFond.Click
        Dim red, green, blue As Integer
        Dim isTrans As Boolean
        Call button.GetBackgroundColor(red, green, blue, isTrans)
        Dim color As System.Drawing.Color
        ' FromArgb with three arguments builds an opaque colour and throws if a component is
        ' outside 0 to 255.
        color = System.Drawing.Color.FromArgb(red, green, blue)
        color = KernelUtil.ChooseColor(m_kernel, Me, color)
        ' The chosen colour's components replace the old ones. The transparency flag read above is
        ' kept as it was.
        Call button.SetBackgroundColor(color.R, color.G, color.B, isTrans)
        UpdatePreview()
    End Sub

    Private Sub butColBordure_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles butColBordure.Click
        Dim red, green, blue As Integer
        Dim isTrans As Boolean
        Call button.GetFrameColor(red, green, blue, isTrans)
        Dim color As System.Drawing.Color
        color = System.Drawing.Color.FromArgb(red, green, blue)
        color = KernelUtil.ChooseColor(m_kernel, Me, color)
        Call button.SetFrameColor(color.R, color.G, color.B, isTrans)
        UpdatePreview()
    End Sub

    Private Sub ButLabelRaisedFont_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButLabelRaisedFont.Click
        ' Display font choose windows
        ChooseFont(Me.Handle, lang, slang, m_labelUp)
        UpdatePreview()
    End Sub

    ''' <summary>
    ''' The three raised handlers run the same code. Whichever radio's event arrives, the style is
    ''' taken from the radio that is checked at that moment. If none is checked, the style stays as
    ''' it was.
    ''' </summary>
    Private Sub radEngravedRaised_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles radEngravedRaised.CheckedChanged
        If Not m_blnInitDone Then Exit Sub
        If radEngravedRaised.Checked Then m_labelUp.Style = TS_ENGRAVED
        If radNoneRaised.Checked Then m_labelUp.Style = TS_NONE
        If radEmbossedRaised.Checked Then m_labelUp.Style = TS_EMBOSSED
        UpdatePreview()
    End Sub

    Private Sub radNoneRaised_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles radNoneRaised.CheckedChanged
        If Not m_blnInitDone Then Exit Sub
        If radEngravedRaised.Checked Then m_labelUp.Style = TS_ENGRAVED
        If radNoneRaised.Checked Then m_labelUp.Style = TS_NONE
        If radEmbossedRaised.Checked Then m_labelUp.Style = TS_EMBOSSED
        UpdatePreview()
    End Sub

    Private Sub radEmbossedRaised_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles radEmbossedRaised.CheckedChanged
        If Not m_blnInitDone Then Exit Sub
        If radEngravedRaised.Checked Then m_labelUp.Style = TS_ENGRAVED
        If radNoneRaised.Checked Then m_labelUp.Style = TS_NONE
        If radEmbossedRaised.Checked Then m_labelUp.Style = TS_EMBOSSED
        UpdatePreview()
    End Sub

    ''' <summary>
    ''' Runs on every activation, but the guard makes the fill happen only once. The kernel is
    ''' fetched before anything that uses it, and the flag is set last.
    ''' </summary>
    Protected Overrides Sub OnActivated(ByVal e As System.EventArgs)
        If m_blnInitDone Then Exit Sub
        m_title = Me.Text
        ' m_title must be saved before this call, because SetTitle appends the object name to it.
        SetTitle()
        'Fill dialog controls
        Call button.GetKernel(m_kernel)
        OpenFile.m_kernel = m_kernel
        FillButtonTab()
        FillGeneralTab()
        FillActionTab()
        FillBranchTab()
        ' Set states of some controls
        InitializeControlStates()
        'update Preview window
        UpdatePreview()
        'end of fill controls
        m_blnInitDone = True
    End Sub

    ''' <summary>
    ''' No init guard is used, so filling the box in FillButtonTab writes the same text back into
    ''' m_labelUp.
    ''' </summary>
    Private Sub txtButTextRaised_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtButTextRaised.TextChanged
        m_labelUp.Text = txtButTextRaised.Text
        UpdatePreview()
    End Sub

    Private Sub chkTransFond_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles chkTransFond.CheckedChanged
        If Not m_blnInitDone Then Exit Sub
        ' The colour button is disabled while the background is transparent.
        butColFond.Enabled = (Not chkTransFond.Checked)
        Dim red, green, blue As Integer
        Dim isTrans As Boolean
        ' The current RGB is read so that only the transparency flag changes and the stored colour
        ' survives a round trip.
        Call button.GetBackgroundColor(red, green, blue, isTrans)
        Call button.SetBackgroundColor(red, green, blue, chkTransFond.Checked)
        UpdatePreview()
    End Sub

    Private Sub chkTransBordure_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles chkTransBordure.CheckedChanged
        If Not m_blnInitDone Then Exit Sub
        ' Same pattern as the background: only the frame's transparency flag changes.
        butColBordure.Enabled = (Not chkTransBordure.Checked)
        Dim red, green, blue As Integer
        Dim isTrans As Boolean
        Call button.GetFrameColor(red, green, blue, isTrans)
        Call button.SetFrameColor(red, green, blue, chkTransBordure.Checked)
        UpdatePreview()
    End Sub

    Private Sub chkDownPos3d_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles chkDownPos3d.CheckedChanged
        If Not m_blnInitDone Then Exit Sub
        ' The 3D and bitmap panels each have a start-pressed checkbox, and both write the same
        ' button property.
        button.IsPressOnStart = chkDownPos3d.Checked
        UpdatePreview()
    End Sub

    Private Sub chkDownPosBitmap_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles chkDownPosBitmap.CheckedChanged
        If Not m_blnInitDone Then Exit Sub
        button.IsPressOnStart = chkDownPosBitmap.Checked
        UpdatePreview()
    End Sub

    Private Sub txtEpaisseur_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtEpaisseur.TextChanged
        ' If the text is not a number, CInt throws and Resume Next skips the assignment, so
        ' FrameWidth keeps its previous value and only the redraw runs. For example, "3a" leaves
        ' it unchanged, while "2.5" becomes 2 because CInt rounds halves to even.
        On Error Resume Next
        button.FrameWidth = CInt(txtEpaisseur.Text)
        UpdatePreview()
    End Sub

    Private Sub txtButTextPressed_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtButTextPressed.TextChanged
        m_labelDown.Text = txtButTextPressed.Text
        UpdatePreview()
    End Sub

    Private Sub txtLeftPressed_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtLeftPressed.TextChanged
        ' Same error handling as the border width. An empty or non-numeric box leaves OffsetX
        ' unchanged.
        On Error Resume Next
        m_labelDown.OffsetX = CInt(txtLeftPressed.Text)
        UpdatePreview()
    End Sub

    Private Sub txtTopPressed_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtTopPressed.TextChanged
        ' An empty or non-numeric box leaves OffsetY unchanged.
        On Error Resume Next
        m_labelDown.OffsetY = CInt(txtTopPressed.Text)
        UpdatePreview()
    End Sub

    Private Sub lmTextPosRaised_PositionChanged() Handles LmTextPosRaised.PositionChanged
        If Not m_blnInitDone Then Exit Sub
        m_labelUp.Position = LmTextPosRaised.Position
        UpdatePreview()
    End Sub

    Private Sub txtFNup_TextChanged() Handles txtFNup.TextChanged
        ' Each delete button is enabled only while its filename box has text. This also applies
        ' when FillButtonTab fills the boxes.
        If txtFNup.Text = "" Then
            butDelUp.Enabled = False
        Else
            butDelUp.Enabled = True
        End If
    End Sub

    Private Sub txtFNdown_TextChanged() Handles txtFNdown.TextChanged
        If txtFNdown.Text = "" Then
            butDelDown.Enabled = False
        Else
            butDelDown.Enabled = True
        End If
    End Sub

    Private Sub txtFNover_TextChanged() Handles txtFNover.TextChanged
        If txtFNover.Text = "" Then
            butDelOver.Enabled = False
        Else
            butDelOver.Enabled = True
        End If
    End Sub

    Private Sub txtFNmask_TextChanged() Handles txtFNmask.TextChanged
        If txtFNmask.Text = "" Then
            butDelMask.Enabled = False
        Else
            butDelMask.Enabled = True
        End If
    End Sub

    Private Sub chkShowPressed_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles chkShowPressed.CheckedChanged
        ' Get branch status and set IsShowStamp on first branch
        Dim branch As LMHypKernelWrp5.CLMBranch
        ' Branch 0 is fetched again each time, and IsShowStamp is written only when it differs
        ' from the checkbox.
        Call button.GetBranch(0, branch)
        If chkShowPressed.Checked <> branch.IsShowStamp Then branch.IsShowStamp = chkShowPressed.Checked
    End Sub

    Private Sub TabControlGlobal_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TabControlGlobal.SelectedIndexChanged
        ' Active l'onglet pop-Up ssi onglet action actif

        If Not m_blnInitDone Then Exit Sub
        ' Switching to the action tab lets LmTabAction activate its own form.
        If TabControlGlobal.TabPages.Item(TabControlGlobal.SelectedIndex) Is TabAction Then
            LmTabAction.ActivateForm()
        End If

    End Sub

    Private Sub rad2D_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles rad2D.CheckedChanged
        If Not (m_blnInitDone) Then Exit Sub
        ' Show related panel
        Panel2D.Show()
        Panel3D.Hide()
        PanelBitmap.Hide()
        ' Enable label frames
        button.ButtonStyle = BUT_2D
        TabControlLabel.Enabled = True
        ' Show ShowPressed checkbox
        Dim branch As LMHypKernelWrp5.CLMBranch
        ' After the style changes, the checkbox shows branch 0's current stamp flag. Setting it
        ' raises chkShowPressed_CheckedChanged, which finds no difference and writes nothing.
        Call button.GetBranch(0, branch)
        chkShowPressed.Visible = True
        chkShowPressed.Checked = branch.IsShowStamp
        UpdatePreview()
    End Sub

    Private Sub rad3D_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles rad3D.CheckedChanged
        If Not (m_blnInitDone) Then Exit Sub
        ' Show related panel
        Panel2D.Hide()
        Panel3D.Show()
        PanelBitmap.Hide()
        ' Enable label frames
        button.ButtonStyle = BUT_3D
        TabControlLabel.Enabled = True
        ' Show ShowPressed checkbox
        Dim branch As LMHypKernelWrp5.CLMBranch
        Call button.GetBranch(0, branch)
        chkShowPressed.Visible = True
        chkShowPressed.Checked = branch.IsShowStamp
        UpdatePreview()
    End Sub

    Private Sub radImage_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles radImage.CheckedChanged
        If Not (m_blnInitDone) Then Exit Sub
        ' Show related panel
        Panel2D.Hide()
        Panel3D.Hide()
        PanelBitmap.Show()
        ' Enable labe frames
        button.ButtonStyle = BUT_BITMAP
        TabControlLabel.Enabled = True
        ' Show ShowPressed checkbox
        Dim branch As LMHypKernelWrp5.CLMBranch
        Call button.GetBranch(0, branch)
        chkShowPressed.Visible = True
        ' The stamp flag is compared with 0 here, while the 2D and 3D handlers assign it directly.
        chkShowPressed.Checked = (branch.IsShowStamp <> 0)
        UpdatePreview()
    End Sub

    Private Sub radInvisible_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles radInvisible.CheckedChanged
        If Not (m_blnInitDone) Then Exit Sub
        ' Hide all panels
        Panel2D.Hide()
        Panel3D.Hide()
        PanelBitmap.Hide()
        ' Disable label frames
        button.ButtonStyle = BUT_INVISIBLE
        TabControlLabel.Enabled = False
        ' Hide ShowPressed checkbox
        Dim branch As LMHypKernelWrp5.CLMBranch
        Call button.GetBranch(0, branch)
        ' The invisible style also clears branch 0's stamp flag. Switching back to a visible style
        ' therefore shows the checkbox unchecked.
        chkShowPressed.Visible = False
        branch.IsShowStamp = False
        UpdatePreview()
    End Sub

    Private Sub chk2stateBitmap_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles chk2stateBitmap.CheckedChanged
        If Not m_blnInitDone Then Exit Sub
        ' This checkbox and chk2state3d mirror each other. Setting the other one raises its
        ' handler once, and that handler assigns this checkbox its current value, which raises no
        ' further event.
        chkDownPos3d.Enabled = chk2stateBitmap.Checked
        chkDownPosBitmap.Enabled = chk2stateBitmap.Checked
        button.Is2States = chk2stateBitmap.Checked
        chk2state3d.Checked = button.Is2States
        TabControlLink.TabPages.Remove(TabLink1)
        If button.Is2States Then TabControlLink.TabPages.Add(TabLink1)
        UpdatePreview()
    End Sub

    Private Sub chk2state3d_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles chk2state3d.CheckedChanged
        If Not m_blnInitDone Then Exit Sub
        chkDownPos3d.Enabled = chk2state3d.Checked
        chkDownPosBitmap.Enabled = chk2state3d.Checked
        ' This is the mirror of chk2stateBitmap_CheckedChanged. Either checkbox leaves the button,
        ' both checkboxes and the TabLink1 page in the same state.
        button.Is2States = chk2state3d.Checked
        chk2stateBitmap.Checked = button.Is2States
        TabControlLink.TabPages.Remove(TabLink1)
        If button.Is2States Then TabControlLink.TabPages.Add(TabLink1)
        UpdatePreview()
    End Sub

    Private Sub Panel2_Paint(ByVal sender As Object, ByVal e As System.Windows.Forms.PaintEventArgs) Handles Panel2.Paint
        ' Paint can run before the caller has set button, for example when the form is first
        ' shown.
        If button Is Nothing Then Exit Sub
        button.DrawInWindow(Panel2.Handle)
    End Sub

    Private Sub CheckUseRaiseText_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckUseRaiseText.CheckedChanged
        ' No init guard is used. During filling this writes back the value it was filled from.
        button.UseTxtRaisedText = CheckUseRaiseText.Checked
        panTxtRaisedText.Enabled = Not CheckUseRaiseText.Checked

        ' Clear the text box
        If CheckUseRaiseText.Checked Then
            txtButTextPressed.Text = ""
        End If
    End Sub

    Private Sub CheckUseRaiseSetting_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckUseRaiseSetting.CheckedChanged
        button.UseTxtRaisedSetting = CheckUseRaiseSetting.Checked
        panTxtRaisedSetting.Enabled = Not CheckUseRaiseSetting.Checked
    End Sub

    Private Sub ButLabelPressedFont_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButLabelPressedFont.Click
        ChooseFont(Me.Handle, lang, slang, m_labelDown)
        UpdatePreview()
    End Sub

    Private Sub LmTextPosPressed_PositionChanged() Handles LmTextPosPressed.PositionChanged
        If Not m_blnInitDone Then Exit Sub
        m_labelDown.Position = LmTextPosPressed.Position
        UpdatePreview()
    End Sub

    ''' <summary>
    ''' The three pressed handlers share one body, as the raised ones do. The checked radio decides
    ''' the style whichever event arrives.
    ''' </summary>
    Private Sub radEngravedPressed_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles radEngravedPressed.CheckedChanged
        If Not m_blnInitDone Then Exit Sub
        If radEngravedPressed.Checked Then m_labelDown.Style = TS_ENGRAVED
        If radNonePressed.Checked Then m_labelDown.Style = TS_NONE
        If radEmbossedPressed.Checked Then m_labelDown.Style = TS_EMBOSSED
        UpdatePreview()
    End Sub

    Private Sub radNonePressed_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles radNonePressed.CheckedChanged
        If Not m_blnInitDone Then Exit Sub
        If radEngravedPressed.Checked Then m_labelDown.Style = TS_ENGRAVED
        If radNonePressed.Checked Then m_labelDown.Style = TS_NONE
        If radEmbossedPressed.Checked Then m_labelDown.Style = TS_EMBOSSED
        UpdatePreview()
    End Sub

    Private Sub radEmbossedPressed_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles radEmbossedPressed.CheckedChanged
        If Not m_blnInitDone Then Exit Sub
        If radEngravedPressed.Checked Then m_labelDown.Style = TS_ENGRAVED
        If radNonePressed.Checked Then m_labelDown.Style = TS_NONE
        If radEmbossedPressed.Checked Then m_labelDown.Style = TS_EMBOSSED
        UpdatePreview()
    End Sub

    Private Sub SetTitle()
        ' Update title
        Me.Text = m_title & " (" & button.ObjectName & ")"
    End Sub

    '- Affiche l'aide correspondant à l'onglet actif
    Private Sub HelpDlg()

        Dim page As TabPage
        ' Help is chosen by the selected tab. The link tab opens the pressed branch tab's help,
        ' and any other tab opens the kernel's general help.
        page = TabControlGlobal.TabPages.Item(TabControlGlobal.SelectedIndex)

        If page Is TabGeneral Then
            Call lmObjTabGeneral.Help()
        ElseIf page Is TabAction Then
            Call LmTabAction.Help()
        ElseIf page Is TabLink Then
            Call lmTabBranchPressed.Help()
        Else
            Call m_kernel.Help(25) ' Bouton-Propriétés graphiques
        End If

    End Sub

    'Initialise l'aide
    Private Sub ButHelp_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles ButHelp.Click
        Call HelpDlg()
    End Sub

    'Affiche l'aide
    Private Sub FormButton_HelpRequested(ByVal sender As Object, ByVal hlpevent As System.Windows.Forms.HelpEventArgs) Handles MyBase.HelpRequested

        Call HelpDlg()

    End Sub

    Protected Overrides Function ProcessDialogKey(ByVal keyData As System.Windows.Forms.Keys) As Boolean
        'Appeler l'action du bouton d'annulation si on appuie sur la touche Esc
        If (keyData = Keys.Escape) Then
            ' Escape closes with Cancel without running ButCancel_Click, so as with the Cancel
            ' button, nothing is undone.
            Me.DialogResult = System.Windows.Forms.DialogResult.Cancel
            Me.Close()
            Return True
            'Appeler l'action du bouton standard si on appuie sur la touche Enter
        ElseIf (keyData = Keys.Enter) Then
            ' Focus moves to OK first, as a click does, so the box left behind is validated; a
            ' refused value keeps the dialog open.
            If Not ButOk.Focus() Then Return True
            Me.DialogResult = System.Windows.Forms.DialogResult.OK
            ' The OK handler is called directly, so the action tab is committed just as with a
            ' mouse click.
            ButOk_Click(Nothing, Nothing)
            Me.Close()
            Return True

        End If

        ' Other keys keep the default dialog-key handling, such as Tab navigation.
        Return MyBase.ProcessDialogKey(keyData)

    End Function

End Class
