' Stand-in for the host program's project and preferences object model (LMHypAppWRP5).
Namespace LMHypAppWRP5

    Public Class CLMProject
        Public Property Filename As String = ""
        Public Property FirstPageFilename As String = ""
        Public Property SoundFilename As String = ""
        Public Property LoopSound As Integer
        Private m_player As New CLMPlayer
        Private m_metatag As New CLMMetaTag

        Public Sub GetPlayer(ByRef player As CLMPlayer)
            player = m_player
        End Sub

        Public Sub GetMetatag(ByRef metatag As CLMMetaTag)
            metatag = m_metatag
        End Sub
    End Class

    Public Class CLMPlayer
        Public Property w As Integer
        Public Property h As Integer
    End Class

    Public Class CLMMetaTag
        Public Property Description As String = ""
        Public Property Keywords As String = ""
    End Class

    ' Flags are short integers: -1 for on, 0 for off.
    Public Class CLMPreference
        Public Property HistoryActive As Short
        Public Property HistoryElement As Integer
        Public Property AutoSave As Short
        Public Property GridVisible As Short
        Public Property GridActive As Short
        Public Property GridW As Integer
        Public Property GridH As Integer
        Public Property GridColorR As Integer
        Public Property GridColorG As Integer
        Public Property GridColorB As Integer
        Public Property InternetExplorer As String = ""
        Public Property Netscape As String = ""
        Public Property Netscape6andMore As String = ""
        Public Property Compression As Integer
    End Class

End Namespace
