' Stand-in for the host program's text object model (LMHypTxtWRP5): the text object and the hyperlinks in it.
Imports LMHypKernelWrp5

Namespace LMHypTxtWRP5

    Public Class CLMTxt
        Inherits CLMObject
        Public Property margetop As Integer
        Public Property margebottom As Integer
        Public Property margeleft As Integer
        Public Property margeright As Integer
        Public Property ShowTabRuler As Boolean
        Private m_docBack As Color = Color.White
        Private m_docTransparent As Boolean
        Private m_textBack As Color = Color.White
        Private m_textTransparent As Boolean
        Private m_font As New LMFontRef
        Private m_text, m_textOutline, m_textShadow As Long
        Private m_underline As Boolean
        ' The paragraph: alignment (0 left, 1 centre, 2 right, 3 justified), indents in pixels.
        Private m_align, m_indentLeft, m_indentRight, m_indentFirst As Integer
        ' Tab stops in pixels.
        Private m_tabs As Integer() = New Integer() {}

        Public Sub GetDefaultWH(ByRef w As Integer, ByRef h As Integer)
            w = 200 : h = 100
        End Sub

        Public Sub GetEventsName(ByRef names As String())
            names = New String() {"OnClick", "OnDblClick"}
        End Sub

        Public Sub GetEventsDescription(ByRef names As String())
            names = New String() {"Click", "Double click"}
        End Sub

        Public Sub GetDocumentBackgroundColor(ByRef red As Integer, ByRef green As Integer, ByRef blue As Integer, ByRef transparent As Boolean)
            red = m_docBack.R : green = m_docBack.G : blue = m_docBack.B : transparent = m_docTransparent
        End Sub

        Public Sub SetDocumentBackgroundColor(ByVal red As Integer, ByVal green As Integer, ByVal blue As Integer, ByVal transparent As Boolean)
            m_docBack = Color.FromArgb(red, green, blue) : m_docTransparent = transparent
        End Sub

        Public Sub GetTextBackgroundColor(ByRef red As Integer, ByRef green As Integer, ByRef blue As Integer, ByRef transparent As Boolean)
            red = m_textBack.R : green = m_textBack.G : blue = m_textBack.B : transparent = m_textTransparent
        End Sub

        Public Sub SetTextBackgroundColor(ByVal red As Integer, ByVal green As Integer, ByVal blue As Integer, ByVal transparent As Boolean)
            m_textBack = Color.FromArgb(red, green, blue) : m_textTransparent = transparent
        End Sub

        ' As the tooltip's: the text colour, its outline and its shadow, each a 0xBBGGRR value, as
        ' the font chooser takes them.
        Public Sub GetTextColor(ByRef color As Long, ByRef outline As Long, ByRef shadow As Long, ByRef underline As Boolean)
            color = m_text : outline = m_textOutline : shadow = m_textShadow : underline = m_underline
        End Sub

        Public Sub SetTextColor(ByVal color As Long, ByVal outline As Long, ByVal shadow As Long, ByVal underline As Boolean)
            m_text = color : m_textOutline = outline : m_textShadow = shadow : m_underline = underline
        End Sub

        Public Sub GetFont(ByRef font As Object)
            font = m_font.Handle()
        End Sub

        Public Sub GetParagraph(ByRef align As Integer, ByRef indentLeft As Integer, ByRef indentRight As Integer, ByRef indentFirstLine As Integer)
            align = m_align : indentLeft = m_indentLeft : indentRight = m_indentRight : indentFirstLine = m_indentFirst
        End Sub

        Public Sub SetParagraph(ByVal align As Integer, ByVal indentLeft As Integer, ByVal indentRight As Integer, ByVal indentFirstLine As Integer)
            m_align = align : m_indentLeft = indentLeft : m_indentRight = indentRight : m_indentFirst = indentFirstLine
        End Sub

        Public Sub GetTabStops(ByRef tabs As Integer())
            tabs = m_tabs.Clone()
        End Sub

        Public Sub SetTabStops(ByVal tabs As Integer())
            m_tabs = tabs.Clone()
        End Sub
    End Class

    ' A hyperlink in a text: how it looks when active and once visited.
    Public Class CLMTxtBranch
        Public Property BranchName As String = ""
        Private m_active As New LinkLook With {.Enabled = True, .Color = Color.Blue}
        Private m_visited As New LinkLook With {.Color = Color.Purple}

        Private Class LinkLook
            Public Enabled As Boolean
            Public Color As Color
            Public Strike As Boolean
            Public Underline As Boolean = True
            Public Back As Color = Color.White
            Public TransparentBack As Boolean = True
        End Class

        Public Sub GetEventsName(ByRef names As String())
            names = New String() {"OnClick"}
        End Sub

        Public Sub GetEventsDescription(ByRef names As String())
            names = New String() {"Click"}
        End Sub

        Private Shared Sub GetLook(ByVal look As LinkLook, ByRef enabled As Boolean, ByRef red As Integer, ByRef green As Integer, ByRef blue As Integer, ByRef strike As Boolean, ByRef underline As Boolean, ByRef backRed As Integer, ByRef backGreen As Integer, ByRef backBlue As Integer, ByRef transparentBack As Boolean)
            enabled = look.Enabled : red = look.Color.R : green = look.Color.G : blue = look.Color.B
            strike = look.Strike : underline = look.Underline
            backRed = look.Back.R : backGreen = look.Back.G : backBlue = look.Back.B : transparentBack = look.TransparentBack
        End Sub

        Private Shared Function MakeLook(ByVal enabled As Boolean, ByVal red As Integer, ByVal green As Integer, ByVal blue As Integer, ByVal strike As Boolean, ByVal underline As Boolean, ByVal backRed As Integer, ByVal backGreen As Integer, ByVal backBlue As Integer, ByVal transparentBack As Boolean) As LinkLook
            Return New LinkLook With {.Enabled = enabled, .Color = Color.FromArgb(red, green, blue), .Strike = strike, .Underline = underline,
                                      .Back = Color.FromArgb(backRed, backGreen, backBlue), .TransparentBack = transparentBack}
        End Function

        Public Sub GetDataActiveLink(ByRef enabled As Boolean, ByRef red As Integer, ByRef green As Integer, ByRef blue As Integer, ByRef strike As Boolean, ByRef underline As Boolean, ByRef backRed As Integer, ByRef backGreen As Integer, ByRef backBlue As Integer, ByRef transparentBack As Boolean)
            GetLook(m_active, enabled, red, green, blue, strike, underline, backRed, backGreen, backBlue, transparentBack)
        End Sub

        Public Sub SetDataActiveLink(ByVal enabled As Boolean, ByVal red As Integer, ByVal green As Integer, ByVal blue As Integer, ByVal strike As Boolean, ByVal underline As Boolean, ByVal backRed As Integer, ByVal backGreen As Integer, ByVal backBlue As Integer, ByVal transparentBack As Boolean)
            m_active = MakeLook(enabled, red, green, blue, strike, underline, backRed, backGreen, backBlue, transparentBack)
        End Sub

        Public Sub GetDataVisitedLink(ByRef enabled As Boolean, ByRef red As Integer, ByRef green As Integer, ByRef blue As Integer, ByRef strike As Boolean, ByRef underline As Boolean, ByRef backRed As Integer, ByRef backGreen As Integer, ByRef backBlue As Integer, ByRef transparentBack As Boolean)
            GetLook(m_visited, enabled, red, green, blue, strike, underline, backRed, backGreen, backBlue, transparentBack)
        End Sub

        Public Sub SetDataVisitedLink(ByVal enabled As Boolean, ByVal red As Integer, ByVal green As Integer, ByVal blue As Integer, ByVal strike As Boolean, ByVal underline As Boolean, ByVal backRed As Integer, ByVal backGreen As Integer, ByVal backBlue As Integer, ByVal transparentBack As Boolean)
            m_visited = MakeLook(enabled, red, green, blue, strike, underline, backRed, backGreen, backBlue, transparentBack)
        End Sub

        ' A visited link looks by default like the active one in purple, on the text's background.
        Public Sub GetDataDefaultVisitedLink(ByVal txt As CLMTxt, ByRef red As Integer, ByRef green As Integer, ByRef blue As Integer, ByRef strike As Boolean, ByRef underline As Boolean, ByRef backRed As Integer, ByRef backGreen As Integer, ByRef backBlue As Integer, ByRef transparentBack As Boolean)
            Dim enabled As Boolean
            GetLook(m_active, enabled, red, green, blue, strike, underline, backRed, backGreen, backBlue, transparentBack)
            red = Color.Purple.R : green = Color.Purple.G : blue = Color.Purple.B
            txt.GetDocumentBackgroundColor(backRed, backGreen, backBlue, transparentBack)
        End Sub

        ' Draws a sample link with the given look into the window.
        Public Sub DrawSetupLinkWindow(ByVal txt As CLMTxt, ByVal hwnd As IntPtr, ByVal red As Integer, ByVal green As Integer, ByVal blue As Integer, ByVal strike As Boolean, ByVal underline As Boolean, ByVal backRed As Integer, ByVal backGreen As Integer, ByVal backBlue As Integer, ByVal transparentBack As Boolean)
            Dim style As FontStyle = If(strike, FontStyle.Strikeout, FontStyle.Regular) Or If(underline, FontStyle.Underline, FontStyle.Regular)
            Using g As Graphics = Graphics.FromHwnd(hwnd), f As New Font("Microsoft Sans Serif", 8.25!, style),
                  b As New SolidBrush(Color.FromArgb(red, green, blue)), back As New SolidBrush(Color.FromArgb(backRed, backGreen, backBlue))
                Dim size As SizeF = g.MeasureString("Link", f)
                If Not transparentBack Then g.FillRectangle(back, 4, 4, size.Width, size.Height)
                g.DrawString("Link", f, b, 4, 4)
            End Using
        End Sub
    End Class

End Namespace
