''' <summary>
''' Shows FormPreference modally over the caller's preference and kernel objects, and returns True
''' only when the dialog closes with OK.
''' </summary>
<ComClass(ComPreference.ClassId, ComPreference.InterfaceId, ComPreference.EventsId)> _
Public Class ComPreference

#Region "COM GUIDs"
    Public Const ClassId As String = "0CC215A6-E00F-447A-940B-EFF74F5C1964"
    Public Const InterfaceId As String = "B76C4E07-EEFE-4E2A-A6B7-A1DE5F544970"
    Public Const EventsId As String = "330B3F5D-102D-47CE-9B25-06E27EB7C97E"
#End Region

    ''' <summary>
    ''' True is returned only for OK; the preferences are edited in place.
    ''' </summary>
    Function Execute(ByRef prefparam As Object, ByRef kernelparam As Object, ByVal lang As String) As Boolean
        Dim dlg As FormPreference = New FormPreference
        dlg.m_prefs = prefparam
        dlg.m_kernel = kernelparam
        If (dlg.ShowDialog() = DialogResult.OK) Then
            Execute = True
        Else
            Execute = False
        End If
        ' ShowDialog leaves the form undisposed after it closes, so it is released here once its
        ' result has been read.
        dlg.Dispose()
        dlg = Nothing
    End Function

End Class
