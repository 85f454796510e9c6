' Exposes the text-branch dialog to COM: Execute passes the text, branch and tooltip objects and
' the current name into FormTxtBranch, shows it modally, and turns the outcome into a three-way
' Long.
Imports System.Runtime.InteropServices
Imports LMHypTxtWRP5
Imports LMHypTxtWRP5.CLMTxtBranch
Imports LMHypKernelWrp5.CLMBranch
Imports LMHypKernelWrp5

<ComClass(ComTxtBranch.ClassId, ComTxtBranch.InterfaceId, ComTxtBranch.EventsId)> _
Public Class ComTxtBranch

#Region "COM GUIDs"
    Public Const ClassId As String = "B5A96D0A-4A59-451d-B3E4-8239592EF39A"
    Public Const InterfaceId As String = "BE14C828-C281-4400-98F2-AF3C1624BFD1"
    Public Const EventsId As String = "BE299ED8-887B-491c-B453-4352EB52AABC"
#End Region

    Function Execute(ByRef txtparam As Object, ByRef txtbranchparam As Object, ByRef branchparam As Object, ByRef tooltipparam As Object, ByVal curname As String, ByVal lang As String) As Long
        ' dlg.m_IsDoingSomething is read after OK. It only matters when the form has nothing to
        ' show, as with a sound track.
        Dim dlg As FormTxtBranch = New FormTxtBranch(lang)
        ' lang is read as a code like "fr-FR": characters 1-2 give m_lang ("fr") and characters
        ' 4-5 give m_slang ("FR"), skipping the separator.
        dlg.m_lang = Mid(lang, 1, 2)
        dlg.m_slang = Mid(lang, 4, 2)
        'Transfert parametres
        dlg.m_txt = txtparam
        dlg.m_txtbranch = txtbranchparam
        dlg.m_currentname = curname
        dlg.m_branch = branchparam
        dlg.m_tooltip = tooltipparam

        '****************************
        'Execute dlg
        '****************************
        If (dlg.ShowDialog() = DialogResult.OK) Then
            If dlg.m_IsDoingSomething Then
                Execute = 1
            Else
                Execute = 0
            End If
        Else
            ' -1 means not confirmed; after OK, 1 means the form reported doing something and 0
            ' means it did not.
            Execute = -1
        End If
        dlg.Dispose()
        dlg = Nothing
    End Function

End Class
