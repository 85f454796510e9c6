Partial Class FormParagraph
    Inherits System.Windows.Forms.Form

#Region " Windows Form Designer generated code "

    'Form overrides dispose to clean up the component list.
    Protected Overloads Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing Then
            If Not components Is Nothing Then
                components.Dispose()
            End If
        End If
        MyBase.Dispose(disposing)
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents RadLeft As System.Windows.Forms.RadioButton
    Friend WithEvents RadCenter As System.Windows.Forms.RadioButton
    Friend WithEvents RadRight As System.Windows.Forms.RadioButton
    Friend WithEvents RadJustify As System.Windows.Forms.RadioButton
    Friend WithEvents LmShadowLine1 As LMUtilRes5.LMShadowLine
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents NUDLeftIndent As System.Windows.Forms.NumericUpDown
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents NUDRightIndent As System.Windows.Forms.NumericUpDown
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents NUDFirstLineIndent As System.Windows.Forms.NumericUpDown
    Friend WithEvents ButOk As System.Windows.Forms.Button
    Friend WithEvents ButApplyAll As System.Windows.Forms.Button
    Friend WithEvents ButCancel As System.Windows.Forms.Button
    Friend WithEvents ButHelp As System.Windows.Forms.Button
    <System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponent()
        Me.Label1 = New System.Windows.Forms.Label
        Me.RadLeft = New System.Windows.Forms.RadioButton
        Me.RadCenter = New System.Windows.Forms.RadioButton
        Me.RadRight = New System.Windows.Forms.RadioButton
        Me.RadJustify = New System.Windows.Forms.RadioButton
        Me.LmShadowLine1 = New LMUtilRes5.LMShadowLine
        Me.Label2 = New System.Windows.Forms.Label
        Me.NUDLeftIndent = New System.Windows.Forms.NumericUpDown
        Me.Label3 = New System.Windows.Forms.Label
        Me.NUDRightIndent = New System.Windows.Forms.NumericUpDown
        Me.Label4 = New System.Windows.Forms.Label
        Me.NUDFirstLineIndent = New System.Windows.Forms.NumericUpDown
        Me.ButOk = New System.Windows.Forms.Button
        Me.ButApplyAll = New System.Windows.Forms.Button
        Me.ButCancel = New System.Windows.Forms.Button
        Me.ButHelp = New System.Windows.Forms.Button
        CType(Me.NUDLeftIndent, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NUDRightIndent, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NUDFirstLineIndent, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'Label1
        '
        Me.Label1.Location = New System.Drawing.Point(12, 12)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(250, 16)
        Me.Label1.TabIndex = 0
        Me.Label1.Text = "Alignment:"
        '
        'RadLeft
        '
        Me.RadLeft.Location = New System.Drawing.Point(24, 34)
        Me.RadLeft.Name = "RadLeft"
        Me.RadLeft.Size = New System.Drawing.Size(100, 20)
        Me.RadLeft.TabIndex = 1
        Me.RadLeft.Text = "Left"
        '
        'RadCenter
        '
        Me.RadCenter.Location = New System.Drawing.Point(130, 34)
        Me.RadCenter.Name = "RadCenter"
        Me.RadCenter.Size = New System.Drawing.Size(100, 20)
        Me.RadCenter.TabIndex = 2
        Me.RadCenter.Text = "Centre"
        '
        'RadRight
        '
        Me.RadRight.Location = New System.Drawing.Point(24, 58)
        Me.RadRight.Name = "RadRight"
        Me.RadRight.Size = New System.Drawing.Size(100, 20)
        Me.RadRight.TabIndex = 3
        Me.RadRight.Text = "Right"
        '
        'RadJustify
        '
        Me.RadJustify.Location = New System.Drawing.Point(130, 58)
        Me.RadJustify.Name = "RadJustify"
        Me.RadJustify.Size = New System.Drawing.Size(100, 20)
        Me.RadJustify.TabIndex = 4
        Me.RadJustify.Text = "Justified"
        '
        'LmShadowLine1
        '
        Me.LmShadowLine1.Location = New System.Drawing.Point(12, 88)
        Me.LmShadowLine1.Name = "LmShadowLine1"
        Me.LmShadowLine1.Size = New System.Drawing.Size(260, 2)
        Me.LmShadowLine1.TabIndex = 5
        '
        'Label2
        '
        Me.Label2.Location = New System.Drawing.Point(12, 102)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(170, 16)
        Me.Label2.TabIndex = 6
        Me.Label2.Text = "Left indent (pixels):"
        '
        'NUDLeftIndent
        '
        Me.NUDLeftIndent.Location = New System.Drawing.Point(190, 100)
        Me.NUDLeftIndent.Maximum = New Decimal(New Integer() {1000, 0, 0, 0})
        Me.NUDLeftIndent.Name = "NUDLeftIndent"
        Me.NUDLeftIndent.Size = New System.Drawing.Size(80, 20)
        Me.NUDLeftIndent.TabIndex = 7
        '
        'Label3
        '
        Me.Label3.Location = New System.Drawing.Point(12, 130)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(170, 16)
        Me.Label3.TabIndex = 8
        Me.Label3.Text = "Right indent (pixels):"
        '
        'NUDRightIndent
        '
        Me.NUDRightIndent.Location = New System.Drawing.Point(190, 128)
        Me.NUDRightIndent.Maximum = New Decimal(New Integer() {1000, 0, 0, 0})
        Me.NUDRightIndent.Name = "NUDRightIndent"
        Me.NUDRightIndent.Size = New System.Drawing.Size(80, 20)
        Me.NUDRightIndent.TabIndex = 9
        '
        'Label4
        '
        Me.Label4.Location = New System.Drawing.Point(12, 158)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(170, 16)
        Me.Label4.TabIndex = 10
        Me.Label4.Text = "First line indent (pixels):"
        '
        'NUDFirstLineIndent
        '
        Me.NUDFirstLineIndent.Minimum = New Decimal(New Integer() {1000, 0, 0, -2147483648})
        Me.NUDFirstLineIndent.Location = New System.Drawing.Point(190, 156)
        Me.NUDFirstLineIndent.Maximum = New Decimal(New Integer() {1000, 0, 0, 0})
        Me.NUDFirstLineIndent.Name = "NUDFirstLineIndent"
        Me.NUDFirstLineIndent.Size = New System.Drawing.Size(80, 20)
        Me.NUDFirstLineIndent.TabIndex = 11
        '
        'ButOk
        '
        Me.ButOk.DialogResult = System.Windows.Forms.DialogResult.OK
        Me.ButOk.Location = New System.Drawing.Point(290, 12)
        Me.ButOk.Name = "ButOk"
        Me.ButOk.Size = New System.Drawing.Size(150, 25)
        Me.ButOk.TabIndex = 12
        Me.ButOk.Text = "OK"
        '
        'ButApplyAll
        '
        Me.ButApplyAll.DialogResult = System.Windows.Forms.DialogResult.Yes
        Me.ButApplyAll.Location = New System.Drawing.Point(290, 42)
        Me.ButApplyAll.Name = "ButApplyAll"
        Me.ButApplyAll.Size = New System.Drawing.Size(150, 25)
        Me.ButApplyAll.TabIndex = 13
        Me.ButApplyAll.Text = "Apply to all paragraphs"
        '
        'ButCancel
        '
        Me.ButCancel.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.ButCancel.Location = New System.Drawing.Point(290, 72)
        Me.ButCancel.Name = "ButCancel"
        Me.ButCancel.Size = New System.Drawing.Size(150, 25)
        Me.ButCancel.TabIndex = 14
        Me.ButCancel.Text = "Cancel"
        '
        'ButHelp
        '
        Me.ButHelp.Location = New System.Drawing.Point(290, 102)
        Me.ButHelp.Name = "ButHelp"
        Me.ButHelp.Size = New System.Drawing.Size(150, 25)
        Me.ButHelp.TabIndex = 15
        Me.ButHelp.Text = "Help"
        '
        'FormParagraph
        '
        Me.AutoScaleBaseSize = New System.Drawing.Size(5, 13)
        Me.ClientSize = New System.Drawing.Size(452, 196)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.RadLeft)
        Me.Controls.Add(Me.RadCenter)
        Me.Controls.Add(Me.RadRight)
        Me.Controls.Add(Me.RadJustify)
        Me.Controls.Add(Me.LmShadowLine1)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.NUDLeftIndent)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.NUDRightIndent)
        Me.Controls.Add(Me.Label4)
        Me.Controls.Add(Me.NUDFirstLineIndent)
        Me.Controls.Add(Me.ButOk)
        Me.Controls.Add(Me.ButApplyAll)
        Me.Controls.Add(Me.ButCancel)
        Me.Controls.Add(Me.ButHelp)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "FormParagraph"
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Paragraph"
        CType(Me.NUDLeftIndent, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NUDRightIndent, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NUDFirstLineIndent, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
#End Region
End Class
