' Stand-in for the host program's button object (LMHypButtonWrp5): the button and its labels.
Imports LMHypKernelWrp5

Namespace LMHypButtonWrp5

    Public Class CLMButton
        Inherits CLMObject
        ' 0 invisible, 1 2D, 2 3D, 3 bitmap.
        Public Property ButtonStyle As Integer = 1
        Public Property FilenameBitmapNotPress As String = ""
        Public Property FilenameBitmapPress As String = ""
        Public Property FilenameBitmapMouseOver As String = ""
        Public Property FilenameBitmapMask As String = ""
        Public Property FrameWidth As Integer = 1
        Public Property Is2States As Integer
        Public Property IsPressOnStart As Integer
        Public Property UseTxtRaisedText As Integer
        Public Property UseTxtRaisedSetting As Integer
        Private m_back As Color = SystemColors.Control
        Private m_frame As Color = Color.Black
        Private m_backTrans, m_frameTrans As Boolean
        Private m_labelUp As New CLMLabel
        Private m_labelDn As New CLMLabel
        Private m_toolTip As New CLMToolTip
        ' The aspect of each state image: 0 up, 1 down, 2 over.
        Private m_aspect() As Aspect = {New Aspect, New Aspect, New Aspect}

        Private Class Aspect
            Public Rotation, R, G, B, CropLeft, CropTop, CropRight, CropBottom As Integer
            Public Invisible, FlipHorz, FlipVert As Boolean
        End Class

        Public Function GetBmpFilename(ByVal index As Integer) As String
            Return {FilenameBitmapNotPress, FilenameBitmapPress, FilenameBitmapMouseOver, FilenameBitmapMask}(index)
        End Function

        Public Function GetRotation(ByVal index As Integer) As Integer
            Return m_aspect(index).Rotation
        End Function

        Public Sub SetRotation(ByVal index As Integer, ByVal rotation As Integer)
            m_aspect(index).Rotation = rotation
        End Sub

        Public Sub GetTransColor(ByVal index As Integer, ByRef red As Integer, ByRef green As Integer, ByRef blue As Integer, ByRef invisible As Boolean)
            With m_aspect(index)
                red = .R : green = .G : blue = .B : invisible = .Invisible
            End With
        End Sub

        Public Sub SetTransColor(ByVal index As Integer, ByVal red As Integer, ByVal green As Integer, ByVal blue As Integer, ByVal invisible As Boolean)
            With m_aspect(index)
                .R = red : .G = green : .B = blue : .Invisible = invisible
            End With
        End Sub

        Public Sub GetCropRgn(ByVal index As Integer, ByRef left As Integer, ByRef top As Integer, ByRef right As Integer, ByRef bottom As Integer)
            With m_aspect(index)
                left = .CropLeft : top = .CropTop : right = .CropRight : bottom = .CropBottom
            End With
        End Sub

        Public Sub SetCropRgn(ByVal index As Integer, ByVal left As Integer, ByVal top As Integer, ByVal right As Integer, ByVal bottom As Integer)
            With m_aspect(index)
                .CropLeft = left : .CropTop = top : .CropRight = right : .CropBottom = bottom
            End With
        End Sub

        Public Function GetFlipHorz(ByVal index As Integer) As Integer
            Return If(m_aspect(index).FlipHorz, -1, 0)
        End Function

        Public Sub SetFlipHorz(ByVal index As Integer, ByVal flip As Boolean)
            m_aspect(index).FlipHorz = flip
        End Sub

        Public Function GetFlipVert(ByVal index As Integer) As Integer
            Return If(m_aspect(index).FlipVert, -1, 0)
        End Function

        Public Sub SetFlipVert(ByVal index As Integer, ByVal flip As Boolean)
            m_aspect(index).FlipVert = flip
        End Sub

        ' The host rebuilds its state images here; the stand-in draws them from the files each time.
        Public Sub SetButtonAfterConfigure()
        End Sub

        ' The size of the first state image; the current size without one.
        Public Sub GetDefaultWH(ByRef w As Long, ByRef h As Long)
            w = Me.w : h = Me.h
            For i As Integer = 0 To 2
                If IO.File.Exists(GetBmpFilename(i)) Then
                    Using img As Image = Image.FromFile(GetBmpFilename(i))
                        w = img.Width : h = img.Height
                    End Using
                    Return
                End If
            Next
        End Sub

        Public Sub GetBackgroundColor(ByRef red As Integer, ByRef green As Integer, ByRef blue As Integer, ByRef isTrans As Boolean)
            red = m_back.R : green = m_back.G : blue = m_back.B : isTrans = m_backTrans
        End Sub

        Public Sub SetBackgroundColor(ByVal red As Integer, ByVal green As Integer, ByVal blue As Integer, ByVal isTrans As Boolean)
            m_back = Color.FromArgb(red, green, blue) : m_backTrans = isTrans
        End Sub

        Public Sub GetFrameColor(ByRef red As Integer, ByRef green As Integer, ByRef blue As Integer, ByRef isTrans As Boolean)
            red = m_frame.R : green = m_frame.G : blue = m_frame.B : isTrans = m_frameTrans
        End Sub

        Public Sub SetFrameColor(ByVal red As Integer, ByVal green As Integer, ByVal blue As Integer, ByVal isTrans As Boolean)
            m_frame = Color.FromArgb(red, green, blue) : m_frameTrans = isTrans
        End Sub

        Public Sub GetLabelUp(ByRef label As CLMLabel)
            label = m_labelUp
        End Sub

        Public Sub GetLabelDn(ByRef label As CLMLabel)
            label = m_labelDn
        End Sub

        Public Sub GetToolTip(ByRef toolTip As CLMToolTip)
            toolTip = m_toolTip
        End Sub

        Public Sub GetEventsName(ByRef names As String())
            names = New String() {"OnClick", "OnPress", "OnRelease"}
        End Sub

        Public Sub GetEventsDescription(ByRef names As String())
            names = New String() {"Click", "Press", "Release"}
        End Sub

        ' The host's button library: a plain file dialog whose image becomes the up image of a
        ' fresh set. result is 1 when one was chosen.
        Public Sub ChooseFromTemplate(ByRef result As Byte)
            Dim path As String = ""
            result = m_kernel.ChooseFromLibrary("Images (*.bmp;*.gif;*.jpg;*.png)|*.bmp;*.gif;*.jpg;*.png", path)
            If result <> 1 Then Return
            FilenameBitmapNotPress = path
            FilenameBitmapPress = ""
            FilenameBitmapMouseOver = ""
            FilenameBitmapMask = ""
        End Sub

        ' A plain preview: the up image for a bitmap button, else a box; the raised label's text.
        Public Sub DrawInWindow(ByVal hwnd As IntPtr)
            Using g As Graphics = Graphics.FromHwnd(hwnd)
                g.Clear(SystemColors.Control)
                If ButtonStyle = 0 Then Return
                Dim box As New Rectangle(4, 4, Math.Max(w, 40), Math.Max(h, 16))
                If ButtonStyle = 3 AndAlso IO.File.Exists(FilenameBitmapNotPress) Then
                    Using img As Image = Image.FromFile(FilenameBitmapNotPress)
                        g.DrawImage(img, 4, 4, img.Width, img.Height)
                        box.Size = img.Size
                    End Using
                Else
                    Using back As New SolidBrush(m_back), frame As New Pen(m_frame, FrameWidth)
                        If Not m_backTrans Then g.FillRectangle(back, box)
                        If Not m_frameTrans Then g.DrawRectangle(frame, box)
                    End Using
                End If
                Using f As New StringFormat With {.Alignment = CType(m_labelUp.Position Mod 3, StringAlignment), .LineAlignment = CType(m_labelUp.Position \ 3, StringAlignment)},
                      text As New SolidBrush(ColorTranslator.FromWin32(CInt(m_labelUp.TextColor)))
                    g.DrawString(m_labelUp.Text, m_labelUp.Font.Font, text, box, f)
                End Using
            End Using
        End Sub
    End Class

    Public Class CLMLabel
        Public Property Text As String = ""
        ' 0 top left ... 4 centre ... 8 bottom right.
        Public Property Position As Integer = 4
        ' 0 engraved, 1 none, 2 embossed.
        Public Property Style As Integer = 1
        Public Property OffsetX As Integer
        Public Property OffsetY As Integer
        Friend Font As New LMFontRef
        Friend TextColor As Long
        Private m_outline, m_shadow As Long
        Private m_isOutline As Boolean

        Public Sub GetFont(ByRef font As Long)
            font = Me.Font.Handle()
        End Sub

        Public Sub GetTextColor(ByRef color As Long, ByRef outline As Long, ByRef shadow As Long, ByRef isOutline As Boolean)
            color = Me.TextColor : outline = m_outline : shadow = m_shadow : isOutline = m_isOutline
        End Sub

        Public Sub SetTextColor(ByVal color As Long, ByVal outline As Long, ByVal shadow As Long, ByVal isOutline As Boolean)
            Me.TextColor = color : m_outline = outline : m_shadow = shadow : m_isOutline = isOutline
        End Sub
    End Class

End Namespace
