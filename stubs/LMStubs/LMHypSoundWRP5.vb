' Stand-in for the host program's sound object (LMHypSoundWRP5).
Imports LMHypKernelWrp5

Namespace LMHypSoundWRP5

    Public Class CLMSound
        Inherits CLMObject
        Public Property Filename As String = ""
    End Class

End Namespace
