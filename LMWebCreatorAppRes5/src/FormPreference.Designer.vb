Partial Class FormPreference
#Region "Windows Form Designer generated code "
    Public Sub New()
        MyBase.New()
        InitializeComponent()
    End Sub

    Protected Overloads Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing Then
            If Not components Is Nothing Then
                components.Dispose()
            End If
        End If
        MyBase.Dispose(disposing)
    End Sub

    Private components As System.ComponentModel.IContainer

	Friend WithEvents butFNSelUp As System.Windows.Forms.Button
	Friend WithEvents Label5 As System.Windows.Forms.Label
	Friend WithEvents LmShadowLine4 As LMUtilRes5.LMShadowLine
	Friend WithEvents LmShadowLine5 As LMUtilRes5.LMShadowLine
	Friend WithEvents LmShadowLine1 As LMUtilRes5.LMShadowLine
	Friend WithEvents LmShadowLine2 As LMUtilRes5.LMShadowLine
	Friend WithEvents ImageUtilList As System.Windows.Forms.ImageList
    Friend WithEvents ButOk As System.Windows.Forms.Button
    Friend WithEvents ButCancel As System.Windows.Forms.Button
    Friend WithEvents TabMiscellaneous As System.Windows.Forms.TabPage
	Friend WithEvents CheckShowEffect As System.Windows.Forms.CheckBox
	Friend WithEvents CheckAutoLink As System.Windows.Forms.CheckBox
	Friend WithEvents CheckAutomaticSave As System.Windows.Forms.CheckBox
	Friend WithEvents NumericUpDownUsedFile As System.Windows.Forms.NumericUpDown
	Friend WithEvents CheckRecentlyUsedFile As System.Windows.Forms.CheckBox
	Friend WithEvents TabGrid As System.Windows.Forms.TabPage
	Friend WithEvents Label3 As System.Windows.Forms.Label
	Friend WithEvents PanelGridColor As System.Windows.Forms.Panel
    Friend WithEvents Button3 As System.Windows.Forms.Button
	Friend WithEvents TextGridH As System.Windows.Forms.TextBox
    Friend WithEvents TextGridW As System.Windows.Forms.TextBox
    Friend WithEvents Label23 As System.Windows.Forms.Label
	Friend WithEvents Label24 As System.Windows.Forms.Label
	Friend WithEvents Label8 As System.Windows.Forms.Label
	Friend WithEvents Label33 As System.Windows.Forms.Label
	Friend WithEvents Label6 As System.Windows.Forms.Label
	Friend WithEvents CheckGridActive As System.Windows.Forms.CheckBox
	Friend WithEvents CheckGridVisible As System.Windows.Forms.CheckBox
	Friend WithEvents Label2 As System.Windows.Forms.Label
	Friend WithEvents TabBrowser As System.Windows.Forms.TabPage
	Friend WithEvents LmShadowLine3 As LMUtilRes5.LMShadowLine
	Friend WithEvents TabCompression As System.Windows.Forms.TabPage
    Friend WithEvents Label7 As System.Windows.Forms.Label
	Friend WithEvents NumericUpDownCompression As System.Windows.Forms.NumericUpDown
    Friend WithEvents TabControlPreference As System.Windows.Forms.TabControl
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents TextIE As LMUtilRes5.LMPathBox
    Friend WithEvents ButHelp As System.Windows.Forms.Button
    Friend WithEvents TextNetscape6 As LMUtilRes5.LMPathBox
    Friend WithEvents TextNetscape4 As LMUtilRes5.LMPathBox
    Friend WithEvents ButNetscape4 As System.Windows.Forms.Button
    Friend WithEvents ButNetscape6 As System.Windows.Forms.Button
    Friend WithEvents Label9 As System.Windows.Forms.Label
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents Label10 As System.Windows.Forms.Label
    Friend WithEvents Label11 As System.Windows.Forms.Label

    <System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponent()
        Me.TabControlPreference = New System.Windows.Forms.TabControl
        Me.TabMiscellaneous = New System.Windows.Forms.TabPage
        Me.CheckRecentlyUsedFile = New System.Windows.Forms.CheckBox
        Me.Label1 = New System.Windows.Forms.Label
        Me.NumericUpDownUsedFile = New System.Windows.Forms.NumericUpDown
        Me.CheckAutomaticSave = New System.Windows.Forms.CheckBox
        Me.TabGrid = New System.Windows.Forms.TabPage
        Me.CheckGridVisible = New System.Windows.Forms.CheckBox
        Me.CheckGridActive = New System.Windows.Forms.CheckBox
        Me.Label23 = New System.Windows.Forms.Label
        Me.TextGridW = New System.Windows.Forms.TextBox
        Me.Label24 = New System.Windows.Forms.Label
        Me.TextGridH = New System.Windows.Forms.TextBox
        Me.Label2 = New System.Windows.Forms.Label
        Me.PanelGridColor = New System.Windows.Forms.Panel
        Me.Button3 = New System.Windows.Forms.Button
        Me.TabBrowser = New System.Windows.Forms.TabPage
        Me.Label5 = New System.Windows.Forms.Label
        Me.TextIE = New LMUtilRes5.LMPathBox
        Me.butFNSelUp = New System.Windows.Forms.Button
        Me.Label9 = New System.Windows.Forms.Label
        Me.TextNetscape4 = New LMUtilRes5.LMPathBox
        Me.ButNetscape4 = New System.Windows.Forms.Button
        Me.Label10 = New System.Windows.Forms.Label
        Me.TextNetscape6 = New LMUtilRes5.LMPathBox
        Me.ButNetscape6 = New System.Windows.Forms.Button
        Me.TabCompression = New System.Windows.Forms.TabPage
        Me.Label7 = New System.Windows.Forms.Label
        Me.NumericUpDownCompression = New System.Windows.Forms.NumericUpDown
        Me.ButHelp = New System.Windows.Forms.Button
        Me.ButOk = New System.Windows.Forms.Button
        Me.ButCancel = New System.Windows.Forms.Button
        Me.TabControlPreference.SuspendLayout()
        Me.TabMiscellaneous.SuspendLayout()
        Me.TabGrid.SuspendLayout()
        Me.TabBrowser.SuspendLayout()
        Me.TabCompression.SuspendLayout()
        CType(Me.NumericUpDownUsedFile, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDownCompression, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'TabControlPreference
        '
        Me.TabControlPreference.Controls.Add(Me.TabMiscellaneous)
        Me.TabControlPreference.Controls.Add(Me.TabGrid)
        Me.TabControlPreference.Controls.Add(Me.TabBrowser)
        Me.TabControlPreference.Controls.Add(Me.TabCompression)
        Me.TabControlPreference.Location = New System.Drawing.Point(8, 8)
        Me.TabControlPreference.Name = "TabControlPreference"
        Me.TabControlPreference.SelectedIndex = 0
        Me.TabControlPreference.Size = New System.Drawing.Size(384, 248)
        Me.TabControlPreference.TabIndex = 0
        '
        'TabMiscellaneous
        '
        Me.TabMiscellaneous.Controls.Add(Me.CheckRecentlyUsedFile)
        Me.TabMiscellaneous.Controls.Add(Me.Label1)
        Me.TabMiscellaneous.Controls.Add(Me.NumericUpDownUsedFile)
        Me.TabMiscellaneous.Controls.Add(Me.CheckAutomaticSave)
        Me.TabMiscellaneous.Location = New System.Drawing.Point(4, 22)
        Me.TabMiscellaneous.Name = "TabMiscellaneous"
        Me.TabMiscellaneous.Size = New System.Drawing.Size(376, 222)
        Me.TabMiscellaneous.TabIndex = 0
        Me.TabMiscellaneous.Text = "Miscellaneous"
        '
        'CheckRecentlyUsedFile
        '
        Me.CheckRecentlyUsedFile.Location = New System.Drawing.Point(12, 12)
        Me.CheckRecentlyUsedFile.Name = "CheckRecentlyUsedFile"
        Me.CheckRecentlyUsedFile.Size = New System.Drawing.Size(350, 20)
        Me.CheckRecentlyUsedFile.TabIndex = 0
        Me.CheckRecentlyUsedFile.Text = "List the recently used files"
        '
        'Label1
        '
        Me.Label1.Location = New System.Drawing.Point(28, 40)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(180, 20)
        Me.Label1.TabIndex = 1
        Me.Label1.Text = "Number of files in the list:"
        Me.Label1.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'NumericUpDownUsedFile
        '
        Me.NumericUpDownUsedFile.Location = New System.Drawing.Point(212, 40)
        Me.NumericUpDownUsedFile.Maximum = New Decimal(New Integer() {16, 0, 0, 0})
        Me.NumericUpDownUsedFile.Name = "NumericUpDownUsedFile"
        Me.NumericUpDownUsedFile.Size = New System.Drawing.Size(56, 20)
        Me.NumericUpDownUsedFile.TabIndex = 2
        '
        'CheckAutomaticSave
        '
        Me.CheckAutomaticSave.Location = New System.Drawing.Point(12, 72)
        Me.CheckAutomaticSave.Name = "CheckAutomaticSave"
        Me.CheckAutomaticSave.Size = New System.Drawing.Size(350, 20)
        Me.CheckAutomaticSave.TabIndex = 3
        Me.CheckAutomaticSave.Text = "Save the project automatically"
        '
        'TabGrid
        '
        Me.TabGrid.Controls.Add(Me.CheckGridVisible)
        Me.TabGrid.Controls.Add(Me.CheckGridActive)
        Me.TabGrid.Controls.Add(Me.Label23)
        Me.TabGrid.Controls.Add(Me.TextGridW)
        Me.TabGrid.Controls.Add(Me.Label24)
        Me.TabGrid.Controls.Add(Me.TextGridH)
        Me.TabGrid.Controls.Add(Me.Label2)
        Me.TabGrid.Controls.Add(Me.PanelGridColor)
        Me.TabGrid.Controls.Add(Me.Button3)
        Me.TabGrid.Location = New System.Drawing.Point(4, 22)
        Me.TabGrid.Name = "TabGrid"
        Me.TabGrid.Size = New System.Drawing.Size(376, 222)
        Me.TabGrid.TabIndex = 1
        Me.TabGrid.Text = "Grid"
        '
        'CheckGridVisible
        '
        Me.CheckGridVisible.Location = New System.Drawing.Point(12, 12)
        Me.CheckGridVisible.Name = "CheckGridVisible"
        Me.CheckGridVisible.Size = New System.Drawing.Size(350, 20)
        Me.CheckGridVisible.TabIndex = 0
        Me.CheckGridVisible.Text = "Show the grid"
        '
        'CheckGridActive
        '
        Me.CheckGridActive.Location = New System.Drawing.Point(12, 36)
        Me.CheckGridActive.Name = "CheckGridActive"
        Me.CheckGridActive.Size = New System.Drawing.Size(350, 20)
        Me.CheckGridActive.TabIndex = 1
        Me.CheckGridActive.Text = "Snap objects to the grid"
        '
        'Label23
        '
        Me.Label23.Location = New System.Drawing.Point(12, 68)
        Me.Label23.Name = "Label23"
        Me.Label23.Size = New System.Drawing.Size(80, 20)
        Me.Label23.TabIndex = 2
        Me.Label23.Text = "Width:"
        Me.Label23.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'TextGridW
        '
        Me.TextGridW.Location = New System.Drawing.Point(96, 68)
        Me.TextGridW.Name = "TextGridW"
        Me.TextGridW.Size = New System.Drawing.Size(56, 20)
        Me.TextGridW.TabIndex = 3
        '
        'Label24
        '
        Me.Label24.Location = New System.Drawing.Point(12, 96)
        Me.Label24.Name = "Label24"
        Me.Label24.Size = New System.Drawing.Size(80, 20)
        Me.Label24.TabIndex = 4
        Me.Label24.Text = "Height:"
        Me.Label24.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'TextGridH
        '
        Me.TextGridH.Location = New System.Drawing.Point(96, 96)
        Me.TextGridH.Name = "TextGridH"
        Me.TextGridH.Size = New System.Drawing.Size(56, 20)
        Me.TextGridH.TabIndex = 5
        '
        'Label2
        '
        Me.Label2.Location = New System.Drawing.Point(12, 128)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(80, 20)
        Me.Label2.TabIndex = 6
        Me.Label2.Text = "Colour:"
        Me.Label2.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'PanelGridColor
        '
        Me.PanelGridColor.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PanelGridColor.Location = New System.Drawing.Point(96, 128)
        Me.PanelGridColor.Name = "PanelGridColor"
        Me.PanelGridColor.Size = New System.Drawing.Size(56, 20)
        Me.PanelGridColor.TabIndex = 7
        '
        'Button3
        '
        Me.Button3.Location = New System.Drawing.Point(160, 126)
        Me.Button3.Name = "Button3"
        Me.Button3.Size = New System.Drawing.Size(80, 23)
        Me.Button3.TabIndex = 8
        Me.Button3.Text = "Choose..."
        '
        'TabBrowser
        '
        Me.TabBrowser.Controls.Add(Me.Label5)
        Me.TabBrowser.Controls.Add(Me.TextIE)
        Me.TabBrowser.Controls.Add(Me.butFNSelUp)
        Me.TabBrowser.Controls.Add(Me.Label9)
        Me.TabBrowser.Controls.Add(Me.TextNetscape4)
        Me.TabBrowser.Controls.Add(Me.ButNetscape4)
        Me.TabBrowser.Controls.Add(Me.Label10)
        Me.TabBrowser.Controls.Add(Me.TextNetscape6)
        Me.TabBrowser.Controls.Add(Me.ButNetscape6)
        Me.TabBrowser.Location = New System.Drawing.Point(4, 22)
        Me.TabBrowser.Name = "TabBrowser"
        Me.TabBrowser.Size = New System.Drawing.Size(376, 222)
        Me.TabBrowser.TabIndex = 2
        Me.TabBrowser.Text = "Browsers"
        '
        'Label5
        '
        Me.Label5.Location = New System.Drawing.Point(12, 12)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(350, 16)
        Me.Label5.TabIndex = 0
        Me.Label5.Text = "Internet Explorer:"
        '
        'TextIE
        '
        Me.TextIE.Location = New System.Drawing.Point(12, 30)
        Me.TextIE.Name = "TextIE"
        Me.TextIE.Size = New System.Drawing.Size(272, 20)
        Me.TextIE.TabIndex = 1
        '
        'butFNSelUp
        '
        Me.butFNSelUp.Location = New System.Drawing.Point(290, 29)
        Me.butFNSelUp.Name = "butFNSelUp"
        Me.butFNSelUp.Size = New System.Drawing.Size(75, 23)
        Me.butFNSelUp.TabIndex = 2
        Me.butFNSelUp.Text = "Browse..."
        '
        'Label9
        '
        Me.Label9.Location = New System.Drawing.Point(12, 64)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(350, 16)
        Me.Label9.TabIndex = 3
        Me.Label9.Text = "Netscape 4:"
        '
        'TextNetscape4
        '
        Me.TextNetscape4.Location = New System.Drawing.Point(12, 82)
        Me.TextNetscape4.Name = "TextNetscape4"
        Me.TextNetscape4.Size = New System.Drawing.Size(272, 20)
        Me.TextNetscape4.TabIndex = 4
        '
        'ButNetscape4
        '
        Me.ButNetscape4.Location = New System.Drawing.Point(290, 81)
        Me.ButNetscape4.Name = "ButNetscape4"
        Me.ButNetscape4.Size = New System.Drawing.Size(75, 23)
        Me.ButNetscape4.TabIndex = 5
        Me.ButNetscape4.Text = "Browse..."
        '
        'Label10
        '
        Me.Label10.Location = New System.Drawing.Point(12, 116)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(350, 16)
        Me.Label10.TabIndex = 6
        Me.Label10.Text = "Netscape 6 and later:"
        '
        'TextNetscape6
        '
        Me.TextNetscape6.Location = New System.Drawing.Point(12, 134)
        Me.TextNetscape6.Name = "TextNetscape6"
        Me.TextNetscape6.Size = New System.Drawing.Size(272, 20)
        Me.TextNetscape6.TabIndex = 7
        '
        'ButNetscape6
        '
        Me.ButNetscape6.Location = New System.Drawing.Point(290, 133)
        Me.ButNetscape6.Name = "ButNetscape6"
        Me.ButNetscape6.Size = New System.Drawing.Size(75, 23)
        Me.ButNetscape6.TabIndex = 8
        Me.ButNetscape6.Text = "Browse..."
        '
        'TabCompression
        '
        Me.TabCompression.Controls.Add(Me.Label7)
        Me.TabCompression.Controls.Add(Me.NumericUpDownCompression)
        Me.TabCompression.Location = New System.Drawing.Point(4, 22)
        Me.TabCompression.Name = "TabCompression"
        Me.TabCompression.Size = New System.Drawing.Size(376, 222)
        Me.TabCompression.TabIndex = 3
        Me.TabCompression.Text = "Compression"
        '
        'Label7
        '
        Me.Label7.Location = New System.Drawing.Point(12, 14)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(196, 20)
        Me.Label7.TabIndex = 0
        Me.Label7.Text = "Compression level:"
        Me.Label7.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'NumericUpDownCompression
        '
        Me.NumericUpDownCompression.Location = New System.Drawing.Point(212, 14)
        Me.NumericUpDownCompression.Name = "NumericUpDownCompression"
        Me.NumericUpDownCompression.Size = New System.Drawing.Size(56, 20)
        Me.NumericUpDownCompression.TabIndex = 1
        '
        'ButHelp
        '
        Me.ButHelp.Location = New System.Drawing.Point(8, 264)
        Me.ButHelp.Name = "ButHelp"
        Me.ButHelp.Size = New System.Drawing.Size(75, 23)
        Me.ButHelp.TabIndex = 3
        Me.ButHelp.Text = "Help"
        '
        'ButOk
        '
        Me.ButOk.Location = New System.Drawing.Point(236, 264)
        Me.ButOk.Name = "ButOk"
        Me.ButOk.Size = New System.Drawing.Size(75, 23)
        Me.ButOk.TabIndex = 1
        Me.ButOk.Text = "OK"
        '
        'ButCancel
        '
        Me.ButCancel.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.ButCancel.Location = New System.Drawing.Point(317, 264)
        Me.ButCancel.Name = "ButCancel"
        Me.ButCancel.Size = New System.Drawing.Size(75, 23)
        Me.ButCancel.TabIndex = 2
        Me.ButCancel.Text = "Cancel"
        '
        'FormPreference
        '
        Me.AcceptButton = Me.ButOk
        Me.CancelButton = Me.ButCancel
        Me.ClientSize = New System.Drawing.Size(400, 296)
        Me.Controls.Add(Me.TabControlPreference)
        Me.Controls.Add(Me.ButHelp)
        Me.Controls.Add(Me.ButOk)
        Me.Controls.Add(Me.ButCancel)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "FormPreference"
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent
        Me.Text = "Preferences"
        Me.TabControlPreference.ResumeLayout(False)
        Me.TabMiscellaneous.ResumeLayout(False)
        Me.TabGrid.ResumeLayout(False)
        Me.TabGrid.PerformLayout()
        Me.TabBrowser.ResumeLayout(False)
        Me.TabCompression.ResumeLayout(False)
        CType(Me.NumericUpDownUsedFile, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericUpDownCompression, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
#End Region
End Class
