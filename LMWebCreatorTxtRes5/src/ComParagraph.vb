Imports System.Runtime.InteropServices

<ComClass(ComParagraph.ClassId, ComParagraph.InterfaceId, ComParagraph.EventsId)> _
Public Class ComParagraph

#Region "COM GUIDs"
    ' These  GUIDs provide the COM identity for this class 
    ' and its COM interfaces. If you change them, existing 
    ' clients will no longer be able to access the class.
    Public Const ClassId As String = "62039BFB-016D-4ee4-BB30-B500CAF85088"
    Public Const InterfaceId As String = "82FA782C-F8CD-4bdc-9289-0624A17ED04D"
    Public Const EventsId As String = "D2E93EE2-0C7A-41a4-BBBE-49CACE7D62C2"
#End Region

    Public Function Execute(ByRef txtparam As Object, ByVal lang As String) As Long
        Dim dlg As FormParagraph = New FormParagraph(lang)
        dlg.txt = txtparam
        Dim dlgresp As Object
        Dim Res As Long = 0
        ' The result is held as Object, so the comparisons below are late-bound against
        ' DialogResult values.
        dlgresp = dlg.ShowDialog()
        ' 1 means OK and 2 means Yes, a second accepting result of this dialog. Cancel or any
        ' other result returns 0.
        If dlgresp = DialogResult.OK Then
            Res = 1
        ElseIf dlgresp = DialogResult.Yes Then
            Res = 2
        End If
        dlg.Dispose()
        dlg = Nothing
        Return Res

    End Function

End Class
