Partial Class FormTxt
    Inherits System.Windows.Forms.Form

    'Form overrides dispose to clean up the component list.
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing Then
            If Not (components Is Nothing) Then
                components.Dispose()
            End If
        End If
        MyBase.Dispose(disposing)
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    Friend WithEvents CheckVUnderline As System.Windows.Forms.CheckBox
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents LmTabGeneral1 As LMWebCreatorKernelRes5.LMTabGeneral
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents TabControl1 As System.Windows.Forms.TabControl
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents Label10 As System.Windows.Forms.Label
    Friend WithEvents Label11 As System.Windows.Forms.Label
    Friend WithEvents LmTabBranch1 As LMWebCreatorKernelRes5.LMTabBranch
    Friend WithEvents CheckRuler As System.Windows.Forms.CheckBox
    Friend WithEvents LmShadowLine3 As LMUtilRes5.LMShadowLine
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents TabTxt As System.Windows.Forms.TabPage
    Friend WithEvents NUDRightMargin As System.Windows.Forms.NumericUpDown
    Friend WithEvents NUDLeftMargin As System.Windows.Forms.NumericUpDown
    Friend WithEvents NUDBottomMargin As System.Windows.Forms.NumericUpDown
    Friend WithEvents NUDTopMargin As System.Windows.Forms.NumericUpDown
    Friend WithEvents PanelBackground As System.Windows.Forms.Panel
    Friend WithEvents ButChooseDocumentBkColor As System.Windows.Forms.Button
    Friend WithEvents LmShadowLine2 As LMUtilRes5.LMShadowLine
    Friend WithEvents CheckTransDocumentBkColor As System.Windows.Forms.CheckBox
    Friend WithEvents CheckALink As System.Windows.Forms.CheckBox
    Friend WithEvents PanelALinkPreview As System.Windows.Forms.Panel
    Friend WithEvents PanelALinkBKColor As System.Windows.Forms.Panel
    Friend WithEvents PanelALinkColor As System.Windows.Forms.Panel
    Friend WithEvents ButALinkBKColor As System.Windows.Forms.Button
    Friend WithEvents CheckAUnderline As System.Windows.Forms.CheckBox
    Friend WithEvents CheckAStrike As System.Windows.Forms.CheckBox
    Friend WithEvents ButALinkColor As System.Windows.Forms.Button
    Friend WithEvents CheckATransBKColor As System.Windows.Forms.CheckBox
    Friend WithEvents PanelALink As System.Windows.Forms.Panel
    Friend WithEvents LmShadowLine1 As LMUtilRes5.LMShadowLine
    Friend WithEvents PanelVLinkPreview As System.Windows.Forms.Panel
    Friend WithEvents ButHelp As System.Windows.Forms.Button
    Friend WithEvents PanelVLinkBKColor As System.Windows.Forms.Panel
    Friend WithEvents PanelVLinkColor As System.Windows.Forms.Panel
    Friend WithEvents ButVLinkBKColor As System.Windows.Forms.Button
    Friend WithEvents LmTabAction As LMWebCreatorKernelRes5.LMTabAction
    Friend WithEvents Label12 As System.Windows.Forms.Label
    Friend WithEvents CheckVStrike As System.Windows.Forms.CheckBox
    Friend WithEvents ButVLinkColor As System.Windows.Forms.Button
    Friend WithEvents Label13 As System.Windows.Forms.Label
    Friend WithEvents CheckVTransBKColor As System.Windows.Forms.CheckBox
    Friend WithEvents PanelVLink As System.Windows.Forms.Panel
    Friend WithEvents CheckVLink As System.Windows.Forms.CheckBox
    Friend WithEvents ImageUtilList As System.Windows.Forms.ImageList
    Friend WithEvents Panel1 As System.Windows.Forms.Panel
    Friend WithEvents ButOk As System.Windows.Forms.Button
    Friend WithEvents ButCancel As System.Windows.Forms.Button
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents TabGeneral As System.Windows.Forms.TabPage
    Friend WithEvents TabAction As System.Windows.Forms.TabPage
    Friend WithEvents TabLink As System.Windows.Forms.TabPage
    <System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponent()
        Me.TabControl1 = New System.Windows.Forms.TabControl
        Me.TabTxt = New System.Windows.Forms.TabPage
        Me.Label2 = New System.Windows.Forms.Label
        Me.Label3 = New System.Windows.Forms.Label
        Me.NUDTopMargin = New System.Windows.Forms.NumericUpDown
        Me.Label4 = New System.Windows.Forms.Label
        Me.NUDBottomMargin = New System.Windows.Forms.NumericUpDown
        Me.Label5 = New System.Windows.Forms.Label
        Me.NUDLeftMargin = New System.Windows.Forms.NumericUpDown
        Me.Label6 = New System.Windows.Forms.Label
        Me.NUDRightMargin = New System.Windows.Forms.NumericUpDown
        Me.CheckRuler = New System.Windows.Forms.CheckBox
        Me.LmShadowLine2 = New LMUtilRes5.LMShadowLine
        Me.Label7 = New System.Windows.Forms.Label
        Me.PanelBackground = New System.Windows.Forms.Panel
        Me.ButChooseDocumentBkColor = New System.Windows.Forms.Button
        Me.CheckTransDocumentBkColor = New System.Windows.Forms.CheckBox
        Me.TabGeneral = New System.Windows.Forms.TabPage
        Me.LmTabGeneral1 = New LMWebCreatorKernelRes5.LMTabGeneral
        Me.TabAction = New System.Windows.Forms.TabPage
        Me.LmTabAction = New LMWebCreatorKernelRes5.LMTabAction
        Me.TabLink = New System.Windows.Forms.TabPage
        Me.LmTabBranch1 = New LMWebCreatorKernelRes5.LMTabBranch
        Me.ButOk = New System.Windows.Forms.Button
        Me.ButCancel = New System.Windows.Forms.Button
        Me.ButHelp = New System.Windows.Forms.Button
        Me.TabControl1.SuspendLayout()
        Me.TabTxt.SuspendLayout()
        CType(Me.NUDTopMargin, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NUDBottomMargin, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NUDLeftMargin, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NUDRightMargin, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TabGeneral.SuspendLayout()
        Me.TabAction.SuspendLayout()
        Me.TabLink.SuspendLayout()
        Me.SuspendLayout()
        '
        'TabControl1
        '
        Me.TabControl1.Controls.Add(Me.TabTxt)
        Me.TabControl1.Controls.Add(Me.TabGeneral)
        Me.TabControl1.Controls.Add(Me.TabAction)
        Me.TabControl1.Controls.Add(Me.TabLink)
        Me.TabControl1.Location = New System.Drawing.Point(8, 8)
        Me.TabControl1.Name = "TabControl1"
        Me.TabControl1.SelectedIndex = 0
        Me.TabControl1.Size = New System.Drawing.Size(476, 400)
        Me.TabControl1.TabIndex = 0
        '
        'TabTxt
        '
        Me.TabTxt.Controls.Add(Me.Label2)
        Me.TabTxt.Controls.Add(Me.Label3)
        Me.TabTxt.Controls.Add(Me.NUDTopMargin)
        Me.TabTxt.Controls.Add(Me.Label4)
        Me.TabTxt.Controls.Add(Me.NUDBottomMargin)
        Me.TabTxt.Controls.Add(Me.Label5)
        Me.TabTxt.Controls.Add(Me.NUDLeftMargin)
        Me.TabTxt.Controls.Add(Me.Label6)
        Me.TabTxt.Controls.Add(Me.NUDRightMargin)
        Me.TabTxt.Controls.Add(Me.CheckRuler)
        Me.TabTxt.Controls.Add(Me.LmShadowLine2)
        Me.TabTxt.Controls.Add(Me.Label7)
        Me.TabTxt.Controls.Add(Me.PanelBackground)
        Me.TabTxt.Controls.Add(Me.ButChooseDocumentBkColor)
        Me.TabTxt.Controls.Add(Me.CheckTransDocumentBkColor)
        Me.TabTxt.Location = New System.Drawing.Point(4, 22)
        Me.TabTxt.Name = "TabTxt"
        Me.TabTxt.Size = New System.Drawing.Size(468, 374)
        Me.TabTxt.TabIndex = 0
        Me.TabTxt.Text = "Text"
        '
        'Label2
        '
        Me.Label2.Location = New System.Drawing.Point(12, 12)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(250, 16)
        Me.Label2.TabIndex = 0
        Me.Label2.Text = "Margins (pixels)"
        '
        'Label3
        '
        Me.Label3.Location = New System.Drawing.Point(24, 38)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(60, 16)
        Me.Label3.TabIndex = 1
        Me.Label3.Text = "Top:"
        '
        'NUDTopMargin
        '
        Me.NUDTopMargin.Location = New System.Drawing.Point(90, 36)
        Me.NUDTopMargin.Maximum = New Decimal(New Integer() {1000, 0, 0, 0})
        Me.NUDTopMargin.Name = "NUDTopMargin"
        Me.NUDTopMargin.Size = New System.Drawing.Size(70, 20)
        Me.NUDTopMargin.TabIndex = 2
        '
        'Label4
        '
        Me.Label4.Location = New System.Drawing.Point(24, 66)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(60, 16)
        Me.Label4.TabIndex = 3
        Me.Label4.Text = "Bottom:"
        '
        'NUDBottomMargin
        '
        Me.NUDBottomMargin.Location = New System.Drawing.Point(90, 64)
        Me.NUDBottomMargin.Maximum = New Decimal(New Integer() {1000, 0, 0, 0})
        Me.NUDBottomMargin.Name = "NUDBottomMargin"
        Me.NUDBottomMargin.Size = New System.Drawing.Size(70, 20)
        Me.NUDBottomMargin.TabIndex = 4
        '
        'Label5
        '
        Me.Label5.Location = New System.Drawing.Point(200, 38)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(60, 16)
        Me.Label5.TabIndex = 5
        Me.Label5.Text = "Left:"
        '
        'NUDLeftMargin
        '
        Me.NUDLeftMargin.Location = New System.Drawing.Point(266, 36)
        Me.NUDLeftMargin.Maximum = New Decimal(New Integer() {1000, 0, 0, 0})
        Me.NUDLeftMargin.Name = "NUDLeftMargin"
        Me.NUDLeftMargin.Size = New System.Drawing.Size(70, 20)
        Me.NUDLeftMargin.TabIndex = 6
        '
        'Label6
        '
        Me.Label6.Location = New System.Drawing.Point(200, 66)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(60, 16)
        Me.Label6.TabIndex = 7
        Me.Label6.Text = "Right:"
        '
        'NUDRightMargin
        '
        Me.NUDRightMargin.Location = New System.Drawing.Point(266, 64)
        Me.NUDRightMargin.Maximum = New Decimal(New Integer() {1000, 0, 0, 0})
        Me.NUDRightMargin.Name = "NUDRightMargin"
        Me.NUDRightMargin.Size = New System.Drawing.Size(70, 20)
        Me.NUDRightMargin.TabIndex = 8
        '
        'CheckRuler
        '
        Me.CheckRuler.Location = New System.Drawing.Point(12, 100)
        Me.CheckRuler.Name = "CheckRuler"
        Me.CheckRuler.Size = New System.Drawing.Size(250, 20)
        Me.CheckRuler.TabIndex = 9
        Me.CheckRuler.Text = "Show the tab ruler"
        '
        'LmShadowLine2
        '
        Me.LmShadowLine2.Location = New System.Drawing.Point(12, 132)
        Me.LmShadowLine2.Name = "LmShadowLine2"
        Me.LmShadowLine2.Size = New System.Drawing.Size(440, 2)
        Me.LmShadowLine2.TabIndex = 10
        '
        'Label7
        '
        Me.Label7.Location = New System.Drawing.Point(12, 144)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(250, 16)
        Me.Label7.TabIndex = 11
        Me.Label7.Text = "Document background colour:"
        '
        'PanelBackground
        '
        Me.PanelBackground.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PanelBackground.Location = New System.Drawing.Point(24, 168)
        Me.PanelBackground.Name = "PanelBackground"
        Me.PanelBackground.Size = New System.Drawing.Size(80, 40)
        Me.PanelBackground.TabIndex = 12
        '
        'ButChooseDocumentBkColor
        '
        Me.ButChooseDocumentBkColor.Location = New System.Drawing.Point(116, 175)
        Me.ButChooseDocumentBkColor.Name = "ButChooseDocumentBkColor"
        Me.ButChooseDocumentBkColor.Size = New System.Drawing.Size(116, 25)
        Me.ButChooseDocumentBkColor.TabIndex = 13
        Me.ButChooseDocumentBkColor.Text = "Choose colour..."
        '
        'CheckTransDocumentBkColor
        '
        Me.CheckTransDocumentBkColor.Location = New System.Drawing.Point(24, 218)
        Me.CheckTransDocumentBkColor.Name = "CheckTransDocumentBkColor"
        Me.CheckTransDocumentBkColor.Size = New System.Drawing.Size(250, 20)
        Me.CheckTransDocumentBkColor.TabIndex = 14
        Me.CheckTransDocumentBkColor.Text = "Transparent background"
        '
        'TabGeneral
        '
        Me.TabGeneral.Controls.Add(Me.LmTabGeneral1)
        Me.TabGeneral.Location = New System.Drawing.Point(4, 22)
        Me.TabGeneral.Name = "TabGeneral"
        Me.TabGeneral.Size = New System.Drawing.Size(468, 374)
        Me.TabGeneral.TabIndex = 1
        Me.TabGeneral.Text = "General"
        '
        'LmTabGeneral1
        '
        Me.LmTabGeneral1.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.LmTabGeneral1.Location = New System.Drawing.Point(4, 4)
        Me.LmTabGeneral1.Name = "LmTabGeneral1"
        Me.LmTabGeneral1.Size = New System.Drawing.Size(456, 360)
        Me.LmTabGeneral1.TabIndex = 0
        '
        'TabAction
        '
        Me.TabAction.Controls.Add(Me.LmTabAction)
        Me.TabAction.Location = New System.Drawing.Point(4, 22)
        Me.TabAction.Name = "TabAction"
        Me.TabAction.Size = New System.Drawing.Size(468, 374)
        Me.TabAction.TabIndex = 2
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
        Me.TabLink.TabIndex = 3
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
        'FormTxt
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
        Me.Name = "FormTxt"
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Text properties"
        Me.TabControl1.ResumeLayout(False)
        Me.TabTxt.ResumeLayout(False)
        CType(Me.NUDTopMargin, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NUDBottomMargin, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NUDLeftMargin, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NUDRightMargin, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TabGeneral.ResumeLayout(False)
        Me.TabAction.ResumeLayout(False)
        Me.TabLink.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub
End Class
