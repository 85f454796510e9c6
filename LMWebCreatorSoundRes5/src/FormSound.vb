Public Class FormSound
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' This must be assigned before the form is shown, because OnActivated dereferences it without
    ''' a check.
    ''' </summary>
    Public m_sound As LMHypSoundWRP5.CLMSound
    Public m_kernel As LMHypKernelWrp5.CLMKernel
    Public lang As String
    Public slang As String
    Private m_blnInitDone As Boolean = False
    Private OpenFile As New LMWebCreatorKernelRes5.ClassOpenFile

#Region " Windows Form Designer generated code "

    Public Sub New()
        MyBase.New()

        'This call is required by the Windows Form Designer.
        InitializeComponent()

    End Sub

    Public Sub New(ByVal lang As String)
        MyBase.New()
        ' The culture is set before InitializeComponent so the form's resources load in that
        ' language.
        System.Threading.Thread.CurrentThread.CurrentCulture = New System.Globalization.CultureInfo(lang)
        System.Threading.Thread.CurrentThread.CurrentUICulture = New System.Globalization.CultureInfo(lang)

        'This call is required by the Windows Form Designer.
        InitializeComponent()

    End Sub

#End Region

    Protected Overrides Sub OnActivated(ByVal e As System.EventArgs)
        ' The tabs are filled on the first activation only, so returning from a file dialog keeps
        ' what the user has edited.
        If m_blnInitDone = True Then Return

        m_sound.GetKernel(m_kernel)
        OpenFile.m_kernel = m_kernel
        txtFilename.Text = m_sound.Filename
        LmTabGeneral1.SetKernel(m_kernel)
        LmTabGeneral1.SetObjet(m_sound, "Snd")
        LmTabGeneral1.DisableCoordinates()
        LmTabGeneral1.ModifyAspectForSound()
        m_blnInitDone = True
    End Sub

    Private Sub butFNSelUp_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles butFNSelUp.Click
        txtFilename.Text = OpenFile.GetSoundFile(Me, txtFilename.Text, True)
        m_sound.Filename = txtFilename.Text
    End Sub

    Private Sub btnSelFromLib_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnSelFromLib.Click
        Dim sPath As String
        If m_kernel.ChooseSoundFromTemplate(Me.Handle, sPath) <> 0 Then
            txtFilename.Text = sPath
            m_sound.Filename = sPath
        End If
    End Sub

    Private Sub butDelSound_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles butDelSound.Click
        txtFilename.Text = ""
        m_sound.Filename = ""
    End Sub

    Private Sub HelpDlg()
        Const HS_SOUND As Integer = 27

        If TabControl1.SelectedTab Is TabGeneral Then
            LmTabGeneral1.Help()
        Else
            m_kernel.Help(HS_SOUND)
        End If
    End Sub

    Private Sub ButHelp_Click(ByVal sender As Object, ByVal e As EventArgs) Handles ButHelp.Click
        HelpDlg()
    End Sub

    Private Sub FormSound_HelpRequested(ByVal sender As System.Object, ByVal hlpevent As System.Windows.Forms.HelpEventArgs) Handles MyBase.HelpRequested
        HelpDlg()
    End Sub

    Protected Overrides Function ProcessDialogKey(ByVal keyData As System.Windows.Forms.Keys) As Boolean
        'handle Escape and Return
        If keyData = System.Windows.Forms.Keys.Escape Then
            DialogResult = Windows.Forms.DialogResult.Cancel
            Close()
            Return True
        ElseIf keyData = System.Windows.Forms.Keys.Enter Then
            ' Focus moves to OK first, as a click does, so the box left behind is validated; a
            ' refused value keeps the dialog open.
            If Not ButOk.Focus() Then Return True
            DialogResult = Windows.Forms.DialogResult.OK
            Close()
            Return True
        End If

        'Run base class method
        Return MyBase.ProcessDialogKey(keyData)
    End Function
End Class
