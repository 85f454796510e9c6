Imports System.Runtime.InteropServices

<ComClass(ComClass.ClassId, ComClass.InterfaceId, ComClass.EventsId)> _
Public Class ComClass

#Region "COM GUIDs"
    ' These  GUIDs provide the COM identity for this class 
    ' and its COM interfaces. If you change them, existing 
    ' clients will no longer be able to access the class.
    Public Const ClassId As String = "F6979807-62E6-42f2-9837-6E8D525F9F5A"
    Public Const InterfaceId As String = "2D75E796-C313-4a86-A25F-A71A5F4F5303"
    Public Const EventsId As String = "92588400-F124-485e-8418-ACAE5ECCA69E"
#End Region

    Function Execute(ByRef txtparam As Object, ByVal lang As String) As Boolean
        Dim dlg As FormTxt = New FormTxt(lang)
        dlg.txt = txtparam
        ' lang is split as "xx-YY": the first two characters and characters 4-5. Shorter strings
        ' give shorter or empty parts.
        dlg.lang = Mid(lang, 1, 2)
        dlg.slang = Mid(lang, 4, 2)
        '****************************
        'Execute dlg
        '****************************
        If (dlg.ShowDialog() = DialogResult.OK) Then
            Execute = True
        Else
            Execute = False
        End If
        dlg.Dispose()
        dlg = Nothing
    End Function


End Class
