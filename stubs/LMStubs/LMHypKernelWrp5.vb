' Stand-in for the host program's kernel object model (LMHypKernelWrp5): the kernel with its scene,
' script, options and catalogues, the objects, branches, tooltips and DDE actions. It keeps what is
' set on it and gives it back; the host's own library choosers open a plain file dialog.
Imports System.IO

Namespace LMHypKernelWrp5

    Public Class ILMKernel
        Public Property LMScript As String = ""
        Public Property ScnPath As String = ""
        Private m_objects As New List(Of CLMObject)
        Private m_options As New List(Of String)
        Private m_folders As New Dictionary(Of String, String)
        Private m_colors As Integer() = Enumerable.Repeat(&HFFFFFF, 16).ToArray()
        Private m_pages As Integer = 1
        ' Appearance effects and gadgets the host offers.
        Private Shared ReadOnly EffectIds As Integer() = {0, 16, 17, 18, 19, 20, 21}
        Private Shared ReadOnly EffectNames As String() = {"None", "Fade in", "Wipe from left", "Wipe from right", "Wipe from top", "Wipe from bottom", "Zoom in"}
        Private Shared ReadOnly GadgetIds As Integer() = {1, 2, 3}
        Private Shared ReadOnly GadgetNames As String() = {"Clock", "Calendar", "Counter"}

        ' The scene: the page first, then its objects.
        Public Sub AddObject(ByVal obj As CLMObject)
            obj.SetKernel(Me)
            m_objects.Add(obj)
        End Sub

        Public Function IsObjectNameExist(ByVal name As String) As Integer
            Return If(m_objects.Exists(Function(o) o.ObjectName = name), -1, 0)
        End Function

        Public Sub GetObjectFromName(ByVal name As String, ByRef obj As Object)
            obj = m_objects.Find(Function(o) o.ObjectName = name)
        End Sub

        Public Sub GetListObjectNameFull(ByRef names As String(), ByRef bitmaps As Integer(), ByRef hbitmaps As Integer(), ByVal w As Integer, ByVal h As Integer)
            names = If(m_objects.Count = 0, Nothing, m_objects.Select(Function(o) o.ObjectName).ToArray())
            bitmaps = New Integer(Math.Max(m_objects.Count - 1, 0)) {}
            hbitmaps = New Integer(Math.Max(m_objects.Count - 1, 0)) {}
        End Sub

        ' Rollover objects start hidden.
        Public Sub HideVisibleStateToObjects(ByVal names As String())
            If names Is Nothing Then Return
            For Each o As CLMObject In m_objects
                If names.Contains(o.ObjectName) Then o.IsInitialyVisible = 0
            Next
        End Sub

        Public Sub SetApplicationOption(ByVal name As String)
            m_options.Add(name)
        End Sub

        Public Function IsApplicationOptionSet(ByVal name As String) As Integer
            Return If(m_options.Contains(name), 1, 0)
        End Function

        Public Sub GetOpenFileInitialDirectory(ByVal key As String, ByRef path As String)
            If Not m_folders.TryGetValue(key, path) Then path = ScnPath
        End Sub

        Public Sub SetOpenFileInitialDirectory(ByVal key As String, ByVal file As String)
            If file <> "" Then m_folders(key) = System.IO.Path.GetDirectoryName(file)
        End Sub

        ' 1 when every file is on the drive of the project, 0 otherwise.
        Public Function ValidateOFNScnDrive(ByVal files As String(), ByVal multi As Integer) As Integer
            If files Is Nothing Then Return 0
            For Each f As String In files
                If f = "" Then Return 0
                If ScnPath <> "" AndAlso System.IO.Path.GetPathRoot(f) <> System.IO.Path.GetPathRoot(ScnPath) Then Return 0
            Next
            Return 1
        End Function

        Public Sub GetCustomColors(ByRef colors As Array)
            colors = m_colors.Clone()
        End Sub

        Public Sub SetCustomColors(ByVal colors As Array)
            m_colors = CType(colors, Integer()).Clone()
        End Sub

        Public Sub GetListEffectApp(ByRef ids As Integer(), ByRef names As String())
            ids = EffectIds.Clone()
            names = EffectNames.Clone()
        End Sub

        Public Sub DrawEffectApp(ByVal hwnd As IntPtr, ByVal id As Integer, ByVal play As Boolean)
            Using g As Graphics = Graphics.FromHwnd(hwnd)
                g.DrawRectangle(Pens.Gray, 2, 2, 20, 14)
            End Using
        End Sub

        Public Sub GetListGadget(ByRef ids As Integer(), ByRef names As String())
            ids = GadgetIds.Clone()
            names = GadgetNames.Clone()
        End Sub

        Public Sub Help(ByVal topic As Integer)
            Console.WriteLine("Help topic " & topic)
        End Sub

        Public Function ChooseSoundFromTemplate(ByVal hwnd As Object, ByRef path As String) As Integer
            Return ChooseFromLibrary("Sounds (*.wav;*.mid;*.mp3)|*.wav;*.mid;*.mp3|All files (*.*)|*.*", path)
        End Function

        Public Function ChooseImageFromTemplate(ByVal hwnd As Object, ByRef path As String) As Integer
            Return ChooseFromLibrary("Images (*.bmp;*.gif;*.jpg;*.png)|*.bmp;*.gif;*.jpg;*.png|All files (*.*)|*.*", path)
        End Function

        Friend Function ChooseFromLibrary(ByVal filter As String, ByRef path As String) As Integer
            Using dlg As New OpenFileDialog
                dlg.Filter = filter
                dlg.InitialDirectory = ScnPath
                If dlg.ShowDialog() <> DialogResult.OK Then Return 0
                path = dlg.FileName
                Return 1
            End Using
        End Function

        ' Names the next free page of the project.
        Public Function CreateNewPage(ByVal hwnd As Object, ByVal flag As Integer, ByRef path As String) As Integer
            Do
                m_pages += 1
                path = ScnPath & "Pages" & System.IO.Path.DirectorySeparatorChar & "Page" & m_pages & ".pag"
            Loop While File.Exists(path)
            Return 1
        End Function

        ' Where a new object of size w x h goes: the middle of the page.
        Public Sub GetDefaultPosition(ByRef x As Object, ByRef y As Object, ByVal w As Integer, ByVal h As Integer)
            Dim page As CLMObject = m_objects.FirstOrDefault()
            x = If(page Is Nothing, 0, Math.Max((page.w - w) \ 2, 0))
            y = If(page Is Nothing, 0, Math.Max((page.h - h) \ 2, 0))
        End Sub
    End Class

    Public Class CLMKernel
        Inherits ILMKernel
    End Class

    Public Class CLMObject
        Public Property ObjectName As String = ""
        Public Property x As Integer
        Public Property y As Integer
        Public Property w As Integer
        Public Property h As Integer
        Public Property IsMaximize As Integer
        Public Property EffectAppId As Integer
        Public Property DelayApp As Single
        Public Property DelayDisp As Single
        Public Property IsInitialyVisible As Integer = -1
        Protected m_kernel As CLMKernel
        Protected m_owner As Object
        Private m_branches As New List(Of CLMBranch)

        ' The window that owns what the object shows while its dialog is open.
        Public Sub SetWindowOwner(ByVal hwnd As Object)
            m_owner = hwnd
        End Sub

        Public Sub GetKernel(ByRef kernel As Object)
            kernel = m_kernel
        End Sub

        Public Sub SetKernel(ByVal kernel As CLMKernel)
            m_kernel = kernel
        End Sub

        Public Sub GetBranch(ByVal index As Integer, ByRef branch As Object)
            While m_branches.Count <= index
                Dim b As New CLMBranch
                b.SetKernel(m_kernel)
                m_branches.Add(b)
            End While
            branch = m_branches(index)
        End Sub

        Public Overridable Sub GetActionsName(ByRef names As String())
            names = New String() {"Show", "Hide"}
        End Sub

        Public Overridable Sub GetActionsDescription(ByRef names As String())
            names = New String() {"Show", "Hide"}
        End Sub

        Public Sub RefreshThumnail()
        End Sub

        Public Function GetThumnail(ByVal w As Integer, ByVal h As Integer) As Integer
            Return 0
        End Function
    End Class

    Public Class ILMBranch
        Public Property LinkTo As String = ""
        Public Property Parameter As String = ""
        Public Property CmdShow As Integer = 1
        Public Property IsProgDependant As Integer
        Public Property IsCloseApp As Integer
        Public Property GadgetID As Integer
        Public Property SoundName As String = ""
        Public Property delay As Single
        Public Property IDofErrorLevelBranchOnDepExeRetCode As Integer
        Public Property DefBranchOnDepExeRetCode As Integer
        Public Property BrowserWindowName As String = ""
        Public Property BrowserOpenInNewWindow As Integer
        Public Property BrowserSetDefaultWH As Integer
        Public Property BrowserW As Integer = 640
        Public Property BrowserH As Integer = 480
        Public Property BrowserResizeEnable As Integer
        Public Property BrowserMenuBar As Integer
        Public Property BrowserToolBar As Integer
        Public Property BrowserStatus As Integer
        Public Property BrowserScrollBar As Integer
        Public Property IsShowStamp As Integer
        Private m_kernel As CLMKernel
        Private m_branches As New List(Of CLMBranch)

        Public Sub GetKernel(ByRef kernel As Object)
            kernel = m_kernel
        End Sub

        Public Sub SetKernel(ByVal kernel As CLMKernel)
            m_kernel = kernel
        End Sub

        Public ReadOnly Property NBranch() As Integer
            Get
                Return m_branches.Count
            End Get
        End Property

        Public Sub GetBranch(ByVal index As Integer, ByRef branch As Object)
            branch = m_branches(index)
        End Sub

        Public Sub AddBranch(ByVal branch As CLMBranch)
            m_branches.Add(branch)
        End Sub

        Public Sub RemoveBranch(ByVal index As Integer)
            m_branches.RemoveAt(index)
        End Sub

        ' Copies every value and, as new branches, every sub-branch.
        Public Sub CopyTo(ByVal target As CLMBranch)
            Dim subs As List(Of CLMBranch) = target.m_branches
            For Each f As Reflection.FieldInfo In GetType(ILMBranch).GetFields(Reflection.BindingFlags.Instance Or Reflection.BindingFlags.Public Or Reflection.BindingFlags.NonPublic)
                f.SetValue(target, f.GetValue(Me))
            Next
            target.m_branches = subs
            subs.Clear()
            For Each b As CLMBranch In m_branches
                Dim c As New CLMBranch
                b.CopyTo(c)
                subs.Add(c)
            Next
        End Sub
    End Class

    Public Class CLMBranch
        Inherits ILMBranch
    End Class

    Public Class CLMToolTip
        Public Property Message As String = ""
        Public Property delay As Integer
        Public Property SoundFilename As String = ""
        Private m_back As Color = Color.FromArgb(255, 255, 225)
        Private m_osd As Boolean
        Private m_font As New LMFontRef
        Private m_text, m_textOutline, m_textShadow As Long
        Private m_underline As Boolean

        Public Sub GetBackgroundColor(ByRef red As Integer, ByRef green As Integer, ByRef blue As Integer, ByRef osd As Boolean)
            red = m_back.R : green = m_back.G : blue = m_back.B : osd = m_osd
        End Sub

        Public Sub SetBackgroundColor(ByVal red As Integer, ByVal green As Integer, ByVal blue As Integer, ByVal osd As Boolean)
            m_back = Color.FromArgb(red, green, blue) : m_osd = osd
        End Sub

        Public Sub GetTextColor(ByRef color As Long, ByRef outline As Long, ByRef shadow As Long, ByRef underline As Boolean)
            color = m_text : outline = m_textOutline : shadow = m_textShadow : underline = m_underline
        End Sub

        Public Sub SetTextColor(ByVal color As Long, ByVal outline As Long, ByVal shadow As Long, ByVal underline As Boolean)
            m_text = color : m_textOutline = outline : m_textShadow = shadow : m_underline = underline
        End Sub

        Public Sub GetFont(ByRef font As Object)
            font = m_font.Handle()
        End Sub

        Public Sub GetHFont(ByRef hfont As Long)
            hfont = m_font.Font.ToHfont().ToInt64()
        End Sub
    End Class

    ' A font that the host hands out by handle, as it hands out its own font record: the font
    ' chooser changes it in place.
    Friend Class LMFontRef
        Public Font As New Font("Microsoft Sans Serif", 8.25!)
        Private Shared ReadOnly All As New List(Of LMFontRef)

        Public Function Handle() As Integer
            If Not All.Contains(Me) Then All.Add(Me)
            Return All.IndexOf(Me) + 1
        End Function

        Public Shared Function FromHandle(ByVal handle As Long) As LMFontRef
            If handle < 1 OrElse handle > All.Count Then Return Nothing
            Return All(CInt(handle) - 1)
        End Function
    End Class

    Public Class CLMDDE
        ' The DDE actions a linked document offers, by the kind of file.
        Public Sub GetActionName(ByVal linkTo As String, ByRef actions As String())
            Select Case LCase(Path.GetExtension(linkTo))
                Case ".doc", ".txt", ".rtf"
                    actions = New String() {"Open", "Print"}
                Case Else
                    actions = New String() {"Open"}
            End Select
        End Sub
    End Class

End Namespace
