<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class FormTxtBranch
    Inherits System.Windows.Forms.Form

    'Form overrides dispose to clean up the component list.
    Protected Overloads Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing Then
            If Not (components Is Nothing) Then
                components.Dispose()
            End If
        End If
        MyBase.Dispose(disposing)
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    Friend WithEvents PanelVLinkBKColor As System.Windows.Forms.Panel
    Friend WithEvents LmTabBranch1 As LMWebCreatorKernelRes5.LMTabBranch
    Friend WithEvents ImageUtilList As System.Windows.Forms.ImageList
    Friend WithEvents Label11 As System.Windows.Forms.Label
    Friend WithEvents Panel1 As System.Windows.Forms.Panel
    Friend WithEvents ButOk As System.Windows.Forms.Button
    Friend WithEvents ButCancel As System.Windows.Forms.Button
    Friend WithEvents Label10 As System.Windows.Forms.Label
    Friend WithEvents TabAction As System.Windows.Forms.TabPage
    Friend WithEvents TabLink As System.Windows.Forms.TabPage
    Friend WithEvents Label9 As System.Windows.Forms.Label
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents LmTabAction As LMWebCreatorKernelRes5.LMTabAction
    Friend WithEvents ButHelp As System.Windows.Forms.Button
    Friend WithEvents TabControl1 As System.Windows.Forms.TabControl
    Friend WithEvents Label13 As System.Windows.Forms.Label
    Friend WithEvents Label12 As System.Windows.Forms.Label
    Friend WithEvents CheckALink As System.Windows.Forms.CheckBox
    Friend WithEvents PanelALinkPreview As System.Windows.Forms.Panel
    Friend WithEvents PanelALinkBKColor As System.Windows.Forms.Panel
    Friend WithEvents LmShadowLine5 As LMUtilRes5.LMShadowLine
    Friend WithEvents PanelALinkColor As System.Windows.Forms.Panel
    Friend WithEvents ButALinkBKColor As System.Windows.Forms.Button
    Friend WithEvents CheckAUnderline As System.Windows.Forms.CheckBox
    Friend WithEvents CheckAStrike As System.Windows.Forms.CheckBox
    Friend WithEvents ButALinkColor As System.Windows.Forms.Button
    Friend WithEvents CheckATransBKColor As System.Windows.Forms.CheckBox
    Friend WithEvents PanelALink As System.Windows.Forms.Panel
    Friend WithEvents PanelVLinkPreview As System.Windows.Forms.Panel
    Friend WithEvents PanelVLinkColor As System.Windows.Forms.Panel
    Friend WithEvents ButVLinkBKColor As System.Windows.Forms.Button
    Friend WithEvents CheckVUnderline As System.Windows.Forms.CheckBox
    Friend WithEvents CheckVStrike As System.Windows.Forms.CheckBox
    Friend WithEvents LmTabHyperTextProperties As System.Windows.Forms.TabPage
    Friend WithEvents ButVLinkColor As System.Windows.Forms.Button
    Friend WithEvents CheckVTransBKColor As System.Windows.Forms.CheckBox
    Friend WithEvents CheckVLink As System.Windows.Forms.CheckBox
    Friend WithEvents PanelVLink As System.Windows.Forms.Panel
    Friend WithEvents LmShadowLine1 As LMUtilRes5.LMShadowLine
    <System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponent()
        Me.TabControl1 = New System.Windows.Forms.TabControl
        Me.LmTabHyperTextProperties = New System.Windows.Forms.TabPage
        Me.CheckALink = New System.Windows.Forms.CheckBox
        Me.PanelALink = New System.Windows.Forms.Panel
        Me.Label12 = New System.Windows.Forms.Label
        Me.PanelALinkColor = New System.Windows.Forms.Panel
        Me.ButALinkColor = New System.Windows.Forms.Button
        Me.CheckAStrike = New System.Windows.Forms.CheckBox
        Me.CheckAUnderline = New System.Windows.Forms.CheckBox
        Me.Label13 = New System.Windows.Forms.Label
        Me.PanelALinkBKColor = New System.Windows.Forms.Panel
        Me.ButALinkBKColor = New System.Windows.Forms.Button
        Me.CheckATransBKColor = New System.Windows.Forms.CheckBox
        Me.PanelALinkPreview = New System.Windows.Forms.Panel
        Me.LmShadowLine1 = New LMUtilRes5.LMShadowLine
        Me.CheckVLink = New System.Windows.Forms.CheckBox
        Me.PanelVLink = New System.Windows.Forms.Panel
        Me.Label9 = New System.Windows.Forms.Label
        Me.PanelVLinkColor = New System.Windows.Forms.Panel
        Me.ButVLinkColor = New System.Windows.Forms.Button
        Me.CheckVStrike = New System.Windows.Forms.CheckBox
        Me.CheckVUnderline = New System.Windows.Forms.CheckBox
        Me.Label10 = New System.Windows.Forms.Label
        Me.PanelVLinkBKColor = New System.Windows.Forms.Panel
        Me.ButVLinkBKColor = New System.Windows.Forms.Button
        Me.CheckVTransBKColor = New System.Windows.Forms.CheckBox
        Me.PanelVLinkPreview = New System.Windows.Forms.Panel
        Me.TabAction = New System.Windows.Forms.TabPage
        Me.LmTabAction = New LMWebCreatorKernelRes5.LMTabAction
        Me.TabLink = New System.Windows.Forms.TabPage
        Me.LmTabBranch1 = New LMWebCreatorKernelRes5.LMTabBranch
        Me.ButOk = New System.Windows.Forms.Button
        Me.ButCancel = New System.Windows.Forms.Button
        Me.ButHelp = New System.Windows.Forms.Button
        Me.TabControl1.SuspendLayout()
        Me.LmTabHyperTextProperties.SuspendLayout()
        Me.PanelALink.SuspendLayout()
        Me.PanelVLink.SuspendLayout()
        Me.TabAction.SuspendLayout()
        Me.TabLink.SuspendLayout()
        Me.SuspendLayout()
        '
        'TabControl1
        '
        Me.TabControl1.Controls.Add(Me.LmTabHyperTextProperties)
        Me.TabControl1.Controls.Add(Me.TabAction)
        Me.TabControl1.Controls.Add(Me.TabLink)
        Me.TabControl1.Location = New System.Drawing.Point(8, 8)
        Me.TabControl1.Name = "TabControl1"
        Me.TabControl1.SelectedIndex = 0
        Me.TabControl1.Size = New System.Drawing.Size(476, 400)
        Me.TabControl1.TabIndex = 0
        '
        'LmTabHyperTextProperties
        '
        Me.LmTabHyperTextProperties.Controls.Add(Me.CheckALink)
        Me.LmTabHyperTextProperties.Controls.Add(Me.PanelALink)
        Me.LmTabHyperTextProperties.Controls.Add(Me.PanelALinkPreview)
        Me.LmTabHyperTextProperties.Controls.Add(Me.LmShadowLine1)
        Me.LmTabHyperTextProperties.Controls.Add(Me.CheckVLink)
        Me.LmTabHyperTextProperties.Controls.Add(Me.PanelVLink)
        Me.LmTabHyperTextProperties.Controls.Add(Me.PanelVLinkPreview)
        Me.LmTabHyperTextProperties.Location = New System.Drawing.Point(4, 22)
        Me.LmTabHyperTextProperties.Name = "LmTabHyperTextProperties"
        Me.LmTabHyperTextProperties.Size = New System.Drawing.Size(468, 374)
        Me.LmTabHyperTextProperties.TabIndex = 0
        Me.LmTabHyperTextProperties.Text = "Appearance"
        '
        'CheckALink
        '
        Me.CheckALink.Location = New System.Drawing.Point(12, 10)
        Me.CheckALink.Name = "CheckALink"
        Me.CheckALink.Size = New System.Drawing.Size(300, 20)
        Me.CheckALink.TabIndex = 0
        Me.CheckALink.Text = "Active link"
        '
        'PanelALink
        '
        Me.PanelALink.Controls.Add(Me.Label12)
        Me.PanelALink.Controls.Add(Me.PanelALinkColor)
        Me.PanelALink.Controls.Add(Me.ButALinkColor)
        Me.PanelALink.Controls.Add(Me.CheckAStrike)
        Me.PanelALink.Controls.Add(Me.CheckAUnderline)
        Me.PanelALink.Controls.Add(Me.Label13)
        Me.PanelALink.Controls.Add(Me.PanelALinkBKColor)
        Me.PanelALink.Controls.Add(Me.ButALinkBKColor)
        Me.PanelALink.Controls.Add(Me.CheckATransBKColor)
        Me.PanelALink.Location = New System.Drawing.Point(12, 34)
        Me.PanelALink.Name = "PanelALink"
        Me.PanelALink.Size = New System.Drawing.Size(330, 136)
        Me.PanelALink.TabIndex = 1
        '
        'Label12
        '
        Me.Label12.Location = New System.Drawing.Point(12, 10)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(90, 16)
        Me.Label12.TabIndex = 0
        Me.Label12.Text = "Text colour:"
        '
        'PanelALinkColor
        '
        Me.PanelALinkColor.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PanelALinkColor.Location = New System.Drawing.Point(108, 6)
        Me.PanelALinkColor.Name = "PanelALinkColor"
        Me.PanelALinkColor.Size = New System.Drawing.Size(40, 22)
        Me.PanelALinkColor.TabIndex = 1
        '
        'ButALinkColor
        '
        Me.ButALinkColor.Location = New System.Drawing.Point(156, 4)
        Me.ButALinkColor.Name = "ButALinkColor"
        Me.ButALinkColor.Size = New System.Drawing.Size(90, 25)
        Me.ButALinkColor.TabIndex = 2
        Me.ButALinkColor.Text = "Choose..."
        '
        'CheckAStrike
        '
        Me.CheckAStrike.Location = New System.Drawing.Point(12, 38)
        Me.CheckAStrike.Name = "CheckAStrike"
        Me.CheckAStrike.Size = New System.Drawing.Size(130, 20)
        Me.CheckAStrike.TabIndex = 3
        Me.CheckAStrike.Text = "Strike through"
        '
        'CheckAUnderline
        '
        Me.CheckAUnderline.Location = New System.Drawing.Point(156, 38)
        Me.CheckAUnderline.Name = "CheckAUnderline"
        Me.CheckAUnderline.Size = New System.Drawing.Size(130, 20)
        Me.CheckAUnderline.TabIndex = 4
        Me.CheckAUnderline.Text = "Underline"
        '
        'Label13
        '
        Me.Label13.Location = New System.Drawing.Point(12, 72)
        Me.Label13.Name = "Label13"
        Me.Label13.Size = New System.Drawing.Size(90, 16)
        Me.Label13.TabIndex = 5
        Me.Label13.Text = "Background:"
        '
        'PanelALinkBKColor
        '
        Me.PanelALinkBKColor.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PanelALinkBKColor.Location = New System.Drawing.Point(108, 68)
        Me.PanelALinkBKColor.Name = "PanelALinkBKColor"
        Me.PanelALinkBKColor.Size = New System.Drawing.Size(40, 22)
        Me.PanelALinkBKColor.TabIndex = 6
        '
        'ButALinkBKColor
        '
        Me.ButALinkBKColor.Location = New System.Drawing.Point(156, 66)
        Me.ButALinkBKColor.Name = "ButALinkBKColor"
        Me.ButALinkBKColor.Size = New System.Drawing.Size(90, 25)
        Me.ButALinkBKColor.TabIndex = 7
        Me.ButALinkBKColor.Text = "Choose..."
        '
        'CheckATransBKColor
        '
        Me.CheckATransBKColor.Location = New System.Drawing.Point(12, 102)
        Me.CheckATransBKColor.Name = "CheckATransBKColor"
        Me.CheckATransBKColor.Size = New System.Drawing.Size(240, 20)
        Me.CheckATransBKColor.TabIndex = 8
        Me.CheckATransBKColor.Text = "Transparent background"
        '
        'PanelALinkPreview
        '
        Me.PanelALinkPreview.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PanelALinkPreview.Location = New System.Drawing.Point(352, 40)
        Me.PanelALinkPreview.Name = "PanelALinkPreview"
        Me.PanelALinkPreview.Size = New System.Drawing.Size(100, 60)
        Me.PanelALinkPreview.TabIndex = 2
        '
        'LmShadowLine1
        '
        Me.LmShadowLine1.Location = New System.Drawing.Point(12, 178)
        Me.LmShadowLine1.Name = "LmShadowLine1"
        Me.LmShadowLine1.Size = New System.Drawing.Size(440, 2)
        Me.LmShadowLine1.TabIndex = 3
        '
        'CheckVLink
        '
        Me.CheckVLink.Location = New System.Drawing.Point(12, 190)
        Me.CheckVLink.Name = "CheckVLink"
        Me.CheckVLink.Size = New System.Drawing.Size(300, 20)
        Me.CheckVLink.TabIndex = 4
        Me.CheckVLink.Text = "Visited link"
        '
        'PanelVLink
        '
        Me.PanelVLink.Controls.Add(Me.Label9)
        Me.PanelVLink.Controls.Add(Me.PanelVLinkColor)
        Me.PanelVLink.Controls.Add(Me.ButVLinkColor)
        Me.PanelVLink.Controls.Add(Me.CheckVStrike)
        Me.PanelVLink.Controls.Add(Me.CheckVUnderline)
        Me.PanelVLink.Controls.Add(Me.Label10)
        Me.PanelVLink.Controls.Add(Me.PanelVLinkBKColor)
        Me.PanelVLink.Controls.Add(Me.ButVLinkBKColor)
        Me.PanelVLink.Controls.Add(Me.CheckVTransBKColor)
        Me.PanelVLink.Location = New System.Drawing.Point(12, 214)
        Me.PanelVLink.Name = "PanelVLink"
        Me.PanelVLink.Size = New System.Drawing.Size(330, 136)
        Me.PanelVLink.TabIndex = 5
        '
        'Label9
        '
        Me.Label9.Location = New System.Drawing.Point(12, 10)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(90, 16)
        Me.Label9.TabIndex = 0
        Me.Label9.Text = "Text colour:"
        '
        'PanelVLinkColor
        '
        Me.PanelVLinkColor.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PanelVLinkColor.Location = New System.Drawing.Point(108, 6)
        Me.PanelVLinkColor.Name = "PanelVLinkColor"
        Me.PanelVLinkColor.Size = New System.Drawing.Size(40, 22)
        Me.PanelVLinkColor.TabIndex = 1
        '
        'ButVLinkColor
        '
        Me.ButVLinkColor.Location = New System.Drawing.Point(156, 4)
        Me.ButVLinkColor.Name = "ButVLinkColor"
        Me.ButVLinkColor.Size = New System.Drawing.Size(90, 25)
        Me.ButVLinkColor.TabIndex = 2
        Me.ButVLinkColor.Text = "Choose..."
        '
        'CheckVStrike
        '
        Me.CheckVStrike.Location = New System.Drawing.Point(12, 38)
        Me.CheckVStrike.Name = "CheckVStrike"
        Me.CheckVStrike.Size = New System.Drawing.Size(130, 20)
        Me.CheckVStrike.TabIndex = 3
        Me.CheckVStrike.Text = "Strike through"
        '
        'CheckVUnderline
        '
        Me.CheckVUnderline.Location = New System.Drawing.Point(156, 38)
        Me.CheckVUnderline.Name = "CheckVUnderline"
        Me.CheckVUnderline.Size = New System.Drawing.Size(130, 20)
        Me.CheckVUnderline.TabIndex = 4
        Me.CheckVUnderline.Text = "Underline"
        '
        'Label10
        '
        Me.Label10.Location = New System.Drawing.Point(12, 72)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(90, 16)
        Me.Label10.TabIndex = 5
        Me.Label10.Text = "Background:"
        '
        'PanelVLinkBKColor
        '
        Me.PanelVLinkBKColor.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PanelVLinkBKColor.Location = New System.Drawing.Point(108, 68)
        Me.PanelVLinkBKColor.Name = "PanelVLinkBKColor"
        Me.PanelVLinkBKColor.Size = New System.Drawing.Size(40, 22)
        Me.PanelVLinkBKColor.TabIndex = 6
        '
        'ButVLinkBKColor
        '
        Me.ButVLinkBKColor.Location = New System.Drawing.Point(156, 66)
        Me.ButVLinkBKColor.Name = "ButVLinkBKColor"
        Me.ButVLinkBKColor.Size = New System.Drawing.Size(90, 25)
        Me.ButVLinkBKColor.TabIndex = 7
        Me.ButVLinkBKColor.Text = "Choose..."
        '
        'CheckVTransBKColor
        '
        Me.CheckVTransBKColor.Location = New System.Drawing.Point(12, 102)
        Me.CheckVTransBKColor.Name = "CheckVTransBKColor"
        Me.CheckVTransBKColor.Size = New System.Drawing.Size(240, 20)
        Me.CheckVTransBKColor.TabIndex = 8
        Me.CheckVTransBKColor.Text = "Transparent background"
        '
        'PanelVLinkPreview
        '
        Me.PanelVLinkPreview.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PanelVLinkPreview.Location = New System.Drawing.Point(352, 220)
        Me.PanelVLinkPreview.Name = "PanelVLinkPreview"
        Me.PanelVLinkPreview.Size = New System.Drawing.Size(100, 60)
        Me.PanelVLinkPreview.TabIndex = 6
        '
        'TabAction
        '
        Me.TabAction.Controls.Add(Me.LmTabAction)
        Me.TabAction.Location = New System.Drawing.Point(4, 22)
        Me.TabAction.Name = "TabAction"
        Me.TabAction.Size = New System.Drawing.Size(468, 374)
        Me.TabAction.TabIndex = 1
        Me.TabAction.Text = "Action"
        '
        'LmTabAction
        '
        Me.LmTabAction.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.LmTabAction.Location = New System.Drawing.Point(4, 4)
        Me.LmTabAction.Name = "LmTabAction"
        Me.LmTabAction.Size = New System.Drawing.Size(456, 360)
        Me.LmTabAction.TabIndex = 0
        '
        'TabLink
        '
        Me.TabLink.Controls.Add(Me.LmTabBranch1)
        Me.TabLink.Location = New System.Drawing.Point(4, 22)
        Me.TabLink.Name = "TabLink"
        Me.TabLink.Size = New System.Drawing.Size(468, 374)
        Me.TabLink.TabIndex = 2
        Me.TabLink.Text = "Link"
        '
        'LmTabBranch1
        '
        Me.LmTabBranch1.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.LmTabBranch1.Location = New System.Drawing.Point(4, 4)
        Me.LmTabBranch1.Name = "LmTabBranch1"
        Me.LmTabBranch1.Size = New System.Drawing.Size(456, 360)
        Me.LmTabBranch1.TabIndex = 0
        '
        'ButOk
        '
        Me.ButOk.DialogResult = System.Windows.Forms.DialogResult.OK
        Me.ButOk.Location = New System.Drawing.Point(320, 418)
        Me.ButOk.Name = "ButOk"
        Me.ButOk.Size = New System.Drawing.Size(78, 25)
        Me.ButOk.TabIndex = 1
        Me.ButOk.Text = "OK"
        '
        'ButCancel
        '
        Me.ButCancel.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.ButCancel.Location = New System.Drawing.Point(406, 418)
        Me.ButCancel.Name = "ButCancel"
        Me.ButCancel.Size = New System.Drawing.Size(78, 25)
        Me.ButCancel.TabIndex = 2
        Me.ButCancel.Text = "Cancel"
        '
        'ButHelp
        '
        Me.ButHelp.Location = New System.Drawing.Point(8, 418)
        Me.ButHelp.Name = "ButHelp"
        Me.ButHelp.Size = New System.Drawing.Size(78, 25)
        Me.ButHelp.TabIndex = 3
        Me.ButHelp.Text = "Help"
        '
        'FormTxtBranch
        '
        Me.AutoScaleBaseSize = New System.Drawing.Size(5, 13)
        Me.ClientSize = New System.Drawing.Size(492, 452)
        Me.Controls.Add(Me.TabControl1)
        Me.Controls.Add(Me.ButOk)
        Me.Controls.Add(Me.ButCancel)
        Me.Controls.Add(Me.ButHelp)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "FormTxtBranch"
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Hyperlink"
        Me.TabControl1.ResumeLayout(False)
        Me.LmTabHyperTextProperties.ResumeLayout(False)
        Me.PanelALink.ResumeLayout(False)
        Me.PanelVLink.ResumeLayout(False)
        Me.TabAction.ResumeLayout(False)
        Me.TabLink.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub
End Class
