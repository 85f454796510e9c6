' Stand-in for the maker's image setup dialog (LMImageSetup): a page per image for its rotation, flips, crop rectangle and transparent colour.
Namespace LMImageSetup

    Public Class ImageInfo
        Public Filename As String = ""
        Public Proportional As Boolean
        Public Rotation As Integer
        Public FlipHorz As Boolean
        Public FlipVert As Boolean
        Public cropLeft, cropTop, cropRight, cropBottom As Integer
        Public R, G, B As Integer
        Public Invisible As Boolean
    End Class

    ' Set imgInfo and tabNames (one entry each per page) before ShowDialog; OK writes the edits
    ' back into the ImageInfo objects, Cancel leaves them as they were.
    Public Class FormImageSetup
        Inherits Form
        Public imgInfo() As ImageInfo = {}
        Public tabNames() As String = {}
        Private WithEvents butOK As New Button With {.Name = "butOK", .Text = "OK", .DialogResult = DialogResult.OK, .Location = New Point(172, 262), .Size = New Size(80, 26)}
        Private tabs As New TabControl With {.Name = "tabImages", .Location = New Point(8, 8), .Size = New Size(332, 246)}

        Public Sub New()
            Text = "Image setup"
            FormBorderStyle = FormBorderStyle.FixedDialog
            MaximizeBox = False : MinimizeBox = False : ShowInTaskbar = False
            StartPosition = FormStartPosition.CenterParent
            ClientSize = New Size(348, 296)
            Controls.Add(tabs)
            Controls.Add(butOK)
            Controls.Add(New Button With {.Name = "butCancel", .Text = "Cancel", .DialogResult = DialogResult.Cancel, .Location = New Point(260, 262), .Size = New Size(80, 26)})
        End Sub

        Protected Overrides Sub OnLoad(ByVal e As EventArgs)
            For i As Integer = 0 To UBound(imgInfo)
                Dim info As ImageInfo = imgInfo(i)
                Dim page As New TabPage(tabNames(i))
                Dim rotation As New ComboBox With {.Name = "cboRotation", .DropDownStyle = ComboBoxStyle.DropDownList, .Location = New Point(130, 10), .Width = 80}
                rotation.Items.AddRange(New Object() {0, 90, 180, 270})
                rotation.SelectedItem = info.Rotation
                AddRow(page, "Rotation (degrees):", 13, rotation)
                page.Controls.Add(New CheckBox With {.Name = "chkFlipHorz", .Text = "Flip horizontally", .Checked = info.FlipHorz, .Location = New Point(8, 40), .Width = 150})
                page.Controls.Add(New CheckBox With {.Name = "chkFlipVert", .Text = "Flip vertically", .Checked = info.FlipVert, .Location = New Point(160, 40), .Width = 150})
                Dim crop As Integer() = {info.cropLeft, info.cropTop, info.cropRight, info.cropBottom}
                Dim names As String() = {"Left", "Top", "Right", "Bottom"}
                page.Controls.Add(New Label With {.Text = "Crop rectangle, in pixels (all 0: no crop):", .Location = New Point(8, 74), .AutoSize = True})
                For k As Integer = 0 To 3
                    Dim box As New NumericUpDown With {.Name = "nudCrop" & names(k), .Maximum = 10000, .Value = crop(k), .Location = New Point(60 + (k Mod 2) * 150, 96 + (k \ 2) * 28), .Width = 70}
                    AddRow(page, names(k) & ":", box.Top + 3, box, 8 + (k Mod 2) * 150)
                Next
                Dim invisible As New CheckBox With {.Name = "chkTransparent", .Text = "Transparent colour:", .Checked = info.Invisible, .Location = New Point(8, 162), .Width = 140}
                Dim color As New Button With {.Name = "butColor", .BackColor = Drawing.Color.FromArgb(info.R, info.G, info.B), .Location = New Point(150, 160), .Size = New Size(50, 24)}
                AddHandler color.Click, Sub()
                                            Using dlg As New ColorDialog With {.Color = color.BackColor}
                                                If dlg.ShowDialog(Me) = DialogResult.OK Then color.BackColor = dlg.Color
                                            End Using
                                        End Sub
                page.Controls.AddRange(New Control() {invisible, color})
                tabs.TabPages.Add(page)
            Next
            MyBase.OnLoad(e)
        End Sub

        Private Sub AddRow(ByVal page As TabPage, ByVal caption As String, ByVal top As Integer, ByVal input As Control, Optional ByVal left As Integer = 8)
            page.Controls.Add(New Label With {.Text = caption, .Location = New Point(left, top), .AutoSize = True})
            page.Controls.Add(input)
        End Sub

        Private Sub butOK_Click(ByVal sender As Object, ByVal e As EventArgs) Handles butOK.Click
            For i As Integer = 0 To UBound(imgInfo)
                Dim page As Control = tabs.TabPages(i)
                Dim info As ImageInfo = imgInfo(i)
                info.Rotation = CInt(CType(page.Controls("cboRotation"), ComboBox).SelectedItem)
                info.FlipHorz = CType(page.Controls("chkFlipHorz"), CheckBox).Checked
                info.FlipVert = CType(page.Controls("chkFlipVert"), CheckBox).Checked
                info.cropLeft = CType(page.Controls("nudCropLeft"), NumericUpDown).Value
                info.cropTop = CType(page.Controls("nudCropTop"), NumericUpDown).Value
                info.cropRight = CType(page.Controls("nudCropRight"), NumericUpDown).Value
                info.cropBottom = CType(page.Controls("nudCropBottom"), NumericUpDown).Value
                info.Invisible = CType(page.Controls("chkTransparent"), CheckBox).Checked
                Dim c As Color = page.Controls("butColor").BackColor
                info.R = c.R : info.G = c.G : info.B = c.B
            Next
        End Sub
    End Class

End Namespace
