' Stand-in for the host program's image object (LMHypImageWRP5): keeps what is set on it and reads size, colours and compressed size plainly from the image file.
Imports System.Drawing.Imaging
Imports System.IO
Imports LMHypKernelWrp5

Namespace LMHypImageWRP5

    Public Class ILMImage
        Inherits CLMObject
        Public Property Filename As String = ""
        Public Property IsAspectRatio As Boolean = True
        ' 0: the image follows the global rate; otherwise the JPEG quality, 1 to 100.
        Public Property Compression As Integer
        Public Property GlobalCompression As Integer = 75
        Public Property Rotation As Integer
        Public Property FlipHorz As Boolean
        Public Property FlipVert As Boolean
        Private m_transColor As Color = Color.White
        Private m_invisible As Boolean
        Private m_crop As Rectangle
        Private m_tooltip As New CLMToolTip
        ' Bits per second of the connection the download time is given for.
        Private Const LineSpeed As Integer = 56000

        Public Sub GetToolTip(ByRef tooltip As CLMToolTip)
            tooltip = m_tooltip
        End Sub

        Public Sub GetEventsName(ByRef names As String())
            names = New String() {"OnClick", "OnDblClick"}
        End Sub

        Public Sub GetEventsDescription(ByRef names As String())
            names = New String() {"Click", "Double click"}
        End Sub

        Public Sub GetGlobalCompression(ByRef rate As Integer)
            rate = GlobalCompression
        End Sub

        Public Sub GetTransColor(ByRef red As Integer, ByRef green As Integer, ByRef blue As Integer, ByRef invisible As Boolean)
            red = m_transColor.R : green = m_transColor.G : blue = m_transColor.B : invisible = m_invisible
        End Sub

        Public Sub SetTransColor(ByVal red As Integer, ByVal green As Integer, ByVal blue As Integer, ByVal invisible As Boolean)
            m_transColor = Color.FromArgb(red, green, blue) : m_invisible = invisible
        End Sub

        Public Sub GetCropRgn(ByRef left As Integer, ByRef top As Integer, ByRef right As Integer, ByRef bottom As Integer)
            left = m_crop.Left : top = m_crop.Top : right = m_crop.Right : bottom = m_crop.Bottom
        End Sub

        Public Sub SetCropRgn(ByVal left As Integer, ByVal top As Integer, ByVal right As Integer, ByVal bottom As Integer)
            m_crop = Rectangle.FromLTRB(left, top, right, bottom)
        End Sub

        ' The host rebuilds its picture here; this stand-in applies the settings at each draw.
        Public Sub SetImageAfterConfigure()
        End Sub

        Private Function Load() As Image
            If Filename = "" OrElse Not File.Exists(Filename) Then Return Nothing
            Return Image.FromStream(New MemoryStream(File.ReadAllBytes(Filename)))
        End Function

        ' The picture's own size, or the object's size while it has no file.
        Public Sub GetDefaultWH(ByRef width As Object, ByRef height As Object)
            GetWHBitmap(width, height)
            If width = 0 Then width = w : height = h
        End Sub

        Public Sub GetWHBitmap(ByRef width As Integer, ByRef height As Integer)
            width = 0 : height = 0
            Using img As Image = Load()
                If img Is Nothing Then Return
                width = img.Width : height = img.Height
            End Using
        End Sub

        Public Sub GetNColors(ByRef count As Integer)
            count = 0
            Using img As Image = Load()
                If img Is Nothing Then Return
                If (img.PixelFormat And PixelFormat.Indexed) <> 0 Then
                    count = img.Palette.Entries.Length
                Else
                    count = 1 << Math.Min(Image.GetPixelFormatSize(img.PixelFormat), 24)
                End If
            End Using
        End Sub

        ' The file's size, its size saved as JPEG at the image's rate (a GIF stays as it is) and
        ' the seconds that takes to download.
        Public Sub GetTimeAndSizeInfo(ByRef size As Integer, ByRef sizeWithCompression As Integer, ByRef time As Integer)
            size = 0 : sizeWithCompression = 0 : time = 0
            Using img As Image = Load()
                If img Is Nothing Then Return
                size = CInt(New FileInfo(Filename).Length)
                sizeWithCompression = size
                If UCase(Path.GetExtension(Filename)) <> ".GIF" Then
                    Dim params As New EncoderParameters(1)
                    params.Param(0) = New EncoderParameter(Encoder.Quality, CLng(If(Compression = 0, GlobalCompression, Compression)))
                    Using ms As New MemoryStream
                        img.Save(ms, ImageCodecInfo.GetImageEncoders().First(Function(c) c.FormatID = ImageFormat.Jpeg.Guid), params)
                        sizeWithCompression = CInt(ms.Length)
                    End Using
                End If
                time = CInt(Math.Ceiling(sizeWithCompression * 8.0 / LineSpeed))
            End Using
        End Sub

        Public Sub ChooseFromTemplate(ByRef nbrSel As Byte)
            Dim path As String = ""
            nbrSel = m_kernel.ChooseImageFromTemplate(m_owner, path)
            If nbrSel <> 0 Then Filename = path
        End Sub

        ' Draws the picture, cropped, rotated and flipped, into the window.
        Public Sub DrawInWindow(ByVal hwnd As IntPtr)
            Using img As Image = Load(), g As Graphics = Graphics.FromHwnd(hwnd)
                g.Clear(SystemColors.Window)
                If img Is Nothing Then Return
                Dim bmp As New Bitmap(img)
                If m_crop.Width > 0 AndAlso m_crop.Height > 0 Then
                    Dim whole As Bitmap = bmp
                    bmp = whole.Clone(Rectangle.Intersect(m_crop, New Rectangle(Point.Empty, whole.Size)), whole.PixelFormat)
                    whole.Dispose()
                End If
                bmp.RotateFlip(CType(((Rotation \ 90) Mod 4), RotateFlipType))
                If FlipHorz Then bmp.RotateFlip(RotateFlipType.RotateNoneFlipX)
                If FlipVert Then bmp.RotateFlip(RotateFlipType.RotateNoneFlipY)
                If m_invisible Then bmp.MakeTransparent(m_transColor)
                Dim area As RectangleF = g.VisibleClipBounds
                Dim sx As Single = area.Width / bmp.Width, sy As Single = area.Height / bmp.Height
                If IsAspectRatio Then sx = Math.Min(sx, sy) : sy = sx
                g.DrawImage(bmp, 0, 0, bmp.Width * sx, bmp.Height * sy)
                bmp.Dispose()
            End Using
        End Sub
    End Class

    Public Class CLMImage
        Inherits ILMImage
    End Class

End Namespace
