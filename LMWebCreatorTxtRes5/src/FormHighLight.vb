Imports LMHypKernelWrp5.CLMKernel
Imports LMWebCreatorKernelRes5

''' <summary>
''' Colour-and-transparency dialog. The caller sets R, G, B and Inv before showing it and reads them
''' back after an OK result.
''' </summary>
Public Class FormHighLight
    Private KernelUtil As New Util
    'Variable globale
    Public m_kernel As LMHypKernelWrp5.CLMKernel
    Public R As Byte
    Public G As Byte
    Public B As Byte
    Public Inv As Boolean
    Private m_blnInitDone As Boolean = False
    Public Sub New()
        MyBase.New()
        'This call is required by the Windows Form Designer.
        InitializeComponent()
        'Add any initialization after the InitializeComponent() call

    End Sub
    Public Sub New(ByVal lang As String)
        MyBase.New()

        System.Threading.Thread.CurrentThread.CurrentCulture = New System.Globalization.CultureInfo(lang)
        System.Threading.Thread.CurrentThread.CurrentUICulture = New System.Globalization.CultureInfo(lang)
        'This call is required by the Windows Form Designer.
        InitializeComponent()
        'Add any initialization after the InitializeComponent() call

    End Sub
    Protected Overrides Sub OnActivated(ByVal e As EventArgs)
        ' called only the 1st time the form is activated
        If m_blnInitDone Then Return
        ' This runs on first activation only. A transparent start resets the stored colour to
        ' 255,255,0, which is what the caller gets back on OK while the box stays checked.
        If Inv = True Then
            CheckTransColor.Checked = True
            R = 255
            G = 255
            B = 0
        End If
        UpdatePanelSample()
        m_blnInitDone = True
    End Sub
    'Fonction Locale
    Private Sub UpdatePanelSample()
        If Inv = True Then
            PanelSample.BackColor = SystemColors.Control
        Else
            ' Alpha stays 255, so the sample is always opaque.
            PanelSample.BackColor = Color.FromArgb(R, G, B)
        End If
    End Sub
    'Button
    Private Sub ButColor_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButColor.Click
        Dim clr As Color
        ' Open Color Choose dialog
        clr = KernelUtil.ChooseColor(m_kernel, Me, Color.FromArgb(R, G, B))
        ' The picked colour is stored even while transparent is checked. The sample keeps the
        ' control colour until the box is unchecked.
        R = clr.R
        G = clr.G
        B = clr.B
        UpdatePanelSample()
    End Sub
    Private Sub CheckTransColor_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckTransColor.CheckedChanged
        ' This also fires when OnActivated checks the box, so Inv and the sample stay in step.
        Inv = CheckTransColor.Checked
        UpdatePanelSample()
    End Sub

    Private Sub HelpDlg()
        m_kernel.Help(29)
    End Sub
    Private Sub ButHelp_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButHelp.Click
        HelpDlg()
    End Sub
    Private Sub FormHighLight_HelpRequested(ByVal sender As Object, ByVal hlpevent As System.Windows.Forms.HelpEventArgs) Handles MyBase.HelpRequested
        HelpDlg()
    End Sub
    Protected Overrides Function ProcessDialogKey(ByVal keyData As System.Windows.Forms.Keys) As Boolean
        ' look for cancel by hitting ESC. Needed because there is no "CancelButton" on this dlg
        If keyData = Keys.Escape Then
            Me.DialogResult = DialogResult.Cancel
            Me.Close()
            Return True
        End If
        ' Enter closes with OK whichever control has focus, keeping the current R, G, B and Inv.
        If keyData = Keys.Enter Then
            Me.DialogResult = DialogResult.OK
            Me.Close()
            Return True
        End If
        Return MyBase.ProcessDialogKey(keyData)
    End Function
End Class
