' Stand-in for the host program's sound object (LMHypSoundWRP5).
Imports LMHypKernelWrp5

Namespace LMHypSoundWRP5

    Public Class CLMSound
        Inherits CLMObject
        Public Property Filename As String = ""
        Private m_owner As Object

        ' The window that owns what the sound shows while the dialog is open.
        Public Sub SetWindowOwner(ByVal hwnd As Object)
            m_owner = hwnd
        End Sub
    End Class

End Namespace
