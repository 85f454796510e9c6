' A dialog edits a text object's margins, tab ruler and document background, and shows general and
' action settings through embedded tab controls. The culture constructor sets the thread language
' before building controls and removes the action and link pages. The caller must assign txt
' before the form first activates, because OnActivated then reads the kernel from txt and fills
' the tabs once. Colour buttons write to txt at once and refresh the preview panel, while margins
' and the ruler are copied back only on OK, by click or Enter.
Imports System.Threading
Imports System.Globalization
Imports System.Resources

Public Class FormTxt
    Inherits System.Windows.Forms.Form

#Region " Windows Form Designer generated code "
    ''' <summary>
    ''' Supplies the colour picker used by both background-colour handlers, opened with the kernel
    ''' and this form.
    ''' </summary>
    Dim KernelUtil As New LMWebCreatorKernelRes5.Util

    ''' <summary>
    ''' The fill methods, handlers and SetTitle all read or write this object directly, so it must
    ''' be set before activation.
    ''' </summary>
    Public txt As LMHypTxtWRP5.CLMTxt

    ''' <summary>
    ''' OnActivated overwrites this with txt.GetKernel, so any value the caller set earlier is
    ''' replaced.
    ''' </summary>
    Public m_kernel As LMHypKernelWrp5.CLMKernel
    ''' <summary>
    ''' Holds the caption captured on first activation, so each SetTitle call appends the object
    ''' name to the same base text.
    ''' </summary>
    Dim m_title As String
    ''' <summary>
    ''' The constructor's parameter of the same name is not copied here; this field and slang are
    ''' only passed on to the action tab and font chooser.
    ''' </summary>
    Public lang As String
    Public slang As String

    Dim ResMan As New ResourceManager("LMWebCreatorTxtRes5.strings", Me.GetType().Assembly)

    ''' <summary>
    ''' Activated fires whenever the form regains focus, so this flag limits the fill to the first
    ''' time. It also makes SelectedIndexChanged ignore changes made before the fill.
    ''' </summary>
    Dim m_blnInitDone As Boolean = False

    Public Sub New()
        MyBase.New()

        'This call is required by the Windows Form Designer.
        InitializeComponent()

        'Add any initialization after the InitializeComponent() call
    End Sub

    Public Sub New(ByVal lang As String)
        MyBase.New()

        ' Set before InitializeComponent so resources loaded by the designer code use this
        ' language.
        Thread.CurrentThread.CurrentCulture = New CultureInfo(lang)
        Thread.CurrentThread.CurrentUICulture = New CultureInfo(lang)
        'This call is required by the Windows Form Designer.
        InitializeComponent()

        'Add any initialization after the InitializeComponent() call
        TabControl1.TabPages.Remove(TabAction)
        TabControl1.TabPages.Remove(TabLink)
        ' After two pages are removed, index 0 is the first remaining page; the change handler
        ' exits because the init flag is still False.
        TabControl1.SelectedIndex = 0


        ' Renaming the object on the general tab refreshes the caption through SetTitle.
        AddHandler LmTabGeneral1.ObjectNameChanged, AddressOf SetTitle
    End Sub

