' Edits a preference object in place through a dialog. OnActivated copies m_prefs into the
' controls once, and the color and browse buttons change only the controls. The OK handler checks
' the grid size, writes every control back into m_prefs and closes with OK. Escape cancels and
' leaves m_prefs as it was, while Enter goes through the same OK handler. The caller must set
' m_prefs and m_kernel before the form is first activated.
Option Strict Off
Option Explicit On

Imports LMWebCreatorKernelRes5
Imports LMHypAppWRP5

Partial Public Class FormPreference
	Inherits System.Windows.Forms.Form

    Dim OpenFile As New ClassOpenFile
    Dim ResMan As New System.Resources.ResourceManager("LMWebCreatorAppRes5.strings", Me.GetType().Assembly)
    ''' <summary>
    ''' OnActivated runs each time the form regains focus, for example after the color or file
    ''' picker closes, so without this flag the dialog would reload m_prefs over the user's unsaved
    ''' edits.
    ''' </summary>
    Dim m_blnInitDone As Boolean = False

    Dim KernelUtil As New Util

    ''' <summary>
    ''' m_prefs is written only by ButOk_Click, so cancelling leaves it unchanged.
    ''' </summary>
    Public m_prefs As CLMPreference
    Public m_kernel As LMHypKernelWrp5.CLMKernel

    Protected Overrides Sub OnActivated(ByVal e As System.EventArgs)

        If m_blnInitDone Then Exit Sub

        ' m_kernel is still Nothing when the field initializers run, so OpenFile receives it here,
        ' before any browse button can be used.
        OpenFile.m_kernel = m_kernel

        CheckRecentlyUsedFile.Checked = m_prefs.HistoryActive
        ' The up-down boxes are filled and read back through Text, with CInt applied when OK is
        ' pressed.
        NumericUpDownUsedFile.Text = CStr(m_prefs.HistoryElement)
        CheckAutomaticSave.Checked = m_prefs.AutoSave
        CheckGridVisible.Checked = m_prefs.GridVisible
        CheckGridActive.Checked = m_prefs.GridActive
        TextGridW.Text = CStr(m_prefs.GridW)
        TextGridH.Text = CStr(m_prefs.GridH)

        ' Set color
        ' FromArgb throws if any stored component is outside 0 to 255.
        PanelGridColor.BackColor = System.Drawing.Color.FromArgb(m_prefs.GridColorR, m_prefs.GridColorG, m_prefs.GridColorB)

        TextIE.Text = m_prefs.InternetExplorer
        TextNetscape4.Text = m_prefs.Netscape
        TextNetscape6.Text = m_prefs.Netscape6andMore

        NumericUpDownCompression.Text = CStr(m_prefs.Compression)

        m_blnInitDone = True

    End Sub

	Private Sub Button3_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles Button3.Click
		
        Dim lNewColor As Color
        Dim lOldCol As Color

        ' Rebuilding the color from R, G and B alone gives an opaque starting color for the
        ' picker.
        lOldCol = System.Drawing.Color.FromArgb(PanelGridColor.BackColor.R, PanelGridColor.BackColor.G, PanelGridColor.BackColor.B)
        lNewColor = KernelUtil.ChooseColor(m_kernel, Me, lOldCol)
        PanelGridColor.BackColor = lNewColor

    End Sub

    ''' <summary>
    ''' Copies the controls back into m_prefs and closes with OK. A grid size that is not a number
    ''' keeps the dialog open, and nothing is copied.
    ''' </summary>
    Private Sub ButOk_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles ButOk.Click

        If Not IsNumeric(TextGridW.Text) Or Not IsNumeric(TextGridH.Text) Then
            MsgBox(ResMan.GetString("RES_BAD_SIZE"), MsgBoxStyle.Exclamation, ResMan.GetString("RES_ERROR"))
            Exit Sub
        End If

        'uses short int
        m_prefs.HistoryActive = CInt(CheckRecentlyUsedFile.Checked)
        m_prefs.HistoryElement = CInt(NumericUpDownUsedFile.Text)
        m_prefs.AutoSave = CInt(CheckAutomaticSave.Checked)
        m_prefs.GridVisible = CInt(CheckGridVisible.Checked)
        m_prefs.GridActive = CInt(CheckGridActive.Checked)
        ' CInt rounds half to even, so "2.5" gives 2 and "3.5" gives 4; IsNumeric also accepts
        ' "1.4", which becomes 1 and is then raised to 2 below.
        m_prefs.GridW = CInt(TextGridW.Text)
        m_prefs.GridH = CInt(TextGridH.Text)

        ' A grid cell is never smaller than 2 by 2; for example "0" is stored as 2.
        If m_prefs.GridW < 2 Then m_prefs.GridW = 2
        If m_prefs.GridH < 2 Then m_prefs.GridH = 2

        ' Color components are bytes from 0 to 255, and alpha is dropped, so OnActivated can
        ' always rebuild the color from the stored values.
        m_prefs.GridColorR = PanelGridColor.BackColor.R
        m_prefs.GridColorG = PanelGridColor.BackColor.G
        m_prefs.GridColorB = PanelGridColor.BackColor.B

        m_prefs.InternetExplorer = TextIE.Text
        m_prefs.Netscape = TextNetscape4.Text
        m_prefs.Netscape6andMore = TextNetscape6.Text

        m_prefs.Compression = CInt(NumericUpDownCompression.Text)
        ' On a modal form, setting DialogResult closes the dialog.
        DialogResult = Windows.Forms.DialogResult.OK

    End Sub

	Private Sub TabMiscellaneous_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles TabMiscellaneous.Click
		
	End Sub

    Private Sub butFNSelUp_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles butFNSelUp.Click

        TextIE.Text = OpenFile.GetExeFile(Me, TextIE.Text, False)

    End Sub

	Private Sub ButNetscape4_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles ButNetscape4.Click
		TextNetscape4.Text = OpenFile.GetExeFile(Me, TextNetscape4.Text, False)
	End Sub

	Private Sub ButNetscape6_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles ButNetscape6.Click
		TextNetscape6.Text = OpenFile.GetExeFile(Me, TextNetscape6.Text, False)
	End Sub

	Private Sub TabControlPreference_SelectedIndexChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles TabControlPreference.SelectedIndexChanged
		
		' Selecting the browser tab raises the dialog above other windows.
		If TabControlPreference.TabPages.Item(TabControlPreference.SelectedIndex) Is TabBrowser Then
			Me.BringToFront()
		End If
		
	End Sub

	Private Sub HelpDlg()
        ' Both the Help button and the help key come through here, so they show the same topic.
        m_kernel.Help(15)
	End Sub

    Private Sub ButHelp_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles ButHelp.Click
        HelpDlg()
    End Sub

    Private Sub FormPreference_HelpRequested(ByVal sender As Object, ByVal hlpevent As System.Windows.Forms.HelpEventArgs) Handles MyBase.HelpRequested
        HelpDlg()
    End Sub

    Protected Overrides Function ProcessDialogKey(ByVal keyData As Keys) As Boolean

        If keyData = Keys.Escape Then
            ' Cancel leaves m_prefs untouched.
            DialogResult = Windows.Forms.DialogResult.Cancel
            Me.Close()
            Return True
        End If


        If keyData = Keys.Enter Then
            ' Focus moves to OK first, as a click does, so a number box left empty takes its value
            ' back before it is read.
            If Not ButOk.Focus() Then Return True
            ' The handler ignores its arguments, so Nothing is passed. If validation fails,
            ' DialogResult stays unset and the form remains open. Returning True uses up the key,
            ' so no default button acts on it a second time.
            ButOk_Click(Nothing, Nothing)
            If DialogResult = Windows.Forms.DialogResult.OK Then Me.Close()
            Return True
        End If

        Return MyBase.ProcessDialogKey(keyData)
    End Function

End Class
