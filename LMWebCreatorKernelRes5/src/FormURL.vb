Option Strict On
Option Explicit On 

''' <summary>
''' Modal dialog that edits the link target and browser window options of one branch. Call SetBranch
''' before showing it, and read blnOkPressed afterwards to know whether the branch was changed.
''' </summary>
Public Class FormURL
    Inherits System.Windows.Forms.Form

#Region " Windows Form Designer generated code "

    Public Sub New()
        MyBase.New()

        'This call is required by the Windows Form Designer.
        InitializeComponent()

        'Add any initialization after the InitializeComponent() call

    End Sub

#End Region

    ' If the ok button is pressed, this variable will be set to TRUE
    Public blnOkPressed As Boolean = False
    ' The current branch 
    Private m_branch As LMHypKernelWrp5.CLMBranch
    ' The current kernel 
    Public m_kernel As LMHypKernelWrp5.CLMKernel
    Private ResMan As System.Resources.ResourceManager = New System.Resources.ResourceManager("LMWebCreatorKernelRes5.strings", Me.GetType().Assembly)

    ''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''
    ' Method     : SetBranch()
    ' Description: Initialises the form with the passed branch 
    'Arguments  : newBranch : branch being processed 
    ''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''
    Public Sub SetBranch(ByVal newBranch As LMHypKernelWrp5.CLMBranch)
        ' Must be called before OK is clicked, because butOK_Click writes to m_branch without
        ' checking it for Nothing.
        m_branch = newBranch
        FillControls()
    End Sub
    ''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''
    ' Method     : FillControls()
    ' Description: Fill the form with the values taken from the current branch
    ' Arguments  :
    ''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''
    Private Sub FillControls()
        ' Test that it's a valid URL (valid protocol eg http:// or ftp://
        If UCase(Mid(m_branch.LinkTo, 1, 7)) <> "HTTP://" And _
         UCase(Mid(m_branch.LinkTo, 1, 8)) <> "HTTPS://" And _
         UCase(Mid(m_branch.LinkTo, 1, 11)) <> "JAVASCRIPT:" And _
         UCase(Mid(m_branch.LinkTo, 1, 6)) <> "FTP://" Then
            ' An empty LinkTo or an unrecognised prefix leaves every control at its designer
            ' state: same window selected, all options checked, empty address box.
            Exit Sub
        End If

        ' Initialise variables
        txtURL.Text = m_branch.LinkTo
        txtWindowName.Text = m_branch.BrowserWindowName
        ' Open in new Window or not?
        radNewWindow.Checked() = (m_branch.BrowserOpenInNewWindow <> 0)
        ' Setting radNewWindow.Checked above raises the CheckedChanged handlers, which enable the
        ' panel and reset the options to defaults. The branch values below must be applied after
        ' that, or they would be overwritten.
        If radNewWindow.Checked Then
            chkDimension.Checked = (m_branch.BrowserSetDefaultWH <> 0)
            ' When unchecked, the size boxes keep the 640 and 480 written by the defaults, and
            ' they are disabled.
            If chkDimension.Checked Then
                txtWidth.Text = CStr(m_branch.BrowserW)
                txtHeight.Text = CStr(m_branch.BrowserH)
            End If
            chkResizable.Checked() = (m_branch.BrowserResizeEnable <> 0)
            chkMenuBar.Checked() = (m_branch.BrowserMenuBar <> 0)
            chkToolBar.Checked() = (m_branch.BrowserToolBar <> 0)
            chkStatusBar.Checked() = (m_branch.BrowserStatus <> 0)
            chkScrollbars.Checked() = (m_branch.BrowserScrollBar <> 0)
        Else
            ' Initialise checkboxes with default values
            FillControlsWithDefaultValues()
        End If
        ' Set focus
        txtURL.Focus()
    End Sub

    ''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''
    ' Event      : Click()
    ' Description: Stores the user-entered URL settings in the branch
    ' Arguments  : sender : object fired this event
    '              e      : event arguments
    ''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''
    Private Sub butOK_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles butOK.Click
        Dim intWidth As Integer
        Dim intHeight As Integer

        ' Correct the format of the text entered
        If UCase(Mid(txtURL.Text, 1, 3)) = "WWW" Then
            txtURL.Text = "http://" & txtURL.Text
        End If

        ' Test that it's a valid URL (valid protocol eg http:// or ftp://
        If UCase(Mid(txtURL.Text, 1, 7)) <> "HTTP://" And _
         UCase(Mid(txtURL.Text, 1, 8)) <> "HTTPS://" And _
         UCase(Mid(txtURL.Text, 1, 11)) <> "JAVASCRIPT:" And _
         UCase(Mid(txtURL.Text, 1, 6)) <> "FTP://" Then
            MsgBox(ResMan.GetString("RES_URL_BAD_FORMAT"), MsgBoxStyle.Exclamation, ResMan.GetString("RES_ERROR"))
            Exit Sub
        End If
        ' Lower bounds of values
        If chkDimension.Checked Then
            ' Width
            Try
                ' Empty or non-numeric text makes CInt throw, and the bare Catch shows the same
                ' message as an out-of-range value. CInt rounds, so "12.5" gives 12.
                intWidth = CInt(txtWidth.Text)
                ' The accepted range is 0 to 10000 inclusive. The Throw sends range errors to the
                ' Catch below.
                If intWidth < 0 Or intWidth > 10000 Then
                    Throw New System.Exception("badwidth")
                End If
            Catch
                MsgBox(ResMan.GetString("RES_URL_BAD_WIDTH"), MsgBoxStyle.Exclamation, ResMan.GetString("RES_ERROR"))
                Exit Sub
            End Try
            ' Height
            Try
                intHeight = CInt(txtHeight.Text)
                If intHeight < 0 Or intHeight > 10000 Then
                    Throw New System.Exception("badheight")
                End If
            Catch
                MsgBox(ResMan.GetString("RES_URL_BAD_HEIGHT"), MsgBoxStyle.Exclamation, ResMan.GetString("RES_ERROR"))
                Exit Sub
            End Try
        End If
        ' Set once the checks have passed. Closing does not set DialogResult to OK, so callers rely
        ' on this flag.
        blnOkPressed = True
        ' Initialise the branch
        m_branch.GadgetID = 0
        m_branch.LinkTo = txtURL.Text
        m_branch.BrowserWindowName() = txtWindowName.Text
        ' CByte(True) is 255 and CByte(False) is 0. FillControls tests for <> 0, so both
        ' directions agree.
        m_branch.BrowserOpenInNewWindow() = CByte(radNewWindow.Checked)
        m_branch.BrowserSetDefaultWH() = CByte(chkDimension.Checked)
        If chkDimension.Checked Then
            ' This parse repeats the one above and cannot fail here. When unchecked, BrowserW and
            ' BrowserH keep their earlier values on the branch.
            m_branch.BrowserW() = CInt(txtWidth.Text)
            m_branch.BrowserH() = CInt(txtHeight.Text)
        End If
        m_branch.BrowserResizeEnable() = CByte(chkResizable.Checked)
        m_branch.BrowserMenuBar() = CByte(chkMenuBar.Checked)
        m_branch.BrowserToolBar() = CByte(chkToolBar.Checked)
        m_branch.BrowserStatus() = CByte(chkStatusBar.Checked)
        m_branch.BrowserScrollBar() = CByte(chkScrollbars.Checked)
        Me.Close()
    End Sub
    ''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''
    ' Event      : Click()
    ' Description: Close the edit form
    ' Arguments  : sender : object fired this event
    '              e      : event arguments
    ''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''
    Private Sub butCancel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles butCancel.Click
        Me.Close()
    End Sub

    ''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''
    ' Event      : CheckedChanged()
    ' Description: If the "same window" option is enabled, uncheck dimension boxes
    '              and disable dimension suplied
    ' Arguments  : sender : object fired this event
    '              e      : event arguments
    ''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''
    Private Sub radSameWindow_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles radSameWindow.CheckedChanged
        ' Every switch of window mode resets the options to defaults, so earlier edits are lost.
        If radSameWindow.Checked() Then
            ' Do not allow dimension changes
            PanelNewBrowser.Enabled = False
            ' Reinit controls
            FillControlsWithDefaultValues()
        End If
    End Sub
    '''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''
    ' Method     : FillControlsWithDefaultValues()
    ' Description: Set values of checkboxes using default values
    '
    ' Arguments  :
    ''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''
    Private Sub FillControlsWithDefaultValues()
        ' Initialise checkboxes with default values
        chkDimension.Checked() = False
        ' The size is 640 x 480 when sizing is first enabled.
        txtWidth.Text = "640"
        txtHeight.Text = "480"
        chkResizable.Checked() = True
        chkMenuBar.Checked() = True
        chkToolBar.Checked() = True
        chkStatusBar.Checked() = True
        chkScrollbars.Checked() = True
    End Sub
    ''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''
    ' Event      : CheckedChanged()
    ' Description: If the "new window" option is enabled, allow dimension boxes
    '              to be used
    ' Arguments  : sender : object fired this event
    '              e      : event arguments
    ''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''
    Private Sub radNewWindow_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles radNewWindow.CheckedChanged
        If radNewWindow.Checked() Then
            ' Allow dimension changes
            PanelNewBrowser.Enabled = True
            ' Reinit controls
            FillControlsWithDefaultValues()
        End If
    End Sub
    ''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''
    ' Event      : CheckedChanged()
    ' Description: Enables dimension boxes enabled depending on the value of the
    '              checkbox
    ' Arguments  : sender : object fired this event
    '              e      : event arguments
    ''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''
    Private Sub chkDimension_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles chkDimension.CheckedChanged
        ' Only the enabled state follows the checkbox. The text is kept, so unchecking and
        ' rechecking restores it.
        txtWidth.Enabled() = chkDimension.Checked
        txtHeight.Enabled() = chkDimension.Checked
    End Sub

    Private Sub HelpDlg()
        m_kernel.Help(24)
    End Sub

    Private Sub ButHelp_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButHelp.Click
        HelpDlg()
    End Sub

    Private Sub FormURL_HelpRequested(ByVal sender As Object, ByVal hlpevent As System.Windows.Forms.HelpEventArgs) Handles MyBase.HelpRequested
        HelpDlg()
    End Sub

    Protected Overrides Function ProcessDialogKey(ByVal keyData As System.Windows.Forms.Keys) As Boolean
        If (keyData = Keys.Escape) Then
            ' Same as clicking Cancel button
            Me.DialogResult = DialogResult.Cancel
            Me.Close()
            Return True
        ElseIf (keyData = Keys.Enter) Then
            ' Enter from any control runs the same checks and save as OK. Focus first moves to OK,
            ' as a click does, so txtWindowName's Validating event runs and a refused name keeps
            ' the dialog open.
            If butOK.Focus() Then butOK_Click(Nothing, Nothing)
            ' The keyPress has been processed
            ' Return true to indicate not passing this event to base object
            Return True
        Else
            Return MyBase.ProcessDialogKey(keyData)
        End If
    End Function
    ''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''
    ' Event      : txtWindowName_Validating()
    ' Description: Test name entered by the user for validataion and does not have
    '              funky characters in it
    '
    ' Arguments  : sender : object fired this event
    '              e      : event arguments
    ''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''
    Private Sub txtWindowName_Validating(ByVal sender As Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles txtWindowName.Validating
        Dim utils As VBHelpers

        ' Test that we are not in a forbidden keyword tested against
        If m_kernel IsNot Nothing Then

            ' Check that field is a valid object name 
            utils = New VBHelpers
            ' This check runs only when the caller has set m_kernel. Otherwise any name is
            ' accepted.
            If utils.IsObjectNameValid(m_kernel, txtWindowName.Text) = False Then
                MsgBox(ResMan.GetString("RES_GENERAL_BAD_JAVASCRIPT_NAME"), MsgBoxStyle.Exclamation, ResMan.GetString("RES_ERROR"))
                ' Cancelling keeps focus in the box until the name is accepted.
                e.Cancel = True ' Cancel validation
                Exit Sub ' failed 
            End If
        End If
    End Sub
End Class
