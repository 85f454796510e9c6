' Stand-in for the host program's page object (LMHypPageWRP5).
Imports LMHypKernelWrp5

Namespace LMHypPageWRP5

    Public Class CLMPage
        Inherits CLMObject
    End Class

End Namespace
