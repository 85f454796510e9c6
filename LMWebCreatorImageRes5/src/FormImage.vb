' A dialog for editing one image object's properties across image, general, action and branch
' tabs, with a live preview. The caller puts the image into m_img; on first activation the form
' gets the kernel from that image, fills every tab from it and paints the preview by letting the
' image draw into a panel's window handle. Image-tab controls write their changes straight into
' m_img as they fire, while the action tab is committed only through OK or Enter. m_blnInitDone
' keeps most change handlers quiet while the tabs are being filled.
Imports LMUtilRes5
Imports LMImageSetup

Public Class FormImage
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Must be assigned by the caller before the form is first activated; OnActivated and every
    ''' Fill routine read from it, and m_kernel is overwritten from it there.
    ''' </summary>
    Public m_img As LMHypImageWRP5.CLMImage
    Public m_kernel As LMHypKernelWrp5.CLMKernel
    Private m_title As String
    Public lang As String
    Public slang As String
    ''' <summary>
    ''' Stays False until OnActivated has filled all tabs, so control events raised by that filling
    ''' are not written back into the image.
    ''' </summary>
    Private m_blnInitDone As Boolean = False
    Private OpenFile As New LMWebCreatorKernelRes5.ClassOpenFile
    ''' <summary>
    ''' Reads the "strings" resources of this assembly; each lookup uses the thread's current UI
    ''' culture, which the language constructor sets.
    ''' </summary>
    Private ResMan As System.Resources.ResourceManager = New System.Resources.ResourceManager("LMWebCreatorImageRes5.strings", Me.GetType().Assembly)

#Region " Windows Form Designer generated code "

    Public Sub New()
        MyBase.New()

        'This call is required by the Windows Form Designer.
        InitializeComponent()

        'Add any initialization after the InitializeComponent() call

    End Sub

    Public Sub New(ByVal lang As String)
        MyBase.New()
        ' The cultures are set before InitializeComponent so localized designer resources load in
        ' the requested language; the change applies to the whole current thread, so later ResMan
        ' lookups follow it too.
        System.Threading.Thread.CurrentThread.CurrentCulture = New System.Globalization.CultureInfo(lang)
        System.Threading.Thread.CurrentThread.CurrentUICulture = New System.Globalization.CultureInfo(lang)

        'This call is required by the Windows Form Designer.
        InitializeComponent()

        'Add any initialization after the InitializeComponent() call
        AddHandler LmTabGeneral1.ObjectNameChanged, AddressOf SetTitle
    End Sub

