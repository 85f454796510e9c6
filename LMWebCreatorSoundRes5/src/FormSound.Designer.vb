Partial Class FormSound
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

    Friend WithEvents TabControl1 As System.Windows.Forms.TabControl
    Friend WithEvents TabSound As System.Windows.Forms.TabPage
    Friend WithEvents TabGeneral As System.Windows.Forms.TabPage
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents txtFilename As LMUtilRes5.LMPathBox
    Friend WithEvents butFNSelUp As System.Windows.Forms.Button
    Friend WithEvents btnSelFromLib As System.Windows.Forms.Button
    Friend WithEvents butDelSound As System.Windows.Forms.Button
    Friend WithEvents LmTabGeneral1 As LMWebCreatorKernelRes5.LMTabGeneral
    Friend WithEvents ButOk As System.Windows.Forms.Button
    Friend WithEvents ButCancel As System.Windows.Forms.Button
    Friend WithEvents ButHelp As System.Windows.Forms.Button

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.TabControl1 = New System.Windows.Forms.TabControl
        Me.TabSound = New System.Windows.Forms.TabPage
        Me.Label1 = New System.Windows.Forms.Label
        Me.txtFilename = New LMUtilRes5.LMPathBox
        Me.butFNSelUp = New System.Windows.Forms.Button
        Me.btnSelFromLib = New System.Windows.Forms.Button
        Me.butDelSound = New System.Windows.Forms.Button
        Me.TabGeneral = New System.Windows.Forms.TabPage
        Me.LmTabGeneral1 = New LMWebCreatorKernelRes5.LMTabGeneral
        Me.ButOk = New System.Windows.Forms.Button
        Me.ButCancel = New System.Windows.Forms.Button
        Me.ButHelp = New System.Windows.Forms.Button
        Me.TabControl1.SuspendLayout()
        Me.TabSound.SuspendLayout()
        Me.TabGeneral.SuspendLayout()
        Me.SuspendLayout()
        '
        'TabControl1
        '
        Me.TabControl1.Controls.Add(Me.TabSound)
        Me.TabControl1.Controls.Add(Me.TabGeneral)
        Me.TabControl1.Location = New System.Drawing.Point(8, 8)
        Me.TabControl1.Name = "TabControl1"
        Me.TabControl1.SelectedIndex = 0
        Me.TabControl1.Size = New System.Drawing.Size(472, 396)
        Me.TabControl1.TabIndex = 0
        '
        'TabSound
        '
        Me.TabSound.Controls.Add(Me.Label1)
        Me.TabSound.Controls.Add(Me.txtFilename)
        Me.TabSound.Controls.Add(Me.butFNSelUp)
        Me.TabSound.Controls.Add(Me.btnSelFromLib)
        Me.TabSound.Controls.Add(Me.butDelSound)
        Me.TabSound.Location = New System.Drawing.Point(4, 22)
        Me.TabSound.Name = "TabSound"
        Me.TabSound.Size = New System.Drawing.Size(464, 370)
        Me.TabSound.TabIndex = 0
        Me.TabSound.Text = "Sound"
        '
        'Label1
        '
        Me.Label1.Location = New System.Drawing.Point(8, 16)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(440, 16)
        Me.Label1.TabIndex = 0
        Me.Label1.Text = "Sound file:"
        '
        'txtFilename
        '
        Me.txtFilename.Location = New System.Drawing.Point(8, 36)
        Me.txtFilename.Name = "txtFilename"
        Me.txtFilename.Size = New System.Drawing.Size(440, 20)
        Me.txtFilename.TabIndex = 1
        '
        'butFNSelUp
        '
        Me.butFNSelUp.Location = New System.Drawing.Point(8, 64)
        Me.butFNSelUp.Name = "butFNSelUp"
        Me.butFNSelUp.Size = New System.Drawing.Size(120, 24)
        Me.butFNSelUp.TabIndex = 2
        Me.butFNSelUp.Text = "From file..."
        '
        'btnSelFromLib
        '
        Me.btnSelFromLib.Location = New System.Drawing.Point(136, 64)
        Me.btnSelFromLib.Name = "btnSelFromLib"
        Me.btnSelFromLib.Size = New System.Drawing.Size(120, 24)
        Me.btnSelFromLib.TabIndex = 3
        Me.btnSelFromLib.Text = "From library..."
        '
        'butDelSound
        '
        Me.butDelSound.Location = New System.Drawing.Point(264, 64)
        Me.butDelSound.Name = "butDelSound"
        Me.butDelSound.Size = New System.Drawing.Size(80, 24)
        Me.butDelSound.TabIndex = 4
        Me.butDelSound.Text = "Clear"
        '
        'TabGeneral
        '
        Me.TabGeneral.Controls.Add(Me.LmTabGeneral1)
        Me.TabGeneral.Location = New System.Drawing.Point(4, 22)
        Me.TabGeneral.Name = "TabGeneral"
        Me.TabGeneral.Size = New System.Drawing.Size(464, 370)
        Me.TabGeneral.TabIndex = 1
        Me.TabGeneral.Text = "General"
        '
        'LmTabGeneral1
        '
        Me.LmTabGeneral1.Location = New System.Drawing.Point(0, 0)
        Me.LmTabGeneral1.Name = "LmTabGeneral1"
        Me.LmTabGeneral1.Size = New System.Drawing.Size(456, 360)
        Me.LmTabGeneral1.TabIndex = 0
        '
        'ButOk
        '
        Me.ButOk.DialogResult = System.Windows.Forms.DialogResult.OK
        Me.ButOk.Location = New System.Drawing.Point(232, 412)
        Me.ButOk.Name = "ButOk"
        Me.ButOk.Size = New System.Drawing.Size(80, 24)
        Me.ButOk.TabIndex = 1
        Me.ButOk.Text = "OK"
        '
        'ButCancel
        '
        Me.ButCancel.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.ButCancel.Location = New System.Drawing.Point(316, 412)
        Me.ButCancel.Name = "ButCancel"
        Me.ButCancel.Size = New System.Drawing.Size(80, 24)
        Me.ButCancel.TabIndex = 2
        Me.ButCancel.Text = "Cancel"
        '
        'ButHelp
        '
        Me.ButHelp.Location = New System.Drawing.Point(400, 412)
        Me.ButHelp.Name = "ButHelp"
        Me.ButHelp.Size = New System.Drawing.Size(80, 24)
        Me.ButHelp.TabIndex = 3
        Me.ButHelp.Text = "Help"
        '
        'FormSound
        '
        Me.AcceptButton = Me.ButOk
        Me.CancelButton = Me.ButCancel
        Me.ClientSize = New System.Drawing.Size(488, 444)
        Me.Controls.Add(Me.TabControl1)
        Me.Controls.Add(Me.ButOk)
        Me.Controls.Add(Me.ButCancel)
        Me.Controls.Add(Me.ButHelp)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "FormSound"
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Sound properties"
        Me.TabControl1.ResumeLayout(False)
        Me.TabSound.ResumeLayout(False)
        Me.TabGeneral.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub
#End Region
End Class
