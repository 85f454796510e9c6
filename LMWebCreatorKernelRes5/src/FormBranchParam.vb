Imports LMHypKernelWrp5
Imports LMUtilCOM5
Imports System.Resources

Public Class FormBranchParam
    Inherits System.Windows.Forms.Form
    ' dérivé de Form

    Public Sub New()
        MyBase.New()

        'This call is required by the Windows Form Designer.
        InitializeComponent()

    End Sub

    '===========================================================
    'Fills up the dialog box from the given branch
    '===========================================================
    Private m_branch As CLMBranch  'Branch we work on
    ''' <summary>
    ''' This is a 1-based Collection, so list row i maps to colBranches(i + 1). Item 1 is always the
    ''' default branch.
    ''' </summary>
    Private colBranches As New Collection  'Copy of branches

    Private m_initialFormHeight As Integer 'Save initial height Value
    Private m_initialCancelTop As Integer 'Save initial height Value
    Private m_initialOkTop As Integer 'Save initial height Value
    Private m_initialHelpTop As Integer 'Save initial height Value

    Private m_kernel As CLMKernel

    Private ResMan As New System.Resources.ResourceManager("LMWebCreatorKernelRes5.strings", Me.GetType().Assembly)

    Public Sub SetBranch(ByVal newBranch As LMHypKernelWrp5.CLMBranch)
        Dim i As Integer
        Dim branch, tmpBranch As LMHypKernelWrp5.CLMBranch 'Local instances

        m_branch = newBranch

        'Fills up local Kernel
        m_branch.GetKernel(m_kernel)

        'Fills up local Branches
        For i = 0 To m_branch.NBranch - 1
            m_branch.GetBranch(i, branch)
            ' Each child is edited as a copy. Cancel leaves the branch's own children untouched,
            ' and only OK writes the copies back.
            tmpBranch = New CLMBranch
            branch.CopyTo(tmpBranch)
            colBranches.Add(tmpBranch)
        Next

        'If no branch exists, then add a new one,void
        If m_branch.NBranch = 0 Then
            ' FillControls reads colBranches(1) without checking, so an empty default entry must
            ' exist.
            colBranches.Add(New CLMBranch)
        End If

        ' These must be captured before FillControls. SetDisposition always sizes from these saved
        ' values, so repeated toggling never accumulates height.
        m_initialFormHeight = Me.Height
        m_initialCancelTop = butCancel.Top
        m_initialOkTop = butOK.Top
        m_initialHelpTop = ButHelp.Top

        Call FillControls()

    End Sub

    Private Sub SetDisposition(ByVal dependent As Boolean)
        Dim heightDifference As Integer

        If dependent Then
            ' The form grows by the gap between the link frame's bottom and the visual frame's
            ' bottom. For example, with the link frame ending at 270 and the visual frame at 180,
            ' the form and the three buttons move down 90.
            heightDifference = fraLinkList.Top + fraLinkList.Height - (fraVisualAspect.Top + fraVisualAspect.Height)
            Me.Height = m_initialFormHeight + heightDifference
            butCancel.Top = m_initialCancelTop + heightDifference
            butOK.Top = m_initialOkTop + heightDifference
            ButHelp.Top = m_initialHelpTop + heightDifference
            fraLinkList.Visible = True
            fraLinkList.Enabled = True
        Else
            Me.Height = m_initialFormHeight
            butCancel.Top = m_initialCancelTop
            butOK.Top = m_initialOkTop
            ButHelp.Top = m_initialHelpTop
            fraLinkList.Visible = False
            fraLinkList.Enabled = False
        End If
    End Sub

    Private Function GetBranchCaption(ByVal branch As CLMBranch) As String
        Dim gadgetName() As String 'Nombre de gadget dans PIX
        Dim gadgetId() As Integer
        Dim i As Integer
        Dim res As String

        If branch Is Nothing Then
            GetBranchCaption = ""
        Else
            ' If no gadget in the kernel list has the ID, res stays Nothing and the caption ends
            ' after "GADGET : ".
            If UCase$(Mid$(branch.LinkTo, 1, 6)) = "GADGET" And branch.GadgetID > 0 Then
                m_kernel.GetListGadget(gadgetId, gadgetName)
                For i = 0 To UBound(gadgetId)
                    If gadgetId(i) = branch.GadgetID Then
                        res = gadgetName(i)
                    End If
                Next
                GetBranchCaption = "GADGET : " & res
            Else
                GetBranchCaption = branch.LinkTo
            End If
        End If
    End Function
    Private Sub FillControls()
        Dim i As Integer
        Dim branch As CLMBranch
        Dim actions() As String

        'Determines if we call a file or a function
        'If Exe file --> Different processing
        If UCase$(Mid$(m_branch.LinkTo, Len(m_branch.LinkTo) - 2)) = "EXE" Or UCase$(Mid$(m_branch.LinkTo, Len(m_branch.LinkTo) - 2)) = "COM" Then

            panEXE.BringToFront()
            txtParameter.Text = m_branch.Parameter
        Else
            panOther.BringToFront()
            Dim dde As New CLMDDE 'To find DDE actions

            'Only Available Actions can be proposed for DDE
            dde.GetActionName(m_branch.LinkTo, actions)

            For i = 0 To UBound(actions)
                cboActions.Items.Add(actions(i))
            Next
            cboActions.SelectedIndex = 0
            cboActions.Text = m_branch.Parameter
        End If

        ' Any other stored value shows as normal and is saved back as SW_NORMAL.
        Select Case m_branch.CmdShow
            Case VBHelpers.SW_MINIMIZE
                radMinimized.Checked = True
            Case VBHelpers.SW_MAXIMIZE
                radMaximized.Checked = True
            Case Else
                radNormal.Checked = True
        End Select

        'Depending on the different cases we fill the radio buttons
        If m_branch.IsProgDependant <> 0 Then
            radDependent.Checked = True
        Else
            radIndependent.Checked = True
            ' IsCloseApp is loaded only for an independent program. Dependent mode always saves it
            ' as 0.
            chkCloseMainApp.Checked = m_branch.IsCloseApp
        End If

        ' The designer starts with radDependent checked, so setting it again raises no
        ' CheckedChanged event. This explicit call is what lays out the form in that case.
        Call SetDisposition(m_branch.IsProgDependant <> 0)

        'Fills up the listbox
        'First Link is default
        branch = colBranches(1)
        lbLinks.Items.Add(ResMan.GetString("RES_BRANCH_BYDEFAULT") & vbTab & GetBranchCaption(branch))

        'Other links start at 2
        For i = 1 To colBranches.Count() - 1
            branch = colBranches(i + 1)
            lbLinks.Items.Add(CStr(branch.IDofErrorLevelBranchOnDepExeRetCode) & vbTab & vbTab & GetBranchCaption(branch))
        Next i

        'First is selected by default
        'This will activate lblinks_click
        lbLinks.SelectedIndex = 0
        Call EnableDisableButLinks() 'Enable/disable buttons

    End Sub
    Private Sub radDependent_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles radDependent.CheckedChanged
        If radDependent.Checked = False Then Exit Sub
        chkCloseMainApp.Enabled = False

        'Show&Enable Lists
        SetDisposition(True)
    End Sub
    Private Sub radIndependent_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles radIndependent.CheckedChanged
        If radIndependent.Checked = False Then Exit Sub
        chkCloseMainApp.Enabled = True

        'Hide&Disable Lists
        SetDisposition(False)
    End Sub
    Private Sub butAddLink_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles butAddLink.Click
        Dim frm As New FormBranchRetCode
        frm.SetBranchAndIndex(m_kernel, colBranches, -1)
        frm.ShowDialog(Me)
        If frm.blnOkpressed Then
            Dim branch As CLMBranch
            'Add new branch to the list
            branch = colBranches(colBranches.Count)
            lbLinks.Items.Add(CStr(branch.IDofErrorLevelBranchOnDepExeRetCode) & vbTab & vbTab & GetBranchCaption(branch))
            lbLinks.SelectedIndex = lbLinks.Items.Count - 1

            'Enable/disable buttons
            Call EnableDisableButLinks()

        End If

    End Sub
    Private Sub butEditLink_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles butEditLink.Click

        Dim frm As New FormBranchRetCode
        frm.SetBranchAndIndex(m_kernel, colBranches, lbLinks.SelectedIndex)
        frm.ShowDialog(Me)
        If frm.blnOkpressed Then
            Dim index As Integer
            Dim branch As CLMBranch

            'If Ok then update the list and refresh the Branch
            index = lbLinks.SelectedIndex
            ' The row is removed and reinserted to refresh its text. Row 0 keeps the default label
            ' instead of a return code.
            lbLinks.Items.RemoveAt(index)

            'Add new branch to the list
            branch = colBranches(index + 1)
            If index = 0 Then
                lbLinks.Items.Insert(index, ResMan.GetString("RES_BRANCH_BYDEFAULT") & vbTab & GetBranchCaption(branch))
            Else
                lbLinks.Items.Insert(index, CStr(branch.IDofErrorLevelBranchOnDepExeRetCode) & vbTab & vbTab & GetBranchCaption(branch))
            End If
            lbLinks.SelectedIndex = index
        End If
    End Sub
    Private Sub butDelLink_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles butDelLink.Click
        If (MsgBox(ResMan.GetString("RES_BRANCH_CONFIRM_DELETE"), MsgBoxStyle.YesNo + MsgBoxStyle.Question, ResMan.GetString("RES_WARNING")) = vbYes) Then

            Dim i As Integer
            i = lbLinks.SelectedIndex
            lbLinks.Items.RemoveAt(lbLinks.SelectedIndex)
            ' Delete is disabled on row 0, so i is at least 1 and the previous row exists. The
            ' list and collection removals keep rows aligned with colBranches(i + 1).
            lbLinks.SelectedIndex = i - 1

            'Remove it from the collection
            colBranches.Remove(i + 1)

        End If

        'Enable/disable buttons
        Call EnableDisableButLinks()
    End Sub
    Private Sub EnableDisableButLinks()
        ' Row 0 is the default branch and can be edited but never deleted.
        If lbLinks.SelectedIndex = 0 Then
            'The first remains always forever
            butDelLink.Enabled = False
            butEditLink.Enabled = True
        ElseIf lbLinks.SelectedIndex = -1 Then
            'Nothing is selected then disable all
            butDelLink.Enabled = False
            butEditLink.Enabled = False
        Else
            butDelLink.Enabled = True
            butEditLink.Enabled = True
        End If

    End Sub
    Private Sub butOK_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles butOK.Click
        Dim i As Integer
        Dim branchToAdd As CLMBranch

        'Warning : Watch out for this part with the graph management
        'The 1st branch remains always inside the branch
        'We first clear up
        While m_branch.NBranch > 0
            m_branch.RemoveBranch(0)
            m_branch.DefBranchOnDepExeRetCode = 0
        End While

        'By default we take the value of the combobox
        'This value will be changed in the GETEXE dialog box
        'except when the canceled button is selected
        'Which is not allowed 
        'Warning  branche.linkto = parfois .com
        'If Exe file --> Different processing
        If UCase$(Mid$(m_branch.LinkTo, Len(m_branch.LinkTo) - 2)) = "EXE" Or UCase$(Mid$(m_branch.LinkTo, Len(m_branch.LinkTo) - 2)) = "COM" Then
            ' The same EXE/COM test as in FillControls decides which control holds the parameter.
            m_branch.Parameter = txtParameter.Text
        Else
            m_branch.Parameter = cboActions.Text
        End If

        If radMinimized.Checked Then
            m_branch.CmdShow = VBHelpers.SW_MINIMIZE
        End If
        If radNormal.Checked Then
            m_branch.CmdShow = VBHelpers.SW_NORMAL
        End If
        If radMaximized.Checked Then
            m_branch.CmdShow = VBHelpers.SW_MAXIMIZE
        End If

        'Priority
        If radDependent.Checked Then
            For i = 0 To colBranches.Count - 1
                branchToAdd = colBranches(i + 1)
                m_branch.AddBranch(branchToAdd)
            Next
            ' The default return-code branch index is reset in the loop above. Children are
            ' re-added in list order, with the default first.
            m_branch.IsProgDependant = &HFF
            m_branch.IsCloseApp = 0
        Else
            m_branch.IsProgDependant = 0
            ' CByte(True) is 255, matching the &HFF flag used for IsProgDependant. Reads only test
            ' for non-zero.
            m_branch.IsCloseApp = CByte(chkCloseMainApp.Checked)
        End If

        'Since the form is modal, only one instance at the same time
        'otherwise all forms must be contained inside a branch
        Me.Close()

    End Sub
    Private Sub butCancel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles butCancel.Click
        Me.Close()
    End Sub
    Private Sub lbLinks_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lbLinks.SelectedIndexChanged
        If lbLinks.SelectedIndex = 0 Then
            butDelLink.Enabled = False
        Else
            butDelLink.Enabled = True
        End If
    End Sub
    Private Sub HelpDlg()
        m_kernel.Help(24)
    End Sub
    Private Sub ButHelp_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButHelp.Click
        HelpDlg()
    End Sub
    Private Sub FormBranchParam_HelpRequested(ByVal sender As Object, ByVal hlpevent As System.Windows.Forms.HelpEventArgs) Handles MyBase.HelpRequested
        HelpDlg()
    End Sub
End Class
