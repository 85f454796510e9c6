Partial Class LMTabBranch
	Inherits System.Windows.Forms.UserControl

	'UserControl overrides dispose to clean up the component list.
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

    Friend WithEvents butDelLink As System.Windows.Forms.Button
	Friend WithEvents Label3 As System.Windows.Forms.Label
	Friend WithEvents LmShadowLine1 As LMUtilRes5.LMShadowLine
	Friend WithEvents txtDelay As System.Windows.Forms.TextBox
	Friend WithEvents ImageUtilList As System.Windows.Forms.ImageList
	Friend WithEvents butSoundFromLib As System.Windows.Forms.Button
	Friend WithEvents Label44 As System.Windows.Forms.Label
	Friend WithEvents Label2 As System.Windows.Forms.Label
	Friend WithEvents Panel9 As System.Windows.Forms.Panel
	Friend WithEvents butDelSound As System.Windows.Forms.Button
	Friend WithEvents Label43 As System.Windows.Forms.Label
	Friend WithEvents Panel8 As System.Windows.Forms.Panel
	Friend WithEvents Label13 As System.Windows.Forms.Label
	Friend WithEvents Label12 As System.Windows.Forms.Label
	Friend WithEvents txtSoundName As LMUtilRes5.LMPathBox
	Friend WithEvents butSoundFromFile As System.Windows.Forms.Button
	Friend WithEvents Label10 As System.Windows.Forms.Label
	Friend WithEvents butEmail As System.Windows.Forms.Button
	Friend WithEvents Label11 As System.Windows.Forms.Label
	Friend WithEvents butURL As System.Windows.Forms.Button
	Friend WithEvents butExistingPage As System.Windows.Forms.Button
	Friend WithEvents butNewPage As System.Windows.Forms.Button
	Friend WithEvents butLinkParam As System.Windows.Forms.Button
    Friend WithEvents LmShadowLine2 As LMUtilRes5.LMShadowLine
	Friend WithEvents txtLink As LMUtilRes5.LMPathBox
	Friend WithEvents Label4 As System.Windows.Forms.Label
	Friend WithEvents Label1 As System.Windows.Forms.Label

	'NOTE: The following procedure is required by the Windows Form Designer
	'It can be modified using the Windows Form Designer.  
	'Do not modify it using the code editor.
	<System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim resources As System.Resources.ResourceManager = New System.Resources.ResourceManager(GetType(LMTabBranch))
        Me.ImageUtilList = New System.Windows.Forms.ImageList(Me.components)
        Me.Label44 = New System.Windows.Forms.Label()
        Me.Panel9 = New System.Windows.Forms.Panel()
        Me.txtSoundName = New LMUtilRes5.LMPathBox()
        Me.butSoundFromFile = New System.Windows.Forms.Button()
        Me.butSoundFromLib = New System.Windows.Forms.Button()
        Me.butDelSound = New System.Windows.Forms.Button()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.Label43 = New System.Windows.Forms.Label()
        Me.Panel8 = New System.Windows.Forms.Panel()
        Me.Label13 = New System.Windows.Forms.Label()
        Me.Label12 = New System.Windows.Forms.Label()
        Me.Label11 = New System.Windows.Forms.Label()
        Me.Label10 = New System.Windows.Forms.Label()
        Me.butEmail = New System.Windows.Forms.Button()
        Me.butURL = New System.Windows.Forms.Button()
        Me.butExistingPage = New System.Windows.Forms.Button()
        Me.butNewPage = New System.Windows.Forms.Button()
        Me.butLinkParam = New System.Windows.Forms.Button()
        Me.butDelLink = New System.Windows.Forms.Button()
        Me.LmShadowLine1 = New LMUtilRes5.LMShadowLine()
        Me.LmShadowLine2 = New LMUtilRes5.LMShadowLine()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.txtLink = New LMUtilRes5.LMPathBox()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.txtDelay = New System.Windows.Forms.TextBox()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.Panel9.SuspendLayout()
        Me.Panel8.SuspendLayout()
        Me.SuspendLayout()
        '
        'ImageUtilList
        '
        Me.ImageUtilList.ColorDepth = System.Windows.Forms.ColorDepth.Depth8Bit
        Me.ImageUtilList.ImageSize = CType(resources.GetObject("ImageUtilList.ImageSize"), System.Drawing.Size)
        Me.ImageUtilList.ImageStream = CType(resources.GetObject("ImageUtilList.ImageStream"), System.Windows.Forms.ImageListStreamer)
        Me.ImageUtilList.TransparentColor = System.Drawing.Color.Transparent
        '
        'Label44
        '
        Me.Label44.AccessibleDescription = CType(resources.GetObject("Label44.AccessibleDescription"), String)
        Me.Label44.AccessibleName = CType(resources.GetObject("Label44.AccessibleName"), String)
        Me.Label44.Anchor = CType(resources.GetObject("Label44.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.Label44.AutoSize = CType(resources.GetObject("Label44.AutoSize"), Boolean)
        Me.Label44.Dock = CType(resources.GetObject("Label44.Dock"), System.Windows.Forms.DockStyle)
        Me.Label44.Enabled = CType(resources.GetObject("Label44.Enabled"), Boolean)
        Me.Label44.Font = CType(resources.GetObject("Label44.Font"), System.Drawing.Font)
        Me.Label44.Image = CType(resources.GetObject("Label44.Image"), System.Drawing.Image)
        Me.Label44.ImageAlign = CType(resources.GetObject("Label44.ImageAlign"), System.Drawing.ContentAlignment)
        Me.Label44.ImageIndex = CType(resources.GetObject("Label44.ImageIndex"), Integer)
        Me.Label44.ImeMode = CType(resources.GetObject("Label44.ImeMode"), System.Windows.Forms.ImeMode)
        Me.Label44.Location = CType(resources.GetObject("Label44.Location"), System.Drawing.Point)
        Me.Label44.Name = "Label44"
        Me.Label44.RightToLeft = CType(resources.GetObject("Label44.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.Label44.Size = CType(resources.GetObject("Label44.Size"), System.Drawing.Size)
        Me.Label44.TabIndex = CType(resources.GetObject("Label44.TabIndex"), Integer)
        Me.Label44.Text = resources.GetString("Label44.Text")
        Me.Label44.TextAlign = CType(resources.GetObject("Label44.TextAlign"), System.Drawing.ContentAlignment)
        Me.Label44.Visible = CType(resources.GetObject("Label44.Visible"), Boolean)
        '
        'Panel9
        '
        Me.Panel9.AccessibleDescription = CType(resources.GetObject("Panel9.AccessibleDescription"), String)
        Me.Panel9.AccessibleName = CType(resources.GetObject("Panel9.AccessibleName"), String)
        Me.Panel9.Anchor = CType(resources.GetObject("Panel9.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.Panel9.AutoScroll = CType(resources.GetObject("Panel9.AutoScroll"), Boolean)
        Me.Panel9.AutoScrollMargin = CType(resources.GetObject("Panel9.AutoScrollMargin"), System.Drawing.Size)
        Me.Panel9.AutoScrollMinSize = CType(resources.GetObject("Panel9.AutoScrollMinSize"), System.Drawing.Size)
        Me.Panel9.BackgroundImage = CType(resources.GetObject("Panel9.BackgroundImage"), System.Drawing.Image)
        Me.Panel9.Controls.AddRange(New System.Windows.Forms.Control() {Me.txtSoundName, Me.butSoundFromFile, Me.butSoundFromLib, Me.butDelSound, Me.Label1})
        Me.Panel9.Dock = CType(resources.GetObject("Panel9.Dock"), System.Windows.Forms.DockStyle)
        Me.Panel9.Enabled = CType(resources.GetObject("Panel9.Enabled"), Boolean)
        Me.Panel9.Font = CType(resources.GetObject("Panel9.Font"), System.Drawing.Font)
        Me.Panel9.ImeMode = CType(resources.GetObject("Panel9.ImeMode"), System.Windows.Forms.ImeMode)
        Me.Panel9.Location = CType(resources.GetObject("Panel9.Location"), System.Drawing.Point)
        Me.Panel9.Name = "Panel9"
        Me.Panel9.RightToLeft = CType(resources.GetObject("Panel9.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.Panel9.Size = CType(resources.GetObject("Panel9.Size"), System.Drawing.Size)
        Me.Panel9.TabIndex = CType(resources.GetObject("Panel9.TabIndex"), Integer)
        Me.Panel9.Text = resources.GetString("Panel9.Text")
        Me.Panel9.Visible = CType(resources.GetObject("Panel9.Visible"), Boolean)
        '
        'txtSoundName
        '
        Me.txtSoundName.AccessibleDescription = CType(resources.GetObject("txtSoundName.AccessibleDescription"), String)
        Me.txtSoundName.AccessibleName = CType(resources.GetObject("txtSoundName.AccessibleName"), String)
        Me.txtSoundName.Anchor = CType(resources.GetObject("txtSoundName.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.txtSoundName.AutoScroll = CType(resources.GetObject("txtSoundName.AutoScroll"), Boolean)
        Me.txtSoundName.AutoScrollMargin = CType(resources.GetObject("txtSoundName.AutoScrollMargin"), System.Drawing.Size)
        Me.txtSoundName.AutoScrollMinSize = CType(resources.GetObject("txtSoundName.AutoScrollMinSize"), System.Drawing.Size)
        Me.txtSoundName.BackgroundImage = CType(resources.GetObject("txtSoundName.BackgroundImage"), System.Drawing.Image)
        Me.txtSoundName.Dock = CType(resources.GetObject("txtSoundName.Dock"), System.Windows.Forms.DockStyle)
        Me.txtSoundName.Enabled = CType(resources.GetObject("txtSoundName.Enabled"), Boolean)
        Me.txtSoundName.Font = CType(resources.GetObject("txtSoundName.Font"), System.Drawing.Font)
        Me.txtSoundName.ImeMode = CType(resources.GetObject("txtSoundName.ImeMode"), System.Windows.Forms.ImeMode)
        Me.txtSoundName.Location = CType(resources.GetObject("txtSoundName.Location"), System.Drawing.Point)
        Me.txtSoundName.Name = "txtSoundName"
        Me.txtSoundName.RightToLeft = CType(resources.GetObject("txtSoundName.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.txtSoundName.Size = CType(resources.GetObject("txtSoundName.Size"), System.Drawing.Size)
        Me.txtSoundName.TabIndex = CType(resources.GetObject("txtSoundName.TabIndex"), Integer)
        Me.txtSoundName.Visible = CType(resources.GetObject("txtSoundName.Visible"), Boolean)
        '
        'butSoundFromFile
        '
        Me.butSoundFromFile.AccessibleDescription = CType(resources.GetObject("butSoundFromFile.AccessibleDescription"), String)
        Me.butSoundFromFile.AccessibleName = CType(resources.GetObject("butSoundFromFile.AccessibleName"), String)
        Me.butSoundFromFile.Anchor = CType(resources.GetObject("butSoundFromFile.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.butSoundFromFile.BackgroundImage = CType(resources.GetObject("butSoundFromFile.BackgroundImage"), System.Drawing.Image)
        Me.butSoundFromFile.Dock = CType(resources.GetObject("butSoundFromFile.Dock"), System.Windows.Forms.DockStyle)
        Me.butSoundFromFile.Enabled = CType(resources.GetObject("butSoundFromFile.Enabled"), Boolean)
        Me.butSoundFromFile.FlatStyle = CType(resources.GetObject("butSoundFromFile.FlatStyle"), System.Windows.Forms.FlatStyle)
        Me.butSoundFromFile.Font = CType(resources.GetObject("butSoundFromFile.Font"), System.Drawing.Font)
        Me.butSoundFromFile.Image = CType(resources.GetObject("butSoundFromFile.Image"), System.Drawing.Bitmap)
        Me.butSoundFromFile.ImageAlign = CType(resources.GetObject("butSoundFromFile.ImageAlign"), System.Drawing.ContentAlignment)
        Me.butSoundFromFile.ImageIndex = CType(resources.GetObject("butSoundFromFile.ImageIndex"), Integer)
        Me.butSoundFromFile.ImageList = Me.ImageUtilList
        Me.butSoundFromFile.ImeMode = CType(resources.GetObject("butSoundFromFile.ImeMode"), System.Windows.Forms.ImeMode)
        Me.butSoundFromFile.Location = CType(resources.GetObject("butSoundFromFile.Location"), System.Drawing.Point)
        Me.butSoundFromFile.Name = "butSoundFromFile"
        Me.butSoundFromFile.RightToLeft = CType(resources.GetObject("butSoundFromFile.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.butSoundFromFile.Size = CType(resources.GetObject("butSoundFromFile.Size"), System.Drawing.Size)
        Me.butSoundFromFile.TabIndex = CType(resources.GetObject("butSoundFromFile.TabIndex"), Integer)
        Me.butSoundFromFile.Text = resources.GetString("butSoundFromFile.Text")
        Me.butSoundFromFile.TextAlign = CType(resources.GetObject("butSoundFromFile.TextAlign"), System.Drawing.ContentAlignment)
        Me.butSoundFromFile.Visible = CType(resources.GetObject("butSoundFromFile.Visible"), Boolean)
        '
        'butSoundFromLib
        '
        Me.butSoundFromLib.AccessibleDescription = CType(resources.GetObject("butSoundFromLib.AccessibleDescription"), String)
        Me.butSoundFromLib.AccessibleName = CType(resources.GetObject("butSoundFromLib.AccessibleName"), String)
        Me.butSoundFromLib.Anchor = CType(resources.GetObject("butSoundFromLib.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.butSoundFromLib.BackgroundImage = CType(resources.GetObject("butSoundFromLib.BackgroundImage"), System.Drawing.Image)
        Me.butSoundFromLib.Dock = CType(resources.GetObject("butSoundFromLib.Dock"), System.Windows.Forms.DockStyle)
        Me.butSoundFromLib.Enabled = CType(resources.GetObject("butSoundFromLib.Enabled"), Boolean)
        Me.butSoundFromLib.FlatStyle = CType(resources.GetObject("butSoundFromLib.FlatStyle"), System.Windows.Forms.FlatStyle)
        Me.butSoundFromLib.Font = CType(resources.GetObject("butSoundFromLib.Font"), System.Drawing.Font)
        Me.butSoundFromLib.Image = CType(resources.GetObject("butSoundFromLib.Image"), System.Drawing.Bitmap)
        Me.butSoundFromLib.ImageAlign = CType(resources.GetObject("butSoundFromLib.ImageAlign"), System.Drawing.ContentAlignment)
        Me.butSoundFromLib.ImageIndex = CType(resources.GetObject("butSoundFromLib.ImageIndex"), Integer)
        Me.butSoundFromLib.ImageList = Me.ImageUtilList
        Me.butSoundFromLib.ImeMode = CType(resources.GetObject("butSoundFromLib.ImeMode"), System.Windows.Forms.ImeMode)
        Me.butSoundFromLib.Location = CType(resources.GetObject("butSoundFromLib.Location"), System.Drawing.Point)
        Me.butSoundFromLib.Name = "butSoundFromLib"
        Me.butSoundFromLib.RightToLeft = CType(resources.GetObject("butSoundFromLib.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.butSoundFromLib.Size = CType(resources.GetObject("butSoundFromLib.Size"), System.Drawing.Size)
        Me.butSoundFromLib.TabIndex = CType(resources.GetObject("butSoundFromLib.TabIndex"), Integer)
        Me.butSoundFromLib.Text = resources.GetString("butSoundFromLib.Text")
        Me.butSoundFromLib.TextAlign = CType(resources.GetObject("butSoundFromLib.TextAlign"), System.Drawing.ContentAlignment)
        Me.butSoundFromLib.Visible = CType(resources.GetObject("butSoundFromLib.Visible"), Boolean)
        '
        'butDelSound
        '
        Me.butDelSound.AccessibleDescription = CType(resources.GetObject("butDelSound.AccessibleDescription"), String)
        Me.butDelSound.AccessibleName = CType(resources.GetObject("butDelSound.AccessibleName"), String)
        Me.butDelSound.Anchor = CType(resources.GetObject("butDelSound.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.butDelSound.BackgroundImage = CType(resources.GetObject("butDelSound.BackgroundImage"), System.Drawing.Image)
        Me.butDelSound.Dock = CType(resources.GetObject("butDelSound.Dock"), System.Windows.Forms.DockStyle)
        Me.butDelSound.Enabled = CType(resources.GetObject("butDelSound.Enabled"), Boolean)
        Me.butDelSound.FlatStyle = CType(resources.GetObject("butDelSound.FlatStyle"), System.Windows.Forms.FlatStyle)
        Me.butDelSound.Font = CType(resources.GetObject("butDelSound.Font"), System.Drawing.Font)
        Me.butDelSound.Image = CType(resources.GetObject("butDelSound.Image"), System.Drawing.Bitmap)
        Me.butDelSound.ImageAlign = CType(resources.GetObject("butDelSound.ImageAlign"), System.Drawing.ContentAlignment)
        Me.butDelSound.ImageIndex = CType(resources.GetObject("butDelSound.ImageIndex"), Integer)
        Me.butDelSound.ImageList = Me.ImageUtilList
        Me.butDelSound.ImeMode = CType(resources.GetObject("butDelSound.ImeMode"), System.Windows.Forms.ImeMode)
        Me.butDelSound.Location = CType(resources.GetObject("butDelSound.Location"), System.Drawing.Point)
        Me.butDelSound.Name = "butDelSound"
        Me.butDelSound.RightToLeft = CType(resources.GetObject("butDelSound.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.butDelSound.Size = CType(resources.GetObject("butDelSound.Size"), System.Drawing.Size)
        Me.butDelSound.TabIndex = CType(resources.GetObject("butDelSound.TabIndex"), Integer)
        Me.butDelSound.Text = resources.GetString("butDelSound.Text")
        Me.butDelSound.TextAlign = CType(resources.GetObject("butDelSound.TextAlign"), System.Drawing.ContentAlignment)
        Me.butDelSound.Visible = CType(resources.GetObject("butDelSound.Visible"), Boolean)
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
        'Label43
        '
        Me.Label43.AccessibleDescription = CType(resources.GetObject("Label43.AccessibleDescription"), String)
        Me.Label43.AccessibleName = CType(resources.GetObject("Label43.AccessibleName"), String)
        Me.Label43.Anchor = CType(resources.GetObject("Label43.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.Label43.AutoSize = CType(resources.GetObject("Label43.AutoSize"), Boolean)
        Me.Label43.Dock = CType(resources.GetObject("Label43.Dock"), System.Windows.Forms.DockStyle)
        Me.Label43.Enabled = CType(resources.GetObject("Label43.Enabled"), Boolean)
        Me.Label43.Font = CType(resources.GetObject("Label43.Font"), System.Drawing.Font)
        Me.Label43.Image = CType(resources.GetObject("Label43.Image"), System.Drawing.Image)
        Me.Label43.ImageAlign = CType(resources.GetObject("Label43.ImageAlign"), System.Drawing.ContentAlignment)
        Me.Label43.ImageIndex = CType(resources.GetObject("Label43.ImageIndex"), Integer)
        Me.Label43.ImeMode = CType(resources.GetObject("Label43.ImeMode"), System.Windows.Forms.ImeMode)
        Me.Label43.Location = CType(resources.GetObject("Label43.Location"), System.Drawing.Point)
        Me.Label43.Name = "Label43"
        Me.Label43.RightToLeft = CType(resources.GetObject("Label43.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.Label43.Size = CType(resources.GetObject("Label43.Size"), System.Drawing.Size)
        Me.Label43.TabIndex = CType(resources.GetObject("Label43.TabIndex"), Integer)
        Me.Label43.Text = resources.GetString("Label43.Text")
        Me.Label43.TextAlign = CType(resources.GetObject("Label43.TextAlign"), System.Drawing.ContentAlignment)
        Me.Label43.Visible = CType(resources.GetObject("Label43.Visible"), Boolean)
        '
        'Panel8
        '
        Me.Panel8.AccessibleDescription = CType(resources.GetObject("Panel8.AccessibleDescription"), String)
        Me.Panel8.AccessibleName = CType(resources.GetObject("Panel8.AccessibleName"), String)
        Me.Panel8.Anchor = CType(resources.GetObject("Panel8.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.Panel8.AutoScroll = CType(resources.GetObject("Panel8.AutoScroll"), Boolean)
        Me.Panel8.AutoScrollMargin = CType(resources.GetObject("Panel8.AutoScrollMargin"), System.Drawing.Size)
        Me.Panel8.AutoScrollMinSize = CType(resources.GetObject("Panel8.AutoScrollMinSize"), System.Drawing.Size)
        Me.Panel8.BackgroundImage = CType(resources.GetObject("Panel8.BackgroundImage"), System.Drawing.Image)
        Me.Panel8.Controls.AddRange(New System.Windows.Forms.Control() {Me.Label13, Me.Label12, Me.Label11, Me.Label10, Me.butEmail, Me.butURL, Me.butExistingPage, Me.butNewPage})
        Me.Panel8.Dock = CType(resources.GetObject("Panel8.Dock"), System.Windows.Forms.DockStyle)
        Me.Panel8.Enabled = CType(resources.GetObject("Panel8.Enabled"), Boolean)
        Me.Panel8.Font = CType(resources.GetObject("Panel8.Font"), System.Drawing.Font)
        Me.Panel8.ImeMode = CType(resources.GetObject("Panel8.ImeMode"), System.Windows.Forms.ImeMode)
        Me.Panel8.Location = CType(resources.GetObject("Panel8.Location"), System.Drawing.Point)
        Me.Panel8.Name = "Panel8"
        Me.Panel8.RightToLeft = CType(resources.GetObject("Panel8.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.Panel8.Size = CType(resources.GetObject("Panel8.Size"), System.Drawing.Size)
        Me.Panel8.TabIndex = CType(resources.GetObject("Panel8.TabIndex"), Integer)
        Me.Panel8.Text = resources.GetString("Panel8.Text")
        Me.Panel8.Visible = CType(resources.GetObject("Panel8.Visible"), Boolean)
        '
        'Label13
        '
        Me.Label13.AccessibleDescription = CType(resources.GetObject("Label13.AccessibleDescription"), String)
        Me.Label13.AccessibleName = CType(resources.GetObject("Label13.AccessibleName"), String)
        Me.Label13.Anchor = CType(resources.GetObject("Label13.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.Label13.AutoSize = CType(resources.GetObject("Label13.AutoSize"), Boolean)
        Me.Label13.Dock = CType(resources.GetObject("Label13.Dock"), System.Windows.Forms.DockStyle)
        Me.Label13.Enabled = CType(resources.GetObject("Label13.Enabled"), Boolean)
        Me.Label13.Font = CType(resources.GetObject("Label13.Font"), System.Drawing.Font)
        Me.Label13.Image = CType(resources.GetObject("Label13.Image"), System.Drawing.Image)
        Me.Label13.ImageAlign = CType(resources.GetObject("Label13.ImageAlign"), System.Drawing.ContentAlignment)
        Me.Label13.ImageIndex = CType(resources.GetObject("Label13.ImageIndex"), Integer)
        Me.Label13.ImeMode = CType(resources.GetObject("Label13.ImeMode"), System.Windows.Forms.ImeMode)
        Me.Label13.Location = CType(resources.GetObject("Label13.Location"), System.Drawing.Point)
        Me.Label13.Name = "Label13"
        Me.Label13.RightToLeft = CType(resources.GetObject("Label13.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.Label13.Size = CType(resources.GetObject("Label13.Size"), System.Drawing.Size)
        Me.Label13.TabIndex = CType(resources.GetObject("Label13.TabIndex"), Integer)
        Me.Label13.Text = resources.GetString("Label13.Text")
        Me.Label13.TextAlign = CType(resources.GetObject("Label13.TextAlign"), System.Drawing.ContentAlignment)
        Me.Label13.Visible = CType(resources.GetObject("Label13.Visible"), Boolean)
        '
        'Label12
        '
        Me.Label12.AccessibleDescription = CType(resources.GetObject("Label12.AccessibleDescription"), String)
        Me.Label12.AccessibleName = CType(resources.GetObject("Label12.AccessibleName"), String)
        Me.Label12.Anchor = CType(resources.GetObject("Label12.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.Label12.AutoSize = CType(resources.GetObject("Label12.AutoSize"), Boolean)
        Me.Label12.Dock = CType(resources.GetObject("Label12.Dock"), System.Windows.Forms.DockStyle)
        Me.Label12.Enabled = CType(resources.GetObject("Label12.Enabled"), Boolean)
        Me.Label12.Font = CType(resources.GetObject("Label12.Font"), System.Drawing.Font)
        Me.Label12.Image = CType(resources.GetObject("Label12.Image"), System.Drawing.Image)
        Me.Label12.ImageAlign = CType(resources.GetObject("Label12.ImageAlign"), System.Drawing.ContentAlignment)
        Me.Label12.ImageIndex = CType(resources.GetObject("Label12.ImageIndex"), Integer)
        Me.Label12.ImeMode = CType(resources.GetObject("Label12.ImeMode"), System.Windows.Forms.ImeMode)
        Me.Label12.Location = CType(resources.GetObject("Label12.Location"), System.Drawing.Point)
        Me.Label12.Name = "Label12"
        Me.Label12.RightToLeft = CType(resources.GetObject("Label12.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.Label12.Size = CType(resources.GetObject("Label12.Size"), System.Drawing.Size)
        Me.Label12.TabIndex = CType(resources.GetObject("Label12.TabIndex"), Integer)
        Me.Label12.Text = resources.GetString("Label12.Text")
        Me.Label12.TextAlign = CType(resources.GetObject("Label12.TextAlign"), System.Drawing.ContentAlignment)
        Me.Label12.Visible = CType(resources.GetObject("Label12.Visible"), Boolean)
        '
        'Label11
        '
        Me.Label11.AccessibleDescription = CType(resources.GetObject("Label11.AccessibleDescription"), String)
        Me.Label11.AccessibleName = CType(resources.GetObject("Label11.AccessibleName"), String)
        Me.Label11.Anchor = CType(resources.GetObject("Label11.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.Label11.AutoSize = CType(resources.GetObject("Label11.AutoSize"), Boolean)
        Me.Label11.Dock = CType(resources.GetObject("Label11.Dock"), System.Windows.Forms.DockStyle)
        Me.Label11.Enabled = CType(resources.GetObject("Label11.Enabled"), Boolean)
        Me.Label11.Font = CType(resources.GetObject("Label11.Font"), System.Drawing.Font)
        Me.Label11.Image = CType(resources.GetObject("Label11.Image"), System.Drawing.Image)
        Me.Label11.ImageAlign = CType(resources.GetObject("Label11.ImageAlign"), System.Drawing.ContentAlignment)
        Me.Label11.ImageIndex = CType(resources.GetObject("Label11.ImageIndex"), Integer)
        Me.Label11.ImeMode = CType(resources.GetObject("Label11.ImeMode"), System.Windows.Forms.ImeMode)
        Me.Label11.Location = CType(resources.GetObject("Label11.Location"), System.Drawing.Point)
        Me.Label11.Name = "Label11"
        Me.Label11.RightToLeft = CType(resources.GetObject("Label11.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.Label11.Size = CType(resources.GetObject("Label11.Size"), System.Drawing.Size)
        Me.Label11.TabIndex = CType(resources.GetObject("Label11.TabIndex"), Integer)
        Me.Label11.Text = resources.GetString("Label11.Text")
        Me.Label11.TextAlign = CType(resources.GetObject("Label11.TextAlign"), System.Drawing.ContentAlignment)
        Me.Label11.Visible = CType(resources.GetObject("Label11.Visible"), Boolean)
        '
        'Label10
        '
        Me.Label10.AccessibleDescription = CType(resources.GetObject("Label10.AccessibleDescription"), String)
        Me.Label10.AccessibleName = CType(resources.GetObject("Label10.AccessibleName"), String)
        Me.Label10.Anchor = CType(resources.GetObject("Label10.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.Label10.AutoSize = CType(resources.GetObject("Label10.AutoSize"), Boolean)
        Me.Label10.Dock = CType(resources.GetObject("Label10.Dock"), System.Windows.Forms.DockStyle)
        Me.Label10.Enabled = CType(resources.GetObject("Label10.Enabled"), Boolean)
        Me.Label10.Font = CType(resources.GetObject("Label10.Font"), System.Drawing.Font)
        Me.Label10.Image = CType(resources.GetObject("Label10.Image"), System.Drawing.Image)
        Me.Label10.ImageAlign = CType(resources.GetObject("Label10.ImageAlign"), System.Drawing.ContentAlignment)
        Me.Label10.ImageIndex = CType(resources.GetObject("Label10.ImageIndex"), Integer)
        Me.Label10.ImeMode = CType(resources.GetObject("Label10.ImeMode"), System.Windows.Forms.ImeMode)
        Me.Label10.Location = CType(resources.GetObject("Label10.Location"), System.Drawing.Point)
        Me.Label10.Name = "Label10"
        Me.Label10.RightToLeft = CType(resources.GetObject("Label10.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.Label10.Size = CType(resources.GetObject("Label10.Size"), System.Drawing.Size)
        Me.Label10.TabIndex = CType(resources.GetObject("Label10.TabIndex"), Integer)
        Me.Label10.Text = resources.GetString("Label10.Text")
        Me.Label10.TextAlign = CType(resources.GetObject("Label10.TextAlign"), System.Drawing.ContentAlignment)
        Me.Label10.Visible = CType(resources.GetObject("Label10.Visible"), Boolean)
        '
        'butEmail
        '
        Me.butEmail.AccessibleDescription = CType(resources.GetObject("butEmail.AccessibleDescription"), String)
        Me.butEmail.AccessibleName = CType(resources.GetObject("butEmail.AccessibleName"), String)
        Me.butEmail.Anchor = CType(resources.GetObject("butEmail.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.butEmail.BackgroundImage = CType(resources.GetObject("butEmail.BackgroundImage"), System.Drawing.Image)
        Me.butEmail.Dock = CType(resources.GetObject("butEmail.Dock"), System.Windows.Forms.DockStyle)
        Me.butEmail.Enabled = CType(resources.GetObject("butEmail.Enabled"), Boolean)
        Me.butEmail.FlatStyle = CType(resources.GetObject("butEmail.FlatStyle"), System.Windows.Forms.FlatStyle)
        Me.butEmail.Font = CType(resources.GetObject("butEmail.Font"), System.Drawing.Font)
        Me.butEmail.Image = CType(resources.GetObject("butEmail.Image"), System.Drawing.Bitmap)
        Me.butEmail.ImageAlign = CType(resources.GetObject("butEmail.ImageAlign"), System.Drawing.ContentAlignment)
        Me.butEmail.ImageIndex = CType(resources.GetObject("butEmail.ImageIndex"), Integer)
        Me.butEmail.ImageList = Me.ImageUtilList
        Me.butEmail.ImeMode = CType(resources.GetObject("butEmail.ImeMode"), System.Windows.Forms.ImeMode)
        Me.butEmail.Location = CType(resources.GetObject("butEmail.Location"), System.Drawing.Point)
        Me.butEmail.Name = "butEmail"
        Me.butEmail.RightToLeft = CType(resources.GetObject("butEmail.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.butEmail.Size = CType(resources.GetObject("butEmail.Size"), System.Drawing.Size)
        Me.butEmail.TabIndex = CType(resources.GetObject("butEmail.TabIndex"), Integer)
        Me.butEmail.Text = resources.GetString("butEmail.Text")
        Me.butEmail.TextAlign = CType(resources.GetObject("butEmail.TextAlign"), System.Drawing.ContentAlignment)
        Me.butEmail.Visible = CType(resources.GetObject("butEmail.Visible"), Boolean)
        '
        'butURL
        '
        Me.butURL.AccessibleDescription = CType(resources.GetObject("butURL.AccessibleDescription"), String)
        Me.butURL.AccessibleName = CType(resources.GetObject("butURL.AccessibleName"), String)
        Me.butURL.Anchor = CType(resources.GetObject("butURL.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.butURL.BackgroundImage = CType(resources.GetObject("butURL.BackgroundImage"), System.Drawing.Image)
        Me.butURL.Dock = CType(resources.GetObject("butURL.Dock"), System.Windows.Forms.DockStyle)
        Me.butURL.Enabled = CType(resources.GetObject("butURL.Enabled"), Boolean)
        Me.butURL.FlatStyle = CType(resources.GetObject("butURL.FlatStyle"), System.Windows.Forms.FlatStyle)
        Me.butURL.Font = CType(resources.GetObject("butURL.Font"), System.Drawing.Font)
        Me.butURL.Image = CType(resources.GetObject("butURL.Image"), System.Drawing.Bitmap)
        Me.butURL.ImageAlign = CType(resources.GetObject("butURL.ImageAlign"), System.Drawing.ContentAlignment)
        Me.butURL.ImageIndex = CType(resources.GetObject("butURL.ImageIndex"), Integer)
        Me.butURL.ImageList = Me.ImageUtilList
        Me.butURL.ImeMode = CType(resources.GetObject("butURL.ImeMode"), System.Windows.Forms.ImeMode)
        Me.butURL.Location = CType(resources.GetObject("butURL.Location"), System.Drawing.Point)
        Me.butURL.Name = "butURL"
        Me.butURL.RightToLeft = CType(resources.GetObject("butURL.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.butURL.Size = CType(resources.GetObject("butURL.Size"), System.Drawing.Size)
        Me.butURL.TabIndex = CType(resources.GetObject("butURL.TabIndex"), Integer)
        Me.butURL.Text = resources.GetString("butURL.Text")
        Me.butURL.TextAlign = CType(resources.GetObject("butURL.TextAlign"), System.Drawing.ContentAlignment)
        Me.butURL.Visible = CType(resources.GetObject("butURL.Visible"), Boolean)
        '
        'butExistingPage
        '
        Me.butExistingPage.AccessibleDescription = CType(resources.GetObject("butExistingPage.AccessibleDescription"), String)
        Me.butExistingPage.AccessibleName = CType(resources.GetObject("butExistingPage.AccessibleName"), String)
        Me.butExistingPage.Anchor = CType(resources.GetObject("butExistingPage.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.butExistingPage.BackgroundImage = CType(resources.GetObject("butExistingPage.BackgroundImage"), System.Drawing.Image)
        Me.butExistingPage.Dock = CType(resources.GetObject("butExistingPage.Dock"), System.Windows.Forms.DockStyle)
        Me.butExistingPage.Enabled = CType(resources.GetObject("butExistingPage.Enabled"), Boolean)
        Me.butExistingPage.FlatStyle = CType(resources.GetObject("butExistingPage.FlatStyle"), System.Windows.Forms.FlatStyle)
        Me.butExistingPage.Font = CType(resources.GetObject("butExistingPage.Font"), System.Drawing.Font)
        Me.butExistingPage.Image = CType(resources.GetObject("butExistingPage.Image"), System.Drawing.Bitmap)
        Me.butExistingPage.ImageAlign = CType(resources.GetObject("butExistingPage.ImageAlign"), System.Drawing.ContentAlignment)
        Me.butExistingPage.ImageIndex = CType(resources.GetObject("butExistingPage.ImageIndex"), Integer)
        Me.butExistingPage.ImageList = Me.ImageUtilList
        Me.butExistingPage.ImeMode = CType(resources.GetObject("butExistingPage.ImeMode"), System.Windows.Forms.ImeMode)
        Me.butExistingPage.Location = CType(resources.GetObject("butExistingPage.Location"), System.Drawing.Point)
        Me.butExistingPage.Name = "butExistingPage"
        Me.butExistingPage.RightToLeft = CType(resources.GetObject("butExistingPage.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.butExistingPage.Size = CType(resources.GetObject("butExistingPage.Size"), System.Drawing.Size)
        Me.butExistingPage.TabIndex = CType(resources.GetObject("butExistingPage.TabIndex"), Integer)
        Me.butExistingPage.Text = resources.GetString("butExistingPage.Text")
        Me.butExistingPage.TextAlign = CType(resources.GetObject("butExistingPage.TextAlign"), System.Drawing.ContentAlignment)
        Me.butExistingPage.Visible = CType(resources.GetObject("butExistingPage.Visible"), Boolean)
        '
        'butNewPage
        '
        Me.butNewPage.AccessibleDescription = CType(resources.GetObject("butNewPage.AccessibleDescription"), String)
        Me.butNewPage.AccessibleName = CType(resources.GetObject("butNewPage.AccessibleName"), String)
        Me.butNewPage.Anchor = CType(resources.GetObject("butNewPage.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.butNewPage.BackgroundImage = CType(resources.GetObject("butNewPage.BackgroundImage"), System.Drawing.Image)
        Me.butNewPage.Dock = CType(resources.GetObject("butNewPage.Dock"), System.Windows.Forms.DockStyle)
        Me.butNewPage.Enabled = CType(resources.GetObject("butNewPage.Enabled"), Boolean)
        Me.butNewPage.FlatStyle = CType(resources.GetObject("butNewPage.FlatStyle"), System.Windows.Forms.FlatStyle)
        Me.butNewPage.Font = CType(resources.GetObject("butNewPage.Font"), System.Drawing.Font)
        Me.butNewPage.Image = CType(resources.GetObject("butNewPage.Image"), System.Drawing.Bitmap)
        Me.butNewPage.ImageAlign = CType(resources.GetObject("butNewPage.ImageAlign"), System.Drawing.ContentAlignment)
        Me.butNewPage.ImageIndex = CType(resources.GetObject("butNewPage.ImageIndex"), Integer)
        Me.butNewPage.ImageList = Me.ImageUtilList
        Me.butNewPage.ImeMode = CType(resources.GetObject("butNewPage.ImeMode"), System.Windows.Forms.ImeMode)
        Me.butNewPage.Location = CType(resources.GetObject("butNewPage.Location"), System.Drawing.Point)
        Me.butNewPage.Name = "butNewPage"
        Me.butNewPage.RightToLeft = CType(resources.GetObject("butNewPage.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.butNewPage.Size = CType(resources.GetObject("butNewPage.Size"), System.Drawing.Size)
        Me.butNewPage.TabIndex = CType(resources.GetObject("butNewPage.TabIndex"), Integer)
        Me.butNewPage.Text = resources.GetString("butNewPage.Text")
        Me.butNewPage.TextAlign = CType(resources.GetObject("butNewPage.TextAlign"), System.Drawing.ContentAlignment)
        Me.butNewPage.Visible = CType(resources.GetObject("butNewPage.Visible"), Boolean)
        '
        'butLinkParam
        '
        Me.butLinkParam.AccessibleDescription = CType(resources.GetObject("butLinkParam.AccessibleDescription"), String)
        Me.butLinkParam.AccessibleName = CType(resources.GetObject("butLinkParam.AccessibleName"), String)
        Me.butLinkParam.Anchor = CType(resources.GetObject("butLinkParam.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.butLinkParam.BackgroundImage = CType(resources.GetObject("butLinkParam.BackgroundImage"), System.Drawing.Image)
        Me.butLinkParam.Dock = CType(resources.GetObject("butLinkParam.Dock"), System.Windows.Forms.DockStyle)
        Me.butLinkParam.Enabled = CType(resources.GetObject("butLinkParam.Enabled"), Boolean)
        Me.butLinkParam.FlatStyle = CType(resources.GetObject("butLinkParam.FlatStyle"), System.Windows.Forms.FlatStyle)
        Me.butLinkParam.Font = CType(resources.GetObject("butLinkParam.Font"), System.Drawing.Font)
        Me.butLinkParam.Image = CType(resources.GetObject("butLinkParam.Image"), System.Drawing.Bitmap)
        Me.butLinkParam.ImageAlign = CType(resources.GetObject("butLinkParam.ImageAlign"), System.Drawing.ContentAlignment)
        Me.butLinkParam.ImageIndex = CType(resources.GetObject("butLinkParam.ImageIndex"), Integer)
        Me.butLinkParam.ImageList = Me.ImageUtilList
        Me.butLinkParam.ImeMode = CType(resources.GetObject("butLinkParam.ImeMode"), System.Windows.Forms.ImeMode)
        Me.butLinkParam.Location = CType(resources.GetObject("butLinkParam.Location"), System.Drawing.Point)
        Me.butLinkParam.Name = "butLinkParam"
        Me.butLinkParam.RightToLeft = CType(resources.GetObject("butLinkParam.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.butLinkParam.Size = CType(resources.GetObject("butLinkParam.Size"), System.Drawing.Size)
        Me.butLinkParam.TabIndex = CType(resources.GetObject("butLinkParam.TabIndex"), Integer)
        Me.butLinkParam.Text = resources.GetString("butLinkParam.Text")
        Me.butLinkParam.TextAlign = CType(resources.GetObject("butLinkParam.TextAlign"), System.Drawing.ContentAlignment)
        Me.butLinkParam.Visible = CType(resources.GetObject("butLinkParam.Visible"), Boolean)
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
        'LmShadowLine1
        '
        Me.LmShadowLine1.AccessibleDescription = CType(resources.GetObject("LmShadowLine1.AccessibleDescription"), String)
        Me.LmShadowLine1.AccessibleName = CType(resources.GetObject("LmShadowLine1.AccessibleName"), String)
        Me.LmShadowLine1.Anchor = CType(resources.GetObject("LmShadowLine1.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.LmShadowLine1.AutoScroll = CType(resources.GetObject("LmShadowLine1.AutoScroll"), Boolean)
        Me.LmShadowLine1.AutoScrollMargin = CType(resources.GetObject("LmShadowLine1.AutoScrollMargin"), System.Drawing.Size)
        Me.LmShadowLine1.AutoScrollMinSize = CType(resources.GetObject("LmShadowLine1.AutoScrollMinSize"), System.Drawing.Size)
        Me.LmShadowLine1.BackgroundImage = CType(resources.GetObject("LmShadowLine1.BackgroundImage"), System.Drawing.Image)
        Me.LmShadowLine1.Dock = CType(resources.GetObject("LmShadowLine1.Dock"), System.Windows.Forms.DockStyle)
        Me.LmShadowLine1.Enabled = CType(resources.GetObject("LmShadowLine1.Enabled"), Boolean)
        Me.LmShadowLine1.Font = CType(resources.GetObject("LmShadowLine1.Font"), System.Drawing.Font)
        Me.LmShadowLine1.ImeMode = CType(resources.GetObject("LmShadowLine1.ImeMode"), System.Windows.Forms.ImeMode)
        Me.LmShadowLine1.Location = CType(resources.GetObject("LmShadowLine1.Location"), System.Drawing.Point)
        Me.LmShadowLine1.Name = "LmShadowLine1"
        Me.LmShadowLine1.RightToLeft = CType(resources.GetObject("LmShadowLine1.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.LmShadowLine1.Size = CType(resources.GetObject("LmShadowLine1.Size"), System.Drawing.Size)
        Me.LmShadowLine1.TabIndex = CType(resources.GetObject("LmShadowLine1.TabIndex"), Integer)
        Me.LmShadowLine1.Visible = CType(resources.GetObject("LmShadowLine1.Visible"), Boolean)
        '
        'LmShadowLine2
        '
        Me.LmShadowLine2.AccessibleDescription = CType(resources.GetObject("LmShadowLine2.AccessibleDescription"), String)
        Me.LmShadowLine2.AccessibleName = CType(resources.GetObject("LmShadowLine2.AccessibleName"), String)
        Me.LmShadowLine2.Anchor = CType(resources.GetObject("LmShadowLine2.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.LmShadowLine2.AutoScroll = CType(resources.GetObject("LmShadowLine2.AutoScroll"), Boolean)
        Me.LmShadowLine2.AutoScrollMargin = CType(resources.GetObject("LmShadowLine2.AutoScrollMargin"), System.Drawing.Size)
        Me.LmShadowLine2.AutoScrollMinSize = CType(resources.GetObject("LmShadowLine2.AutoScrollMinSize"), System.Drawing.Size)
        Me.LmShadowLine2.BackgroundImage = CType(resources.GetObject("LmShadowLine2.BackgroundImage"), System.Drawing.Image)
        Me.LmShadowLine2.Dock = CType(resources.GetObject("LmShadowLine2.Dock"), System.Windows.Forms.DockStyle)
        Me.LmShadowLine2.Enabled = CType(resources.GetObject("LmShadowLine2.Enabled"), Boolean)
        Me.LmShadowLine2.Font = CType(resources.GetObject("LmShadowLine2.Font"), System.Drawing.Font)
        Me.LmShadowLine2.ImeMode = CType(resources.GetObject("LmShadowLine2.ImeMode"), System.Windows.Forms.ImeMode)
        Me.LmShadowLine2.Location = CType(resources.GetObject("LmShadowLine2.Location"), System.Drawing.Point)
        Me.LmShadowLine2.Name = "LmShadowLine2"
        Me.LmShadowLine2.RightToLeft = CType(resources.GetObject("LmShadowLine2.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.LmShadowLine2.Size = CType(resources.GetObject("LmShadowLine2.Size"), System.Drawing.Size)
        Me.LmShadowLine2.TabIndex = CType(resources.GetObject("LmShadowLine2.TabIndex"), Integer)
        Me.LmShadowLine2.Visible = CType(resources.GetObject("LmShadowLine2.Visible"), Boolean)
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
        'txtLink
        '
        Me.txtLink.AccessibleDescription = CType(resources.GetObject("txtLink.AccessibleDescription"), String)
        Me.txtLink.AccessibleName = CType(resources.GetObject("txtLink.AccessibleName"), String)
        Me.txtLink.Anchor = CType(resources.GetObject("txtLink.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.txtLink.AutoScroll = CType(resources.GetObject("txtLink.AutoScroll"), Boolean)
        Me.txtLink.AutoScrollMargin = CType(resources.GetObject("txtLink.AutoScrollMargin"), System.Drawing.Size)
        Me.txtLink.AutoScrollMinSize = CType(resources.GetObject("txtLink.AutoScrollMinSize"), System.Drawing.Size)
        Me.txtLink.BackgroundImage = CType(resources.GetObject("txtLink.BackgroundImage"), System.Drawing.Image)
        Me.txtLink.Dock = CType(resources.GetObject("txtLink.Dock"), System.Windows.Forms.DockStyle)
        Me.txtLink.Enabled = CType(resources.GetObject("txtLink.Enabled"), Boolean)
        Me.txtLink.Font = CType(resources.GetObject("txtLink.Font"), System.Drawing.Font)
        Me.txtLink.ImeMode = CType(resources.GetObject("txtLink.ImeMode"), System.Windows.Forms.ImeMode)
        Me.txtLink.Location = CType(resources.GetObject("txtLink.Location"), System.Drawing.Point)
        Me.txtLink.Name = "txtLink"
        Me.txtLink.RightToLeft = CType(resources.GetObject("txtLink.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.txtLink.Size = CType(resources.GetObject("txtLink.Size"), System.Drawing.Size)
        Me.txtLink.TabIndex = CType(resources.GetObject("txtLink.TabIndex"), Integer)
        Me.txtLink.Visible = CType(resources.GetObject("txtLink.Visible"), Boolean)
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
        'txtDelay
        '
        Me.txtDelay.AccessibleDescription = CType(resources.GetObject("txtDelay.AccessibleDescription"), String)
        Me.txtDelay.AccessibleName = CType(resources.GetObject("txtDelay.AccessibleName"), String)
        Me.txtDelay.Anchor = CType(resources.GetObject("txtDelay.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.txtDelay.AutoSize = CType(resources.GetObject("txtDelay.AutoSize"), Boolean)
        Me.txtDelay.BackgroundImage = CType(resources.GetObject("txtDelay.BackgroundImage"), System.Drawing.Image)
        Me.txtDelay.Dock = CType(resources.GetObject("txtDelay.Dock"), System.Windows.Forms.DockStyle)
        Me.txtDelay.Enabled = CType(resources.GetObject("txtDelay.Enabled"), Boolean)
        Me.txtDelay.Font = CType(resources.GetObject("txtDelay.Font"), System.Drawing.Font)
        Me.txtDelay.ImeMode = CType(resources.GetObject("txtDelay.ImeMode"), System.Windows.Forms.ImeMode)
        Me.txtDelay.Location = CType(resources.GetObject("txtDelay.Location"), System.Drawing.Point)
        Me.txtDelay.MaxLength = CType(resources.GetObject("txtDelay.MaxLength"), Integer)
        Me.txtDelay.Multiline = CType(resources.GetObject("txtDelay.Multiline"), Boolean)
        Me.txtDelay.Name = "txtDelay"
        Me.txtDelay.PasswordChar = CType(resources.GetObject("txtDelay.PasswordChar"), Char)
        Me.txtDelay.RightToLeft = CType(resources.GetObject("txtDelay.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.txtDelay.ScrollBars = CType(resources.GetObject("txtDelay.ScrollBars"), System.Windows.Forms.ScrollBars)
        Me.txtDelay.Size = CType(resources.GetObject("txtDelay.Size"), System.Drawing.Size)
        Me.txtDelay.TabIndex = CType(resources.GetObject("txtDelay.TabIndex"), Integer)
        Me.txtDelay.Text = resources.GetString("txtDelay.Text")
        Me.txtDelay.TextAlign = CType(resources.GetObject("txtDelay.TextAlign"), System.Windows.Forms.HorizontalAlignment)
        Me.txtDelay.Visible = CType(resources.GetObject("txtDelay.Visible"), Boolean)
        Me.txtDelay.WordWrap = CType(resources.GetObject("txtDelay.WordWrap"), Boolean)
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
        'LMTabBranch
        '
        Me.AccessibleDescription = CType(resources.GetObject("$this.AccessibleDescription"), String)
        Me.AccessibleName = CType(resources.GetObject("$this.AccessibleName"), String)
        Me.Anchor = CType(resources.GetObject("$this.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.AutoScroll = CType(resources.GetObject("$this.AutoScroll"), Boolean)
        Me.AutoScrollMargin = CType(resources.GetObject("$this.AutoScrollMargin"), System.Drawing.Size)
        Me.AutoScrollMinSize = CType(resources.GetObject("$this.AutoScrollMinSize"), System.Drawing.Size)
        Me.BackgroundImage = CType(resources.GetObject("$this.BackgroundImage"), System.Drawing.Image)
        Me.Controls.AddRange(New System.Windows.Forms.Control() {Me.Label4, Me.txtDelay, Me.txtLink, Me.Label2, Me.Label43, Me.Panel9, Me.butLinkParam, Me.butDelLink, Me.Panel8, Me.Label3, Me.Label44, Me.LmShadowLine2, Me.LmShadowLine1})
        Me.Dock = CType(resources.GetObject("$this.Dock"), System.Windows.Forms.DockStyle)
        Me.Enabled = CType(resources.GetObject("$this.Enabled"), Boolean)
        Me.Font = CType(resources.GetObject("$this.Font"), System.Drawing.Font)
        Me.ImeMode = CType(resources.GetObject("$this.ImeMode"), System.Windows.Forms.ImeMode)
        Me.Location = CType(resources.GetObject("$this.Location"), System.Drawing.Point)
        Me.Name = "LMTabBranch"
        Me.RightToLeft = CType(resources.GetObject("$this.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.Size = CType(resources.GetObject("$this.Size"), System.Drawing.Size)
        Me.TabIndex = CType(resources.GetObject("$this.TabIndex"), Integer)
        Me.Visible = CType(resources.GetObject("$this.Visible"), Boolean)
        Me.Panel9.ResumeLayout(False)
        Me.Panel8.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub

End Class
