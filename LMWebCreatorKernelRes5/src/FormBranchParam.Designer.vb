Partial Class FormBranchParam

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
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents butCancel As System.Windows.Forms.Button
    Friend WithEvents GroupBox2 As System.Windows.Forms.GroupBox
    Friend WithEvents butOK As System.Windows.Forms.Button
    Friend WithEvents ImageUtilList As System.Windows.Forms.ImageList
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents fraVisualAspect As System.Windows.Forms.GroupBox
    Friend WithEvents cboActions As System.Windows.Forms.ComboBox
    Friend WithEvents ButHelp As System.Windows.Forms.Button
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents panOther As System.Windows.Forms.Panel
    Friend WithEvents panEXE As System.Windows.Forms.Panel
    Friend WithEvents txtParameter As System.Windows.Forms.TextBox
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents radMaximized As System.Windows.Forms.RadioButton
    Friend WithEvents radNormal As System.Windows.Forms.RadioButton
    Friend WithEvents chkCloseMainApp As System.Windows.Forms.CheckBox
    Friend WithEvents radMinimized As System.Windows.Forms.RadioButton
    Friend WithEvents lbLinks As System.Windows.Forms.ListBox
    Friend WithEvents radIndependent As System.Windows.Forms.RadioButton
    Friend WithEvents radDependent As System.Windows.Forms.RadioButton
    Friend WithEvents butAddLink As System.Windows.Forms.Button
    Friend WithEvents fraLinkList As System.Windows.Forms.GroupBox
    Friend WithEvents butDelLink As System.Windows.Forms.Button
    Friend WithEvents butEditLink As System.Windows.Forms.Button
    <System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container
        Dim resources As System.Resources.ResourceManager = New System.Resources.ResourceManager(GetType(FormBranchParam))
        Me.Label1 = New System.Windows.Forms.Label
        Me.txtParameter = New System.Windows.Forms.TextBox
        Me.fraVisualAspect = New System.Windows.Forms.GroupBox
        Me.radMaximized = New System.Windows.Forms.RadioButton
        Me.radNormal = New System.Windows.Forms.RadioButton
        Me.radMinimized = New System.Windows.Forms.RadioButton
        Me.GroupBox2 = New System.Windows.Forms.GroupBox
        Me.radIndependent = New System.Windows.Forms.RadioButton
        Me.radDependent = New System.Windows.Forms.RadioButton
        Me.chkCloseMainApp = New System.Windows.Forms.CheckBox
        Me.fraLinkList = New System.Windows.Forms.GroupBox
        Me.butDelLink = New System.Windows.Forms.Button
        Me.ImageUtilList = New System.Windows.Forms.ImageList(Me.components)
        Me.butEditLink = New System.Windows.Forms.Button
        Me.butAddLink = New System.Windows.Forms.Button
        Me.lbLinks = New System.Windows.Forms.ListBox
        Me.Label3 = New System.Windows.Forms.Label
        Me.Label2 = New System.Windows.Forms.Label
        Me.butCancel = New System.Windows.Forms.Button
        Me.butOK = New System.Windows.Forms.Button
        Me.panEXE = New System.Windows.Forms.Panel
        Me.panOther = New System.Windows.Forms.Panel
        Me.cboActions = New System.Windows.Forms.ComboBox
        Me.Label4 = New System.Windows.Forms.Label
        Me.ButHelp = New System.Windows.Forms.Button
        Me.fraVisualAspect.SuspendLayout()
        Me.GroupBox2.SuspendLayout()
        Me.fraLinkList.SuspendLayout()
        Me.panEXE.SuspendLayout()
        Me.panOther.SuspendLayout()
        Me.SuspendLayout()
        '
        'Label1
        '
        Me.Label1.AccessibleDescription = CType(resources.GetObject("Label1.AccessibleDescription"), String)
        Me.Label1.AccessibleName = CType(resources.GetObject("Label1.AccessibleName"), String)
        Me.Label1.Anchor = CType(resources.GetObject("Label1.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.Label1.AutoSize = CType(resources.GetObject("Label1.AutoSize"), Boolean)
        Me.Label1.Dock = CType(resources.GetObject("Label1.Dock"), System.Windows.Forms.DockStyle)
        Me.Label1.Enabled = CType(resources.GetObject("Label1.Enabled"), Boolean)
        Me.Label1.Font = CType(resources.GetObject("Label1.Font"), System.Drawing.Font)
        Me.Label1.Image = CType(resources.GetObject("Label1.Image"), System.Drawing.Image)
        Me.Label1.ImageAlign = CType(resources.GetObject("Label1.ImageAlign"), System.Drawing.ContentAlignment)
        Me.Label1.ImageIndex = CType(resources.GetObject("Label1.ImageIndex"), Integer)
        Me.Label1.ImeMode = CType(resources.GetObject("Label1.ImeMode"), System.Windows.Forms.ImeMode)
        Me.Label1.Location = CType(resources.GetObject("Label1.Location"), System.Drawing.Point)
        Me.Label1.Name = "Label1"
        Me.Label1.RightToLeft = CType(resources.GetObject("Label1.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.Label1.Size = CType(resources.GetObject("Label1.Size"), System.Drawing.Size)
        Me.Label1.TabIndex = CType(resources.GetObject("Label1.TabIndex"), Integer)
        Me.Label1.Text = resources.GetString("Label1.Text")
        Me.Label1.TextAlign = CType(resources.GetObject("Label1.TextAlign"), System.Drawing.ContentAlignment)
        Me.Label1.Visible = CType(resources.GetObject("Label1.Visible"), Boolean)
        '
        'txtParameter
        '
        Me.txtParameter.AccessibleDescription = CType(resources.GetObject("txtParameter.AccessibleDescription"), String)
        Me.txtParameter.AccessibleName = CType(resources.GetObject("txtParameter.AccessibleName"), String)
        Me.txtParameter.Anchor = CType(resources.GetObject("txtParameter.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.txtParameter.AutoSize = CType(resources.GetObject("txtParameter.AutoSize"), Boolean)
        Me.txtParameter.BackgroundImage = CType(resources.GetObject("txtParameter.BackgroundImage"), System.Drawing.Image)
        Me.txtParameter.Dock = CType(resources.GetObject("txtParameter.Dock"), System.Windows.Forms.DockStyle)
        Me.txtParameter.Enabled = CType(resources.GetObject("txtParameter.Enabled"), Boolean)
        Me.txtParameter.Font = CType(resources.GetObject("txtParameter.Font"), System.Drawing.Font)
        Me.txtParameter.ImeMode = CType(resources.GetObject("txtParameter.ImeMode"), System.Windows.Forms.ImeMode)
        Me.txtParameter.Location = CType(resources.GetObject("txtParameter.Location"), System.Drawing.Point)
        Me.txtParameter.MaxLength = CType(resources.GetObject("txtParameter.MaxLength"), Integer)
        Me.txtParameter.Multiline = CType(resources.GetObject("txtParameter.Multiline"), Boolean)
        Me.txtParameter.Name = "txtParameter"
        Me.txtParameter.PasswordChar = CType(resources.GetObject("txtParameter.PasswordChar"), Char)
        Me.txtParameter.RightToLeft = CType(resources.GetObject("txtParameter.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.txtParameter.ScrollBars = CType(resources.GetObject("txtParameter.ScrollBars"), System.Windows.Forms.ScrollBars)
        Me.txtParameter.Size = CType(resources.GetObject("txtParameter.Size"), System.Drawing.Size)
        Me.txtParameter.TabIndex = CType(resources.GetObject("txtParameter.TabIndex"), Integer)
        Me.txtParameter.Text = resources.GetString("txtParameter.Text")
        Me.txtParameter.TextAlign = CType(resources.GetObject("txtParameter.TextAlign"), System.Windows.Forms.HorizontalAlignment)
        Me.txtParameter.Visible = CType(resources.GetObject("txtParameter.Visible"), Boolean)
        Me.txtParameter.WordWrap = CType(resources.GetObject("txtParameter.WordWrap"), Boolean)
        '
        'fraVisualAspect
        '
        Me.fraVisualAspect.AccessibleDescription = CType(resources.GetObject("fraVisualAspect.AccessibleDescription"), String)
        Me.fraVisualAspect.AccessibleName = CType(resources.GetObject("fraVisualAspect.AccessibleName"), String)
        Me.fraVisualAspect.Anchor = CType(resources.GetObject("fraVisualAspect.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.fraVisualAspect.BackgroundImage = CType(resources.GetObject("fraVisualAspect.BackgroundImage"), System.Drawing.Image)
        Me.fraVisualAspect.Controls.AddRange(New System.Windows.Forms.Control() {Me.radMaximized, Me.radNormal, Me.radMinimized})
        Me.fraVisualAspect.Dock = CType(resources.GetObject("fraVisualAspect.Dock"), System.Windows.Forms.DockStyle)
        Me.fraVisualAspect.Enabled = CType(resources.GetObject("fraVisualAspect.Enabled"), Boolean)
        Me.fraVisualAspect.Font = CType(resources.GetObject("fraVisualAspect.Font"), System.Drawing.Font)
        Me.fraVisualAspect.ImeMode = CType(resources.GetObject("fraVisualAspect.ImeMode"), System.Windows.Forms.ImeMode)
        Me.fraVisualAspect.Location = CType(resources.GetObject("fraVisualAspect.Location"), System.Drawing.Point)
        Me.fraVisualAspect.Name = "fraVisualAspect"
        Me.fraVisualAspect.RightToLeft = CType(resources.GetObject("fraVisualAspect.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.fraVisualAspect.Size = CType(resources.GetObject("fraVisualAspect.Size"), System.Drawing.Size)
        Me.fraVisualAspect.TabIndex = CType(resources.GetObject("fraVisualAspect.TabIndex"), Integer)
        Me.fraVisualAspect.TabStop = False
        Me.fraVisualAspect.Text = resources.GetString("fraVisualAspect.Text")
        Me.fraVisualAspect.Visible = CType(resources.GetObject("fraVisualAspect.Visible"), Boolean)
        '
        'radMaximized
        '
        Me.radMaximized.AccessibleDescription = CType(resources.GetObject("radMaximized.AccessibleDescription"), String)
        Me.radMaximized.AccessibleName = CType(resources.GetObject("radMaximized.AccessibleName"), String)
        Me.radMaximized.Anchor = CType(resources.GetObject("radMaximized.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.radMaximized.Appearance = CType(resources.GetObject("radMaximized.Appearance"), System.Windows.Forms.Appearance)
        Me.radMaximized.BackgroundImage = CType(resources.GetObject("radMaximized.BackgroundImage"), System.Drawing.Image)
        Me.radMaximized.CheckAlign = CType(resources.GetObject("radMaximized.CheckAlign"), System.Drawing.ContentAlignment)
        Me.radMaximized.Dock = CType(resources.GetObject("radMaximized.Dock"), System.Windows.Forms.DockStyle)
        Me.radMaximized.Enabled = CType(resources.GetObject("radMaximized.Enabled"), Boolean)
        Me.radMaximized.FlatStyle = CType(resources.GetObject("radMaximized.FlatStyle"), System.Windows.Forms.FlatStyle)
        Me.radMaximized.Font = CType(resources.GetObject("radMaximized.Font"), System.Drawing.Font)
        Me.radMaximized.Image = CType(resources.GetObject("radMaximized.Image"), System.Drawing.Image)
        Me.radMaximized.ImageAlign = CType(resources.GetObject("radMaximized.ImageAlign"), System.Drawing.ContentAlignment)
        Me.radMaximized.ImageIndex = CType(resources.GetObject("radMaximized.ImageIndex"), Integer)
        Me.radMaximized.ImeMode = CType(resources.GetObject("radMaximized.ImeMode"), System.Windows.Forms.ImeMode)
        Me.radMaximized.Location = CType(resources.GetObject("radMaximized.Location"), System.Drawing.Point)
        Me.radMaximized.Name = "radMaximized"
        Me.radMaximized.RightToLeft = CType(resources.GetObject("radMaximized.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.radMaximized.Size = CType(resources.GetObject("radMaximized.Size"), System.Drawing.Size)
        Me.radMaximized.TabIndex = CType(resources.GetObject("radMaximized.TabIndex"), Integer)
        Me.radMaximized.Text = resources.GetString("radMaximized.Text")
        Me.radMaximized.TextAlign = CType(resources.GetObject("radMaximized.TextAlign"), System.Drawing.ContentAlignment)
        Me.radMaximized.Visible = CType(resources.GetObject("radMaximized.Visible"), Boolean)
        '
        'radNormal
        '
        Me.radNormal.AccessibleDescription = CType(resources.GetObject("radNormal.AccessibleDescription"), String)
        Me.radNormal.AccessibleName = CType(resources.GetObject("radNormal.AccessibleName"), String)
        Me.radNormal.Anchor = CType(resources.GetObject("radNormal.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.radNormal.Appearance = CType(resources.GetObject("radNormal.Appearance"), System.Windows.Forms.Appearance)
        Me.radNormal.BackgroundImage = CType(resources.GetObject("radNormal.BackgroundImage"), System.Drawing.Image)
        Me.radNormal.CheckAlign = CType(resources.GetObject("radNormal.CheckAlign"), System.Drawing.ContentAlignment)
        Me.radNormal.Checked = True
        Me.radNormal.Dock = CType(resources.GetObject("radNormal.Dock"), System.Windows.Forms.DockStyle)
        Me.radNormal.Enabled = CType(resources.GetObject("radNormal.Enabled"), Boolean)
        Me.radNormal.FlatStyle = CType(resources.GetObject("radNormal.FlatStyle"), System.Windows.Forms.FlatStyle)
        Me.radNormal.Font = CType(resources.GetObject("radNormal.Font"), System.Drawing.Font)
        Me.radNormal.Image = CType(resources.GetObject("radNormal.Image"), System.Drawing.Image)
        Me.radNormal.ImageAlign = CType(resources.GetObject("radNormal.ImageAlign"), System.Drawing.ContentAlignment)
        Me.radNormal.ImageIndex = CType(resources.GetObject("radNormal.ImageIndex"), Integer)
        Me.radNormal.ImeMode = CType(resources.GetObject("radNormal.ImeMode"), System.Windows.Forms.ImeMode)
        Me.radNormal.Location = CType(resources.GetObject("radNormal.Location"), System.Drawing.Point)
        Me.radNormal.Name = "radNormal"
        Me.radNormal.RightToLeft = CType(resources.GetObject("radNormal.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.radNormal.Size = CType(resources.GetObject("radNormal.Size"), System.Drawing.Size)
        Me.radNormal.TabIndex = CType(resources.GetObject("radNormal.TabIndex"), Integer)
        Me.radNormal.TabStop = True
        Me.radNormal.Text = resources.GetString("radNormal.Text")
        Me.radNormal.TextAlign = CType(resources.GetObject("radNormal.TextAlign"), System.Drawing.ContentAlignment)
        Me.radNormal.Visible = CType(resources.GetObject("radNormal.Visible"), Boolean)
        '
        'radMinimized
        '
        Me.radMinimized.AccessibleDescription = CType(resources.GetObject("radMinimized.AccessibleDescription"), String)
        Me.radMinimized.AccessibleName = CType(resources.GetObject("radMinimized.AccessibleName"), String)
        Me.radMinimized.Anchor = CType(resources.GetObject("radMinimized.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.radMinimized.Appearance = CType(resources.GetObject("radMinimized.Appearance"), System.Windows.Forms.Appearance)
        Me.radMinimized.BackgroundImage = CType(resources.GetObject("radMinimized.BackgroundImage"), System.Drawing.Image)
        Me.radMinimized.CheckAlign = CType(resources.GetObject("radMinimized.CheckAlign"), System.Drawing.ContentAlignment)
        Me.radMinimized.Dock = CType(resources.GetObject("radMinimized.Dock"), System.Windows.Forms.DockStyle)
        Me.radMinimized.Enabled = CType(resources.GetObject("radMinimized.Enabled"), Boolean)
        Me.radMinimized.FlatStyle = CType(resources.GetObject("radMinimized.FlatStyle"), System.Windows.Forms.FlatStyle)
        Me.radMinimized.Font = CType(resources.GetObject("radMinimized.Font"), System.Drawing.Font)
        Me.radMinimized.Image = CType(resources.GetObject("radMinimized.Image"), System.Drawing.Image)
        Me.radMinimized.ImageAlign = CType(resources.GetObject("radMinimized.ImageAlign"), System.Drawing.ContentAlignment)
        Me.radMinimized.ImageIndex = CType(resources.GetObject("radMinimized.ImageIndex"), Integer)
        Me.radMinimized.ImeMode = CType(resources.GetObject("radMinimized.ImeMode"), System.Windows.Forms.ImeMode)
        Me.radMinimized.Location = CType(resources.GetObject("radMinimized.Location"), System.Drawing.Point)
        Me.radMinimized.Name = "radMinimized"
        Me.radMinimized.RightToLeft = CType(resources.GetObject("radMinimized.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.radMinimized.Size = CType(resources.GetObject("radMinimized.Size"), System.Drawing.Size)
        Me.radMinimized.TabIndex = CType(resources.GetObject("radMinimized.TabIndex"), Integer)
        Me.radMinimized.Text = resources.GetString("radMinimized.Text")
        Me.radMinimized.TextAlign = CType(resources.GetObject("radMinimized.TextAlign"), System.Drawing.ContentAlignment)
        Me.radMinimized.Visible = CType(resources.GetObject("radMinimized.Visible"), Boolean)
        '
        'GroupBox2
        '
        Me.GroupBox2.AccessibleDescription = CType(resources.GetObject("GroupBox2.AccessibleDescription"), String)
        Me.GroupBox2.AccessibleName = CType(resources.GetObject("GroupBox2.AccessibleName"), String)
        Me.GroupBox2.Anchor = CType(resources.GetObject("GroupBox2.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.GroupBox2.BackgroundImage = CType(resources.GetObject("GroupBox2.BackgroundImage"), System.Drawing.Image)
        Me.GroupBox2.Controls.AddRange(New System.Windows.Forms.Control() {Me.radIndependent, Me.radDependent, Me.chkCloseMainApp})
        Me.GroupBox2.Dock = CType(resources.GetObject("GroupBox2.Dock"), System.Windows.Forms.DockStyle)
        Me.GroupBox2.Enabled = CType(resources.GetObject("GroupBox2.Enabled"), Boolean)
        Me.GroupBox2.Font = CType(resources.GetObject("GroupBox2.Font"), System.Drawing.Font)
        Me.GroupBox2.ImeMode = CType(resources.GetObject("GroupBox2.ImeMode"), System.Windows.Forms.ImeMode)
        Me.GroupBox2.Location = CType(resources.GetObject("GroupBox2.Location"), System.Drawing.Point)
        Me.GroupBox2.Name = "GroupBox2"
        Me.GroupBox2.RightToLeft = CType(resources.GetObject("GroupBox2.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.GroupBox2.Size = CType(resources.GetObject("GroupBox2.Size"), System.Drawing.Size)
        Me.GroupBox2.TabIndex = CType(resources.GetObject("GroupBox2.TabIndex"), Integer)
        Me.GroupBox2.TabStop = False
        Me.GroupBox2.Text = resources.GetString("GroupBox2.Text")
        Me.GroupBox2.Visible = CType(resources.GetObject("GroupBox2.Visible"), Boolean)
        '
        'radIndependent
        '
        Me.radIndependent.AccessibleDescription = CType(resources.GetObject("radIndependent.AccessibleDescription"), String)
        Me.radIndependent.AccessibleName = CType(resources.GetObject("radIndependent.AccessibleName"), String)
        Me.radIndependent.Anchor = CType(resources.GetObject("radIndependent.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.radIndependent.Appearance = CType(resources.GetObject("radIndependent.Appearance"), System.Windows.Forms.Appearance)
        Me.radIndependent.BackgroundImage = CType(resources.GetObject("radIndependent.BackgroundImage"), System.Drawing.Image)
        Me.radIndependent.CheckAlign = CType(resources.GetObject("radIndependent.CheckAlign"), System.Drawing.ContentAlignment)
        Me.radIndependent.Dock = CType(resources.GetObject("radIndependent.Dock"), System.Windows.Forms.DockStyle)
        Me.radIndependent.Enabled = CType(resources.GetObject("radIndependent.Enabled"), Boolean)
        Me.radIndependent.FlatStyle = CType(resources.GetObject("radIndependent.FlatStyle"), System.Windows.Forms.FlatStyle)
        Me.radIndependent.Font = CType(resources.GetObject("radIndependent.Font"), System.Drawing.Font)
        Me.radIndependent.Image = CType(resources.GetObject("radIndependent.Image"), System.Drawing.Image)
        Me.radIndependent.ImageAlign = CType(resources.GetObject("radIndependent.ImageAlign"), System.Drawing.ContentAlignment)
        Me.radIndependent.ImageIndex = CType(resources.GetObject("radIndependent.ImageIndex"), Integer)
        Me.radIndependent.ImeMode = CType(resources.GetObject("radIndependent.ImeMode"), System.Windows.Forms.ImeMode)
        Me.radIndependent.Location = CType(resources.GetObject("radIndependent.Location"), System.Drawing.Point)
        Me.radIndependent.Name = "radIndependent"
        Me.radIndependent.RightToLeft = CType(resources.GetObject("radIndependent.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.radIndependent.Size = CType(resources.GetObject("radIndependent.Size"), System.Drawing.Size)
        Me.radIndependent.TabIndex = CType(resources.GetObject("radIndependent.TabIndex"), Integer)
        Me.radIndependent.Text = resources.GetString("radIndependent.Text")
        Me.radIndependent.TextAlign = CType(resources.GetObject("radIndependent.TextAlign"), System.Drawing.ContentAlignment)
        Me.radIndependent.Visible = CType(resources.GetObject("radIndependent.Visible"), Boolean)
        '
        'radDependent
        '
        Me.radDependent.AccessibleDescription = CType(resources.GetObject("radDependent.AccessibleDescription"), String)
        Me.radDependent.AccessibleName = CType(resources.GetObject("radDependent.AccessibleName"), String)
        Me.radDependent.Anchor = CType(resources.GetObject("radDependent.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.radDependent.Appearance = CType(resources.GetObject("radDependent.Appearance"), System.Windows.Forms.Appearance)
        Me.radDependent.BackgroundImage = CType(resources.GetObject("radDependent.BackgroundImage"), System.Drawing.Image)
        Me.radDependent.CheckAlign = CType(resources.GetObject("radDependent.CheckAlign"), System.Drawing.ContentAlignment)
        Me.radDependent.Checked = True
        Me.radDependent.Dock = CType(resources.GetObject("radDependent.Dock"), System.Windows.Forms.DockStyle)
        Me.radDependent.Enabled = CType(resources.GetObject("radDependent.Enabled"), Boolean)
        Me.radDependent.FlatStyle = CType(resources.GetObject("radDependent.FlatStyle"), System.Windows.Forms.FlatStyle)
        Me.radDependent.Font = CType(resources.GetObject("radDependent.Font"), System.Drawing.Font)
        Me.radDependent.Image = CType(resources.GetObject("radDependent.Image"), System.Drawing.Image)
        Me.radDependent.ImageAlign = CType(resources.GetObject("radDependent.ImageAlign"), System.Drawing.ContentAlignment)
        Me.radDependent.ImageIndex = CType(resources.GetObject("radDependent.ImageIndex"), Integer)
        Me.radDependent.ImeMode = CType(resources.GetObject("radDependent.ImeMode"), System.Windows.Forms.ImeMode)
        Me.radDependent.Location = CType(resources.GetObject("radDependent.Location"), System.Drawing.Point)
        Me.radDependent.Name = "radDependent"
        Me.radDependent.RightToLeft = CType(resources.GetObject("radDependent.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.radDependent.Size = CType(resources.GetObject("radDependent.Size"), System.Drawing.Size)
        Me.radDependent.TabIndex = CType(resources.GetObject("radDependent.TabIndex"), Integer)
        Me.radDependent.TabStop = True
        Me.radDependent.Text = resources.GetString("radDependent.Text")
        Me.radDependent.TextAlign = CType(resources.GetObject("radDependent.TextAlign"), System.Drawing.ContentAlignment)
        Me.radDependent.Visible = CType(resources.GetObject("radDependent.Visible"), Boolean)
        '
        'chkCloseMainApp
        '
        Me.chkCloseMainApp.AccessibleDescription = CType(resources.GetObject("chkCloseMainApp.AccessibleDescription"), String)
        Me.chkCloseMainApp.AccessibleName = CType(resources.GetObject("chkCloseMainApp.AccessibleName"), String)
        Me.chkCloseMainApp.Anchor = CType(resources.GetObject("chkCloseMainApp.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.chkCloseMainApp.Appearance = CType(resources.GetObject("chkCloseMainApp.Appearance"), System.Windows.Forms.Appearance)
        Me.chkCloseMainApp.BackgroundImage = CType(resources.GetObject("chkCloseMainApp.BackgroundImage"), System.Drawing.Image)
        Me.chkCloseMainApp.CheckAlign = CType(resources.GetObject("chkCloseMainApp.CheckAlign"), System.Drawing.ContentAlignment)
        Me.chkCloseMainApp.Dock = CType(resources.GetObject("chkCloseMainApp.Dock"), System.Windows.Forms.DockStyle)
        Me.chkCloseMainApp.Enabled = CType(resources.GetObject("chkCloseMainApp.Enabled"), Boolean)
        Me.chkCloseMainApp.FlatStyle = CType(resources.GetObject("chkCloseMainApp.FlatStyle"), System.Windows.Forms.FlatStyle)
        Me.chkCloseMainApp.Font = CType(resources.GetObject("chkCloseMainApp.Font"), System.Drawing.Font)
        Me.chkCloseMainApp.Image = CType(resources.GetObject("chkCloseMainApp.Image"), System.Drawing.Image)
        Me.chkCloseMainApp.ImageAlign = CType(resources.GetObject("chkCloseMainApp.ImageAlign"), System.Drawing.ContentAlignment)
        Me.chkCloseMainApp.ImageIndex = CType(resources.GetObject("chkCloseMainApp.ImageIndex"), Integer)
        Me.chkCloseMainApp.ImeMode = CType(resources.GetObject("chkCloseMainApp.ImeMode"), System.Windows.Forms.ImeMode)
        Me.chkCloseMainApp.Location = CType(resources.GetObject("chkCloseMainApp.Location"), System.Drawing.Point)
        Me.chkCloseMainApp.Name = "chkCloseMainApp"
        Me.chkCloseMainApp.RightToLeft = CType(resources.GetObject("chkCloseMainApp.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.chkCloseMainApp.Size = CType(resources.GetObject("chkCloseMainApp.Size"), System.Drawing.Size)
        Me.chkCloseMainApp.TabIndex = CType(resources.GetObject("chkCloseMainApp.TabIndex"), Integer)
        Me.chkCloseMainApp.Text = resources.GetString("chkCloseMainApp.Text")
        Me.chkCloseMainApp.TextAlign = CType(resources.GetObject("chkCloseMainApp.TextAlign"), System.Drawing.ContentAlignment)
        Me.chkCloseMainApp.Visible = CType(resources.GetObject("chkCloseMainApp.Visible"), Boolean)
        '
        'fraLinkList
        '
        Me.fraLinkList.AccessibleDescription = CType(resources.GetObject("fraLinkList.AccessibleDescription"), String)
        Me.fraLinkList.AccessibleName = CType(resources.GetObject("fraLinkList.AccessibleName"), String)
        Me.fraLinkList.Anchor = CType(resources.GetObject("fraLinkList.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.fraLinkList.BackgroundImage = CType(resources.GetObject("fraLinkList.BackgroundImage"), System.Drawing.Image)
        Me.fraLinkList.Controls.AddRange(New System.Windows.Forms.Control() {Me.butDelLink, Me.butEditLink, Me.butAddLink, Me.lbLinks, Me.Label3, Me.Label2})
        Me.fraLinkList.Dock = CType(resources.GetObject("fraLinkList.Dock"), System.Windows.Forms.DockStyle)
        Me.fraLinkList.Enabled = CType(resources.GetObject("fraLinkList.Enabled"), Boolean)
        Me.fraLinkList.Font = CType(resources.GetObject("fraLinkList.Font"), System.Drawing.Font)
        Me.fraLinkList.ImeMode = CType(resources.GetObject("fraLinkList.ImeMode"), System.Windows.Forms.ImeMode)
        Me.fraLinkList.Location = CType(resources.GetObject("fraLinkList.Location"), System.Drawing.Point)
        Me.fraLinkList.Name = "fraLinkList"
        Me.fraLinkList.RightToLeft = CType(resources.GetObject("fraLinkList.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.fraLinkList.Size = CType(resources.GetObject("fraLinkList.Size"), System.Drawing.Size)
        Me.fraLinkList.TabIndex = CType(resources.GetObject("fraLinkList.TabIndex"), Integer)
        Me.fraLinkList.TabStop = False
        Me.fraLinkList.Text = resources.GetString("fraLinkList.Text")
        Me.fraLinkList.Visible = CType(resources.GetObject("fraLinkList.Visible"), Boolean)
        '
        'butDelLink
        '
        Me.butDelLink.AccessibleDescription = CType(resources.GetObject("butDelLink.AccessibleDescription"), String)
        Me.butDelLink.AccessibleName = CType(resources.GetObject("butDelLink.AccessibleName"), String)
        Me.butDelLink.Anchor = CType(resources.GetObject("butDelLink.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.butDelLink.BackgroundImage = CType(resources.GetObject("butDelLink.BackgroundImage"), System.Drawing.Image)
        Me.butDelLink.Dock = CType(resources.GetObject("butDelLink.Dock"), System.Windows.Forms.DockStyle)
        Me.butDelLink.Enabled = CType(resources.GetObject("butDelLink.Enabled"), Boolean)
        Me.butDelLink.FlatStyle = CType(resources.GetObject("butDelLink.FlatStyle"), System.Windows.Forms.FlatStyle)
        Me.butDelLink.Font = CType(resources.GetObject("butDelLink.Font"), System.Drawing.Font)
        Me.butDelLink.Image = CType(resources.GetObject("butDelLink.Image"), System.Drawing.Bitmap)
        Me.butDelLink.ImageAlign = CType(resources.GetObject("butDelLink.ImageAlign"), System.Drawing.ContentAlignment)
        Me.butDelLink.ImageIndex = CType(resources.GetObject("butDelLink.ImageIndex"), Integer)
        Me.butDelLink.ImageList = Me.ImageUtilList
        Me.butDelLink.ImeMode = CType(resources.GetObject("butDelLink.ImeMode"), System.Windows.Forms.ImeMode)
        Me.butDelLink.Location = CType(resources.GetObject("butDelLink.Location"), System.Drawing.Point)
        Me.butDelLink.Name = "butDelLink"
        Me.butDelLink.RightToLeft = CType(resources.GetObject("butDelLink.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.butDelLink.Size = CType(resources.GetObject("butDelLink.Size"), System.Drawing.Size)
        Me.butDelLink.TabIndex = CType(resources.GetObject("butDelLink.TabIndex"), Integer)
        Me.butDelLink.Text = resources.GetString("butDelLink.Text")
        Me.butDelLink.TextAlign = CType(resources.GetObject("butDelLink.TextAlign"), System.Drawing.ContentAlignment)
        Me.butDelLink.Visible = CType(resources.GetObject("butDelLink.Visible"), Boolean)
        '
        'ImageUtilList
        '
        Me.ImageUtilList.ColorDepth = System.Windows.Forms.ColorDepth.Depth8Bit
        Me.ImageUtilList.ImageSize = CType(resources.GetObject("ImageUtilList.ImageSize"), System.Drawing.Size)
        Me.ImageUtilList.ImageStream = CType(resources.GetObject("ImageUtilList.ImageStream"), System.Windows.Forms.ImageListStreamer)
        Me.ImageUtilList.TransparentColor = System.Drawing.Color.Transparent
        '
        'butEditLink
        '
        Me.butEditLink.AccessibleDescription = CType(resources.GetObject("butEditLink.AccessibleDescription"), String)
        Me.butEditLink.AccessibleName = CType(resources.GetObject("butEditLink.AccessibleName"), String)
        Me.butEditLink.Anchor = CType(resources.GetObject("butEditLink.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.butEditLink.BackgroundImage = CType(resources.GetObject("butEditLink.BackgroundImage"), System.Drawing.Image)
        Me.butEditLink.Dock = CType(resources.GetObject("butEditLink.Dock"), System.Windows.Forms.DockStyle)
        Me.butEditLink.Enabled = CType(resources.GetObject("butEditLink.Enabled"), Boolean)
        Me.butEditLink.FlatStyle = CType(resources.GetObject("butEditLink.FlatStyle"), System.Windows.Forms.FlatStyle)
        Me.butEditLink.Font = CType(resources.GetObject("butEditLink.Font"), System.Drawing.Font)
        Me.butEditLink.Image = CType(resources.GetObject("butEditLink.Image"), System.Drawing.Bitmap)
        Me.butEditLink.ImageAlign = CType(resources.GetObject("butEditLink.ImageAlign"), System.Drawing.ContentAlignment)
        Me.butEditLink.ImageIndex = CType(resources.GetObject("butEditLink.ImageIndex"), Integer)
        Me.butEditLink.ImageList = Me.ImageUtilList
        Me.butEditLink.ImeMode = CType(resources.GetObject("butEditLink.ImeMode"), System.Windows.Forms.ImeMode)
        Me.butEditLink.Location = CType(resources.GetObject("butEditLink.Location"), System.Drawing.Point)
        Me.butEditLink.Name = "butEditLink"
        Me.butEditLink.RightToLeft = CType(resources.GetObject("butEditLink.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.butEditLink.Size = CType(resources.GetObject("butEditLink.Size"), System.Drawing.Size)
        Me.butEditLink.TabIndex = CType(resources.GetObject("butEditLink.TabIndex"), Integer)
        Me.butEditLink.Text = resources.GetString("butEditLink.Text")
        Me.butEditLink.TextAlign = CType(resources.GetObject("butEditLink.TextAlign"), System.Drawing.ContentAlignment)
        Me.butEditLink.Visible = CType(resources.GetObject("butEditLink.Visible"), Boolean)
        '
        'butAddLink
        '
        Me.butAddLink.AccessibleDescription = CType(resources.GetObject("butAddLink.AccessibleDescription"), String)
        Me.butAddLink.AccessibleName = CType(resources.GetObject("butAddLink.AccessibleName"), String)
        Me.butAddLink.Anchor = CType(resources.GetObject("butAddLink.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.butAddLink.BackgroundImage = CType(resources.GetObject("butAddLink.BackgroundImage"), System.Drawing.Image)
        Me.butAddLink.Dock = CType(resources.GetObject("butAddLink.Dock"), System.Windows.Forms.DockStyle)
        Me.butAddLink.Enabled = CType(resources.GetObject("butAddLink.Enabled"), Boolean)
        Me.butAddLink.FlatStyle = CType(resources.GetObject("butAddLink.FlatStyle"), System.Windows.Forms.FlatStyle)
        Me.butAddLink.Font = CType(resources.GetObject("butAddLink.Font"), System.Drawing.Font)
        Me.butAddLink.Image = CType(resources.GetObject("butAddLink.Image"), System.Drawing.Bitmap)
        Me.butAddLink.ImageAlign = CType(resources.GetObject("butAddLink.ImageAlign"), System.Drawing.ContentAlignment)
        Me.butAddLink.ImageIndex = CType(resources.GetObject("butAddLink.ImageIndex"), Integer)
        Me.butAddLink.ImageList = Me.ImageUtilList
        Me.butAddLink.ImeMode = CType(resources.GetObject("butAddLink.ImeMode"), System.Windows.Forms.ImeMode)
        Me.butAddLink.Location = CType(resources.GetObject("butAddLink.Location"), System.Drawing.Point)
        Me.butAddLink.Name = "butAddLink"
        Me.butAddLink.RightToLeft = CType(resources.GetObject("butAddLink.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.butAddLink.Size = CType(resources.GetObject("butAddLink.Size"), System.Drawing.Size)
        Me.butAddLink.TabIndex = CType(resources.GetObject("butAddLink.TabIndex"), Integer)
        Me.butAddLink.Text = resources.GetString("butAddLink.Text")
        Me.butAddLink.TextAlign = CType(resources.GetObject("butAddLink.TextAlign"), System.Drawing.ContentAlignment)
        Me.butAddLink.Visible = CType(resources.GetObject("butAddLink.Visible"), Boolean)
        '
        'lbLinks
        '
        Me.lbLinks.AccessibleDescription = CType(resources.GetObject("lbLinks.AccessibleDescription"), String)
        Me.lbLinks.AccessibleName = CType(resources.GetObject("lbLinks.AccessibleName"), String)
        Me.lbLinks.Anchor = CType(resources.GetObject("lbLinks.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.lbLinks.BackgroundImage = CType(resources.GetObject("lbLinks.BackgroundImage"), System.Drawing.Image)
        Me.lbLinks.ColumnWidth = CType(resources.GetObject("lbLinks.ColumnWidth"), Integer)
        Me.lbLinks.Dock = CType(resources.GetObject("lbLinks.Dock"), System.Windows.Forms.DockStyle)
        Me.lbLinks.Enabled = CType(resources.GetObject("lbLinks.Enabled"), Boolean)
        Me.lbLinks.Font = CType(resources.GetObject("lbLinks.Font"), System.Drawing.Font)
        Me.lbLinks.HorizontalExtent = CType(resources.GetObject("lbLinks.HorizontalExtent"), Integer)
        Me.lbLinks.HorizontalScrollbar = CType(resources.GetObject("lbLinks.HorizontalScrollbar"), Boolean)
        Me.lbLinks.ImeMode = CType(resources.GetObject("lbLinks.ImeMode"), System.Windows.Forms.ImeMode)
        Me.lbLinks.IntegralHeight = CType(resources.GetObject("lbLinks.IntegralHeight"), Boolean)
        Me.lbLinks.ItemHeight = CType(resources.GetObject("lbLinks.ItemHeight"), Integer)
        Me.lbLinks.Location = CType(resources.GetObject("lbLinks.Location"), System.Drawing.Point)
        Me.lbLinks.Name = "lbLinks"
        Me.lbLinks.RightToLeft = CType(resources.GetObject("lbLinks.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.lbLinks.ScrollAlwaysVisible = CType(resources.GetObject("lbLinks.ScrollAlwaysVisible"), Boolean)
        Me.lbLinks.Size = CType(resources.GetObject("lbLinks.Size"), System.Drawing.Size)
        Me.lbLinks.TabIndex = CType(resources.GetObject("lbLinks.TabIndex"), Integer)
        Me.lbLinks.Visible = CType(resources.GetObject("lbLinks.Visible"), Boolean)
        '
        'Label3
        '
        Me.Label3.AccessibleDescription = CType(resources.GetObject("Label3.AccessibleDescription"), String)
        Me.Label3.AccessibleName = CType(resources.GetObject("Label3.AccessibleName"), String)
        Me.Label3.Anchor = CType(resources.GetObject("Label3.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.Label3.AutoSize = CType(resources.GetObject("Label3.AutoSize"), Boolean)
        Me.Label3.Dock = CType(resources.GetObject("Label3.Dock"), System.Windows.Forms.DockStyle)
        Me.Label3.Enabled = CType(resources.GetObject("Label3.Enabled"), Boolean)
        Me.Label3.Font = CType(resources.GetObject("Label3.Font"), System.Drawing.Font)
        Me.Label3.Image = CType(resources.GetObject("Label3.Image"), System.Drawing.Image)
        Me.Label3.ImageAlign = CType(resources.GetObject("Label3.ImageAlign"), System.Drawing.ContentAlignment)
        Me.Label3.ImageIndex = CType(resources.GetObject("Label3.ImageIndex"), Integer)
        Me.Label3.ImeMode = CType(resources.GetObject("Label3.ImeMode"), System.Windows.Forms.ImeMode)
        Me.Label3.Location = CType(resources.GetObject("Label3.Location"), System.Drawing.Point)
        Me.Label3.Name = "Label3"
        Me.Label3.RightToLeft = CType(resources.GetObject("Label3.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.Label3.Size = CType(resources.GetObject("Label3.Size"), System.Drawing.Size)
        Me.Label3.TabIndex = CType(resources.GetObject("Label3.TabIndex"), Integer)
        Me.Label3.Text = resources.GetString("Label3.Text")
        Me.Label3.TextAlign = CType(resources.GetObject("Label3.TextAlign"), System.Drawing.ContentAlignment)
        Me.Label3.Visible = CType(resources.GetObject("Label3.Visible"), Boolean)
        '
        'Label2
        '
        Me.Label2.AccessibleDescription = CType(resources.GetObject("Label2.AccessibleDescription"), String)
        Me.Label2.AccessibleName = CType(resources.GetObject("Label2.AccessibleName"), String)
        Me.Label2.Anchor = CType(resources.GetObject("Label2.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.Label2.AutoSize = CType(resources.GetObject("Label2.AutoSize"), Boolean)
        Me.Label2.Dock = CType(resources.GetObject("Label2.Dock"), System.Windows.Forms.DockStyle)
        Me.Label2.Enabled = CType(resources.GetObject("Label2.Enabled"), Boolean)
        Me.Label2.Font = CType(resources.GetObject("Label2.Font"), System.Drawing.Font)
        Me.Label2.Image = CType(resources.GetObject("Label2.Image"), System.Drawing.Image)
        Me.Label2.ImageAlign = CType(resources.GetObject("Label2.ImageAlign"), System.Drawing.ContentAlignment)
        Me.Label2.ImageIndex = CType(resources.GetObject("Label2.ImageIndex"), Integer)
        Me.Label2.ImeMode = CType(resources.GetObject("Label2.ImeMode"), System.Windows.Forms.ImeMode)
        Me.Label2.Location = CType(resources.GetObject("Label2.Location"), System.Drawing.Point)
        Me.Label2.Name = "Label2"
        Me.Label2.RightToLeft = CType(resources.GetObject("Label2.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.Label2.Size = CType(resources.GetObject("Label2.Size"), System.Drawing.Size)
        Me.Label2.TabIndex = CType(resources.GetObject("Label2.TabIndex"), Integer)
        Me.Label2.Text = resources.GetString("Label2.Text")
        Me.Label2.TextAlign = CType(resources.GetObject("Label2.TextAlign"), System.Drawing.ContentAlignment)
        Me.Label2.Visible = CType(resources.GetObject("Label2.Visible"), Boolean)
        '
        'butCancel
        '
        Me.butCancel.AccessibleDescription = CType(resources.GetObject("butCancel.AccessibleDescription"), String)
        Me.butCancel.AccessibleName = CType(resources.GetObject("butCancel.AccessibleName"), String)
        Me.butCancel.Anchor = CType(resources.GetObject("butCancel.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.butCancel.BackgroundImage = CType(resources.GetObject("butCancel.BackgroundImage"), System.Drawing.Image)
        Me.butCancel.Dock = CType(resources.GetObject("butCancel.Dock"), System.Windows.Forms.DockStyle)
        Me.butCancel.Enabled = CType(resources.GetObject("butCancel.Enabled"), Boolean)
        Me.butCancel.FlatStyle = CType(resources.GetObject("butCancel.FlatStyle"), System.Windows.Forms.FlatStyle)
        Me.butCancel.Font = CType(resources.GetObject("butCancel.Font"), System.Drawing.Font)
        Me.butCancel.Image = CType(resources.GetObject("butCancel.Image"), System.Drawing.Image)
        Me.butCancel.ImageAlign = CType(resources.GetObject("butCancel.ImageAlign"), System.Drawing.ContentAlignment)
        Me.butCancel.ImageIndex = CType(resources.GetObject("butCancel.ImageIndex"), Integer)
        Me.butCancel.ImeMode = CType(resources.GetObject("butCancel.ImeMode"), System.Windows.Forms.ImeMode)
        Me.butCancel.Location = CType(resources.GetObject("butCancel.Location"), System.Drawing.Point)
        Me.butCancel.Name = "butCancel"
        Me.butCancel.RightToLeft = CType(resources.GetObject("butCancel.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.butCancel.Size = CType(resources.GetObject("butCancel.Size"), System.Drawing.Size)
        Me.butCancel.TabIndex = CType(resources.GetObject("butCancel.TabIndex"), Integer)
        Me.butCancel.Text = resources.GetString("butCancel.Text")
        Me.butCancel.TextAlign = CType(resources.GetObject("butCancel.TextAlign"), System.Drawing.ContentAlignment)
        Me.butCancel.Visible = CType(resources.GetObject("butCancel.Visible"), Boolean)
        '
        'butOK
        '
        Me.butOK.AccessibleDescription = CType(resources.GetObject("butOK.AccessibleDescription"), String)
        Me.butOK.AccessibleName = CType(resources.GetObject("butOK.AccessibleName"), String)
        Me.butOK.Anchor = CType(resources.GetObject("butOK.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.butOK.BackgroundImage = CType(resources.GetObject("butOK.BackgroundImage"), System.Drawing.Image)
        Me.butOK.Dock = CType(resources.GetObject("butOK.Dock"), System.Windows.Forms.DockStyle)
        Me.butOK.Enabled = CType(resources.GetObject("butOK.Enabled"), Boolean)
        Me.butOK.FlatStyle = CType(resources.GetObject("butOK.FlatStyle"), System.Windows.Forms.FlatStyle)
        Me.butOK.Font = CType(resources.GetObject("butOK.Font"), System.Drawing.Font)
        Me.butOK.Image = CType(resources.GetObject("butOK.Image"), System.Drawing.Image)
        Me.butOK.ImageAlign = CType(resources.GetObject("butOK.ImageAlign"), System.Drawing.ContentAlignment)
        Me.butOK.ImageIndex = CType(resources.GetObject("butOK.ImageIndex"), Integer)
        Me.butOK.ImeMode = CType(resources.GetObject("butOK.ImeMode"), System.Windows.Forms.ImeMode)
        Me.butOK.Location = CType(resources.GetObject("butOK.Location"), System.Drawing.Point)
        Me.butOK.Name = "butOK"
        Me.butOK.RightToLeft = CType(resources.GetObject("butOK.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.butOK.Size = CType(resources.GetObject("butOK.Size"), System.Drawing.Size)
        Me.butOK.TabIndex = CType(resources.GetObject("butOK.TabIndex"), Integer)
        Me.butOK.Text = resources.GetString("butOK.Text")
        Me.butOK.TextAlign = CType(resources.GetObject("butOK.TextAlign"), System.Drawing.ContentAlignment)
        Me.butOK.Visible = CType(resources.GetObject("butOK.Visible"), Boolean)
        '
        'panEXE
        '
        Me.panEXE.AccessibleDescription = CType(resources.GetObject("panEXE.AccessibleDescription"), String)
        Me.panEXE.AccessibleName = CType(resources.GetObject("panEXE.AccessibleName"), String)
        Me.panEXE.Anchor = CType(resources.GetObject("panEXE.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.panEXE.AutoScroll = CType(resources.GetObject("panEXE.AutoScroll"), Boolean)
        Me.panEXE.AutoScrollMargin = CType(resources.GetObject("panEXE.AutoScrollMargin"), System.Drawing.Size)
        Me.panEXE.AutoScrollMinSize = CType(resources.GetObject("panEXE.AutoScrollMinSize"), System.Drawing.Size)
        Me.panEXE.BackgroundImage = CType(resources.GetObject("panEXE.BackgroundImage"), System.Drawing.Image)
        Me.panEXE.Controls.AddRange(New System.Windows.Forms.Control() {Me.txtParameter, Me.Label1})
        Me.panEXE.Dock = CType(resources.GetObject("panEXE.Dock"), System.Windows.Forms.DockStyle)
        Me.panEXE.Enabled = CType(resources.GetObject("panEXE.Enabled"), Boolean)
        Me.panEXE.Font = CType(resources.GetObject("panEXE.Font"), System.Drawing.Font)
        Me.panEXE.ImeMode = CType(resources.GetObject("panEXE.ImeMode"), System.Windows.Forms.ImeMode)
        Me.panEXE.Location = CType(resources.GetObject("panEXE.Location"), System.Drawing.Point)
        Me.panEXE.Name = "panEXE"
        Me.panEXE.RightToLeft = CType(resources.GetObject("panEXE.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.panEXE.Size = CType(resources.GetObject("panEXE.Size"), System.Drawing.Size)
        Me.panEXE.TabIndex = CType(resources.GetObject("panEXE.TabIndex"), Integer)
        Me.panEXE.Text = resources.GetString("panEXE.Text")
        Me.panEXE.Visible = CType(resources.GetObject("panEXE.Visible"), Boolean)
        '
        'panOther
        '
        Me.panOther.AccessibleDescription = CType(resources.GetObject("panOther.AccessibleDescription"), String)
        Me.panOther.AccessibleName = CType(resources.GetObject("panOther.AccessibleName"), String)
        Me.panOther.Anchor = CType(resources.GetObject("panOther.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.panOther.AutoScroll = CType(resources.GetObject("panOther.AutoScroll"), Boolean)
        Me.panOther.AutoScrollMargin = CType(resources.GetObject("panOther.AutoScrollMargin"), System.Drawing.Size)
        Me.panOther.AutoScrollMinSize = CType(resources.GetObject("panOther.AutoScrollMinSize"), System.Drawing.Size)
        Me.panOther.BackgroundImage = CType(resources.GetObject("panOther.BackgroundImage"), System.Drawing.Image)
        Me.panOther.Controls.AddRange(New System.Windows.Forms.Control() {Me.cboActions, Me.Label4})
        Me.panOther.Dock = CType(resources.GetObject("panOther.Dock"), System.Windows.Forms.DockStyle)
        Me.panOther.Enabled = CType(resources.GetObject("panOther.Enabled"), Boolean)
        Me.panOther.Font = CType(resources.GetObject("panOther.Font"), System.Drawing.Font)
        Me.panOther.ImeMode = CType(resources.GetObject("panOther.ImeMode"), System.Windows.Forms.ImeMode)
        Me.panOther.Location = CType(resources.GetObject("panOther.Location"), System.Drawing.Point)
        Me.panOther.Name = "panOther"
        Me.panOther.RightToLeft = CType(resources.GetObject("panOther.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.panOther.Size = CType(resources.GetObject("panOther.Size"), System.Drawing.Size)
        Me.panOther.TabIndex = CType(resources.GetObject("panOther.TabIndex"), Integer)
        Me.panOther.Text = resources.GetString("panOther.Text")
        Me.panOther.Visible = CType(resources.GetObject("panOther.Visible"), Boolean)
        '
        'cboActions
        '
        Me.cboActions.AccessibleDescription = CType(resources.GetObject("cboActions.AccessibleDescription"), String)
        Me.cboActions.AccessibleName = CType(resources.GetObject("cboActions.AccessibleName"), String)
        Me.cboActions.Anchor = CType(resources.GetObject("cboActions.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.cboActions.BackgroundImage = CType(resources.GetObject("cboActions.BackgroundImage"), System.Drawing.Image)
        Me.cboActions.Dock = CType(resources.GetObject("cboActions.Dock"), System.Windows.Forms.DockStyle)
        Me.cboActions.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cboActions.Enabled = CType(resources.GetObject("cboActions.Enabled"), Boolean)
        Me.cboActions.Font = CType(resources.GetObject("cboActions.Font"), System.Drawing.Font)
        Me.cboActions.ImeMode = CType(resources.GetObject("cboActions.ImeMode"), System.Windows.Forms.ImeMode)
        Me.cboActions.IntegralHeight = CType(resources.GetObject("cboActions.IntegralHeight"), Boolean)
        Me.cboActions.ItemHeight = CType(resources.GetObject("cboActions.ItemHeight"), Integer)
        Me.cboActions.Location = CType(resources.GetObject("cboActions.Location"), System.Drawing.Point)
        Me.cboActions.MaxDropDownItems = CType(resources.GetObject("cboActions.MaxDropDownItems"), Integer)
        Me.cboActions.MaxLength = CType(resources.GetObject("cboActions.MaxLength"), Integer)
        Me.cboActions.Name = "cboActions"
        Me.cboActions.RightToLeft = CType(resources.GetObject("cboActions.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.cboActions.Size = CType(resources.GetObject("cboActions.Size"), System.Drawing.Size)
        Me.cboActions.TabIndex = CType(resources.GetObject("cboActions.TabIndex"), Integer)
        Me.cboActions.Text = resources.GetString("cboActions.Text")
        Me.cboActions.Visible = CType(resources.GetObject("cboActions.Visible"), Boolean)
        '
        'Label4
        '
        Me.Label4.AccessibleDescription = CType(resources.GetObject("Label4.AccessibleDescription"), String)
        Me.Label4.AccessibleName = CType(resources.GetObject("Label4.AccessibleName"), String)
        Me.Label4.Anchor = CType(resources.GetObject("Label4.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.Label4.AutoSize = CType(resources.GetObject("Label4.AutoSize"), Boolean)
        Me.Label4.Dock = CType(resources.GetObject("Label4.Dock"), System.Windows.Forms.DockStyle)
        Me.Label4.Enabled = CType(resources.GetObject("Label4.Enabled"), Boolean)
        Me.Label4.Font = CType(resources.GetObject("Label4.Font"), System.Drawing.Font)
        Me.Label4.Image = CType(resources.GetObject("Label4.Image"), System.Drawing.Image)
        Me.Label4.ImageAlign = CType(resources.GetObject("Label4.ImageAlign"), System.Drawing.ContentAlignment)
        Me.Label4.ImageIndex = CType(resources.GetObject("Label4.ImageIndex"), Integer)
        Me.Label4.ImeMode = CType(resources.GetObject("Label4.ImeMode"), System.Windows.Forms.ImeMode)
        Me.Label4.Location = CType(resources.GetObject("Label4.Location"), System.Drawing.Point)
        Me.Label4.Name = "Label4"
        Me.Label4.RightToLeft = CType(resources.GetObject("Label4.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.Label4.Size = CType(resources.GetObject("Label4.Size"), System.Drawing.Size)
        Me.Label4.TabIndex = CType(resources.GetObject("Label4.TabIndex"), Integer)
        Me.Label4.Text = resources.GetString("Label4.Text")
        Me.Label4.TextAlign = CType(resources.GetObject("Label4.TextAlign"), System.Drawing.ContentAlignment)
        Me.Label4.Visible = CType(resources.GetObject("Label4.Visible"), Boolean)
        '
        'ButHelp
        '
        Me.ButHelp.AccessibleDescription = CType(resources.GetObject("ButHelp.AccessibleDescription"), String)
        Me.ButHelp.AccessibleName = CType(resources.GetObject("ButHelp.AccessibleName"), String)
        Me.ButHelp.Anchor = CType(resources.GetObject("ButHelp.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.ButHelp.BackgroundImage = CType(resources.GetObject("ButHelp.BackgroundImage"), System.Drawing.Image)
        Me.ButHelp.Dock = CType(resources.GetObject("ButHelp.Dock"), System.Windows.Forms.DockStyle)
        Me.ButHelp.Enabled = CType(resources.GetObject("ButHelp.Enabled"), Boolean)
        Me.ButHelp.FlatStyle = CType(resources.GetObject("ButHelp.FlatStyle"), System.Windows.Forms.FlatStyle)
        Me.ButHelp.Font = CType(resources.GetObject("ButHelp.Font"), System.Drawing.Font)
        Me.ButHelp.Image = CType(resources.GetObject("ButHelp.Image"), System.Drawing.Image)
        Me.ButHelp.ImageAlign = CType(resources.GetObject("ButHelp.ImageAlign"), System.Drawing.ContentAlignment)
        Me.ButHelp.ImageIndex = CType(resources.GetObject("ButHelp.ImageIndex"), Integer)
        Me.ButHelp.ImeMode = CType(resources.GetObject("ButHelp.ImeMode"), System.Windows.Forms.ImeMode)
        Me.ButHelp.Location = CType(resources.GetObject("ButHelp.Location"), System.Drawing.Point)
        Me.ButHelp.Name = "ButHelp"
        Me.ButHelp.RightToLeft = CType(resources.GetObject("ButHelp.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.ButHelp.Size = CType(resources.GetObject("ButHelp.Size"), System.Drawing.Size)
        Me.ButHelp.TabIndex = CType(resources.GetObject("ButHelp.TabIndex"), Integer)
        Me.ButHelp.Text = resources.GetString("ButHelp.Text")
        Me.ButHelp.TextAlign = CType(resources.GetObject("ButHelp.TextAlign"), System.Drawing.ContentAlignment)
        Me.ButHelp.Visible = CType(resources.GetObject("ButHelp.Visible"), Boolean)
        '
        'FormBranchParam
        '
        Me.AccessibleDescription = CType(resources.GetObject("$this.AccessibleDescription"), String)
        Me.AccessibleName = CType(resources.GetObject("$this.AccessibleName"), String)
        Me.Anchor = CType(resources.GetObject("$this.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.AutoScaleBaseSize = CType(resources.GetObject("$this.AutoScaleBaseSize"), System.Drawing.Size)
        Me.AutoScroll = CType(resources.GetObject("$this.AutoScroll"), Boolean)
        Me.AutoScrollMargin = CType(resources.GetObject("$this.AutoScrollMargin"), System.Drawing.Size)
        Me.AutoScrollMinSize = CType(resources.GetObject("$this.AutoScrollMinSize"), System.Drawing.Size)
        Me.BackgroundImage = CType(resources.GetObject("$this.BackgroundImage"), System.Drawing.Image)
        Me.ClientSize = CType(resources.GetObject("$this.ClientSize"), System.Drawing.Size)
        Me.Controls.AddRange(New System.Windows.Forms.Control() {Me.ButHelp, Me.GroupBox2, Me.fraVisualAspect, Me.butCancel, Me.butOK, Me.fraLinkList, Me.panEXE, Me.panOther})
        Me.Dock = CType(resources.GetObject("$this.Dock"), System.Windows.Forms.DockStyle)
        Me.Enabled = CType(resources.GetObject("$this.Enabled"), Boolean)
        Me.Font = CType(resources.GetObject("$this.Font"), System.Drawing.Font)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.ImeMode = CType(resources.GetObject("$this.ImeMode"), System.Windows.Forms.ImeMode)
        Me.Location = CType(resources.GetObject("$this.Location"), System.Drawing.Point)
        Me.MaximizeBox = False
        Me.MaximumSize = CType(resources.GetObject("$this.MaximumSize"), System.Drawing.Size)
        Me.MinimizeBox = False
        Me.MinimumSize = CType(resources.GetObject("$this.MinimumSize"), System.Drawing.Size)
        Me.Name = "FormBranchParam"
        Me.RightToLeft = CType(resources.GetObject("$this.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.StartPosition = CType(resources.GetObject("$this.StartPosition"), System.Windows.Forms.FormStartPosition)
        Me.Text = resources.GetString("$this.Text")
        Me.Visible = CType(resources.GetObject("$this.Visible"), Boolean)
        Me.fraVisualAspect.ResumeLayout(False)
        Me.GroupBox2.ResumeLayout(False)
        Me.fraLinkList.ResumeLayout(False)
        Me.panEXE.ResumeLayout(False)
        Me.panOther.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub

End Class