#End Region

    Private Sub UpdatePreviewFont()
        With txt
            Dim bd As Boolean, col As Color
            Dim rouge As Integer, vert As Integer, bleu As Integer
            ' The flag comes back True for a transparent background, which is shown as
            ' Color.Transparent.
            .GetDocumentBackgroundColor(rouge, vert, bleu, bd)
            If bd = False Then
                col = Color.FromArgb(rouge, vert, bleu)
            Else
                col = Color.Transparent
            End If
        End With
    End Sub

    ''' <summary>
    ''' Reads the colour fresh from txt, so the panel always shows the last Set call; for example
    ''' (255, 255, 255) with the flag False gives an opaque white panel.
    ''' </summary>
    Private Sub UpdatePreviewBackground()
        With txt
            Dim bd As Boolean, col As Color
            Dim rouge As Integer, vert As Integer, bleu As Integer
            .GetDocumentBackgroundColor(rouge, vert, bleu, bd)
            If bd = False Then
                col = Color.FromArgb(rouge, vert, bleu)
            Else
                col = Color.Transparent
            End If
            PanelBackground.BackColor = col
        End With
        UpdatePreviewFont()
    End Sub

    Private Sub ButOk_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButOk.Click
        ' The action tab commits first; then the Decimal values of the spin boxes are assigned to
        ' txt's margin properties.
        LmTabAction.OK()
        With txt
            .margetop = NUDTopMargin.Value
            .margebottom = NUDBottomMargin.Value
            .margeleft = NUDLeftMargin.Value
            .margeright = NUDRightMargin.Value
            .ShowTabRuler = CheckRuler.Checked
        End With
        Me.Close()
    End Sub

    Private Sub FillActionTab()
        Dim names As String()
        Dim comments As String()
        ' Both arrays are filled by txt and handed to the action tab as event names and their
        ' descriptions.
        txt.GetEventsName(names)
        txt.GetEventsDescription(comments)
        LmTabAction.SetTabActionData(lang, slang, m_kernel, txt, "", False, False, False, Nothing, names, comments)
    End Sub

    Private Sub FillGeneralTab()
        Dim h As Integer
        Dim w As Integer
        Dim x As Long, y As Long
        txt.GetDefaultWH(w, h)
        ' The default size from txt is handed with x and y to the kernel, and the resulting
        ' position and size go to the general tab.
        m_kernel.GetDefaultPosition(x, y, w, h)
        LmTabGeneral1.SetDefaultSizeAndPos(x, y, w, h)
        LmTabGeneral1.SetKernel(m_kernel)
        LmTabGeneral1.SetObjet(txt, "Txt")
    End Sub

    Private Sub FillBranchTab()
        LmTabBranch1.SetKernel(m_kernel)
        Dim branch As LMHypKernelWrp5.CLMBranch
        ' Only branch 0 is loaded.
        txt.GetBranch(0, branch)
        LmTabBranch1.SetBranch(branch)
    End Sub

    Private Sub FillTxtTab()
        Dim rouge As Integer, vert As Integer, bleu As Integer
        With txt
            ' Passing the Checked property ByRef copies the transparency flag back into the box,
            ' which raises CheckedChanged. The colour components are discarded here;
            ' UpdatePreviewBackground reads them again.
            .GetDocumentBackgroundColor(rouge, vert, bleu, CheckTransDocumentBkColor.Checked)
        End With
        NUDTopMargin.Value = txt.margetop
        NUDBottomMargin.Value = txt.margebottom
        NUDLeftMargin.Value = txt.margeleft
        NUDRightMargin.Value = txt.margeright
        CheckRuler.Checked = txt.ShowTabRuler
        UpdatePreviewBackground()
    End Sub

    Protected Overloads Overrides Sub OnActivated(ByVal e As System.EventArgs)
        If m_blnInitDone Then
            Exit Sub
        End If

        m_title = Me.Text

        SetTitle()

        ' The kernel is fetched before the fills because FillGeneralTab and FillActionTab pass
        ' m_kernel on.
        txt.GetKernel(m_kernel)

        FillTxtTab()
        FillGeneralTab()
        FillActionTab()

        m_blnInitDone = True
    End Sub

    Private Sub ButChooseFont_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        Dim LmUtil As LMUtilCOM5.CLMUtil
        Dim underline As Boolean
        Dim rouge As Integer, vert As Integer, bleu As Integer
        Dim police As Long

        With txt
            .GetFont(police)
            .GetTextColor(rouge, vert, bleu, underline)
            LmUtil = New LMUtilCOM5.CLMUtil
            ' Colour is written only when the chooser returns True, and the underline flag read
            ' above is kept unchanged.
            If LmUtil.ChooseFontA(Me.Handle, police, rouge, vert, bleu, lang, slang) Then
                .SetTextColor(rouge, vert, bleu, underline)
            End If
        End With

        UpdatePreviewFont()
    End Sub

    Private Sub ButChooseColor_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        Dim r As Integer, v As Integer, b As Integer
        Dim fb As Boolean
        Dim col As Color

        With txt
            .GetTextBackgroundColor(r, v, b, fb)
            col = Color.FromArgb(r, v, b)
            col = KernelUtil.ChooseColor(m_kernel, Me, col)
            ' The flag is written back as read and only R, G and B are passed, so the colour's
            ' alpha is dropped.
            .SetTextBackgroundColor(col.R, col.G, col.B, fb)
        End With

        UpdatePreviewFont()
    End Sub

    Private Sub ButChooseDocumentBkColor_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButChooseDocumentBkColor.Click
        Dim r As Integer, v As Integer, b As Integer
        Dim fb As Boolean, col As Color

        With txt
            .GetDocumentBackgroundColor(r, v, b, fb)
            col = Color.FromArgb(r, v, b)
            col = KernelUtil.ChooseColor(m_kernel, Me, col)
            ' As with the text colour, the transparency flag stays as read and only the RGB value
            ' changes.
            .SetDocumentBackgroundColor(col.R, col.G, col.B, fb)
        End With
        UpdatePreviewBackground()

    End Sub


    Private Sub CheckTransDocumentBkColor_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckTransDocumentBkColor.CheckedChanged
        With txt
            Dim fb As Boolean, rb As Integer, vb As Integer, bb As Integer
            .GetDocumentBackgroundColor(rb, vb, bb, fb)
            ' The colour is re-read and written back unchanged, so only the transparency flag
            ' changes.
            .SetDocumentBackgroundColor(rb, vb, bb, CheckTransDocumentBkColor.Checked)
        End With
        UpdatePreviewBackground()
    End Sub

    Private Sub TabControl1_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles TabControl1.SelectedIndexChanged
        If Not m_blnInitDone Then
            Exit Sub
        End If

        If TabControl1.TabPages(TabControl1.SelectedIndex) Is TabAction Then
            LmTabAction.ActivateForm()
        End If

    End Sub

    Private Sub SetTitle()
        Me.Text = m_title & " (" & txt.ObjectName & ")"
    End Sub

    Private Sub HelpDlg()
        Dim onglet As TabPage
        ' Help follows the selected page; any other page, such as the text settings page, opens
        ' kernel help topic 29.
        onglet = TabControl1.TabPages(TabControl1.SelectedIndex)
        If onglet Is TabGeneral Then
            LmTabGeneral1.Help()
        ElseIf onglet Is TabAction Then
            LmTabAction.Help()
        ElseIf onglet Is TabLink Then
            LmTabBranch1.Help()
        Else
            m_kernel.Help(29)
        End If
    End Sub

    Private Sub ButHelp_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButHelp.Click
        HelpDlg()
    End Sub

    Private Sub FormTxt_HelpRequested(ByVal sender As Object, ByVal hlpevent As System.Windows.Forms.HelpEventArgs) Handles MyBase.HelpRequested
        HelpDlg()
    End Sub

    Protected Overrides Function ProcessDialogKey(ByVal keyData As System.Windows.Forms.Keys) As Boolean
        ' Escape closes without ButOk_Click, so margins and the ruler are not saved; colours
        ' already written to txt stay changed.
        If keyData = Keys.Escape Then
            Me.DialogResult = Windows.Forms.DialogResult.Cancel
            Me.Close()
            Return True
        End If
        If keyData = Keys.Enter Then
            ' Focus moves to OK first, as a click does, so the box left behind is validated; a
            ' refused value keeps the dialog open.
            If Not ButOk.Focus() Then Return True
            Me.DialogResult = Windows.Forms.DialogResult.OK
            ButOk_Click(Nothing, Nothing)
            Me.Close()
            Return True
        End If

        ' All other keys get the default dialog handling.
        Return MyBase.ProcessDialogKey(keyData)
    End Function

End Class
