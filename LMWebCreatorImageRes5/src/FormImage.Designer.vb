Partial Class FormImage
#Region "Windows Form Designer generated code "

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

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponent()
        Me.TabControl1 = New System.Windows.Forms.TabControl
        Me.TabImage = New System.Windows.Forms.TabPage
        Me.TabGeneral = New System.Windows.Forms.TabPage
        Me.TabAction = New System.Windows.Forms.TabPage
        Me.TabLink = New System.Windows.Forms.TabPage
        Me.LmTabGeneral1 = New LMWebCreatorKernelRes5.LMTabGeneral
        Me.LmTabAction = New LMWebCreatorKernelRes5.LMTabAction
        Me.LmTabBranch1 = New LMWebCreatorKernelRes5.LMTabBranch
        Me.Label1 = New System.Windows.Forms.Label
        Me.txtFilename = New LMUtilRes5.LMPathBox
        Me.butFNSelUp = New System.Windows.Forms.Button
        Me.btnSelFromLib = New System.Windows.Forms.Button
        Me.GroupBox1 = New System.Windows.Forms.GroupBox
        Me.Panel2 = New System.Windows.Forms.Panel
        Me.Panel3 = New System.Windows.Forms.Panel
        Me.chkPreview = New System.Windows.Forms.CheckBox
        Me.GroupBox2 = New System.Windows.Forms.GroupBox
        Me.Label4 = New System.Windows.Forms.Label
        Me.lblWidth = New System.Windows.Forms.Label
        Me.Label6 = New System.Windows.Forms.Label
        Me.lblHeight = New System.Windows.Forms.Label
        Me.Label7 = New System.Windows.Forms.Label
        Me.lblNcolors = New System.Windows.Forms.Label
        Me.Label8 = New System.Windows.Forms.Label
        Me.lblSize = New System.Windows.Forms.Label
        Me.Label9 = New System.Windows.Forms.Label
        Me.lblSizeWithCompression = New System.Windows.Forms.Label
        Me.Label10 = New System.Windows.Forms.Label
        Me.lblDownloadTime = New System.Windows.Forms.Label
        Me.GroupBox3 = New System.Windows.Forms.GroupBox
        Me.chkKeepAspect = New System.Windows.Forms.CheckBox
        Me.butConfigAspect = New System.Windows.Forms.Button
        Me.GroupBox4 = New System.Windows.Forms.GroupBox
        Me.PanelCompression = New System.Windows.Forms.Panel
        Me.radPreference = New System.Windows.Forms.RadioButton
        Me.radDefineComp = New System.Windows.Forms.RadioButton
        Me.nudCompRate = New System.Windows.Forms.NumericUpDown
        Me.lblComp1 = New System.Windows.Forms.Label
        Me.ButOk = New System.Windows.Forms.Button
        Me.ButCancel = New System.Windows.Forms.Button
        Me.ButHelp = New System.Windows.Forms.Button
        Me.TabControl1.SuspendLayout()
        Me.TabImage.SuspendLayout()
        Me.GroupBox1.SuspendLayout()
        Me.Panel2.SuspendLayout()
        Me.GroupBox2.SuspendLayout()
        Me.GroupBox3.SuspendLayout()
        Me.GroupBox4.SuspendLayout()
        Me.PanelCompression.SuspendLayout()
        CType(Me.nudCompRate, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'TabControl1
        '
        Me.TabControl1.Controls.Add(Me.TabImage)
        Me.TabControl1.Controls.Add(Me.TabGeneral)
        Me.TabControl1.Controls.Add(Me.TabAction)
        Me.TabControl1.Controls.Add(Me.TabLink)
        Me.TabControl1.Location = New System.Drawing.Point(8, 8)
        Me.TabControl1.Name = "TabControl1"
        Me.TabControl1.SelectedIndex = 0
        Me.TabControl1.Size = New System.Drawing.Size(472, 392)
        Me.TabControl1.TabIndex = 0
        '
        'TabImage
        '
        Me.TabImage.Controls.Add(Me.Label1)
        Me.TabImage.Controls.Add(Me.txtFilename)
        Me.TabImage.Controls.Add(Me.butFNSelUp)
        Me.TabImage.Controls.Add(Me.btnSelFromLib)
        Me.TabImage.Controls.Add(Me.GroupBox1)
        Me.TabImage.Controls.Add(Me.GroupBox2)
        Me.TabImage.Controls.Add(Me.GroupBox3)
        Me.TabImage.Controls.Add(Me.GroupBox4)
        Me.TabImage.Location = New System.Drawing.Point(4, 22)
        Me.TabImage.Name = "TabImage"
        Me.TabImage.Size = New System.Drawing.Size(464, 366)
        Me.TabImage.TabIndex = 0
        Me.TabImage.Text = "Image"
        '
        'Label1
        '
        Me.Label1.Location = New System.Drawing.Point(8, 14)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(40, 16)
        Me.Label1.TabIndex = 0
        Me.Label1.Text = "File:"
        '
        'txtFilename
        '
        Me.txtFilename.Location = New System.Drawing.Point(48, 11)
        Me.txtFilename.Name = "txtFilename"
        Me.txtFilename.Size = New System.Drawing.Size(276, 20)
        Me.txtFilename.TabIndex = 1
        '
        'butFNSelUp
        '
        Me.butFNSelUp.Location = New System.Drawing.Point(328, 9)
        Me.butFNSelUp.Name = "butFNSelUp"
        Me.butFNSelUp.Size = New System.Drawing.Size(56, 24)
        Me.butFNSelUp.TabIndex = 2
        Me.butFNSelUp.Text = "File..."
        '
        'btnSelFromLib
        '
        Me.btnSelFromLib.Location = New System.Drawing.Point(388, 9)
        Me.btnSelFromLib.Name = "btnSelFromLib"
        Me.btnSelFromLib.Size = New System.Drawing.Size(68, 24)
        Me.btnSelFromLib.TabIndex = 3
        Me.btnSelFromLib.Text = "Library..."
        '
        'GroupBox1
        '
        Me.GroupBox1.Controls.Add(Me.Panel2)
        Me.GroupBox1.Controls.Add(Me.chkPreview)
        Me.GroupBox1.Location = New System.Drawing.Point(8, 42)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(200, 200)
        Me.GroupBox1.TabIndex = 4
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Text = "Preview"
        '
        'Panel2
        '
        Me.Panel2.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Panel2.Controls.Add(Me.Panel3)
        Me.Panel2.Location = New System.Drawing.Point(8, 18)
        Me.Panel2.Name = "Panel2"
        Me.Panel2.Size = New System.Drawing.Size(184, 150)
        Me.Panel2.TabIndex = 0
        '
        'Panel3
        '
        Me.Panel3.Location = New System.Drawing.Point(0, 0)
        Me.Panel3.Name = "Panel3"
        Me.Panel3.Size = New System.Drawing.Size(180, 146)
        Me.Panel3.TabIndex = 0
        '
        'chkPreview
        '
        Me.chkPreview.Checked = True
        Me.chkPreview.CheckState = System.Windows.Forms.CheckState.Checked
        Me.chkPreview.Location = New System.Drawing.Point(8, 172)
        Me.chkPreview.Name = "chkPreview"
        Me.chkPreview.Size = New System.Drawing.Size(184, 20)
        Me.chkPreview.TabIndex = 1
        Me.chkPreview.Text = "Show the preview"
        '
        'GroupBox2
        '
        Me.GroupBox2.Controls.Add(Me.Label4)
        Me.GroupBox2.Controls.Add(Me.lblWidth)
        Me.GroupBox2.Controls.Add(Me.Label6)
        Me.GroupBox2.Controls.Add(Me.lblHeight)
        Me.GroupBox2.Controls.Add(Me.Label7)
        Me.GroupBox2.Controls.Add(Me.lblNcolors)
        Me.GroupBox2.Controls.Add(Me.Label8)
        Me.GroupBox2.Controls.Add(Me.lblSize)
        Me.GroupBox2.Controls.Add(Me.Label9)
        Me.GroupBox2.Controls.Add(Me.lblSizeWithCompression)
        Me.GroupBox2.Controls.Add(Me.Label10)
        Me.GroupBox2.Controls.Add(Me.lblDownloadTime)
        Me.GroupBox2.Location = New System.Drawing.Point(216, 42)
        Me.GroupBox2.Name = "GroupBox2"
        Me.GroupBox2.Size = New System.Drawing.Size(240, 130)
        Me.GroupBox2.TabIndex = 5
        Me.GroupBox2.TabStop = False
        Me.GroupBox2.Text = "Information"
        '
        'Label4
        '
        Me.Label4.Location = New System.Drawing.Point(8, 20)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(120, 16)
        Me.Label4.TabIndex = 0
        Me.Label4.Text = "Width (pixels):"
        '
        'lblWidth
        '
        Me.lblWidth.Location = New System.Drawing.Point(136, 20)
        Me.lblWidth.Name = "lblWidth"
        Me.lblWidth.Size = New System.Drawing.Size(96, 16)
        Me.lblWidth.TabIndex = 1
        '
        'Label6
        '
        Me.Label6.Location = New System.Drawing.Point(8, 38)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(120, 16)
        Me.Label6.TabIndex = 2
        Me.Label6.Text = "Height (pixels):"
        '
        'lblHeight
        '
        Me.lblHeight.Location = New System.Drawing.Point(136, 38)
        Me.lblHeight.Name = "lblHeight"
        Me.lblHeight.Size = New System.Drawing.Size(96, 16)
        Me.lblHeight.TabIndex = 3
        '
        'Label7
        '
        Me.Label7.Location = New System.Drawing.Point(8, 56)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(120, 16)
        Me.Label7.TabIndex = 4
        Me.Label7.Text = "Colours:"
        '
        'lblNcolors
        '
        Me.lblNcolors.Location = New System.Drawing.Point(136, 56)
        Me.lblNcolors.Name = "lblNcolors"
        Me.lblNcolors.Size = New System.Drawing.Size(96, 16)
        Me.lblNcolors.TabIndex = 5
        '
        'Label8
        '
        Me.Label8.Location = New System.Drawing.Point(8, 74)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(120, 16)
        Me.Label8.TabIndex = 6
        Me.Label8.Text = "File size:"
        '
        'lblSize
        '
        Me.lblSize.Location = New System.Drawing.Point(136, 74)
        Me.lblSize.Name = "lblSize"
        Me.lblSize.Size = New System.Drawing.Size(96, 16)
        Me.lblSize.TabIndex = 7
        '
        'Label9
        '
        Me.Label9.Location = New System.Drawing.Point(8, 92)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(120, 16)
        Me.Label9.TabIndex = 8
        Me.Label9.Text = "Compressed size:"
        '
        'lblSizeWithCompression
        '
        Me.lblSizeWithCompression.Location = New System.Drawing.Point(136, 92)
        Me.lblSizeWithCompression.Name = "lblSizeWithCompression"
        Me.lblSizeWithCompression.Size = New System.Drawing.Size(96, 16)
        Me.lblSizeWithCompression.TabIndex = 9
        '
        'Label10
        '
        Me.Label10.Location = New System.Drawing.Point(8, 110)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(120, 16)
        Me.Label10.TabIndex = 10
        Me.Label10.Text = "Download time:"
        '
        'lblDownloadTime
        '
        Me.lblDownloadTime.Location = New System.Drawing.Point(136, 110)
        Me.lblDownloadTime.Name = "lblDownloadTime"
        Me.lblDownloadTime.Size = New System.Drawing.Size(96, 16)
        Me.lblDownloadTime.TabIndex = 11
        '
        'GroupBox3
        '
        Me.GroupBox3.Controls.Add(Me.chkKeepAspect)
        Me.GroupBox3.Controls.Add(Me.butConfigAspect)
        Me.GroupBox3.Location = New System.Drawing.Point(216, 178)
        Me.GroupBox3.Name = "GroupBox3"
        Me.GroupBox3.Size = New System.Drawing.Size(240, 64)
        Me.GroupBox3.TabIndex = 6
        Me.GroupBox3.TabStop = False
        Me.GroupBox3.Text = "Aspect"
        '
        'chkKeepAspect
        '
        Me.chkKeepAspect.Location = New System.Drawing.Point(8, 16)
        Me.chkKeepAspect.Name = "chkKeepAspect"
        Me.chkKeepAspect.Size = New System.Drawing.Size(224, 20)
        Me.chkKeepAspect.TabIndex = 0
        Me.chkKeepAspect.Text = "Keep the proportions"
        '
        'butConfigAspect
        '
        Me.butConfigAspect.Location = New System.Drawing.Point(8, 36)
        Me.butConfigAspect.Name = "butConfigAspect"
        Me.butConfigAspect.Size = New System.Drawing.Size(224, 24)
        Me.butConfigAspect.TabIndex = 1
        Me.butConfigAspect.Text = "Rotation, crop, transparency..."
        '
        'GroupBox4
        '
        Me.GroupBox4.Controls.Add(Me.PanelCompression)
        Me.GroupBox4.Location = New System.Drawing.Point(8, 250)
        Me.GroupBox4.Name = "GroupBox4"
        Me.GroupBox4.Size = New System.Drawing.Size(448, 104)
        Me.GroupBox4.TabIndex = 7
        Me.GroupBox4.TabStop = False
        Me.GroupBox4.Text = "Compression"
        '
        'PanelCompression
        '
        Me.PanelCompression.Controls.Add(Me.radPreference)
        Me.PanelCompression.Controls.Add(Me.radDefineComp)
        Me.PanelCompression.Controls.Add(Me.nudCompRate)
        Me.PanelCompression.Controls.Add(Me.lblComp1)
        Me.PanelCompression.Location = New System.Drawing.Point(8, 18)
        Me.PanelCompression.Name = "PanelCompression"
        Me.PanelCompression.Size = New System.Drawing.Size(432, 80)
        Me.PanelCompression.TabIndex = 0
        '
        'radPreference
        '
        Me.radPreference.Checked = True
        Me.radPreference.Location = New System.Drawing.Point(0, 2)
        Me.radPreference.Name = "radPreference"
        Me.radPreference.Size = New System.Drawing.Size(424, 20)
        Me.radPreference.TabIndex = 0
        Me.radPreference.TabStop = True
        Me.radPreference.Text = "Use the rate set in the preferences"
        '
        'radDefineComp
        '
        Me.radDefineComp.Location = New System.Drawing.Point(0, 28)
        Me.radDefineComp.Name = "radDefineComp"
        Me.radDefineComp.Size = New System.Drawing.Size(160, 20)
        Me.radDefineComp.TabIndex = 1
        Me.radDefineComp.Text = "Use this rate (1-100):"
        '
        'nudCompRate
        '
        Me.nudCompRate.Location = New System.Drawing.Point(164, 28)
        Me.nudCompRate.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.nudCompRate.Name = "nudCompRate"
        Me.nudCompRate.Size = New System.Drawing.Size(60, 20)
        Me.nudCompRate.TabIndex = 2
        Me.nudCompRate.Value = New Decimal(New Integer() {75, 0, 0, 0})
        '
        'lblComp1
        '
        Me.lblComp1.Location = New System.Drawing.Point(0, 56)
        Me.lblComp1.Name = "lblComp1"
        Me.lblComp1.Size = New System.Drawing.Size(424, 16)
        Me.lblComp1.TabIndex = 3
        Me.lblComp1.Text = "JPEG quality: 1 gives the smallest file, 100 the best picture."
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
        Me.TabLink.Size = New System.Drawing.Size(464, 366)
        Me.TabLink.TabIndex = 3
        Me.TabLink.Text = "Link"
        '
        'LmTabBranch1
        '
        Me.LmTabBranch1.Location = New System.Drawing.Point(4, 4)
        Me.LmTabBranch1.Name = "LmTabBranch1"
        Me.LmTabBranch1.Size = New System.Drawing.Size(456, 360)
        Me.LmTabBranch1.TabIndex = 0
        '
        'ButOk
        '
        Me.ButOk.DialogResult = System.Windows.Forms.DialogResult.OK
        Me.ButOk.Location = New System.Drawing.Point(224, 408)
        Me.ButOk.Name = "ButOk"
        Me.ButOk.Size = New System.Drawing.Size(80, 26)
        Me.ButOk.TabIndex = 1
        Me.ButOk.Text = "OK"
        '
        'ButCancel
        '
        Me.ButCancel.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.ButCancel.Location = New System.Drawing.Point(312, 408)
        Me.ButCancel.Name = "ButCancel"
        Me.ButCancel.Size = New System.Drawing.Size(80, 26)
        Me.ButCancel.TabIndex = 2
        Me.ButCancel.Text = "Cancel"
        '
        'ButHelp
        '
        Me.ButHelp.Location = New System.Drawing.Point(400, 408)
        Me.ButHelp.Name = "ButHelp"
        Me.ButHelp.Size = New System.Drawing.Size(80, 26)
        Me.ButHelp.TabIndex = 3
        Me.ButHelp.Text = "Help"
        '
        'FormImage
        '
        Me.ClientSize = New System.Drawing.Size(488, 442)
        Me.Controls.Add(Me.TabControl1)
        Me.Controls.Add(Me.ButOk)
        Me.Controls.Add(Me.ButCancel)
        Me.Controls.Add(Me.ButHelp)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "FormImage"
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Image"
        Me.TabControl1.ResumeLayout(False)
        Me.TabImage.ResumeLayout(False)
        Me.GroupBox1.ResumeLayout(False)
        Me.Panel2.ResumeLayout(False)
        Me.GroupBox2.ResumeLayout(False)
        Me.GroupBox3.ResumeLayout(False)
        Me.GroupBox4.ResumeLayout(False)
        Me.PanelCompression.ResumeLayout(False)
        CType(Me.nudCompRate, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub

    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents TabGeneral As System.Windows.Forms.TabPage
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents GroupBox2 As System.Windows.Forms.GroupBox
    Friend WithEvents TabAction As System.Windows.Forms.TabPage
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents GroupBox13 As System.Windows.Forms.GroupBox
    Friend WithEvents TabImage As System.Windows.Forms.TabPage
    Friend WithEvents ButCancel As System.Windows.Forms.Button
    Friend WithEvents TabControl1 As System.Windows.Forms.TabControl
    Friend WithEvents ButOk As System.Windows.Forms.Button
    Friend WithEvents Label9 As System.Windows.Forms.Label
    Friend WithEvents TabLink As System.Windows.Forms.TabPage
    Friend WithEvents Panel1 As System.Windows.Forms.Panel
    Friend WithEvents Label10 As System.Windows.Forms.Label
    Friend WithEvents ImageUtilList As System.Windows.Forms.ImageList
    Friend WithEvents ButHelp As System.Windows.Forms.Button
    Friend WithEvents Label11 As System.Windows.Forms.Label
    Friend WithEvents GroupBox3 As System.Windows.Forms.GroupBox
    Friend WithEvents GroupBox4 As System.Windows.Forms.GroupBox
    Friend WithEvents LmTabAction As LMWebCreatorKernelRes5.LMTabAction
    Friend WithEvents LmTabGeneral1 As LMWebCreatorKernelRes5.LMTabGeneral
    Friend WithEvents LmTabBranch1 As LMWebCreatorKernelRes5.LMTabBranch
    Friend WithEvents butConfigAspect As System.Windows.Forms.Button
    Friend WithEvents chkKeepAspect As System.Windows.Forms.CheckBox
    Friend WithEvents chkPreview As System.Windows.Forms.CheckBox
    Friend WithEvents lblComp3 As System.Windows.Forms.Label
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents lblComp2 As System.Windows.Forms.Label
    Friend WithEvents lblComp1 As System.Windows.Forms.Label
    Friend WithEvents radDefineComp As System.Windows.Forms.RadioButton
    Friend WithEvents Panel2 As System.Windows.Forms.Panel
    Friend WithEvents radPreference As System.Windows.Forms.RadioButton
    Friend WithEvents Label40 As System.Windows.Forms.Label
    Friend WithEvents lblWidth As System.Windows.Forms.Label
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents lblHeight As System.Windows.Forms.Label
    Friend WithEvents lblNcolors As System.Windows.Forms.Label
    Friend WithEvents lblSizeWithCompression As System.Windows.Forms.Label
    Friend WithEvents lblDownloadTime As System.Windows.Forms.Label
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents btnSelFromLib As System.Windows.Forms.Button
    Friend WithEvents lblSize As System.Windows.Forms.Label
    Friend WithEvents nudCompRate As System.Windows.Forms.NumericUpDown
    Friend WithEvents Panel3 As System.Windows.Forms.Panel
    Friend WithEvents PanelCompression As System.Windows.Forms.Panel
    Friend WithEvents txtFilename As LMUtilRes5.LMPathBox
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents butFNSelUp As System.Windows.Forms.Button
#End Region
End Class
