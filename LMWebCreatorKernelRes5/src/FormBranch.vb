' Dialog that passes both the help button click and the F1 help request to m_kernel.Help(24), so
' m_kernel must be assigned before either can run.
Imports LMHypKernelWrp5

Public Class FormBranch

    Public Sub New()

        ' to initialize components
        InitializeComponent()

    End Sub

    ''' <summary>
    ''' The culture is set before InitializeComponent so localized resources load in lang; it stays
    ''' on the calling thread after the form closes, and an unknown culture name throws.
    ''' </summary>
    Public Sub New(ByVal lang As String)

        ' set instance language with lang string
        Threading.Thread.CurrentThread.CurrentCulture = _
        New Globalization.CultureInfo(lang)
        Threading.Thread.CurrentThread.CurrentUICulture = _
        New Globalization.CultureInfo(lang)

        ' to initialize components
        InitializeComponent()

    End Sub

    ''' <summary>
    ''' Starts as Nothing; HelpDlg dereferences it without a check.
    ''' </summary>
    Public m_kernel As CLMKernel

    Private Sub HelpDlg()
        m_kernel.Help(24)
    End Sub

    Private Sub ButHelp_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButHelp.Click
        HelpDlg()
    End Sub

    Private Sub FormBranch_HelpRequested(ByVal sender As Object, ByVal hlpevent As System.Windows.Forms.HelpEventArgs) Handles MyBase.HelpRequested
        HelpDlg()
    End Sub

End Class
