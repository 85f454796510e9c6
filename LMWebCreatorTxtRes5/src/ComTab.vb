' Exposes the tab dialog to COM: Execute hands the caller's text object to FormTab, shows it
' modally and reports whether the user confirmed with OK.
Imports System.Runtime.InteropServices
Imports LMHypTxtWRP5.CLMTxt
Imports LMHypTxtWRP5
<ComClass(ComTab.ClassId, ComTab.InterfaceId, ComTab.EventsId)> _
Public Class ComTab

#Region "COM GUIDs"
    Public Const ClassId As String = "A88CC241-AF20-4c4c-AB89-4E08A463A487"
    Public Const InterfaceId As String = "A9164816-80F5-4c93-BD82-E8D49BFC8DE2"
    Public Const EventsId As String = "672ECCB2-B97D-4ac0-8682-9195B66C17E6"
#End Region

    Function Execute(ByRef txtparam As Object, ByVal lang As String) As Boolean
        Dim dlg As FormTab = New FormTab(lang)
        dlg.txt = txtparam
        '****************************
        'Execute dlg
        '****************************
        If (dlg.ShowDialog() = DialogResult.OK) Then
            Execute = True
        Else
            Execute = False
        End If
        ' Every result other than OK, Cancel included, gives False; the form is disposed either
        ' way before returning.
        dlg.Dispose()
        dlg = Nothing
    End Function


End Class
