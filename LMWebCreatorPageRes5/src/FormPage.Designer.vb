Partial Class FormPage
    Inherits System.Windows.Forms.Form

    'Form overrides dispose to clean up the component list.
	Protected Overloads Overrides Sub Dispose(ByVal Disposing As Boolean)
		If Disposing Then
			If Not components Is Nothing Then
				components.Dispose()
			End If
		End If
		MyBase.Dispose(Disposing)
	End Sub

	'Required by the Windows Form Designer
	Private components As System.ComponentModel.IContainer

    Friend WithEvents CheckKeepBack As System.Windows.Forms.CheckBox
    Friend WithEvents btnSelFromLib As System.Windows.Forms.Button
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents butFNSelUp As System.Windows.Forms.Button
    Friend WithEvents txtFilename As LMUtilRes5.LMPathBox
    Friend WithEvents LmTabAction As LMWebCreatorKernelRes5.LMTabAction
    Friend WithEvents CheckClosePage As System.Windows.Forms.CheckBox
    Friend WithEvents ImageUtilList As System.Windows.Forms.ImageList
    Friend WithEvents TabPage As System.Windows.Forms.TabPage
    Friend WithEvents Panel1 As System.Windows.Forms.Panel
    Friend WithEvents ButOk As System.Windows.Forms.Button
    Friend WithEvents LmTabAction1 As LMWebCreatorKernelRes5.LMTabAction
    Friend WithEvents ButCancel As System.Windows.Forms.Button
    Friend WithEvents TabGeneral As System.Windows.Forms.TabPage
    Friend WithEvents TabAction As System.Windows.Forms.TabPage
    Friend WithEvents MainPanelPassword As System.Windows.Forms.Panel
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents Label35 As System.Windows.Forms.Label
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents Panel2 As System.Windows.Forms.Panel
    Friend WithEvents PanelPassword As System.Windows.Forms.Panel
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents LmTabGeneral1 As LMWebCreatorKernelRes5.LMTabGeneral
    Friend WithEvents TextSessionTime As System.Windows.Forms.TextBox
    Friend WithEvents TabControl1 As System.Windows.Forms.TabControl
    Friend WithEvents CheckPassword As System.Windows.Forms.CheckBox
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents TextPassword As System.Windows.Forms.TextBox
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents GroupBox2 As System.Windows.Forms.GroupBox
    Friend WithEvents Label9 As System.Windows.Forms.Label
    Friend WithEvents TextLogin As System.Windows.Forms.TextBox
    Friend WithEvents Label10 As System.Windows.Forms.Label
    Friend WithEvents Label11 As System.Windows.Forms.Label
    Friend WithEvents GroupBox3 As System.Windows.Forms.GroupBox
    Friend WithEvents LmBackgroundFile As LMUtilRes5.LMPathBox
    Friend WithEvents GroupBox4 As System.Windows.Forms.GroupBox
    Friend WithEvents LmTabBranch1 As LMWebCreatorKernelRes5.LMTabBranch
    Friend WithEvents Label13 As System.Windows.Forms.Label
    Friend WithEvents ButHelp As System.Windows.Forms.Button
    Friend WithEvents RadioBkFilename As System.Windows.Forms.RadioButton
    Friend WithEvents Label12 As System.Windows.Forms.Label
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents Panel3 As System.Windows.Forms.Panel
    Friend WithEvents PanelGrpBkFile As System.Windows.Forms.Panel
    Friend WithEvents GroupBox7 As System.Windows.Forms.GroupBox
    Friend WithEvents GroupBox8 As System.Windows.Forms.GroupBox
    Friend WithEvents PanelGrpColor As System.Windows.Forms.Panel
    Friend WithEvents Label14 As System.Windows.Forms.Label
    Friend WithEvents RadioBorderCaption As System.Windows.Forms.RadioButton
    Friend WithEvents LmShadowLine1 As LMUtilRes5.LMShadowLine
    Friend WithEvents ButColor As System.Windows.Forms.Button
    Friend WithEvents RadioColor As System.Windows.Forms.RadioButton
    Friend WithEvents PanelColor As System.Windows.Forms.Panel
    Friend WithEvents TextTitle As System.Windows.Forms.TextBox
    Friend WithEvents RadioNoBorder As System.Windows.Forms.RadioButton
    Friend WithEvents TabBranch As System.Windows.Forms.TabPage
    Friend WithEvents RadioBorder As System.Windows.Forms.RadioButton

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponent()
        Me.TabControl1 = New System.Windows.Forms.TabControl
        Me.TabPage = New System.Windows.Forms.TabPage
        Me.Label1 = New System.Windows.Forms.Label
        Me.txtFilename = New LMUtilRes5.LMPathBox
        Me.Label2 = New System.Windows.Forms.Label
        Me.TextTitle = New System.Windows.Forms.TextBox
        Me.GroupBox1 = New System.Windows.Forms.GroupBox
        Me.RadioColor = New System.Windows.Forms.RadioButton
        Me.PanelGrpColor = New System.Windows.Forms.Panel
        Me.PanelColor = New System.Windows.Forms.Panel
        Me.ButColor = New System.Windows.Forms.Button
        Me.RadioBkFilename = New System.Windows.Forms.RadioButton
        Me.PanelGrpBkFile = New System.Windows.Forms.Panel
        Me.LmBackgroundFile = New LMUtilRes5.LMPathBox
        Me.butFNSelUp = New System.Windows.Forms.Button
        Me.btnSelFromLib = New System.Windows.Forms.Button
        Me.GroupBox2 = New System.Windows.Forms.GroupBox
        Me.RadioNoBorder = New System.Windows.Forms.RadioButton
        Me.RadioBorder = New System.Windows.Forms.RadioButton
        Me.RadioBorderCaption = New System.Windows.Forms.RadioButton
        Me.GroupBox3 = New System.Windows.Forms.GroupBox
        Me.CheckKeepBack = New System.Windows.Forms.CheckBox
        Me.CheckClosePage = New System.Windows.Forms.CheckBox
        Me.MainPanelPassword = New System.Windows.Forms.Panel
        Me.CheckPassword = New System.Windows.Forms.CheckBox
        Me.PanelPassword = New System.Windows.Forms.Panel
        Me.Label3 = New System.Windows.Forms.Label
        Me.TextLogin = New System.Windows.Forms.TextBox
        Me.Label4 = New System.Windows.Forms.Label
        Me.TextPassword = New System.Windows.Forms.TextBox
        Me.Label5 = New System.Windows.Forms.Label
        Me.TextSessionTime = New System.Windows.Forms.TextBox
        Me.TabGeneral = New System.Windows.Forms.TabPage
        Me.LmTabGeneral1 = New LMWebCreatorKernelRes5.LMTabGeneral
        Me.TabAction = New System.Windows.Forms.TabPage
        Me.LmTabAction = New LMWebCreatorKernelRes5.LMTabAction
        Me.TabBranch = New System.Windows.Forms.TabPage
        Me.LmTabBranch1 = New LMWebCreatorKernelRes5.LMTabBranch
        Me.ButOk = New System.Windows.Forms.Button
        Me.ButCancel = New System.Windows.Forms.Button
        Me.ButHelp = New System.Windows.Forms.Button
        Me.TabControl1.SuspendLayout()
        Me.TabPage.SuspendLayout()
        Me.GroupBox1.SuspendLayout()
        Me.PanelGrpColor.SuspendLayout()
        Me.PanelGrpBkFile.SuspendLayout()
        Me.GroupBox2.SuspendLayout()
        Me.GroupBox3.SuspendLayout()
        Me.MainPanelPassword.SuspendLayout()
        Me.PanelPassword.SuspendLayout()
        Me.TabGeneral.SuspendLayout()
        Me.TabAction.SuspendLayout()
        Me.TabBranch.SuspendLayout()
        Me.SuspendLayout()
        '
        'TabControl1
        '
        Me.TabControl1.Controls.Add(Me.TabPage)
        Me.TabControl1.Controls.Add(Me.TabGeneral)
        Me.TabControl1.Controls.Add(Me.TabAction)
        Me.TabControl1.Controls.Add(Me.TabBranch)
        Me.TabControl1.Location = New System.Drawing.Point(8, 8)
        Me.TabControl1.Name = "TabControl1"
        Me.TabControl1.SelectedIndex = 0
        Me.TabControl1.Size = New System.Drawing.Size(472, 392)
        Me.TabControl1.TabIndex = 0
        '
        'TabPage
        '
        Me.TabPage.Controls.Add(Me.Label1)
        Me.TabPage.Controls.Add(Me.txtFilename)
        Me.TabPage.Controls.Add(Me.Label2)
        Me.TabPage.Controls.Add(Me.TextTitle)
        Me.TabPage.Controls.Add(Me.GroupBox1)
        Me.TabPage.Controls.Add(Me.GroupBox2)
        Me.TabPage.Controls.Add(Me.GroupBox3)
        Me.TabPage.Controls.Add(Me.MainPanelPassword)
        Me.TabPage.Location = New System.Drawing.Point(4, 22)
        Me.TabPage.Name = "TabPage"
        Me.TabPage.Size = New System.Drawing.Size(464, 366)
        Me.TabPage.TabIndex = 0
        Me.TabPage.Text = "Page"
        '
        'Label1
        '
        Me.Label1.Location = New System.Drawing.Point(8, 10)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(72, 16)
        Me.Label1.TabIndex = 0
        Me.Label1.Text = "Page file:"
        '
        'txtFilename
        '
        Me.txtFilename.Location = New System.Drawing.Point(88, 8)
        Me.txtFilename.Name = "txtFilename"
        Me.txtFilename.Size = New System.Drawing.Size(364, 20)
        Me.txtFilename.TabIndex = 1
        '
        'Label2
        '
        Me.Label2.Location = New System.Drawing.Point(8, 38)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(72, 16)
        Me.Label2.TabIndex = 2
        Me.Label2.Text = "Title:"
        '
        'TextTitle
        '
        Me.TextTitle.Location = New System.Drawing.Point(88, 36)
        Me.TextTitle.Name = "TextTitle"
        Me.TextTitle.Size = New System.Drawing.Size(364, 20)
        Me.TextTitle.TabIndex = 3
        Me.TextTitle.Text = ""
        '
        'GroupBox1
        '
        Me.GroupBox1.Controls.Add(Me.RadioColor)
        Me.GroupBox1.Controls.Add(Me.PanelGrpColor)
        Me.GroupBox1.Controls.Add(Me.RadioBkFilename)
        Me.GroupBox1.Controls.Add(Me.PanelGrpBkFile)
        Me.GroupBox1.Location = New System.Drawing.Point(8, 64)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(444, 84)
        Me.GroupBox1.TabIndex = 4
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Text = "Background"
        '
        'RadioColor
        '
        Me.RadioColor.Location = New System.Drawing.Point(12, 20)
        Me.RadioColor.Name = "RadioColor"
        Me.RadioColor.Size = New System.Drawing.Size(72, 20)
        Me.RadioColor.TabIndex = 0
        Me.RadioColor.Text = "Colour"
        '
        'PanelGrpColor
        '
        Me.PanelGrpColor.Controls.Add(Me.PanelColor)
        Me.PanelGrpColor.Controls.Add(Me.ButColor)
        Me.PanelGrpColor.Location = New System.Drawing.Point(88, 16)
        Me.PanelGrpColor.Name = "PanelGrpColor"
        Me.PanelGrpColor.Size = New System.Drawing.Size(348, 28)
        Me.PanelGrpColor.TabIndex = 1
        '
        'PanelColor
        '
        Me.PanelColor.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PanelColor.Location = New System.Drawing.Point(0, 3)
        Me.PanelColor.Name = "PanelColor"
        Me.PanelColor.Size = New System.Drawing.Size(40, 22)
        Me.PanelColor.TabIndex = 0
        '
        'ButColor
        '
        Me.ButColor.Location = New System.Drawing.Point(48, 2)
        Me.ButColor.Name = "ButColor"
        Me.ButColor.Size = New System.Drawing.Size(88, 24)
        Me.ButColor.TabIndex = 1
        Me.ButColor.Text = "Choose..."
        '
        'RadioBkFilename
        '
        Me.RadioBkFilename.Location = New System.Drawing.Point(12, 52)
        Me.RadioBkFilename.Name = "RadioBkFilename"
        Me.RadioBkFilename.Size = New System.Drawing.Size(72, 20)
        Me.RadioBkFilename.TabIndex = 2
        Me.RadioBkFilename.Text = "Image"
        '
        'PanelGrpBkFile
        '
        Me.PanelGrpBkFile.Controls.Add(Me.LmBackgroundFile)
        Me.PanelGrpBkFile.Controls.Add(Me.butFNSelUp)
        Me.PanelGrpBkFile.Controls.Add(Me.btnSelFromLib)
        Me.PanelGrpBkFile.Location = New System.Drawing.Point(88, 48)
        Me.PanelGrpBkFile.Name = "PanelGrpBkFile"
        Me.PanelGrpBkFile.Size = New System.Drawing.Size(348, 28)
        Me.PanelGrpBkFile.TabIndex = 3
        '
        'LmBackgroundFile
        '
        Me.LmBackgroundFile.Location = New System.Drawing.Point(0, 4)
        Me.LmBackgroundFile.Name = "LmBackgroundFile"
        Me.LmBackgroundFile.Size = New System.Drawing.Size(172, 20)
        Me.LmBackgroundFile.TabIndex = 0
        '
        'butFNSelUp
        '
        Me.butFNSelUp.Location = New System.Drawing.Point(180, 2)
        Me.butFNSelUp.Name = "butFNSelUp"
        Me.butFNSelUp.Size = New System.Drawing.Size(76, 24)
        Me.butFNSelUp.TabIndex = 1
        Me.butFNSelUp.Text = "File..."
        '
        'btnSelFromLib
        '
        Me.btnSelFromLib.Location = New System.Drawing.Point(264, 2)
        Me.btnSelFromLib.Name = "btnSelFromLib"
        Me.btnSelFromLib.Size = New System.Drawing.Size(80, 24)
        Me.btnSelFromLib.TabIndex = 2
        Me.btnSelFromLib.Text = "Library..."
        '
        'GroupBox2
        '
        Me.GroupBox2.Controls.Add(Me.RadioNoBorder)
        Me.GroupBox2.Controls.Add(Me.RadioBorder)
        Me.GroupBox2.Controls.Add(Me.RadioBorderCaption)
        Me.GroupBox2.Location = New System.Drawing.Point(8, 154)
        Me.GroupBox2.Name = "GroupBox2"
        Me.GroupBox2.Size = New System.Drawing.Size(188, 92)
        Me.GroupBox2.TabIndex = 5
        Me.GroupBox2.TabStop = False
        Me.GroupBox2.Text = "Border"
        '
        'RadioNoBorder
        '
        Me.RadioNoBorder.Location = New System.Drawing.Point(12, 18)
        Me.RadioNoBorder.Name = "RadioNoBorder"
        Me.RadioNoBorder.Size = New System.Drawing.Size(168, 20)
        Me.RadioNoBorder.TabIndex = 0
        Me.RadioNoBorder.Text = "No border"
        '
        'RadioBorder
        '
        Me.RadioBorder.Location = New System.Drawing.Point(12, 40)
        Me.RadioBorder.Name = "RadioBorder"
        Me.RadioBorder.Size = New System.Drawing.Size(168, 20)
        Me.RadioBorder.TabIndex = 1
        Me.RadioBorder.Text = "Border"
        '
        'RadioBorderCaption
        '
        Me.RadioBorderCaption.Location = New System.Drawing.Point(12, 62)
        Me.RadioBorderCaption.Name = "RadioBorderCaption"
        Me.RadioBorderCaption.Size = New System.Drawing.Size(168, 20)
        Me.RadioBorderCaption.TabIndex = 2
        Me.RadioBorderCaption.Text = "Border with caption"
        '
        'GroupBox3
        '
        Me.GroupBox3.Controls.Add(Me.CheckKeepBack)
        Me.GroupBox3.Controls.Add(Me.CheckClosePage)
        Me.GroupBox3.Location = New System.Drawing.Point(204, 154)
        Me.GroupBox3.Name = "GroupBox3"
        Me.GroupBox3.Size = New System.Drawing.Size(248, 92)
        Me.GroupBox3.TabIndex = 6
        Me.GroupBox3.TabStop = False
        Me.GroupBox3.Text = "Window"
        '
        'CheckKeepBack
        '
        Me.CheckKeepBack.Location = New System.Drawing.Point(12, 22)
        Me.CheckKeepBack.Name = "CheckKeepBack"
        Me.CheckKeepBack.Size = New System.Drawing.Size(228, 20)
        Me.CheckKeepBack.TabIndex = 0
        Me.CheckKeepBack.Text = "Keep back (modal window)"
        '
        'CheckClosePage
        '
        Me.CheckClosePage.Location = New System.Drawing.Point(12, 52)
        Me.CheckClosePage.Name = "CheckClosePage"
        Me.CheckClosePage.Size = New System.Drawing.Size(228, 20)
        Me.CheckClosePage.TabIndex = 1
        Me.CheckClosePage.Text = "Close the page when it is left"
        '
        'MainPanelPassword
        '
        Me.MainPanelPassword.Controls.Add(Me.CheckPassword)
        Me.MainPanelPassword.Controls.Add(Me.PanelPassword)
        Me.MainPanelPassword.Location = New System.Drawing.Point(8, 252)
        Me.MainPanelPassword.Name = "MainPanelPassword"
        Me.MainPanelPassword.Size = New System.Drawing.Size(444, 108)
        Me.MainPanelPassword.TabIndex = 7
        Me.MainPanelPassword.Visible = False
        '
        'CheckPassword
        '
        Me.CheckPassword.Location = New System.Drawing.Point(4, 2)
        Me.CheckPassword.Name = "CheckPassword"
        Me.CheckPassword.Size = New System.Drawing.Size(300, 20)
        Me.CheckPassword.TabIndex = 0
        Me.CheckPassword.Text = "Protect the page with a password"
        '
        'PanelPassword
        '
        Me.PanelPassword.Controls.Add(Me.Label3)
        Me.PanelPassword.Controls.Add(Me.TextLogin)
        Me.PanelPassword.Controls.Add(Me.Label4)
        Me.PanelPassword.Controls.Add(Me.TextPassword)
        Me.PanelPassword.Controls.Add(Me.Label5)
        Me.PanelPassword.Controls.Add(Me.TextSessionTime)
        Me.PanelPassword.Enabled = False
        Me.PanelPassword.Location = New System.Drawing.Point(0, 24)
        Me.PanelPassword.Name = "PanelPassword"
        Me.PanelPassword.Size = New System.Drawing.Size(444, 84)
        Me.PanelPassword.TabIndex = 1
        '
        'Label3
        '
        Me.Label3.Location = New System.Drawing.Point(20, 6)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(148, 16)
        Me.Label3.TabIndex = 0
        Me.Label3.Text = "Login:"
        '
        'TextLogin
        '
        Me.TextLogin.Location = New System.Drawing.Point(176, 4)
        Me.TextLogin.Name = "TextLogin"
        Me.TextLogin.Size = New System.Drawing.Size(160, 20)
        Me.TextLogin.TabIndex = 1
        Me.TextLogin.Text = ""
        '
        'Label4
        '
        Me.Label4.Location = New System.Drawing.Point(20, 32)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(148, 16)
        Me.Label4.TabIndex = 2
        Me.Label4.Text = "Password:"
        '
        'TextPassword
        '
        Me.TextPassword.Location = New System.Drawing.Point(176, 30)
        Me.TextPassword.Name = "TextPassword"
        Me.TextPassword.Size = New System.Drawing.Size(160, 20)
        Me.TextPassword.TabIndex = 3
        Me.TextPassword.Text = ""
        '
        'Label5
        '
        Me.Label5.Location = New System.Drawing.Point(20, 58)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(148, 16)
        Me.Label5.TabIndex = 4
        Me.Label5.Text = "Session time (minutes):"
        '
        'TextSessionTime
        '
        Me.TextSessionTime.Location = New System.Drawing.Point(176, 56)
        Me.TextSessionTime.Name = "TextSessionTime"
        Me.TextSessionTime.Size = New System.Drawing.Size(60, 20)
        Me.TextSessionTime.TabIndex = 5
        Me.TextSessionTime.Text = ""
        '
        'TabGeneral
        '
        Me.TabGeneral.Controls.Add(Me.LmTabGeneral1)
        Me.TabGeneral.Location = New System.Drawing.Point(4, 22)
        Me.TabGeneral.Name = "TabGeneral"
        Me.TabGeneral.Size = New System.Drawing.Size(464, 366)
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
        Me.TabAction.Size = New System.Drawing.Size(464, 366)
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
        'TabBranch
        '
        Me.TabBranch.Controls.Add(Me.LmTabBranch1)
        Me.TabBranch.Location = New System.Drawing.Point(4, 22)
        Me.TabBranch.Name = "TabBranch"
        Me.TabBranch.Size = New System.Drawing.Size(464, 366)
        Me.TabBranch.TabIndex = 3
        Me.TabBranch.Text = "Link"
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
        Me.ButOk.Location = New System.Drawing.Point(232, 410)
        Me.ButOk.Name = "ButOk"
        Me.ButOk.Size = New System.Drawing.Size(76, 24)
        Me.ButOk.TabIndex = 1
        Me.ButOk.Text = "OK"
        '
        'ButCancel
        '
        Me.ButCancel.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.ButCancel.Location = New System.Drawing.Point(316, 410)
        Me.ButCancel.Name = "ButCancel"
        Me.ButCancel.Size = New System.Drawing.Size(76, 24)
        Me.ButCancel.TabIndex = 2
        Me.ButCancel.Text = "Cancel"
        '
        'ButHelp
        '
        Me.ButHelp.Location = New System.Drawing.Point(400, 410)
        Me.ButHelp.Name = "ButHelp"
        Me.ButHelp.Size = New System.Drawing.Size(76, 24)
        Me.ButHelp.TabIndex = 3
        Me.ButHelp.Text = "Help"
        '
        'FormPage
        '
        Me.AutoScaleBaseSize = New System.Drawing.Size(5, 13)
        Me.ClientSize = New System.Drawing.Size(488, 444)
        Me.Controls.Add(Me.TabControl1)
        Me.Controls.Add(Me.ButOk)
        Me.Controls.Add(Me.ButCancel)
        Me.Controls.Add(Me.ButHelp)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "FormPage"
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Page properties"
        Me.TabControl1.ResumeLayout(False)
        Me.TabPage.ResumeLayout(False)
        Me.GroupBox1.ResumeLayout(False)
        Me.PanelGrpColor.ResumeLayout(False)
        Me.PanelGrpBkFile.ResumeLayout(False)
        Me.GroupBox2.ResumeLayout(False)
        Me.GroupBox3.ResumeLayout(False)
        Me.MainPanelPassword.ResumeLayout(False)
        Me.PanelPassword.ResumeLayout(False)
        Me.TabGeneral.ResumeLayout(False)
        Me.TabAction.ResumeLayout(False)
        Me.TabBranch.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub
End Class
