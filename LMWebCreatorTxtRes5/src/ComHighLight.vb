' Shows the highlight-colour dialog for a COM caller and passes a colour and a transparent flag in
' and out through ByRef arguments.
Imports System.Runtime.InteropServices

<ComClass(ComHighLight.ClassId, ComHighLight.InterfaceId, ComHighLight.EventsId)> _
Public Class ComHighLight

#Region "COM GUIDs"
    Public Const ClassId As String = "4E46B028-278D-4b26-A6F9-7437B452E8A1"
    Public Const InterfaceId As String = "6AC258A3-285D-4eb8-B77A-DDA408BC70CA"
    Public Const EventsId As String = "D8B5591A-5E1D-4a78-9C0E-F604C59BFD71"
#End Region

    Function Execute(ByRef kernelparam As Object, ByRef R As Byte, ByRef G As Byte, ByRef B As Byte, ByRef Inv As Byte, ByVal lang As String) As Long
        Dim dlg As FormHighLight = New FormHighLight(lang)
        dlg.m_kernel = kernelparam
        dlg.R = R
        dlg.G = G
        dlg.B = B
        ' Any nonzero Inv byte counts as transparent, so Inv=2 becomes True and comes back as 1
        ' after OK.
        If Inv = 0 Then
            dlg.Inv = False
        Else
            dlg.Inv = True
        End If
        '****************************
        'Execute dlg
        '****************************
        Dim Res As Long = 0
        ' On any result other than OK, R, G, B and Inv keep the caller's values and Res stays 0.
        If (dlg.ShowDialog() = DialogResult.OK) Then
            'Récupère les valeurs rgb
            R = dlg.R
            G = dlg.G
            B = dlg.B
            If dlg.Inv = False Then
                Inv = 0
            Else
                Inv = 1
            End If
            ' -1 is COM's True; when Inv was set, the form replaced R,G,B with 255,255,0 on first
            ' activation, so those values come back.
            Res = -1
        End If
        dlg.Dispose()
        dlg = Nothing
        Return Res
    End Function
End Class
