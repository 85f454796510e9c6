' Stand-in for the maker's control library (LMUtilRes5): the file choosers and the small controls
' its dialogs place (an etched line, a path box, a text-position chooser).
Namespace LMUtilRes5

    ' An open-file dialog for each kind of file; the chosen path, or Nothing when cancelled.
    Public Class ClassOpenFile
        Private Const AllFiles As String = "|All files (*.*)|*.*"

        Private Function Choose(ByVal parent As IWin32Window, ByVal title As String, ByVal folder As String, ByVal filter As String, ByVal multi As Boolean) As String()
            Using dlg As New OpenFileDialog
                dlg.Title = title
                dlg.InitialDirectory = folder
                dlg.Filter = filter & AllFiles
                dlg.Multiselect = multi
                If dlg.ShowDialog(parent) <> DialogResult.OK Then Return Nothing
                Return dlg.FileNames
            End Using
        End Function

        Private Function ChooseOne(ByVal parent As IWin32Window, ByVal title As String, ByVal folder As String, ByVal filter As String) As String
            Dim files As String() = Choose(parent, title, folder, filter, False)
            If files Is Nothing Then Return Nothing
            Return files(0)
        End Function

        Public Function GetImageFiles(ByVal parent As IWin32Window, ByVal title As String, ByVal folder As String, ByVal multi As Boolean) As String()
            Return Choose(parent, title, folder, "Images (*.bmp;*.gif;*.jpg;*.jpeg;*.png)|*.bmp;*.gif;*.jpg;*.jpeg;*.png", multi)
        End Function

        Public Function GetImageFile(ByVal parent As IWin32Window, ByVal title As String, ByVal folder As String) As String
            Return GetImageFiles(parent, title, folder, False)?(0)
        End Function

        Public Function GetSoundFile(ByVal parent As IWin32Window, ByVal title As String, ByVal folder As String) As String
            Return ChooseOne(parent, title, folder, "Sounds (*.wav;*.mid;*.mp3)|*.wav;*.mid;*.mp3")
        End Function

        Public Function GetAnimFile(ByVal parent As IWin32Window, ByVal title As String, ByVal folder As String) As String
            Return ChooseOne(parent, title, folder, "Animations (*.gif;*.avi)|*.gif;*.avi")
        End Function

        Public Function GetFlashFile(ByVal parent As IWin32Window, ByVal title As String, ByVal folder As String) As String
            Return ChooseOne(parent, title, folder, "Flash animations (*.swf)|*.swf")
        End Function

        Public Function GetLinkFile(ByVal parent As IWin32Window, ByVal title As String, ByVal folder As String) As String
            Return ChooseOne(parent, title, folder, "Pages (*.pag)|*.pag|Documents (*.htm;*.html;*.pdf;*.doc;*.txt)|*.htm;*.html;*.pdf;*.doc;*.txt|Programs (*.exe;*.com)|*.exe;*.com")
        End Function

        Public Function GetPageFile(ByVal parent As IWin32Window, ByVal title As String, ByVal folder As String) As String
            Return ChooseOne(parent, title, folder, "Pages (*.pag)|*.pag")
        End Function

        Public Function GetProjectFile(ByVal parent As IWin32Window, ByVal title As String, ByVal folder As String) As String
            Return ChooseOne(parent, title, folder, "Projects (*.scn)|*.scn")
        End Function

        Public Function GetExeFile(ByVal parent As IWin32Window, ByVal title As String, ByVal folder As String) As String
            Return ChooseOne(parent, title, folder, "Programs (*.exe;*.com)|*.exe;*.com")
        End Function
    End Class

    ' An etched horizontal line that separates groups of controls.
    Public Class LMShadowLine
        Inherits UserControl

        Protected Overrides Sub OnPaint(ByVal e As PaintEventArgs)
            e.Graphics.DrawLine(SystemPens.ControlDark, 0, 0, Width, 0)
            e.Graphics.DrawLine(SystemPens.ControlLightLight, 0, 1, Width, 1)
        End Sub
    End Class

    ' Shows a path, read-only; Text holds it.
    Public Class LMPathBox
        Inherits UserControl
        Private WithEvents m_box As New TextBox With {.ReadOnly = True, .Dock = DockStyle.Fill}

        Public Sub New()
            Controls.Add(m_box)
            Height = m_box.Height
        End Sub

        <System.ComponentModel.Browsable(True)> _
        Public Overrides Property Text() As String
            Get
                Return m_box.Text
            End Get
            Set(ByVal value As String)
                m_box.Text = value
            End Set
        End Property

        Private Sub m_box_TextChanged(ByVal sender As Object, ByVal e As EventArgs) Handles m_box.TextChanged
            OnTextChanged(e)
        End Sub
    End Class

    ' Chooses one of nine text positions (0 top left ... 8 bottom right).
    Public Class LMTextPos
        Inherits UserControl
        Public Event PositionChanged(ByVal sender As Object, ByVal e As EventArgs)
        Private m_buttons(8) As RadioButton

        Public Sub New()
            For i As Integer = 0 To 8
                m_buttons(i) = New RadioButton With {.Tag = i, .Size = New Size(16, 16), .Location = New Point(4 + (i Mod 3) * 20, 4 + (i \ 3) * 20)}
                AddHandler m_buttons(i).CheckedChanged, AddressOf ButtonChanged
                Controls.Add(m_buttons(i))
            Next
            Size = New Size(66, 66)
        End Sub

        Public Property Position() As Integer
            Get
                Return Array.FindIndex(m_buttons, Function(b) b.Checked)
            End Get
            Set(ByVal value As Integer)
                If value >= 0 AndAlso value <= 8 Then m_buttons(value).Checked = True
            End Set
        End Property

        Private Sub ButtonChanged(ByVal sender As Object, ByVal e As EventArgs)
            If CType(sender, RadioButton).Checked Then RaiseEvent PositionChanged(Me, EventArgs.Empty)
        End Sub
    End Class

End Namespace
