' Stand-in for the maker's image aspect dialog (LMImageSetup): one tab per image, rotation and flips.
Namespace LMImageSetup

    Public Class ImageInfo
        Public Filename As String = ""
        Public Proportional As Boolean
        Public Rotation As Integer
        Public R, G, B As Integer
        Public Invisible As Boolean
        Public cropLeft, cropTop, cropRight, cropBottom As Integer
        Public FlipHorz, FlipVert As Boolean
    End Class

    Public Class FormImageSetup
        Inherits Form
        Public imgInfo() As ImageInfo
        Public tabNames() As String
        Private ReadOnly m_tabs As New TabControl With {.Location = New Point(8, 8), .Size = New Size(300, 150)}

        Public Sub New()
            Text = "Image setup"
            ClientSize = New Size(316, 200)
            FormBorderStyle = FormBorderStyle.FixedDialog
            Dim ok As New Button With {.Name = "butOK", .Text = "OK", .DialogResult = DialogResult.OK, .Location = New Point(152, 166)}
            Dim cancel As New Button With {.Name = "butCancel", .Text = "Cancel", .DialogResult = DialogResult.Cancel, .Location = New Point(232, 166)}
            Controls.AddRange(New Control() {m_tabs, ok, cancel})
            AcceptButton = ok
            CancelButton = cancel
        End Sub

        Protected Overrides Sub OnLoad(ByVal e As EventArgs)
            For i As Integer = 0 To If(imgInfo Is Nothing, -1, UBound(imgInfo))
                Dim page As New TabPage(tabNames(i))
                Dim rotation As New ComboBox With {.Name = "cboRotation", .DropDownStyle = ComboBoxStyle.DropDownList, .Location = New Point(100, 12)}
                rotation.Items.AddRange(New Object() {0, 90, 180, 270})
                rotation.SelectedItem = imgInfo(i).Rotation
                page.Controls.Add(New Label With {.Text = "Rotation:", .Location = New Point(8, 15), .AutoSize = True})
                page.Controls.Add(rotation)
                page.Controls.Add(New CheckBox With {.Name = "chkFlipHorz", .Text = "Flip horizontally", .Checked = imgInfo(i).FlipHorz, .Location = New Point(8, 44), .AutoSize = True})
                page.Controls.Add(New CheckBox With {.Name = "chkFlipVert", .Text = "Flip vertically", .Checked = imgInfo(i).FlipVert, .Location = New Point(8, 70), .AutoSize = True})
                m_tabs.TabPages.Add(page)
            Next
            MyBase.OnLoad(e)
        End Sub

        Protected Overrides Sub OnFormClosed(ByVal e As FormClosedEventArgs)
            If DialogResult = DialogResult.OK Then
                For i As Integer = 0 To If(imgInfo Is Nothing, -1, UBound(imgInfo))
                    Dim page As TabPage = m_tabs.TabPages(i)
                    If CType(page.Controls("cboRotation"), ComboBox).SelectedItem IsNot Nothing Then imgInfo(i).Rotation = CType(page.Controls("cboRotation"), ComboBox).SelectedItem
                    imgInfo(i).FlipHorz = CType(page.Controls("chkFlipHorz"), CheckBox).Checked
                    imgInfo(i).FlipVert = CType(page.Controls("chkFlipVert"), CheckBox).Checked
                Next
            End If
            MyBase.OnFormClosed(e)
        End Sub
    End Class

End Namespace
