' Edits the settings of one page object in a tabbed dialog. On first activation it copies the
' page's title, color, background, border, window states and optional login data into the
' controls, then fills the general, action and branch tabs. OK checks the login fields, has the
' action tab commit, writes everything back to the page and closes with OK; Esc closes with Cancel
' and writes nothing. The page field must be set before the form is first shown, because the
' kernel is fetched from it and every later step uses that kernel.
Option Strict Off
Option Explicit On 
Imports LMWebCreatorKernelRes5.Util
Imports System.Globalization
Imports System.Threading
Imports System.Resources


Public Class FormPage
    Inherits System.Windows.Forms.Form

	Public Sub New()
		MyBase.New()
		
		'This call is required by the Windows Form Designer.
		InitializeComponent()
	End Sub
    ''' <summary>
    ''' Sets both the culture and the UI culture of the calling thread before InitializeComponent,
    ''' so resources read afterwards, including ResMan lookups, use this language. The change
    ''' applies to the whole thread and outlasts the form. A name CultureInfo does not recognize
    ''' throws here.
    ''' </summary>
    Public Sub New(ByVal lang As String)
        MyBase.New()

        'Page language
        Thread.CurrentThread.CurrentCulture = New CultureInfo(lang)
        Thread.CurrentThread.CurrentUICulture = New CultureInfo(lang)

        'This call is required by the Windows Form Designer.
        InitializeComponent()
    End Sub

    Public page As LMHypPageWRP5.CLMPage
    Public m_kernel As LMHypKernelWrp5.CLMKernel
    ''' <summary>
    ''' Activated fires each time the form regains focus, for example after a message box or the
    ''' color chooser closes. This flag lets loading run once, so later activations do not overwrite
    ''' the user's edits.
    ''' </summary>
    Private m_blnInitDone As Boolean = False
    Private OpenFile As New LMWebCreatorKernelRes5.ClassOpenFile
    ''' <summary>
    ''' GetString without a culture argument uses the thread's CurrentUICulture, which the language
    ''' constructor sets.
    ''' </summary>
    Private ResMan As New ResourceManager("LMWebCreatorPageRes5.strings", Me.GetType.Assembly)
    Public lang As String
    Public slang As String

    Protected Overrides Sub OnActivated(ByVal e As System.EventArgs)
        If m_blnInitDone Then Exit Sub

        ' The kernel comes from the page here, so m_kernel is Nothing until the first activation.
        ' That is why the Validating handlers test it. OpenFile is given the same kernel.
        page.GetKernel(m_kernel)
        OpenFile.m_kernel = m_kernel

        txtFilename.Text = page.Filename
        TextTitle.Text = page.CaptionTitle

        Dim bytBlue As Byte
        Dim bytGreen As Byte
        Dim blnFlag As Boolean
        Dim bytRed As Byte
        page.GetColor(bytRed, bytGreen, bytBlue, blnFlag)

        ' FromArgb with three bytes gives an opaque color.
        PanelColor.BackColor = System.Drawing.Color.FromArgb(bytRed, bytGreen, bytBlue)

        ' An empty background file means a plain color background. The group for the other mode is
        ' disabled explicitly, because its radio button may not change state and so may not raise
        ' its own handler.
        If page.BackgroundFile = "" Then
            RadioColor.Checked = True
            PanelGrpBkFile.Enabled = False
        Else
            RadioBkFilename.Checked = True
            PanelGrpColor.Enabled = False
            LmBackgroundFile.Text = page.BackgroundFile
        End If

        ' 0 means no border and 1 means a border. Any other value is shown as a border with
        ' caption and is saved back as 2 on OK, so a stored 3 becomes 2.
        If page.BorderStyle = 0 Then
            RadioNoBorder.Checked = True
        ElseIf page.BorderStyle = 1 Then
            RadioBorder.Checked = True
        Else
            RadioBorderCaption.Checked = True
        End If

        ' Any nonzero value counts as set.
        CheckKeepBack.Checked = page.WindowModalState <> 0
        CheckClosePage.Checked = page.WindowMemoryState <> 0

        ' The login section is loaded and shown only when this option returns exactly 1.
        ' ButOk_Click tests the same condition, so the page's login fields are not touched
        ' otherwise.
        If m_kernel.IsApplicationOptionSet("SHOW_PAGEPASSWORD") = 1 Then
            CheckPassword.Checked = page.IsPassword <> 0
            PanelPassword.Enabled = (page.IsPassword <> 0)
            TextLogin.Text = page.Login
            TextPassword.Text = page.Password
            ' The page stores session time in seconds and the box shows minutes. For example, 1800
            ' shows as "30", and 90 shows as 1.5 written with the current culture's decimal
            ' separator.
            TextSessionTime.Text = CStr(page.TimeSession / 60)
            MainPanelPassword.Visible = True
        End If

        'Fill the general tab
        FillGeneralTab()

        'Fill the action tab
        FillActionTab()

        'Fill branch tab
        FillBranchTab()

        ' Set last, after the tabs are filled, so tab changes raised while filling are ignored by
        ' TabControl1_SelectedIndexChanged.
        m_blnInitDone = True

    End Sub

    ''' <summary>
    ''' Hands the page's tooltip, event names and event descriptions, together with the kernel and
    ''' both languages, to the action tab. That tab commits its data when ButOk_Click calls its OK
    ''' method.
    ''' </summary>
    Private Sub FillActionTab()
        Dim Tooltip As LMHypKernelWrp5.CLMToolTip
        page.GetToolTip(Tooltip)

        Dim EventsName() As String
        page.GetEventsName(EventsName)

        Dim EventsDescription() As String
        page.GetEventsDescription(EventsDescription)

        LmTabAction.SetTabActionData(lang, slang, m_kernel, page, "", True, True, True, Tooltip, EventsName, EventsDescription)
    End Sub

    Private Sub FillGeneralTab()
        Dim h As Integer
        Dim w As Integer

        ' The page's default width and height are given to the general tab at position 0,0.
        page.GetDefaultWH(w, h)
        LmTabGeneral1.SetDefaultSizeAndPos(0, 0, w, h)
        LmTabGeneral1.SetKernel(m_kernel)
        LmTabGeneral1.SetObjet(page, "Page")
        LmTabGeneral1.ChangeForPage()
        LmTabGeneral1.DisableNameEdit()
        LmTabGeneral1.DisableAndCheckInitiallyVisible()

    End Sub

    Private Sub FillBranchTab()

        LmTabBranch1.SetKernel(m_kernel)
        Dim branche As LMHypKernelWrp5.CLMBranch
        ' Only the branch at index 0 is edited.
        page.GetBranch(0, branche)
        LmTabBranch1.SetBranch(branche)

    End Sub

    Private Sub ButOk_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButOk.Click
        ' The action tab commits before the login check below. If that check fails and the dialog
        ' stays open, this commit has still been made.
        LmTabAction.OK()

        ' Or evaluates both comparisons. Either field being empty blocks saving while the password
        ' box is checked.
        If CheckPassword.Checked AndAlso (TextLogin.Text = "" Or TextPassword.Text = "") Then
            MsgBox(ResMan.GetString("RES_LOGINPASSWORD_EMPTY"), MsgBoxStyle.Exclamation, ResMan.GetString("RES_ERROR"))
            Exit Sub
        End If
        page.CaptionTitle = TextTitle.Text
        page.SetColor(PanelColor.BackColor.R, PanelColor.BackColor.G, PanelColor.BackColor.B, 0)

        ' The color is always saved. A file is saved only when file mode is chosen and a name was
        ' entered; otherwise the file is cleared, so the page falls back to its color.
        If RadioBkFilename.Checked And LmBackgroundFile.Text <> "" Then
            page.BackgroundFile = LmBackgroundFile.Text
        Else
            page.BackgroundFile = ""
        End If

        If RadioNoBorder.Checked Then
            page.BorderStyle = 0
        ElseIf RadioBorder.Checked Then
            page.BorderStyle = 1
        Else
            page.BorderStyle = 2
        End If

        ' With Option Strict Off a Boolean is assigned directly. When the property is numeric,
        ' True becomes -1 and False becomes 0, and loading tests <> 0, so both values read back
        ' correctly.
        page.WindowModalState = CheckKeepBack.Checked
        page.WindowMemoryState = CheckClosePage.Checked

        If m_kernel.IsApplicationOptionSet("SHOW_PAGEPASSWORD") = 1 Then
            ' PanelPassword.Enabled follows CheckPassword through CheckPassword_CheckedChanged, so
            ' this stores the check box state.
            page.IsPassword = PanelPassword.Enabled
            page.Login = TextLogin.Text
            page.Password = TextPassword.Text
            ' Minutes back to seconds, for example "30" becomes 1800. CDbl throws on text that is
            ' not a number.
            page.TimeSession = CDbl(TextSessionTime.Text) * 60
        End If

        ' DialogResult is set before Close so the caller sees OK.
        DialogResult = Windows.Forms.DialogResult.OK
        Me.Close()
    End Sub

    Private Sub ButColor_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButColor.Click
        ' The color is rebuilt from the panel's red, green and blue values, giving the chooser an
        ' opaque starting color. Its result replaces the panel color.
        Dim couleur As System.Drawing.Color = System.Drawing.Color.FromArgb(PanelColor.BackColor.R, PanelColor.BackColor.G, PanelColor.BackColor.B)
        couleur = (New LMWebCreatorKernelRes5.Util).ChooseColor(m_kernel, Me, couleur)
        PanelColor.BackColor = couleur

    End Sub

    Private Sub TabControl1_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles TabControl1.SelectedIndexChanged
        If Not m_blnInitDone Then Exit Sub

        ' The action tab is told each time it becomes the selected page.
        If TabControl1.TabPages(TabControl1.SelectedIndex) Is TabAction Then
            LmTabAction.ActivateForm()
        End If
    End Sub

    Private Sub btnSelFromLib_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnSelFromLib.Click
        Dim imgfile As String
        ' The chosen path comes back by reference. An empty result, such as when nothing is
        ' picked, keeps the current text.
        m_kernel.ChooseImageFromTemplate(Me.Handle, imgfile)
        If imgfile <> "" Then LmBackgroundFile.Text = imgfile
    End Sub

    Private Sub butFNSelUp_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles butFNSelUp.Click
        ' The current name is passed in, and the returned name replaces it.
        LmBackgroundFile.Text = OpenFile.GetImageFile(Me, LmBackgroundFile.Text, True)
    End Sub

    Private Sub RadioColor_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RadioColor.CheckedChanged
        PanelGrpColor.Enabled = RadioColor.Checked
    End Sub

    Private Sub RadioBkFilename_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RadioBkFilename.CheckedChanged
        PanelGrpBkFile.Enabled = RadioBkFilename.Checked
    End Sub

    ''' <summary>
    ''' Rejects an empty login or one that IsObjectNameValid refuses. Choosing Cancel in the prompt
    ''' undoes the box's last edit, while OK sets e.Cancel so the focus stays in the box. Both cases
    ''' show the same message key.
    ''' </summary>
    Private Sub TextLogin_Validating(ByVal sender As Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles TextLogin.Validating
        If m_kernel Is Nothing Then Exit Sub

        Dim rep As Integer
        If TextLogin.Text = "" Then
            rep = MsgBox(ResMan.GetString("RES_GENERAL_BAD_JAVASCRIPT_NAME"), MsgBoxStyle.Exclamation + MsgBoxStyle.OKCancel, ResMan.GetString("RES_ERROR"))
            If rep = MsgBoxResult.Cancel Then
                TextLogin.Undo()
            Else
                e.Cancel = True
            End If
            Exit Sub
        End If

        If Not (New LMWebCreatorKernelRes5.VBHelpers).IsObjectNameValid(m_kernel, TextLogin.Text) Then
            rep = MsgBox(ResMan.GetString("RES_GENERAL_BAD_JAVASCRIPT_NAME"), MsgBoxStyle.Exclamation + MsgBoxStyle.OKCancel, ResMan.GetString("RES_ERROR"))
            If rep = MsgBoxResult.Cancel Then
                TextLogin.Undo()
            Else
                e.Cancel = True
            End If
        End If
    End Sub

    ''' <summary>
    ''' Applies the same rules and prompts as the login box, to the password text.
    ''' </summary>
    Private Sub TextPassword_Validating(ByVal sender As Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles TextPassword.Validating
        If m_kernel Is Nothing Then Exit Sub

        Dim rep As Integer
        If TextPassword.Text = "" Then
            rep = MsgBox(ResMan.GetString("RES_GENERAL_BAD_JAVASCRIPT_NAME"), MsgBoxStyle.Exclamation + MsgBoxStyle.OKCancel, ResMan.GetString("RES_ERROR"))
            If rep = MsgBoxResult.Cancel Then
                TextPassword.Undo()
            Else
                e.Cancel = True
            End If
            Exit Sub
        End If

        If Not (New LMWebCreatorKernelRes5.VBHelpers).IsObjectNameValid(m_kernel, TextPassword.Text) Then
            rep = MsgBox(ResMan.GetString("RES_GENERAL_BAD_JAVASCRIPT_NAME"), MsgBoxStyle.Exclamation + MsgBoxStyle.OKCancel, ResMan.GetString("RES_ERROR"))
            If rep = MsgBoxResult.Cancel Then
                TextPassword.Undo()
            Else
                e.Cancel = True
            End If
        End If
    End Sub

    Private Sub TextSessionTime_Validating(ByVal sender As Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles TextSessionTime.Validating
        Dim minutes As Object
        ' Any conversion error jumps to the label, so text such as "abc" or an empty box is
        ' refused. The converted value is only a test and is not kept.
        On Error GoTo BAD_TEXT_SESSION_TIME
        minutes = CInt(TextSessionTime.Text)
        Exit Sub
BAD_TEXT_SESSION_TIME:
        ' Cancel restores the previous text by undoing the last edit. OK keeps the focus in the
        ' box until the user enters a valid value.
        Dim rep As Integer = MsgBox(ResMan.GetString("RES_GENERAL_BAD_SESSIONTIME"), MsgBoxStyle.Exclamation + MsgBoxStyle.OKCancel, ResMan.GetString("RES_ERROR"))
        If rep = MsgBoxResult.Cancel Then
            TextSessionTime.Undo()
        Else
            e.Cancel = True
        End If
    End Sub

    ''' <summary>
    ''' Mono validates the boxes when the form closes; like .NET, it leaves alone those that cannot
    ''' be reached, hidden or disabled.
    ''' </summary>
    Public Overrides Function ValidateChildren() As Boolean
        Return ValidateChildren(ValidationConstraints.Selectable Or ValidationConstraints.Enabled Or ValidationConstraints.Visible)
    End Function

    Private Sub CheckPassword_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckPassword.CheckedChanged
        PanelPassword.Enabled = CheckPassword.Checked
    End Sub

    ''' <summary>
    ''' Opens the help of the selected tab's control. Any other tab falls back to the kernel's help
    ''' topic 23.
    ''' </summary>
    Private Sub HelpDlg()
        Dim TabPage As System.Windows.Forms.TabPage = TabControl1.TabPages.Item(TabControl1.SelectedIndex)
        If TabPage Is TabGeneral Then
            LmTabGeneral1.Help()
        ElseIf TabPage Is TabAction Then
            LmTabAction.Help()
        ElseIf TabPage Is TabBranch Then
            LmTabBranch1.Help()
        Else
            m_kernel.Help(23)
        End If

    End Sub

    Private Sub ButHelp_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButHelp.Click
        HelpDlg()
    End Sub

    ''' <summary>
    ''' F1 reaches the same tab-dependent help as the Help button.
    ''' </summary>
    Private Sub FormPage_HelpRequested(ByVal sender As Object, ByVal hlpevent As System.Windows.Forms.HelpEventArgs) Handles MyBase.HelpRequested
        HelpDlg()
    End Sub

    ''' <summary>
    ''' Esc cancels and Enter runs the OK handler. Returning True stops further handling of the key.
    ''' Enter first moves the focus to OK, as a click does, so the box left behind is validated; a
    ''' box that refuses its text keeps the focus and leaves the dialog open.
    ''' </summary>
    Protected Overrides Function ProcessDialogKey(ByVal keyData As Keys) As Boolean
        ' if ESC
        If keyData = Keys.Escape Then
            'Close the form
            DialogResult = Windows.Forms.DialogResult.Cancel
            Me.Close()
            Return True
        End If

        ' if ENTER
        If keyData = Keys.Enter Then
            'Close the form
            If ButOk.Focus() Then ButOk_Click(Nothing, Nothing)
            Return True
        End If

        ' Every key other than Esc and Enter, such as Tab or the arrow keys, keeps the form's
        ' default handling.
        Return MyBase.ProcessDialogKey(keyData)
    End Function

End Class
