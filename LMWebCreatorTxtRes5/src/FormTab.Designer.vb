Partial Class FormTab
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
    Friend WithEvents ListTabs As System.Windows.Forms.ListBox
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents TextPosition As System.Windows.Forms.TextBox
    Friend WithEvents ButAdd As System.Windows.Forms.Button
    Friend WithEvents ButRemove As System.Windows.Forms.Button
    Friend WithEvents ButOk As System.Windows.Forms.Button
    Friend WithEvents ButCancel As System.Windows.Forms.Button
    Friend WithEvents ButHelp As System.Windows.Forms.Button
    <System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponent()
        Me.Label1 = New System.Windows.Forms.Label
        Me.ListTabs = New System.Windows.Forms.ListBox
        Me.Label2 = New System.Windows.Forms.Label
        Me.TextPosition = New System.Windows.Forms.TextBox
        Me.ButAdd = New System.Windows.Forms.Button
        Me.ButRemove = New System.Windows.Forms.Button
        Me.ButOk = New System.Windows.Forms.Button
        Me.ButCancel = New System.Windows.Forms.Button
        Me.ButHelp = New System.Windows.Forms.Button
        Me.SuspendLayout()
        '
        'Label1
        '
        Me.Label1.Location = New System.Drawing.Point(12, 12)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(150, 16)
        Me.Label1.TabIndex = 0
        Me.Label1.Text = "Tab stops (pixels):"
        '
        'ListTabs
        '
        Me.ListTabs.Location = New System.Drawing.Point(12, 32)
        Me.ListTabs.Name = "ListTabs"
        Me.ListTabs.Size = New System.Drawing.Size(150, 160)
        Me.ListTabs.TabIndex = 1
        '
        'Label2
        '
        Me.Label2.Location = New System.Drawing.Point(176, 32)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(100, 16)
        Me.Label2.TabIndex = 2
        Me.Label2.Text = "Position:"
        '
        'TextPosition
        '
        Me.TextPosition.Location = New System.Drawing.Point(176, 52)
        Me.TextPosition.Name = "TextPosition"
        Me.TextPosition.Size = New System.Drawing.Size(100, 20)
        Me.TextPosition.TabIndex = 3
        '
        'ButAdd
        '
        Me.ButAdd.Location = New System.Drawing.Point(176, 80)
        Me.ButAdd.Name = "ButAdd"
        Me.ButAdd.Size = New System.Drawing.Size(100, 25)
        Me.ButAdd.TabIndex = 4
        Me.ButAdd.Text = "Add"
        '
        'ButRemove
        '
        Me.ButRemove.Location = New System.Drawing.Point(176, 110)
        Me.ButRemove.Name = "ButRemove"
        Me.ButRemove.Size = New System.Drawing.Size(100, 25)
        Me.ButRemove.TabIndex = 5
        Me.ButRemove.Text = "Remove"
        '
        'ButOk
        '
        Me.ButOk.DialogResult = System.Windows.Forms.DialogResult.OK
        Me.ButOk.Location = New System.Drawing.Point(12, 206)
        Me.ButOk.Name = "ButOk"
        Me.ButOk.Size = New System.Drawing.Size(86, 25)
        Me.ButOk.TabIndex = 6
        Me.ButOk.Text = "OK"
        '
        'ButCancel
        '
        Me.ButCancel.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.ButCancel.Location = New System.Drawing.Point(104, 206)
        Me.ButCancel.Name = "ButCancel"
        Me.ButCancel.Size = New System.Drawing.Size(86, 25)
        Me.ButCancel.TabIndex = 7
        Me.ButCancel.Text = "Cancel"
        '
        'ButHelp
        '
        Me.ButHelp.Location = New System.Drawing.Point(196, 206)
        Me.ButHelp.Name = "ButHelp"
        Me.ButHelp.Size = New System.Drawing.Size(86, 25)
        Me.ButHelp.TabIndex = 8
        Me.ButHelp.Text = "Help"
        '
        'FormTab
        '
        Me.AutoScaleBaseSize = New System.Drawing.Size(5, 13)
        Me.ClientSize = New System.Drawing.Size(290, 242)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.ListTabs)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.TextPosition)
        Me.Controls.Add(Me.ButAdd)
        Me.Controls.Add(Me.ButRemove)
        Me.Controls.Add(Me.ButOk)
        Me.Controls.Add(Me.ButCancel)
        Me.Controls.Add(Me.ButHelp)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "FormTab"
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Tab stops"
        Me.ResumeLayout(False)

    End Sub
#End Region
End Class
