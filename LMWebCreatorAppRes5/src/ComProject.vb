''' <summary>
''' Shows FormProject modally on the caller's project and kernel, passing the locale string split in
''' two, and returns True only when the dialog closes with OK.
''' </summary>
<ComClass(ComProject.ClassId, ComProject.InterfaceId, ComProject.EventsId)> _
Public Class ComProject

#Region "COM GUIDs"
    Public Const ClassId As String = "F6347358-142F-41FE-86D5-2E7B21A6FB99"
    Public Const InterfaceId As String = "AD7A732E-9F75-4788-991F-EAD2F2C6F050"
    Public Const EventsId As String = "A18CFE70-8598-4EF7-8393-DB2CF3C6ACA3"
#End Region

    ''' <summary>
    ''' True is returned only for OK; the project is edited in place.
    ''' </summary>
    Function Execute(ByRef projectparam As Object, ByRef kernelparam As Object, ByVal lang As String) As Boolean
        Dim dlg As FormProject = New FormProject
        dlg.project = projectparam
        dlg.m_kernel = kernelparam
        ' Characters 1-2 become lang and 4-5 slang, so "fr-CA" gives "fr" and "CA", and a shorter
        ' string leaves slang empty.
        dlg.lang = Mid(lang, 1, 2)
        dlg.slang = Mid(lang, 4, 2)
        If (dlg.ShowDialog() = DialogResult.OK) Then
            Execute = True
        Else
            Execute = False
        End If
        dlg.Dispose()
        dlg = Nothing
    End Function

End Class