#End Region

    ''' <summary>
    ''' Image-tab edits are already in m_img, so only the action tab needs to commit its pending
    ''' data before the form closes.
    ''' </summary>
    Private Sub ButOk_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButOk.Click
        LmTabAction.OK()
        Close()
    End Sub

    Private Sub FillActionTab()
        Dim tooltip As LMHypKernelWrp5.CLMToolTip
        Dim EventName() As String
        Dim EventDesc() As String
        ' The tooltip and the event names and descriptions come from the image and are handed,
        ' with the language settings and kernel, to the action tab.
        m_img.GetToolTip(tooltip)
        m_img.GetEventsName(EventName)
        m_img.GetEventsDescription(EventDesc)
        LmTabAction.SetTabActionData(lang, Me.slang, m_kernel, m_img, "", _
                                        True, True, True, tooltip, EventName, EventDesc)
    End Sub

    Private Sub FillGeneralTab()
        Dim lWidth, lheight As Integer
        Dim x, y As Long

        m_img.GetDefaultWH(lWidth, lheight)
        ' The image supplies its default width and height, and the kernel supplies a position for
        ' an object of that size.
        m_kernel.GetDefaultPosition(x, y, lWidth, lheight)
        LmTabGeneral1.SetDefaultSizeAndPos(x, y, lWidth, lheight)
        LmTabGeneral1.SetKernel(m_kernel)
        LmTabGeneral1.SetObjet(m_img, "Img")
    End Sub

    Private Sub FillBranchTab()
        LmTabBranch1.SetKernel(m_kernel)
        Dim locBranch As LMHypKernelWrp5.CLMBranch
        ' The branch tab is always given the image's branch at index 0.
        m_img.GetBranch(0, locBranch)
        LmTabBranch1.SetBranch(locBranch)
    End Sub

    Private Sub FillImageTab()
        Dim lNcolors, lHeight, lWidth, lTime, lSize, lSizeWithCompression, lGlobalCompression As Integer

        ' Panel3 is made to fill Panel2 with scrolling turned off, so the preview drawn into
        ' Panel3 is clipped to the visible area.
        Panel3.Left = 0
        Panel3.Top = 0
        Panel3.Width = Panel2.Width
        Panel3.Height = Panel2.Height
        Panel2.AutoScroll = False

        txtFilename.Text = m_img.Filename
        chkKeepAspect.Checked = m_img.IsAspectRatio
        ' A compression of 0 means the image uses the global rate. The control shows that rate but
        ' stays disabled.
        ' The radio is set first: setting the value writes the rate back as the checked radio says.
        If m_img.Compression = 0 Then
            radPreference.Checked = True
            m_img.GetGlobalCompression(lGlobalCompression)
            nudCompRate.Value = lGlobalCompression
            nudCompRate.Enabled = False
        Else
            radDefineComp.Checked = True
            nudCompRate.Value = m_img.Compression
        End If
        m_img.GetNColors(lNcolors)
        lblNcolors.Text = lNcolors
        m_img.GetWHBitmap(lWidth, lHeight)
        lblHeight.Text = lHeight
        lblWidth.Text = lWidth
        m_img.GetTimeAndSizeInfo(lSize, lSizeWithCompression, lTime)
        lblDownloadTime.Text = lTime & " " & ResMan.GetString("SEC_string")
        ' Bytes are turned into kilobytes with 0.5 added before CInt, e.g. 3000 bytes gives 2.93 +
        ' 0.5 = 3.43, shown as 3 KB, and 2200 bytes gives 2.65, shown as 3 KB.
        lblSize.Text = CInt(lSize / 1024 + 0.5) & " " & ResMan.GetString("KB_string")
        lblSizeWithCompression.Text = CInt(lSizeWithCompression / 1024 + 0.5) & " " & ResMan.GetString("KB_string")
    End Sub

    Private Sub UpdatePreview()
        Panel3.Invalidate()
        Panel3.Update()
    End Sub


    Private Sub txtFilename_TextChanged() Handles txtFilename.TextChanged
        Dim index As Integer
        Dim ext As String = txtFilename.Text
        ' The extension is the text after the last dot, e.g. "photo.gif" gives index 6 and Mid
        ' from 7 yields "gif", which turns the compression panel off; with no dot the index is 0
        ' and the whole text is used.
        index = InStrRev(ext, ".")
        ext = Mid(ext, index + 1, Len(ext) - index)
        PanelCompression.Enabled = True
        If Not (ext Is Nothing) Then
            ext = UCase(ext)
            Select Case ext
                Case "GIF"
                    PanelCompression.Enabled = False
            End Select
        End If
    End Sub

    Protected Overrides Sub OnActivated(ByVal e As System.EventArgs)
        ' Activation happens every time the form regains focus, so the setup below runs only once
        ' per instance.
        If m_blnInitDone = True Then Return
        m_title = Me.Text
        SetTitle()

        ' The kernel has to come from the image before the tabs are filled, because the general,
        ' action and branch tabs and the file dialog all use it.
        m_img.GetKernel(m_kernel)
        OpenFile.m_kernel = m_kernel
        FillImageTab()
        FillGeneralTab()
        FillActionTab()
        FillBranchTab()
        UpdatePreview()
        ' Set only after filling, so the handlers that check it stay silent throughout;
        ' nudCompRate_ValueChanged does not check it, which is why FillImageTab sets the radio
        ' before the value.
        m_blnInitDone = True
    End Sub

    Private Sub btnSelFromLib_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnSelFromLib.Click
        Dim locDefaultSize As Boolean
        ' An empty filename means this is the first picture, so the chosen file's default size is
        ' then also applied to the object's geometry.
        If (m_img.Filename = "") Then
            locDefaultSize = True
        End If
        Dim nbrSel As Byte
        m_img.ChooseFromTemplate(nbrSel)
        ' A count of zero means nothing was picked from the templates, and the tab and preview are
        ' left as they were.
        If nbrSel <> 0 Then
            FillImageTab()
            If (locDefaultSize) Then
                UpdateSizeTabGeneral()
            End If
            UpdatePreview()
        End If
    End Sub

    Private Sub UpdateSizeTabGeneral()
        Dim aX As Long
        Dim aY As Long
        Dim lWidth As Long
        Dim lheight As Long
        ' The default size and position are pushed both to the general tab's display and into the
        ' image's own x, y, w and h, keeping the two in step.
        m_img.GetDefaultWH(lWidth, lheight)
        m_kernel.GetDefaultPosition(aX, aY, lWidth, lheight)
        LmTabGeneral1.ModifyObjectSizeAndPos(aX, aY, lWidth, lheight)
        m_img.x = aX
        m_img.y = aY
        m_img.w = lWidth
        m_img.h = lheight
    End Sub

    Private Sub butFNSelUp_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles butFNSelUp.Click
        Dim locDefaultSize As Boolean
        If (m_img.Filename = "") Then
            locDefaultSize = True
        End If
        ' Assigning the text raises TextChanged first, so the GIF check runs before the filename
        ' is stored on the image.
        txtFilename.Text = OpenFile.GetImageFile(Me, txtFilename.Text, True)
        m_img.Filename = txtFilename.Text
        FillImageTab()
        If (locDefaultSize) Then
            UpdateSizeTabGeneral()
        End If
        UpdatePreview()
    End Sub

    Private Sub butConfigAspect_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles butConfigAspect.Click
        Dim frmAspect As FormImageSetup
        Dim infImg As ImageInfo

        ' The image's display settings are copied into an ImageInfo and handed to the setup dialog
        ' as its only entry.
        infImg = New ImageInfo()
        infImg.Filename = m_img.Filename
        infImg.Proportional = m_img.IsAspectRatio
        infImg.Rotation = m_img.Rotation
        m_img.GetTransColor(infImg.R, infImg.G, infImg.B, infImg.Invisible)
        m_img.GetCropRgn(infImg.cropLeft, infImg.cropTop, infImg.cropRight, infImg.cropBottom)
        infImg.FlipHorz = m_img.FlipHorz
        infImg.FlipVert = m_img.FlipVert
        frmAspect = New FormImageSetup
        ReDim Preserve frmAspect.imgInfo(0)
        ReDim Preserve frmAspect.tabNames(0)
        frmAspect.imgInfo(0) = infImg
        frmAspect.tabNames(0) = ResMan.GetString("RES_TABIMAGE")
        ' Only on OK are the edited values applied to the image, and SetImageAfterConfigure is
        ' called after all of them are set, before the preview is redrawn.
        If frmAspect.ShowDialog(Me) = Windows.Forms.DialogResult.OK Then
            m_img.IsAspectRatio = infImg.Proportional
            m_img.Rotation = infImg.Rotation
            m_img.SetTransColor(infImg.R, infImg.G, infImg.B, infImg.Invisible)
            m_img.SetCropRgn(infImg.cropLeft, infImg.cropTop, infImg.cropRight, infImg.cropBottom)
            m_img.FlipHorz = infImg.FlipHorz
            m_img.FlipVert = infImg.FlipVert
            m_img.SetImageAfterConfigure()
            UpdatePreview()
        End If
        ' A form shown with ShowDialog is not disposed when it closes, so it is disposed here
        ' explicitly.
        frmAspect.Dispose()
    End Sub

    Private Sub chkKeepAspect_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles chkKeepAspect.CheckedChanged
        If m_blnInitDone = False Then Return
        m_img.IsAspectRatio = chkKeepAspect.Checked
        UpdatePreview()
    End Sub

    Private Sub radPreference_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles radPreference.CheckedChanged
        If m_blnInitDone = False Then Return
        ' Switching radios raises CheckedChanged on both buttons; the one being unchecked returns
        ' here.
        If radPreference.Checked = False Then Return
        Dim lGlobalCompression As Integer
        m_img.GetGlobalCompression(lGlobalCompression)
        nudCompRate.Value = lGlobalCompression
        nudCompRate.Enabled = False
        m_img.Compression = 0
    End Sub

    Private Sub radDefineComp_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles radDefineComp.CheckedChanged
        If m_blnInitDone = False Then Return
        If radDefineComp.Checked = False Then Return
        Dim lGlobalCompression As Integer
        m_img.GetGlobalCompression(lGlobalCompression)
        ' The custom rate starts at the global rate; setting Value raises ValueChanged only when
        ' the number actually changes, so the compression is also written directly on the line
        ' after next.
        nudCompRate.Value = lGlobalCompression
        nudCompRate.Enabled = True
        m_img.Compression = lGlobalCompression
    End Sub

    Private Sub TabControl1_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TabControl1.SelectedIndexChanged
        If m_blnInitDone = False Then Return
        ' The action tab is told it has been activated each time it is selected after setup.
        If TabControl1.TabPages(TabControl1.SelectedIndex) Is TabAction Then
            LmTabAction.ActivateForm()
        End If
    End Sub

    Private Sub chkPreview_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles chkPreview.CheckedChanged
        If m_blnInitDone = False Then Return
        UpdatePreview()
    End Sub

    Private Sub Panel3_Paint(ByVal sender As System.Object, ByVal e As System.Windows.Forms.PaintEventArgs) Handles Panel3.Paint
        ' Paint can fire before the caller has set m_img, so nothing is drawn until it exists.
        If m_img Is Nothing Then Return
        If chkPreview.Checked = True Then
            m_img.DrawInWindow(Panel3.Handle)
        End If
    End Sub

    Private Sub nudCompRate_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles nudCompRate.ValueChanged
        Dim lSize As Integer
        Dim lSizeWithCompression As Integer
        Dim lTime As Integer
        ' This handler has no init guard, so it also runs while FillImageTab sets the value; a
        ' checked preference radio stores 0, meaning the global rate, whatever number is shown.
        If m_img Is Nothing Then Return
        If radPreference.Checked Then
            m_img.Compression = 0
        Else
            m_img.Compression = CInt(nudCompRate.Value)
        End If
        m_img.GetTimeAndSizeInfo(lSize, lSizeWithCompression, lTime)
        lblSizeWithCompression.Text = CInt(lSizeWithCompression / 1024 + 0.5) & " " & ResMan.GetString("KB_string")
        lblDownloadTime.Text = lTime & " " & ResMan.GetString("SEC_string")
    End Sub

    Private Sub SetTitle()
        Text = m_title & " (" & m_img.ObjectName & ")"
    End Sub

    Private Sub HelpDlg()
        Dim tab As TabPage = TabControl1.TabPages(TabControl1.SelectedIndex)

        If tab Is TabGeneral Then
            LmTabGeneral1.Help()
        ElseIf tab Is TabAction Then
            LmTabAction.Help()
        ElseIf tab Is TabLink Then
            LmTabBranch1.Help()
        Else
            ' Any tab other than the general, action and link tabs gets the kernel's help with a
            ' fixed topic number.
            m_kernel.Help(26)
        End If
    End Sub

    Private Sub ButHelp_Click(ByVal sender As Object, ByVal e As EventArgs) Handles ButHelp.Click
        HelpDlg()
    End Sub

    Private Sub FormImage_HelpRequested(ByVal sender As System.Object, ByVal hlpevent As System.Windows.Forms.HelpEventArgs) Handles MyBase.HelpRequested
        HelpDlg()
    End Sub

    Protected Overrides Function ProcessDialogKey(ByVal keyData As System.Windows.Forms.Keys) As Boolean
        'handle Escape and Return
        If keyData = System.Windows.Forms.Keys.Escape Then
            ' Escape closes without calling LmTabAction.OK, so pending action-tab data is not
            ' committed.
            DialogResult = Windows.Forms.DialogResult.Cancel
            Close()
            Return True
        ElseIf keyData = System.Windows.Forms.Keys.Enter Then
            ' Focus moves to OK first, as a click does, so the box left behind is validated; a
            ' refused value keeps the dialog open.
            If Not ButOk.Focus() Then Return True
            ' OK is set as the result before the click handler commits the action tab and closes
            ' the form.
            DialogResult = Windows.Forms.DialogResult.OK
            ButOk_Click(Nothing, Nothing)
            Close()
            Return True
        End If

        'Run base class method
        Return MyBase.ProcessDialogKey(keyData)
    End Function
End Class
