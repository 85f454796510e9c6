Partial Class FormHighLight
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
    Friend WithEvents ImageUtilList As System.Windows.Forms.ImageList
    Friend WithEvents LmShadowLine4 As LMUtilRes5.LMShadowLine
    Friend WithEvents ButOk As System.Windows.Forms.Button
    Friend WithEvents ButCancel As System.Windows.Forms.Button
    Friend WithEvents ButColor As System.Windows.Forms.Button
    Friend WithEvents PanelSample As System.Windows.Forms.Panel
    Friend WithEvents ButHelp As System.Windows.Forms.Button
    Friend WithEvents LmShadowLine1 As LMUtilRes5.LMShadowLine
    Friend WithEvents CheckTransColor As System.Windows.Forms.CheckBox
    <System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponent()
        Me.Label1 = New System.Windows.Forms.Label
        Me.PanelSample = New System.Windows.Forms.Panel
        Me.ButColor = New System.Windows.Forms.Button
        Me.CheckTransColor = New System.Windows.Forms.CheckBox
        Me.LmShadowLine1 = New LMUtilRes5.LMShadowLine
        Me.ButOk = New System.Windows.Forms.Button
        Me.ButCancel = New System.Windows.Forms.Button
        Me.ButHelp = New System.Windows.Forms.Button
        Me.SuspendLayout()
        '
        'Label1
        '
        Me.Label1.Location = New System.Drawing.Point(12, 12)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(250, 16)
        Me.Label1.TabIndex = 0
        Me.Label1.Text = "Highlight colour:"
        '
        'PanelSample
        '
        Me.PanelSample.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PanelSample.Location = New System.Drawing.Point(12, 34)
        Me.PanelSample.Name = "PanelSample"
        Me.PanelSample.Size = New System.Drawing.Size(120, 40)
        Me.PanelSample.TabIndex = 1
        '
        'ButColor
        '
        Me.ButColor.Location = New System.Drawing.Point(146, 41)
        Me.ButColor.Name = "ButColor"
        Me.ButColor.Size = New System.Drawing.Size(116, 25)
        Me.ButColor.TabIndex = 2
        Me.ButColor.Text = "Choose colour..."
        '
        'CheckTransColor
        '
        Me.CheckTransColor.Location = New System.Drawing.Point(12, 84)
        Me.CheckTransColor.Name = "CheckTransColor"
        Me.CheckTransColor.Size = New System.Drawing.Size(250, 20)
        Me.CheckTransColor.TabIndex = 3
        Me.CheckTransColor.Text = "Transparent (no highlight)"
        '
        'LmShadowLine1
        '
        Me.LmShadowLine1.Location = New System.Drawing.Point(12, 114)
        Me.LmShadowLine1.Name = "LmShadowLine1"
        Me.LmShadowLine1.Size = New System.Drawing.Size(250, 2)
        Me.LmShadowLine1.TabIndex = 4
        '
        'ButOk
        '
        Me.ButOk.DialogResult = System.Windows.Forms.DialogResult.OK
        Me.ButOk.Location = New System.Drawing.Point(12, 126)
        Me.ButOk.Name = "ButOk"
        Me.ButOk.Size = New System.Drawing.Size(78, 25)
        Me.ButOk.TabIndex = 5
        Me.ButOk.Text = "OK"
        '
        'ButCancel
        '
        Me.ButCancel.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.ButCancel.Location = New System.Drawing.Point(98, 126)
        Me.ButCancel.Name = "ButCancel"
        Me.ButCancel.Size = New System.Drawing.Size(78, 25)
        Me.ButCancel.TabIndex = 6
        Me.ButCancel.Text = "Cancel"
        '
        'ButHelp
        '
        Me.ButHelp.Location = New System.Drawing.Point(184, 126)
        Me.ButHelp.Name = "ButHelp"
        Me.ButHelp.Size = New System.Drawing.Size(78, 25)
        Me.ButHelp.TabIndex = 7
        Me.ButHelp.Text = "Help"
        '
        'FormHighLight
        '
        Me.AutoScaleBaseSize = New System.Drawing.Size(5, 13)
        Me.ClientSize = New System.Drawing.Size(274, 163)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.PanelSample)
        Me.Controls.Add(Me.ButColor)
        Me.Controls.Add(Me.CheckTransColor)
        Me.Controls.Add(Me.LmShadowLine1)
        Me.Controls.Add(Me.ButOk)
        Me.Controls.Add(Me.ButCancel)
        Me.Controls.Add(Me.ButHelp)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "FormHighLight"
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Highlight"
        Me.ResumeLayout(False)

    End Sub
#End Region
End Class
