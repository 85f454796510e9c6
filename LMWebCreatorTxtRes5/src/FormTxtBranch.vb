Option Strict Off
Option Explicit On
Imports LMWebCreatorKernelRes5
Imports LMHypKernelWrp5
Imports LMHypTxtWRP5
Imports System.Resources.ResourceManager
Imports System.Globalization.CultureInfo
Imports System.Resources.ResXResourceWriter
Imports LMWebCreatorKernelRes5.Util
Imports System.Windows.Forms

Public Class FormTxtBranch
    Inherits System.Windows.Forms.Form
    Private KernelUtil As New Util
    ''' <summary>
    ''' The caller must set m_txtbranch, m_branch, m_txt, m_currentname, m_lang, m_slang and
    ''' m_tooltip before the form is first activated. m_kernel is filled from m_branch in
    ''' OnActivated.
    ''' </summary>
    Public m_txtbranch As CLMTxtBranch
    Public m_branch As CLMBranch
    Public m_currentname As String
    Public m_kernel As CLMKernel
    Public m_txt As CLMTxt
    Public m_tooltip As CLMToolTip
    Public m_lang As String
    Public m_slang As String
    ' Is the dialog performing other LMBranch Mutators ?
    Public m_IsDoingSomething As Boolean

    ' =====================================================================
    ' >>  ANY CHANGES HERE MUST BE REPLICATED IN FormSupp.frm
    Dim ResMan As New System.Resources.ResourceManager("LMWebCreatorTxtRes5.strings", Me.GetType().Assembly)
    ' =====================================================================
    Private m_blnInitDone As Boolean = False


    ' ask structure to perform its ok routines
    ' then collects the field info so it can
    ' assign it to the current object (LMCurBranch)
    Private Sub ButOk_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButOk.Click
        ' When the branch already has a LinkTo, this stays True. Otherwise the action tab decides.
        m_IsDoingSomething = True
        ' are we done with updata?
        If m_branch.LinkTo = "" Then
            ' No... Update another page
            m_IsDoingSomething = LmTabAction.IsDoingSomething()
        End If

        ' If form is shown modeless (ie as part of DHTML translation, we must apply changes as
        ' soon as the user clicks OK/Apply)
        LmTabAction.OK()

        ' Text specific --- 
        m_txtbranch.SetDataActiveLink( _
              CheckALink.Checked, _
              PanelALinkColor.BackColor.R, _
              PanelALinkColor.BackColor.G, _
              PanelALinkColor.BackColor.B, _
              CheckAStrike.Checked, _
              CheckAUnderline.Checked, _
              PanelALinkBKColor.BackColor.R, _
              PanelALinkBKColor.BackColor.G, _
              PanelALinkBKColor.BackColor.B, _
              CheckATransBKColor.Checked)

        ' These values are read back from the panels' BackColor, so each panel is the only store
        ' of the chosen colour until this point.
        m_txtbranch.SetDataVisitedLink( _
              CheckVLink.Checked, _
              PanelVLinkColor.BackColor.R, _
              PanelVLinkColor.BackColor.G, _
              PanelVLinkColor.BackColor.B, _
              CheckVStrike.Checked, _
              CheckVUnderline.Checked, _
              PanelVLinkBKColor.BackColor.R, _
              PanelVLinkBKColor.BackColor.G, _
              PanelVLinkBKColor.BackColor.B, _
              CheckVTransBKColor.Checked)


        ' When this runs from ProcessDialogKey, the form is closed here and Close is called again
        ' there.
        Me.Close()
    End Sub

    Private Sub FillActionTab()
        ' fill structure
        Dim EventsNames() As String
        Dim EventsDescription() As String

        ' get the event list from the branch object
        m_txtbranch.GetEventsName(EventsNames)
        m_txtbranch.GetEventsDescription(EventsDescription)
        LmTabAction.SetTabActionData(m_lang, m_slang, m_kernel, m_txt, m_txtbranch.BranchName, False, True, True, m_tooltip, EventsNames, EventsDescription)


        m_txt.ObjectName = m_currentname
        LmTabAction.ActivateForm()
    End Sub

    Private Sub FillBranchTab()
        LmTabBranch1.SetKernel(m_kernel)
        LmTabBranch1.SetBranch(m_branch)

    End Sub

    Private Sub FillHyperTextProperties()

        Dim Red, Green, Blue As Integer
        Dim TransBKColor As Integer
        Dim RedLi As Integer
        Dim GreenLi As Integer
        Dim BlueLi As Integer

        ' Set up the controls on the screen
        m_txt.GetDocumentBackgroundColor(Red, Green, Blue, TransBKColor)

        ' Get data from the branch object
        m_txtbranch.GetDataActiveLink(CheckALink.Checked, RedLi, GreenLi, BlueLi, CheckAStrike.Checked, CheckAUnderline.Checked,  _
                                       Red, Green, Blue, CheckATransBKColor.Checked)
        ' FromArgb throws ArgumentException if any component is outside 0 to 255. The resulting
        ' colour is always opaque (alpha 255).
        PanelALinkColor.BackColor = Color.FromArgb(RedLi, GreenLi, BlueLi)
        PanelALinkBKColor.BackColor = Color.FromArgb(Red, Green, Blue)

        ' Get data from the branch object
        m_txtbranch.GetDataVisitedLink(CheckVLink.Checked, RedLi, GreenLi, BlueLi, CheckVStrike.Checked, CheckVUnderline.Checked,  _
                                       Red, Green, Blue, CheckVTransBKColor.Checked)
        PanelVLinkColor.BackColor = Color.FromArgb(RedLi, GreenLi, BlueLi)
        PanelVLinkBKColor.BackColor = Color.FromArgb(Red, Green, Blue)


        ' The panels are set directly because CheckedChanged does not fire when the loaded flag
        ' equals the checkbox's current state.
        PanelALink.Enabled = CheckALink.Checked
        PanelVLink.Enabled = CheckVLink.Checked

        UpdateSampleALinkVisibleState(PanelALink.Enabled)
        UpdateSampleVLinkVisibleState(PanelVLink.Enabled)

    End Sub

    Private Sub UpdateALinkPreview()
        Dim mycolor As Color
        Dim red As Integer
        Dim fIsTransparent As Boolean
        Dim green As Integer
        Dim blue As Integer

        m_txt.GetDocumentBackgroundColor(red, green, blue, fIsTransparent)

        ' Compute background color
        If fIsTransparent = False Then
            ' The preview panel takes the document background. The link's own background is drawn
            ' over it by DrawSetupLinkWindow in the Paint handler.
            mycolor = Color.FromArgb(red, green, blue)
        Else
            mycolor = Color.Transparent
        End If
        ' Erase the sample
        PanelALinkPreview.Invalidate()

        ' Compute A LInk background color
        PanelALinkPreview.BackColor = mycolor

        ' show it
        PanelALinkPreview.Update()

    End Sub

    Private Sub UpdateVLinkPreview()
        Dim mycolor As Color
        Dim red As Integer
        Dim fIsTransparent As Boolean
        Dim green As Integer
        Dim blue As Integer

        m_txt.GetDocumentBackgroundColor(red, green, blue, fIsTransparent)

        ' Compute background color
        If fIsTransparent = False Then
            mycolor = Color.FromArgb(red, green, blue)
        Else
            mycolor = Color.Transparent
        End If
        ' Erase the sample
        PanelVLinkPreview.Invalidate()

        ' Compute V Link background color
        PanelVLinkPreview.BackColor = mycolor

        ' show it
        PanelVLinkPreview.Update()

    End Sub

    ''' <summary>
    ''' state is untyped under Option Strict Off and is converted to Boolean on assignment.
    ''' </summary>
    Private Sub UpdateSampleALinkVisibleState(ByVal state)
        PanelALinkPreview.Visible = state
    End Sub

    Private Sub UpdateSampleVLinkVisibleState(ByVal state)
        PanelVLinkPreview.Visible = state
    End Sub

    Public Sub New()
        MyBase.New()

        'This call is required by the Windows Form Designer.
        InitializeComponent()

        'Add any initialization after the InitializeComponent() call

    End Sub

    '*******************************************************************
    ' Description:
    '   Constructor for the class.
    ' Parameters:
    '
    '********************************************************************
    Public Sub New(ByVal lang As String)
        MyBase.New()
        ' This changes the culture for the whole calling thread, not only this dialog. It is set
        ' before InitializeComponent so resources loaded there use it. An unknown culture name
        ' makes CultureInfo throw.
        System.Threading.Thread.CurrentThread.CurrentCulture = New System.Globalization.CultureInfo(lang)
        System.Threading.Thread.CurrentThread.CurrentUICulture = New System.Globalization.CultureInfo(lang)
        ' This call is required by the Windows Form Designer.
        InitializeComponent()

        ' Add any initialization after the InitializeComponent() call

    End Sub

    ''' <summary>
    ''' Activation happens every time the form regains focus. The fill runs once, on the first
    ''' activation, so returning to the dialog does not reload the controls over the user's edits.
    ''' </summary>
    Protected Overrides Sub OnActivated(ByVal e As System.EventArgs)
        ' Has the dialog been initialized yet ?
        If m_blnInitDone = True Then Exit Sub
        m_branch.GetKernel(m_kernel)

        FillActionTab()
        FillBranchTab()
        ' FillHyperTextProperties changes CheckVLink.Checked, which raises
        ' CheckVLink_CheckedChanged. m_blnInitDone is still False at that point, so the handler
        ' does not replace the values just loaded from the branch with defaults. The flag must
        ' only be set after this call.
        FillHyperTextProperties()

        ' --- set init flag
        m_blnInitDone = True
    End Sub

    '*******************************************************************************
    ' Description:
    '   Enables / disables the active link group
    ' Parameters:
    '       None
    ' Returns:
    '       None
    '********************************************************************************
    Private Sub CheckALink_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckALink.CheckedChanged
        ' Unlike the visited link, ticking the active link box only re-enables the group and keeps
        ' its current colours.
        PanelALink.Enabled = CheckALink.Checked
        UpdateSampleALinkVisibleState(PanelALink.Enabled)
    End Sub

    '*******************************************************************************
    ' Description:
    '   Enables / disables the visited link group
    ' Parameters:
    '       None
    ' Returns:
    '       None
    '********************************************************************************
    Private Sub CheckVLink_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckVLink.CheckedChanged
        Dim Red, Green, Blue As Integer
        Dim RedLi As Integer
        Dim GreenLi As Integer
        Dim BlueLi As Integer

        PanelVLink.Enabled = CheckVLink.Checked
        ' Defaults are fetched only after initialisation, when the user ticks the visited link
        ' box. While the form is being filled, the values come from the branch.
        If PanelVLink.Enabled = True And m_blnInitDone = True Then
            ' retrieve a new copy
            m_txtbranch.GetDataDefaultVisitedLink(m_txt, RedLi, GreenLi, BlueLi, CheckVStrike.Checked, CheckVUnderline.Checked, _
                                                  Red, Green, Blue, CheckVTransBKColor.Checked)

            ' fill the new data now
            PanelVLinkColor.BackColor = Color.FromArgb(RedLi, GreenLi, BlueLi)
            PanelVLinkBKColor.BackColor = Color.FromArgb(Red, Green, Blue)
        End If
        UpdateSampleVLinkVisibleState(PanelVLink.Enabled)
    End Sub

    Private Sub ButVLinkColor_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButVLinkColor.Click
        Dim MyColor As Color

        ' Rebuilding from R, G and B hands ChooseColor a plain opaque colour, without alpha or a
        ' named-colour identity.
        MyColor = Color.FromArgb(PanelVLinkColor.BackColor.R, PanelVLinkColor.BackColor.G, PanelVLinkColor.BackColor.B)
        MyColor = KernelUtil.ChooseColor(m_kernel, Me, MyColor)

        ' Update the color on the screen
        PanelVLinkColor.BackColor = MyColor

        ' Update the ORTHO
        UpdateVLinkPreview()

    End Sub

    Private Sub ButVLinkBKColor_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButVLinkBKColor.Click
        Dim MyColor As Color

        MyColor = Color.FromArgb(PanelVLinkBKColor.BackColor.R, PanelVLinkBKColor.BackColor.G, PanelVLinkBKColor.BackColor.B)
        MyColor = KernelUtil.ChooseColor(m_kernel, Me, MyColor)

        ' Update the color on the screen
        PanelVLinkBKColor.BackColor = MyColor

        ' Update the ORTHO
        UpdateVLinkPreview()

    End Sub

    Private Sub ButALinkColor_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButALinkColor.Click
        Dim MyColor As Color

        MyColor = Color.FromArgb(PanelALinkColor.BackColor.R, PanelALinkColor.BackColor.G, PanelALinkColor.BackColor.B)
        MyColor = KernelUtil.ChooseColor(m_kernel, Me, MyColor)

        ' Update the color on the screen
        PanelALinkColor.BackColor = MyColor

        ' Update the ORTHO
        UpdateALinkPreview()

    End Sub

    Private Sub ButALinkBKColor_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButALinkBKColor.Click
        Dim MyColor As Color

        MyColor = Color.FromArgb(PanelALinkBKColor.BackColor.R, PanelALinkBKColor.BackColor.G, PanelALinkBKColor.BackColor.B)
        MyColor = KernelUtil.ChooseColor(m_kernel, Me, MyColor)

        ' Update the color on the screen
        PanelALinkBKColor.BackColor = MyColor

        ' Update the ORTHO
        UpdateALinkPreview()

    End Sub

    '*******************************************************************************
    ' Description:
    '   Handles the striked out check box on the front page
    ' Parameters:
    '       None
    ' Returns:
    '       None
    '********************************************************************************
    Private Sub CheckAStrike_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckAStrike.CheckedChanged
        UpdateALinkPreview()
    End Sub

    '*******************************************************************************
    ' Description:
    '   Handles the underline check box on the front page
    ' Parameters:
    '       None
    ' Returns:
    '       None
    '********************************************************************************
    Private Sub CheckAUnderline_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckAUnderline.CheckedChanged
        UpdateALinkPreview()
    End Sub

    '*******************************************************************************
    ' Description:
    '   Handles the transparent background check box on the front page
    ' Parameters:
    '       None
    ' Returns:
    '       None
    '********************************************************************************
    Private Sub CheckATransBKColor_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckATransBKColor.CheckedChanged
        UpdateALinkPreview()
    End Sub

    '*******************************************************************************
    ' Description:
    '   Handles painting the active link area
    ' Parameters:
    '       None
    ' Returns:
    '       None
    '********************************************************************************
    Private Sub PanelALinkPreview_Paint(ByVal sender As Object, ByVal e As System.Windows.Forms.PaintEventArgs) Handles PanelALinkPreview.Paint
        ' Tell LMHyp to paint this link
        m_txtbranch.DrawSetupLinkWindow(m_txt, PanelALinkPreview.Handle, PanelALinkColor.BackColor.R, PanelALinkColor.BackColor.G, PanelALinkColor.BackColor.B, CheckAStrike.Checked, CheckAUnderline.Checked, PanelALinkBKColor.BackColor.R, PanelALinkBKColor.BackColor.G, PanelALinkBKColor.BackColor.B, CheckATransBKColor.Checked)
    End Sub


    Private Sub CheckVStrike_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckVStrike.CheckedChanged
        UpdateVLinkPreview()
    End Sub

    Private Sub CheckVUnderline_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckVUnderline.CheckedChanged
        UpdateVLinkPreview()
    End Sub

    Private Sub CheckVTransBKColor_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckVTransBKColor.CheckedChanged
        UpdateVLinkPreview()
    End Sub


    '*******************************************************************************
    ' Description:
    '   Handles painting the visited link area
    ' Parameters:
    '       None
    ' Returns:
    '       None
    '********************************************************************************
    Private Sub PanelVLinkPreview_Paint(ByVal sender As Object, ByVal e As System.Windows.Forms.PaintEventArgs) Handles PanelVLinkPreview.Paint
        ' Tell LMHyp to paint this link
        m_txtbranch.DrawSetupLinkWindow(m_txt, PanelVLinkPreview.Handle, PanelVLinkColor.BackColor.R, PanelVLinkColor.BackColor.G, PanelVLinkColor.BackColor.B, CheckVStrike.Checked, CheckVUnderline.Checked, PanelVLinkBKColor.BackColor.R, PanelVLinkBKColor.BackColor.G, PanelVLinkBKColor.BackColor.B, CheckVTransBKColor.Checked)
    End Sub

    Private Sub HelpDlg()
        Dim current_page As TabPage

        ' The Action tab has its own help. Every other tab uses kernel help topic 19.
        current_page = TabControl1.TabPages.Item(TabControl1.SelectedIndex)
        If current_page Is TabAction Then
            LmTabAction.Help()
        Else
            m_kernel.Help(19)
        End If

    End Sub

    Private Sub ButHelp_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButHelp.Click
        HelpDlg()
    End Sub

    Private Sub FormTxtBranch_HelpRequested(ByVal sender As System.Object, ByVal hlpevent As System.Windows.Forms.HelpEventArgs) Handles MyBase.HelpRequested
        HelpDlg()
    End Sub

    Protected Overrides Function ProcessDialogKey(ByVal keyData As System.Windows.Forms.Keys) As Boolean
        Dim retval As Boolean
        retval = False

        ' keyData includes modifier keys, so Shift+Enter or Ctrl+Escape do not match here and go
        ' to the base handler. Plain Enter and Escape are taken here, before the focused control
        ' sees them.
        If keyData = Keys.Escape Then
            Me.DialogResult = System.Windows.Forms.DialogResult.Cancel
            Me.Close()
            retval = True
        ElseIf keyData = Keys.Enter Then
            ' Focus moves to OK first, as a click does, so the box left behind is validated; a
            ' refused value keeps the dialog open.
            If Not ButOk.Focus() Then Return True
            ' DialogResult is set before ButOk_Click closes the form. Closing a modal form with no
            ' DialogResult makes ShowDialog return Cancel.
            Me.DialogResult = System.Windows.Forms.DialogResult.OK
            ButOk_Click(Nothing, Nothing)
            Me.Close()
            retval = True
        Else
            retval = MyBase.ProcessDialogKey(keyData)
        End If

        Return retval
    End Function
End Class
