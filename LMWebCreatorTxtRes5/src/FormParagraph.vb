''' <summary>
''' Paragraph dialog: the alignment and the indents of the text's paragraph. OK writes them back,
''' "Apply to all paragraphs" writes the same and closes with Yes; Cancel changes nothing.
''' </summary>
Public Class FormParagraph
    Public txt As LMHypTxtWRP5.CLMTxt
    Private m_kernel As LMHypKernelWrp5.CLMKernel
    Private m_blnInitDone As Boolean = False
    Public Sub New()
        MyBase.New()
        'This call is required by the Windows Form Designer.
        InitializeComponent()
    End Sub
    Public Sub New(ByVal lang As String)
        MyBase.New()

        System.Threading.Thread.CurrentThread.CurrentCulture = New System.Globalization.CultureInfo(lang)
        System.Threading.Thread.CurrentThread.CurrentUICulture = New System.Globalization.CultureInfo(lang)
        'This call is required by the Windows Form Designer.
        InitializeComponent()
    End Sub
    ' Left, centre, right, justified: the alignment's value is the index here.
    Private Function AlignButtons() As RadioButton()
        Return New RadioButton() {RadLeft, RadCenter, RadRight, RadJustify}
    End Function
    Protected Overrides Sub OnActivated(ByVal e As EventArgs)
        ' called only the 1st time the form is activated
        If m_blnInitDone Then Return
        Dim align, indentLeft, indentRight, indentFirstLine As Integer
        txt.GetKernel(m_kernel)
        txt.GetParagraph(align, indentLeft, indentRight, indentFirstLine)
        AlignButtons()(align).Checked = True
        NUDLeftIndent.Value = indentLeft
        NUDRightIndent.Value = indentRight
        NUDFirstLineIndent.Value = indentFirstLine
        m_blnInitDone = True
    End Sub
    Private Sub WriteParagraph()
        txt.SetParagraph(Array.FindIndex(AlignButtons(), Function(r As RadioButton) r.Checked), _
                         NUDLeftIndent.Value, NUDRightIndent.Value, NUDFirstLineIndent.Value)
    End Sub
    'Button
    Private Sub ButOk_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButOk.Click
        WriteParagraph()
    End Sub
    Private Sub ButApplyAll_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButApplyAll.Click
        WriteParagraph()
    End Sub

    Private Sub HelpDlg()
        m_kernel.Help(29)
    End Sub
    Private Sub ButHelp_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButHelp.Click
        HelpDlg()
    End Sub
    Private Sub FormParagraph_HelpRequested(ByVal sender As Object, ByVal hlpevent As System.Windows.Forms.HelpEventArgs) Handles MyBase.HelpRequested
        HelpDlg()
    End Sub
    Protected Overrides Function ProcessDialogKey(ByVal keyData As System.Windows.Forms.Keys) As Boolean
        If keyData = Keys.Escape Then
            Me.DialogResult = DialogResult.Cancel
            Me.Close()
            Return True
        End If
        ' Enter accepts as OK does.
        If keyData = Keys.Enter Then
            WriteParagraph()
            Me.DialogResult = DialogResult.OK
            Me.Close()
            Return True
        End If
        Return MyBase.ProcessDialogKey(keyData)
    End Function
End Class
