' A dialog that edits a project's first page, background sound and its loop flag, player width and
' height, and meta description and keywords. On its first activation it gets the player and
' metatag from the project, puts the project's short file name in the title and fills the boxes.
' OK checks the size fields, warns if the first page changed, and then writes every field back
' through FillObject. Callers must set project and m_kernel before showing the form, because
' OnActivated uses both.
Option Explicit On 

Imports System.Resources


Public Class FormProject
    Inherits System.Windows.Forms.Form

#Region " Variabili private "
    Private ResMan As ResourceManager = New ResourceManager("LMWebCreatorAppRes5.strings", Me.GetType().Assembly)
    Private OpenFile As LMWebCreatorKernelRes5.ClassOpenFile = New LMWebCreatorKernelRes5.ClassOpenFile
    Private KernelUtil As LMWebCreatorKernelRes5.Util = New LMWebCreatorKernelRes5.Util
    ''' <summary>
    ''' Makes OnActivated fill the boxes only once, so activating the form again does not overwrite
    ''' the user's edits.
    ''' </summary>
    Private m_blnInitDone As Boolean = False
    Public lang As String
    Public slang As String
#End Region

#Region " Variabili publiche "
    Public project As LMHypAppWRP5.CLMProject
    Private player As LMHypAppWRP5.CLMPlayer
    Private metatag As LMHypAppWRP5.CLMMetaTag
    Public m_kernel As LMHypKernelWrp5.CLMKernel
#End Region

#Region " Variabili private "
    ''' <summary>
    ''' This is the first page as it was loaded, kept so ButOk_Click can tell whether the user
    ''' changed it.
    ''' </summary>
    Private m_firstPage As String
    Public Class AutoImagesStruct
        Public Text As String
        Public File As String
    End Class
    Private arrayimages(6) As AutoImagesStruct
#End Region

#Region " Finestre di dialogo "
    Public Sub New()
        'Richiesta del designer di Windows Form
        InitializeComponent()

    End Sub
#End Region

    Private Sub FillObject()

        project.FirstPageFilename = TextFirstPage.Text
        project.SoundFilename = TextSoundName.Text
        ' ButOk_Click has checked that both are numbers.
        player.w = CInt(TextW.Text)
        player.h = CInt(TextH.Text)
        metatag.Description = TextDescription.Text
        metatag.Keywords = TextKeywords.Text
        ' CInt(True) in VB gives -1, so the stored value is -1 or 0. CBool in OnActivated turns
        ' any nonzero value back into a checked box.
        project.LoopSound = CInt(chkLoop.Checked)

    End Sub

    Protected Overrides Sub OnActivated(ByVal e As System.EventArgs)

        If m_blnInitDone = True Then Exit Sub

        ' These calls run before player and metatag are read below, and FillObject later writes
        ' into the same objects.
        project.GetPlayer(player)
        project.GetMetatag(metatag)

        'Imposta le path per la finestra di apertura
        OpenFile.m_kernel = m_kernel

        'Visualizza il titolo
        Dim arrShortName() As String
        Dim fileshortName As Object

        ' The last piece after splitting on backslashes is the bare name, so "C:\Sites\demo.lmp"
        ' gives "demo.lmp". A name with no backslash comes through whole.
        arrShortName = Split(project.filename, "\")
        fileshortName = arrShortName(UBound(arrShortName))
        Me.Text = Me.Text + " (" + fileshortName + ")"

        m_firstPage = project.FirstPageFilename

        'Riempie le textbox
        TextFirstPage.Text = project.FirstPageFilename
        TextSoundName.Text = project.SoundFilename

        chkLoop.Checked = CBool(project.LoopSound)

        TextW.Text = CStr(player.w)
        TextH.Text = CStr(player.h)

        TextDescription.Text = metatag.Description
        TextKeywords.Text = metatag.Keywords
        
        m_blnInitDone = True

    End Sub

    Private Sub ButFirstPageFile_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButFirstPageFile.Click
        ' The current text is passed in as the starting choice, and whatever GetPageFile returns
        ' replaces the box.
        TextFirstPage.Text = OpenFile.GetPageFile(Me, TextFirstPage.Text, True)
    End Sub

    Private Sub ButLibSoundFile_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButLibSoundFile.Click
        ' Unlike the other picker buttons, this one does not assign a result to TextSoundName
        ' here.
        m_kernel.ChooseSoundFromTemplate(Me.Handle, TextSoundName.Text)
    End Sub

    Private Sub ButSoundFile_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButSoundFile.Click
        TextSoundName.Text = OpenFile.GetSoundFile(Me, TextSoundName.Text, True)
    End Sub

    Private Sub ButDelSoundFile_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButDelSoundFile.Click
        TextSoundName.Text = ""
    End Sub

    Private Sub ButOk_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButOk.Click

        ' A width or height that is not a number keeps the dialog open, and nothing is written.
        If Not IsNumeric(TextW.Text) Or Not IsNumeric(TextH.Text) Then
            MsgBox(ResMan.GetString("RES_BAD_SIZE"), MsgBoxStyle.Exclamation, ResMan.GetString("RES_ERROR"))
            Exit Sub
        End If

        ' The warning shows only when a first page existed and now differs. An empty original
        ' never warns, and saving goes on after the message either way.
        If m_firstPage <> "" And _
           m_firstPage <> TextFirstPage.Text Then
            MsgBox(ResMan.GetString("RES_FIRST_PAGE_CHANGED"), MsgBoxStyle.OKOnly + MsgBoxStyle.Information, ResMan.GetString("RES_WARNING"))
        End If

        FillObject()
        ' Setting DialogResult on a modal form closes it, and ProcessDialogKey checks this value
        ' to decide whether Enter closes the form.
        Me.DialogResult = DialogResult.OK
    End Sub

    ''' <summary>
    ''' With no sound, there is nothing to delete or loop, so both controls are disabled. The same
    ''' rule applies when OnActivated fills the box.
    ''' </summary>
    Private Sub TextSoundName_TextChanged() Handles TextSoundName.TextChanged

        If TextSoundName.Text = "" Then
            ButDelSoundFile.Enabled = False
            chkLoop.Enabled = False
        Else
            ButDelSoundFile.Enabled = True
            chkLoop.Enabled = True
        End If

    End Sub


#Region " OnHelp "
    Private Sub HelpDlg()
        ' Both the Help button and the form's HelpRequested event end up here.
        m_kernel.Help(62)
    End Sub

    Private Sub ButHelp_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButHelp.Click
        HelpDlg()
    End Sub

    Private Sub FormProject_HelpRequested(ByVal sender As Object, ByVal hlpevent As System.Windows.Forms.HelpEventArgs) Handles MyBase.HelpRequested
        HelpDlg()
    End Sub
#End Region

#Region " processDialogKey "
    ''' <summary>
    ''' Escape closes without FillObject, so the project is left unchanged. Enter runs ButOk_Click,
    ''' which sets OK, and closes only if it did.
    ''' </summary>
    Protected Overrides Function ProcessDialogKey(ByVal keyData As System.Windows.Forms.Keys) As Boolean

        If keyData = Keys.Escape Then
            'Cancel
            Me.DialogResult = DialogResult.Cancel
            Me.Close()
            Return True
        ElseIf keyData = Keys.Enter Then
            'Ok
            ButOk_Click(Nothing, Nothing)
            If Me.DialogResult = DialogResult.OK Then Me.Close()
            Return True
        End If

        ' Any key other than Escape or Enter gets the default dialog handling.
        Return MyBase.ProcessDialogKey(keyData)

    End Function
#End Region

End Class
