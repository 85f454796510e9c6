' A tab for editing one branch's link target, sound and delay. SetBranch loads the branch and
' fills the text boxes, and each button then writes its change straight into the branch while
' updating the matching text box. SetKernel must be called before any handler that uses m_kernel,
' such as the URL dialog, the file pickers, the sound library, new page and help. Handlers that
' replace the link call ResetBranch first, so the gadget, window and close settings go back to
' defaults before the new LinkTo is stored.
Option Strict Off
Option Explicit On
Public Class LMTabBranch
    'Local variable to hold object pointer
    Dim m_branch As LMHypKernelWrp5.CLMBranch
    Dim m_kernel As LMHypKernelWrp5.CLMKernel
    ''' <summary>
    ''' Supplies the localized title and prompt text for the e-mail input box.
    ''' </summary>
    Dim ResMan As New System.Resources.ResourceManager("LMWebCreatorKernelRes5.strings", Me.GetType().Assembly)
    ''' <summary>
    ''' Shared by the sound and page pickers; each handler gives it the current kernel just before
    ''' using it.
    ''' </summary>
    Dim OpenFile As New ClassOpenFile

	Public Sub New()
		MyBase.New()

		'This call is required by the Windows Form Designer.
		InitializeComponent()

		'Add any initialization after the InitializeComponent() call

	End Sub

    Sub SetBranch(ByVal newBranch As LMHypKernelWrp5.CLMBranch)
        m_branch = newBranch
        FillControls()
    End Sub
    Sub SetKernel(ByVal newKernel As LMHypKernelWrp5.CLMKernel)
        m_kernel = newKernel
    End Sub
    Private Sub FillControls()
        txtSoundName.Text = m_branch.SoundName
        txtDelay.Text = m_branch.delay
        With m_branch
            ' An empty link leaves txtLink and butLinkParam as they are; the sound and delay have
            ' already been shown.
            If Len(.LinkTo) = 0 Then Exit Sub
            ' Prefixes are compared without regard to case; a recognised scheme only copies the
            ' link and does not enable butLinkParam.
            If UCase(Mid(.LinkTo, 1, 6)) = "MAILTO" Then txtLink.Text = .LinkTo
            If UCase(Mid(.LinkTo, 1, 11)) = "JAVASCRIPT:" Then txtLink.Text = .LinkTo
            If UCase(Mid(.LinkTo, 1, 7)) = "HTTP://" Then txtLink.Text = .LinkTo
            If UCase(Mid(.LinkTo, 1, 8)) = "HTTPS://" Then txtLink.Text = .LinkTo
            If UCase(Mid(.LinkTo, 1, 6)) = "FTP://" Then txtLink.Text = .LinkTo
            ' The last three characters: "home.pag" gives "PAG"; a shorter link is taken whole.
            If UCase(Strings.Right(.LinkTo, 3)) = "PAG" Then txtLink.Text = .LinkTo
            ' Program targets such as "tool.exe" (last three characters "EXE") also enable the
            ' parameter button.
            If UCase(Strings.Right(.LinkTo, 3)) = "EXE" Then txtLink.Text = .LinkTo : butLinkParam.Enabled = True
            If UCase(Strings.Right(.LinkTo, 3)) = "COM" Then txtLink.Text = .LinkTo : butLinkParam.Enabled = True
            ' A link matched by none of the tests above is still shown, and the parameter button
            ' is enabled for it.
            If txtLink.Text = "" Then txtLink.Text = .LinkTo : butLinkParam.Enabled = True
        End With
    End Sub
    Private Sub butURL_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles butURL.Click
        Dim frmTemp As New FormURL
        frmTemp.m_kernel = m_kernel
        ' The dialog gets both the kernel and the branch; its URL is copied back only when OK was
        ' pressed, so cancelling keeps the current link.
        frmTemp.SetBranch(m_branch)
        frmTemp.ShowDialog(Me)
        If frmTemp.blnOkPressed = True Then
            txtLink.Text = frmTemp.txtURL.Text
            butLinkParam.Enabled = False
        End If
    End Sub
    Private Sub butEmail_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles butEmail.Click
        Dim strActualEmail As String = ""
        ' For "mailto:someone", Mid from position 8 skips the seven characters of "mailto:" and
        ' prefills "someone".
        If UCase(Mid(txtLink.Text, 1, 6)) = "MAILTO" Then
            strActualEmail = Mid(txtLink.Text, 8)
        End If

        Dim strTitle As Object = ResMan.GetString("RES_EmailTitle")
        Dim strMsg As Object = ResMan.GetString("RES_EmailText")
        strActualEmail = InputBox(strMsg, strTitle, strActualEmail)


        ' An empty answer, including a cancelled input box, leaves the branch unchanged.
        If strActualEmail = "" Then Exit Sub
        ResetBranch()
        txtLink.Text = "mailto:" & strActualEmail
        m_branch.LinkTo = txtLink.Text
        butLinkParam.Enabled = False
    End Sub
    Private Sub butSoundFromFile_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles butSoundFromFile.Click
        OpenFile.m_kernel = m_kernel
        txtSoundName.Text = OpenFile.GetSoundFile(Me, txtSoundName.Text, True)
        m_branch.SoundName = txtSoundName.Text
    End Sub
    Private Sub butDelSound_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles butDelSound.Click
        txtSoundName.Text = ""
        m_branch.SoundName = ""
    End Sub
    Private Sub txtSoundName_TextChanged() Handles txtSoundName.TextChanged
        ' This runs after every change to the text, so the delete button follows both loaded and
        ' picked sounds.
        If txtSoundName.Text = "" Then
            butDelSound.Enabled = False
        Else
            butDelSound.Enabled = True
        End If
    End Sub

    Private Sub butExistingPage_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles butExistingPage.Click
        Dim strTemp As String = txtLink.Text
        OpenFile.m_kernel = m_kernel
        strTemp = OpenFile.GetLinkFile(Me, strTemp, True)
        If strTemp <> "" Then
            ResetBranch()
            txtLink.Text = strTemp
            m_branch.LinkTo = strTemp
            ' For "index.pag" (length 9), Mid from position 7 gives "pag", so the parameter button
            ' stays disabled for pages.
            If UCase(Mid(strTemp, Len(strTemp) - 2)) <> "PAG" Then
                butLinkParam.Enabled = True
            Else
                butLinkParam.Enabled = False
            End If
        End If
    End Sub
    ''' <summary>
    ''' Clears the link and returns its related settings to defaults; callers set the new LinkTo
    ''' afterwards.
    ''' </summary>
    Private Sub ResetBranch()
        m_branch.LinkTo = ""
        m_branch.GadgetID = 0
        m_branch.BrowserOpenInNewWindow = 0
        m_branch.CmdShow = VBHelpers.SW_NORMAL
        m_branch.IsProgDependant = 0
        m_branch.IsCloseApp = 0
    End Sub
    Private Sub butDelLink_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles butDelLink.Click
        txtLink.Text = ""
        ResetBranch()
        butLinkParam.Enabled = False
    End Sub
    Private Sub txtLink_TextChanged() Handles txtLink.TextChanged
        If txtLink.Text = "" Then
            butDelLink.Enabled = False
        Else
            butDelLink.Enabled = True
        End If
    End Sub

    Private Sub butSoundFromLib_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles butSoundFromLib.Click
        Dim sPath As String
        ' The chosen path comes back in sPath and replaces the branch's sound.
        m_kernel.ChooseSoundFromTemplate(Me.Handle.ToInt32, sPath)
        txtSoundName.Text = sPath
        m_branch.SoundName = sPath
    End Sub

    Private Sub butLinkParam_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles butLinkParam.Click
        Dim frm As New FormBranchParam
        frm.SetBranch(m_branch)
        frm.ShowDialog(Me)
    End Sub

    Private Sub butNewPage_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles butNewPage.Click
        Dim path As String
        Dim retval As Integer
        ' A nonzero result means a page was created and its path is in path; zero leaves the link
        ' untouched.
        retval = m_kernel.CreateNewPage(Me.Handle.ToInt32, -1, path)
        If retval <> 0 Then

            ResetBranch()
            txtLink.Text = path
            m_branch.LinkTo = path
            butLinkParam.Enabled = False
        End If

    End Sub

    Private Sub txtDelay_Validating(ByVal sender As Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles txtDelay.Validating
        ' Text that cannot be converted to Single jumps to the handler, which puts the branch's
        ' stored delay back in the box; the branch keeps its last good value and validation is not
        ' cancelled.
        On Error GoTo err_txtDelay_validating
        Dim sngValue As Single
        sngValue = CType(txtDelay.Text, Single)
        m_branch.delay = sngValue
        Exit Sub
err_txtDelay_validating:
        txtDelay.Text = m_branch.delay
    End Sub

    Public Sub Help()
        Const HS_TABBRANCH As Integer = 19

        m_kernel.Help(HS_TABBRANCH)
    End Sub
End Class
