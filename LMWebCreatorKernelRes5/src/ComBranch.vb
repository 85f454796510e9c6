Imports LMHypKernelWrp5

''' <summary>
''' Changing ClassId, InterfaceId or EventsId breaks COM clients built against the old ones.
''' </summary>
<ComClass(ComBranch.ClassId, ComBranch.InterfaceId, ComBranch.EventsId)> _
Public Class ComBranch

    Public Const ClassId As String = "F5BD36D1-CE45-4d76-B3A3-D30760B1B6E9"
    Public Const InterfaceId As String = "FFDC3533-A7F1-411b-AE8D-9E25E168B87B"
    Public Const EventsId As String = "D58AEBD8-6E09-451f-8D43-752A59CF1DE9"

    Public Function Execute(ByRef branchparam As Object, ByVal lang As String) As Boolean

        Dim l_Branch As CLMBranch
        Dim l_ret As Boolean

        'Create Form Branch
        Dim Formbranch As New FormBranch(lang)

        'Set Branch
        l_Branch = branchparam

        'Set kernel
        Dim l_kernel As CLMKernel
        l_Branch.GetKernel(l_kernel)
        ' HelpDlg calls m_kernel, so it is set before ShowDialog.
        Formbranch.m_kernel = l_kernel
        Formbranch.LmTabBranch1.SetKernel(l_kernel)

        'Set Branch
        Formbranch.LmTabBranch1.SetBranch(l_Branch)

        'reset return val
        l_ret = False

        'Show dialog box
        If Formbranch.ShowDialog() = DialogResult.OK Then
            ' Only OK counts as confirmed; Cancel or closing the window returns False.
            l_ret = True
        End If

        'Dispose
        Formbranch.Dispose()
        Formbranch = Nothing

        Return l_ret

    End Function

End Class
