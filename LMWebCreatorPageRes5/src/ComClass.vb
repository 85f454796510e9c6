' Shows a FormPage dialog for a COM caller's page object and reports whether the user confirmed
' it.
Imports LMHypPageWRP5

Imports LMWebCreatorKernelRes5


''' <summary>
''' These GUIDs fix the COM identities, so changing them breaks clients registered against them.
''' </summary>
<ComClass(ComClass.ClassId, ComClass.InterfaceId, ComClass.EventsId)> _
Public Class ComClass

    Public Const ClassId As String = "1016F8E4-E935-49ed-9428-F84BB142A796"
    Public Const InterfaceId As String = "C1D3A4CC-474E-4b5c-AC85-B3533B35ED43"
    Public Const EventsId As String = "A82D3F59-6F85-4d5d-9EC1-5FB59888B5FC"

    Public Sub New()
        MyBase.New()
    End Sub

    Public Function Execute(ByRef pageparam As Object, ByVal lang As String) As Boolean
        Dim dlg As New FormPage(lang)

        '*******************************  GESTIONE PARAMETRI IN INPUT ******************************

        dlg.page = pageparam
        ' For "it-IT", characters 1-2 give "it" and characters 4-5 give "IT".
        dlg.lang = Mid(lang, 1, 2)
        dlg.slang = Mid(lang, 4, 2)

        '***************************** INIZIALIZZAZIONI GENERALI **********************************

        Execute = False

        '***************************** VISUALIZZAZIONE FINESTRA ***********************************

        If dlg.ShowDialog() = DialogResult.OK Then
            ' Only an OK result returns True; any other close keeps False.
            Execute = True
        End If

        '********************************* FINALIZZAZIONI *****************************************
        dlg.Dispose()
        ' ShowDialog does not dispose a modal form, hence the explicit Dispose above.
        dlg = Nothing
    End Function
End Class
