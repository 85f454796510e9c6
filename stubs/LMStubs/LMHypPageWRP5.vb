' Stand-in for the host program's page object (LMHypPageWRP5).
Imports LMHypKernelWrp5

Namespace LMHypPageWRP5

    Public Class CLMPage
        Inherits CLMObject
        Public Property Filename As String = ""
        Public Property CaptionTitle As String = ""
        Public Property BackgroundFile As String = ""
        Public Property BorderStyle As Integer
        Public Property WindowModalState As Integer
        Public Property WindowMemoryState As Integer
        Public Property IsPassword As Integer
        Public Property Login As String = ""
        Public Property Password As String = ""
        ' In seconds.
        Public Property TimeSession As Integer
        Private m_color As Color = Color.White
        Private m_colorFlag As Boolean
        Private m_tooltip As New CLMToolTip

        Public Sub GetColor(ByRef red As Byte, ByRef green As Byte, ByRef blue As Byte, ByRef flag As Boolean)
            red = m_color.R : green = m_color.G : blue = m_color.B : flag = m_colorFlag
        End Sub

        Public Sub SetColor(ByVal red As Byte, ByVal green As Byte, ByVal blue As Byte, ByVal flag As Boolean)
            m_color = Color.FromArgb(red, green, blue) : m_colorFlag = flag
        End Sub

        Public Sub GetToolTip(ByRef tooltip As CLMToolTip)
            tooltip = m_tooltip
        End Sub

        ' The events a page raises, for its script functions.
        Public Sub GetEventsName(ByRef names As String())
            names = New String() {"OnLoad", "OnUnload"}
        End Sub

        Public Sub GetEventsDescription(ByRef names As String())
            names = New String() {"When the page opens", "When the page closes"}
        End Sub

        ' The page's own size is the size its fixed-size choice goes back to.
        Public Sub GetDefaultWH(ByRef width As Integer, ByRef height As Integer)
            width = w : height = h
        End Sub
    End Class

End Namespace
