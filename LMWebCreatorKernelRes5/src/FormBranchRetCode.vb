' Dialog for creating or editing one branch of a kernel, identified by a dependency's execution
' return code. The caller must call SetBranchAndIndex before showing it: that call binds the
' kernel and branch to LmTabBranch1 and fills the return-code box. On OK a non-default branch's
' code must be an integer unique among the other branches; the code is then stored and a new
' branch is appended to the shared collection. The caller reads blnOkpressed afterwards.
Imports LMHypKernelWrp5

Public Class FormBranchRetCode
    Inherits System.Windows.Forms.Form

#Region " Windows Form Designer generated code "
    ''' <summary>
    ''' Set True only when OK passes validation; Cancel or closing the window leaves it False.
    ''' </summary>
    Public blnOkpressed As Boolean = False
    Private m_colBranches As Collection
    Private m_branch As CLMBranch
    ''' <summary>
    ''' Zero-based position in m_colBranches; 0 is the default branch, and a negative value means a
    ''' new branch not yet in the collection.
    ''' </summary>
    Private m_subIndex As Integer
    Private m_kernel As CLMKernel
    Private ResMan As Resources.ResourceManager = New Resources.ResourceManager("LMWebCreatorKernelRes5.strings", Me.GetType.Assembly)
    Public Sub New()
        MyBase.New()

        'Chiamata richiesta da Progettazione Windows Form.
        InitializeComponent()
        'Aggiungere il codice di inizializzazione dopo la chiamata a InitializeComponent

    End Sub

#End Region


    Public Sub SetBranchAndIndex(ByRef kern As CLMKernel, ByRef colBranches As Collection, ByVal index As Integer)
        m_kernel = kern
        m_colBranches = colBranches
        m_subIndex = index
        If m_subIndex >= 0 Then
            ' The Collection is 1-based, so zero-based index 2 reads item 3.
            m_branch = colBranches.Item(index + 1)
        Else
            m_branch = New CLMBranch
        End If
        LmTabBranch1.SetKernel(m_kernel)
        LmTabBranch1.SetBranch(m_branch)
        ' The default branch has no return code, so its box is locked and skipped by OK
        ' validation.
        If index = 0 Then
            txtRetCode.Enabled = False
            txtRetCode.Text = ResMan.GetString("RES_BRANCH_BYDEFAULT")
        Else
            txtRetCode.Text = m_branch.IDofErrorLevelBranchOnDepExeRetCode
        End If
    End Sub

    Private Sub butOK_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles butOK.Click
        'Controlli vari sui dati
        If m_subIndex <> 0 Then
            Try
                ' The implicit conversion throws on non-numeric text such as "abc", which the
                ' Catch reports.
                Dim intCode As Integer = txtRetCode.Text
            Catch
                MsgBox(ResMan.GetString("RES_BRANCH_INVALID_RET_CODE"), MsgBoxStyle.Exclamation Or MsgBoxStyle.OKOnly Or MsgBoxStyle.ApplicationModal, ResMan.GetString("RES_ERROR"))
                Exit Sub
            End Try
            'il codice deve essere univoco
            Dim i As Integer
            Dim branch As CLMBranch
            ' Starts at 1 to skip the default branch at item 1. For a new branch (index -1) every
            ' other branch is compared; with Count 3, editing index 2 checks only item 2.
            For i = 1 To m_colBranches.Count - 1
                If i <> m_subIndex Then
                    branch = m_colBranches.Item(i + 1)
                    If branch.IDofErrorLevelBranchOnDepExeRetCode = CInt(txtRetCode.Text) Then
                        MsgBox(ResMan.GetString("RES_BRANCH_CODE_ALREADY_EXISTS"), MsgBoxStyle.Exclamation Or MsgBoxStyle.OKOnly Or MsgBoxStyle.ApplicationModal, ResMan.GetString("RES_ERROR"))
                        Exit Sub
                    End If
                End If
            Next
            m_branch.IDofErrorLevelBranchOnDepExeRetCode = CInt(txtRetCode.Text)
        End If
        ' A new branch joins the collection only after validation, so cancelling leaves the
        ' collection unchanged.
        If m_subIndex < 0 Then m_colBranches.Add(m_branch)
        blnOkpressed = True
        Me.Close()
    End Sub

    Private Sub butCancel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles butCancel.Click
        Me.Close()
    End Sub
    Private Sub HelpDlg()
        m_kernel.Help(24)
    End Sub

    Private Sub ButHelp_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButHelp.Click
        HelpDlg()
    End Sub

    Private Sub FormBranchRetCode_HelpRequested(ByVal sender As Object, ByVal hlpevent As System.Windows.Forms.HelpEventArgs) Handles MyBase.HelpRequested
        HelpDlg()
    End Sub
End Class
