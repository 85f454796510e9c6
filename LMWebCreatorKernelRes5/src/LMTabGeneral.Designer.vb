Partial Class LMTabGeneral
    Inherits System.Windows.Forms.UserControl

    'La méthode substituée Dispose du composant remplace la méthode Dispose pour nettoyer la liste des composants.
    Protected Overloads Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing Then
            If Not (components Is Nothing) Then
                components.Dispose()
            End If
        End If
        MyBase.Dispose(disposing)
    End Sub

    'Requise par le Concepteur de composants Windows Form
    Private components As System.ComponentModel.IContainer

    Friend WithEvents LmShadowLine4 As LMUtilRes5.LMShadowLine
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents ImageUtilList As System.Windows.Forms.ImageList
    Friend WithEvents LX As System.Windows.Forms.Label
    Friend WithEvents LY As System.Windows.Forms.Label
    Friend WithEvents Label27 As System.Windows.Forms.Label
    Friend WithEvents LmShadowLine3 As LMUtilRes5.LMShadowLine
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents panPosition As System.Windows.Forms.GroupBox
    Friend WithEvents txtTop As System.Windows.Forms.TextBox
    Friend WithEvents txtLeft As System.Windows.Forms.TextBox
    Friend WithEvents radDefined As System.Windows.Forms.RadioButton
    Friend WithEvents panSize As System.Windows.Forms.GroupBox
    Friend WithEvents radFitToPage As System.Windows.Forms.RadioButton
    Friend WithEvents LmShadowLine2 As LMUtilRes5.LMShadowLine
    Friend WithEvents panApparitionPreview As System.Windows.Forms.Panel
    Friend WithEvents cboApparitionEffect As System.Windows.Forms.ComboBox
    Friend WithEvents txtApparitionDelay As System.Windows.Forms.TextBox
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents txtDisparitionDelay As System.Windows.Forms.TextBox
    Friend WithEvents lblApparitionDisparition As System.Windows.Forms.Label
    Friend WithEvents lblApEffect As System.Windows.Forms.Label
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents lblApDelay As System.Windows.Forms.Label
    Friend WithEvents lblDispDelay As System.Windows.Forms.Label
    Friend WithEvents LmShadowLine1 As LMUtilRes5.LMShadowLine
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents butPlayEffectApp As System.Windows.Forms.Button
    Friend WithEvents chkDisplayAppear As System.Windows.Forms.CheckBox
    Public WithEvents txtName As System.Windows.Forms.TextBox
    Friend WithEvents PanelDelayEffect As System.Windows.Forms.Panel
    Friend WithEvents txtHeight As System.Windows.Forms.TextBox
    Friend WithEvents LabelInitialState As System.Windows.Forms.Label
    Friend WithEvents LabelSizePosition As System.Windows.Forms.Label
    Friend WithEvents txtWidth As System.Windows.Forms.TextBox

    'REMARQUE : la procédure suivante est requise par le Concepteur de composants Windows Form
    'Elle peut être modifiée à l'aide du Concepteur de composants Windows Form.  
    'Ne la modifiez pas à l'aide de l'éditeur de code.
    <System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container
        Dim resources As System.Resources.ResourceManager = New System.Resources.ResourceManager(GetType(LMTabGeneral))
        Me.lblApparitionDisparition = New System.Windows.Forms.Label
        Me.LabelSizePosition = New System.Windows.Forms.Label
        Me.panPosition = New System.Windows.Forms.GroupBox
        Me.txtTop = New System.Windows.Forms.TextBox
        Me.txtLeft = New System.Windows.Forms.TextBox
        Me.LX = New System.Windows.Forms.Label
        Me.LY = New System.Windows.Forms.Label
        Me.radDefined = New System.Windows.Forms.RadioButton
        Me.panSize = New System.Windows.Forms.GroupBox
        Me.txtHeight = New System.Windows.Forms.TextBox
        Me.txtWidth = New System.Windows.Forms.TextBox
        Me.Label4 = New System.Windows.Forms.Label
        Me.Label5 = New System.Windows.Forms.Label
        Me.radFitToPage = New System.Windows.Forms.RadioButton
        Me.txtName = New System.Windows.Forms.TextBox
        Me.Label27 = New System.Windows.Forms.Label
        Me.Label2 = New System.Windows.Forms.Label
        Me.butPlayEffectApp = New System.Windows.Forms.Button
        Me.ImageUtilList = New System.Windows.Forms.ImageList(Me.components)
        Me.panApparitionPreview = New System.Windows.Forms.Panel
        Me.cboApparitionEffect = New System.Windows.Forms.ComboBox
        Me.lblApEffect = New System.Windows.Forms.Label
        Me.txtApparitionDelay = New System.Windows.Forms.TextBox
        Me.lblApDelay = New System.Windows.Forms.Label
        Me.Label3 = New System.Windows.Forms.Label
        Me.txtDisparitionDelay = New System.Windows.Forms.TextBox
        Me.lblDispDelay = New System.Windows.Forms.Label
        Me.Label8 = New System.Windows.Forms.Label
        Me.LmShadowLine1 = New LMUtilRes5.LMShadowLine
        Me.LmShadowLine2 = New LMUtilRes5.LMShadowLine
        Me.LmShadowLine3 = New LMUtilRes5.LMShadowLine
        Me.LabelInitialState = New System.Windows.Forms.Label
        Me.LmShadowLine4 = New LMUtilRes5.LMShadowLine
        Me.chkDisplayAppear = New System.Windows.Forms.CheckBox
        Me.PanelDelayEffect = New System.Windows.Forms.Panel
        Me.panPosition.SuspendLayout()
        Me.panSize.SuspendLayout()
        Me.PanelDelayEffect.SuspendLayout()
        Me.SuspendLayout()
        '
        'lblApparitionDisparition
        '
        Me.lblApparitionDisparition.AccessibleDescription = CType(resources.GetObject("lblApparitionDisparition.AccessibleDescription"), String)
        Me.lblApparitionDisparition.AccessibleName = CType(resources.GetObject("lblApparitionDisparition.AccessibleName"), String)
        Me.lblApparitionDisparition.Anchor = CType(resources.GetObject("lblApparitionDisparition.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.lblApparitionDisparition.AutoSize = CType(resources.GetObject("lblApparitionDisparition.AutoSize"), Boolean)
        Me.lblApparitionDisparition.Dock = CType(resources.GetObject("lblApparitionDisparition.Dock"), System.Windows.Forms.DockStyle)
        Me.lblApparitionDisparition.Enabled = CType(resources.GetObject("lblApparitionDisparition.Enabled"), Boolean)
        Me.lblApparitionDisparition.Font = CType(resources.GetObject("lblApparitionDisparition.Font"), System.Drawing.Font)
        Me.lblApparitionDisparition.Image = CType(resources.GetObject("lblApparitionDisparition.Image"), System.Drawing.Image)
        Me.lblApparitionDisparition.ImageAlign = CType(resources.GetObject("lblApparitionDisparition.ImageAlign"), System.Drawing.ContentAlignment)
        Me.lblApparitionDisparition.ImageIndex = CType(resources.GetObject("lblApparitionDisparition.ImageIndex"), Integer)
        Me.lblApparitionDisparition.ImeMode = CType(resources.GetObject("lblApparitionDisparition.ImeMode"), System.Windows.Forms.ImeMode)
        Me.lblApparitionDisparition.Location = CType(resources.GetObject("lblApparitionDisparition.Location"), System.Drawing.Point)
        Me.lblApparitionDisparition.Name = "lblApparitionDisparition"
        Me.lblApparitionDisparition.RightToLeft = CType(resources.GetObject("lblApparitionDisparition.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.lblApparitionDisparition.Size = CType(resources.GetObject("lblApparitionDisparition.Size"), System.Drawing.Size)
        Me.lblApparitionDisparition.TabIndex = CType(resources.GetObject("lblApparitionDisparition.TabIndex"), Integer)
        Me.lblApparitionDisparition.Text = resources.GetString("lblApparitionDisparition.Text")
        Me.lblApparitionDisparition.TextAlign = CType(resources.GetObject("lblApparitionDisparition.TextAlign"), System.Drawing.ContentAlignment)
        Me.lblApparitionDisparition.Visible = CType(resources.GetObject("lblApparitionDisparition.Visible"), Boolean)
        '
        'LabelSizePosition
        '
        Me.LabelSizePosition.AccessibleDescription = CType(resources.GetObject("LabelSizePosition.AccessibleDescription"), String)
        Me.LabelSizePosition.AccessibleName = CType(resources.GetObject("LabelSizePosition.AccessibleName"), String)
        Me.LabelSizePosition.Anchor = CType(resources.GetObject("LabelSizePosition.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.LabelSizePosition.AutoSize = CType(resources.GetObject("LabelSizePosition.AutoSize"), Boolean)
        Me.LabelSizePosition.Dock = CType(resources.GetObject("LabelSizePosition.Dock"), System.Windows.Forms.DockStyle)
        Me.LabelSizePosition.Enabled = CType(resources.GetObject("LabelSizePosition.Enabled"), Boolean)
        Me.LabelSizePosition.Font = CType(resources.GetObject("LabelSizePosition.Font"), System.Drawing.Font)
        Me.LabelSizePosition.Image = CType(resources.GetObject("LabelSizePosition.Image"), System.Drawing.Image)
        Me.LabelSizePosition.ImageAlign = CType(resources.GetObject("LabelSizePosition.ImageAlign"), System.Drawing.ContentAlignment)
        Me.LabelSizePosition.ImageIndex = CType(resources.GetObject("LabelSizePosition.ImageIndex"), Integer)
        Me.LabelSizePosition.ImeMode = CType(resources.GetObject("LabelSizePosition.ImeMode"), System.Windows.Forms.ImeMode)
        Me.LabelSizePosition.Location = CType(resources.GetObject("LabelSizePosition.Location"), System.Drawing.Point)
        Me.LabelSizePosition.Name = "LabelSizePosition"
        Me.LabelSizePosition.RightToLeft = CType(resources.GetObject("LabelSizePosition.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.LabelSizePosition.Size = CType(resources.GetObject("LabelSizePosition.Size"), System.Drawing.Size)
        Me.LabelSizePosition.TabIndex = CType(resources.GetObject("LabelSizePosition.TabIndex"), Integer)
        Me.LabelSizePosition.Text = resources.GetString("LabelSizePosition.Text")
        Me.LabelSizePosition.TextAlign = CType(resources.GetObject("LabelSizePosition.TextAlign"), System.Drawing.ContentAlignment)
        Me.LabelSizePosition.Visible = CType(resources.GetObject("LabelSizePosition.Visible"), Boolean)
        '
        'panPosition
        '
        Me.panPosition.AccessibleDescription = CType(resources.GetObject("panPosition.AccessibleDescription"), String)
        Me.panPosition.AccessibleName = CType(resources.GetObject("panPosition.AccessibleName"), String)
        Me.panPosition.Anchor = CType(resources.GetObject("panPosition.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.panPosition.BackgroundImage = CType(resources.GetObject("panPosition.BackgroundImage"), System.Drawing.Image)
        Me.panPosition.Controls.AddRange(New System.Windows.Forms.Control() {Me.txtTop, Me.txtLeft, Me.LX, Me.LY})
        Me.panPosition.Dock = CType(resources.GetObject("panPosition.Dock"), System.Windows.Forms.DockStyle)
        Me.panPosition.Enabled = CType(resources.GetObject("panPosition.Enabled"), Boolean)
        Me.panPosition.Font = CType(resources.GetObject("panPosition.Font"), System.Drawing.Font)
        Me.panPosition.ImeMode = CType(resources.GetObject("panPosition.ImeMode"), System.Windows.Forms.ImeMode)
        Me.panPosition.Location = CType(resources.GetObject("panPosition.Location"), System.Drawing.Point)
        Me.panPosition.Name = "panPosition"
        Me.panPosition.RightToLeft = CType(resources.GetObject("panPosition.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.panPosition.Size = CType(resources.GetObject("panPosition.Size"), System.Drawing.Size)
        Me.panPosition.TabIndex = CType(resources.GetObject("panPosition.TabIndex"), Integer)
        Me.panPosition.TabStop = False
        Me.panPosition.Text = resources.GetString("panPosition.Text")
        Me.panPosition.Visible = CType(resources.GetObject("panPosition.Visible"), Boolean)
        '
        'txtTop
        '
        Me.txtTop.AccessibleDescription = CType(resources.GetObject("txtTop.AccessibleDescription"), String)
        Me.txtTop.AccessibleName = CType(resources.GetObject("txtTop.AccessibleName"), String)
        Me.txtTop.Anchor = CType(resources.GetObject("txtTop.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.txtTop.AutoSize = CType(resources.GetObject("txtTop.AutoSize"), Boolean)
        Me.txtTop.BackgroundImage = CType(resources.GetObject("txtTop.BackgroundImage"), System.Drawing.Image)
        Me.txtTop.Dock = CType(resources.GetObject("txtTop.Dock"), System.Windows.Forms.DockStyle)
        Me.txtTop.Enabled = CType(resources.GetObject("txtTop.Enabled"), Boolean)
        Me.txtTop.Font = CType(resources.GetObject("txtTop.Font"), System.Drawing.Font)
        Me.txtTop.ImeMode = CType(resources.GetObject("txtTop.ImeMode"), System.Windows.Forms.ImeMode)
        Me.txtTop.Location = CType(resources.GetObject("txtTop.Location"), System.Drawing.Point)
        Me.txtTop.MaxLength = CType(resources.GetObject("txtTop.MaxLength"), Integer)
        Me.txtTop.Multiline = CType(resources.GetObject("txtTop.Multiline"), Boolean)
        Me.txtTop.Name = "txtTop"
        Me.txtTop.PasswordChar = CType(resources.GetObject("txtTop.PasswordChar"), Char)
        Me.txtTop.RightToLeft = CType(resources.GetObject("txtTop.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.txtTop.ScrollBars = CType(resources.GetObject("txtTop.ScrollBars"), System.Windows.Forms.ScrollBars)
        Me.txtTop.Size = CType(resources.GetObject("txtTop.Size"), System.Drawing.Size)
        Me.txtTop.TabIndex = CType(resources.GetObject("txtTop.TabIndex"), Integer)
        Me.txtTop.Text = resources.GetString("txtTop.Text")
        Me.txtTop.TextAlign = CType(resources.GetObject("txtTop.TextAlign"), System.Windows.Forms.HorizontalAlignment)
        Me.txtTop.Visible = CType(resources.GetObject("txtTop.Visible"), Boolean)
        Me.txtTop.WordWrap = CType(resources.GetObject("txtTop.WordWrap"), Boolean)
        '
        'txtLeft
        '
        Me.txtLeft.AccessibleDescription = CType(resources.GetObject("txtLeft.AccessibleDescription"), String)
        Me.txtLeft.AccessibleName = CType(resources.GetObject("txtLeft.AccessibleName"), String)
        Me.txtLeft.Anchor = CType(resources.GetObject("txtLeft.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.txtLeft.AutoSize = CType(resources.GetObject("txtLeft.AutoSize"), Boolean)
        Me.txtLeft.BackgroundImage = CType(resources.GetObject("txtLeft.BackgroundImage"), System.Drawing.Image)
        Me.txtLeft.Dock = CType(resources.GetObject("txtLeft.Dock"), System.Windows.Forms.DockStyle)
        Me.txtLeft.Enabled = CType(resources.GetObject("txtLeft.Enabled"), Boolean)
        Me.txtLeft.Font = CType(resources.GetObject("txtLeft.Font"), System.Drawing.Font)
        Me.txtLeft.ImeMode = CType(resources.GetObject("txtLeft.ImeMode"), System.Windows.Forms.ImeMode)
        Me.txtLeft.Location = CType(resources.GetObject("txtLeft.Location"), System.Drawing.Point)
        Me.txtLeft.MaxLength = CType(resources.GetObject("txtLeft.MaxLength"), Integer)
        Me.txtLeft.Multiline = CType(resources.GetObject("txtLeft.Multiline"), Boolean)
        Me.txtLeft.Name = "txtLeft"
        Me.txtLeft.PasswordChar = CType(resources.GetObject("txtLeft.PasswordChar"), Char)
        Me.txtLeft.RightToLeft = CType(resources.GetObject("txtLeft.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.txtLeft.ScrollBars = CType(resources.GetObject("txtLeft.ScrollBars"), System.Windows.Forms.ScrollBars)
        Me.txtLeft.Size = CType(resources.GetObject("txtLeft.Size"), System.Drawing.Size)
        Me.txtLeft.TabIndex = CType(resources.GetObject("txtLeft.TabIndex"), Integer)
        Me.txtLeft.Text = resources.GetString("txtLeft.Text")
        Me.txtLeft.TextAlign = CType(resources.GetObject("txtLeft.TextAlign"), System.Windows.Forms.HorizontalAlignment)
        Me.txtLeft.Visible = CType(resources.GetObject("txtLeft.Visible"), Boolean)
        Me.txtLeft.WordWrap = CType(resources.GetObject("txtLeft.WordWrap"), Boolean)
        '
        'LX
        '
        Me.LX.AccessibleDescription = CType(resources.GetObject("LX.AccessibleDescription"), String)
        Me.LX.AccessibleName = CType(resources.GetObject("LX.AccessibleName"), String)
        Me.LX.Anchor = CType(resources.GetObject("LX.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.LX.AutoSize = CType(resources.GetObject("LX.AutoSize"), Boolean)
        Me.LX.Dock = CType(resources.GetObject("LX.Dock"), System.Windows.Forms.DockStyle)
        Me.LX.Enabled = CType(resources.GetObject("LX.Enabled"), Boolean)
        Me.LX.Font = CType(resources.GetObject("LX.Font"), System.Drawing.Font)
        Me.LX.Image = CType(resources.GetObject("LX.Image"), System.Drawing.Image)
        Me.LX.ImageAlign = CType(resources.GetObject("LX.ImageAlign"), System.Drawing.ContentAlignment)
        Me.LX.ImageIndex = CType(resources.GetObject("LX.ImageIndex"), Integer)
        Me.LX.ImeMode = CType(resources.GetObject("LX.ImeMode"), System.Windows.Forms.ImeMode)
        Me.LX.Location = CType(resources.GetObject("LX.Location"), System.Drawing.Point)
        Me.LX.Name = "LX"
        Me.LX.RightToLeft = CType(resources.GetObject("LX.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.LX.Size = CType(resources.GetObject("LX.Size"), System.Drawing.Size)
        Me.LX.TabIndex = CType(resources.GetObject("LX.TabIndex"), Integer)
        Me.LX.Text = resources.GetString("LX.Text")
        Me.LX.TextAlign = CType(resources.GetObject("LX.TextAlign"), System.Drawing.ContentAlignment)
        Me.LX.Visible = CType(resources.GetObject("LX.Visible"), Boolean)
        '
        'LY
        '
        Me.LY.AccessibleDescription = CType(resources.GetObject("LY.AccessibleDescription"), String)
        Me.LY.AccessibleName = CType(resources.GetObject("LY.AccessibleName"), String)
        Me.LY.Anchor = CType(resources.GetObject("LY.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.LY.AutoSize = CType(resources.GetObject("LY.AutoSize"), Boolean)
        Me.LY.Dock = CType(resources.GetObject("LY.Dock"), System.Windows.Forms.DockStyle)
        Me.LY.Enabled = CType(resources.GetObject("LY.Enabled"), Boolean)
        Me.LY.Font = CType(resources.GetObject("LY.Font"), System.Drawing.Font)
        Me.LY.Image = CType(resources.GetObject("LY.Image"), System.Drawing.Image)
        Me.LY.ImageAlign = CType(resources.GetObject("LY.ImageAlign"), System.Drawing.ContentAlignment)
        Me.LY.ImageIndex = CType(resources.GetObject("LY.ImageIndex"), Integer)
        Me.LY.ImeMode = CType(resources.GetObject("LY.ImeMode"), System.Windows.Forms.ImeMode)
        Me.LY.Location = CType(resources.GetObject("LY.Location"), System.Drawing.Point)
        Me.LY.Name = "LY"
        Me.LY.RightToLeft = CType(resources.GetObject("LY.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.LY.Size = CType(resources.GetObject("LY.Size"), System.Drawing.Size)
        Me.LY.TabIndex = CType(resources.GetObject("LY.TabIndex"), Integer)
        Me.LY.Text = resources.GetString("LY.Text")
        Me.LY.TextAlign = CType(resources.GetObject("LY.TextAlign"), System.Drawing.ContentAlignment)
        Me.LY.Visible = CType(resources.GetObject("LY.Visible"), Boolean)
        '
        'radDefined
        '
        Me.radDefined.AccessibleDescription = CType(resources.GetObject("radDefined.AccessibleDescription"), String)
        Me.radDefined.AccessibleName = CType(resources.GetObject("radDefined.AccessibleName"), String)
        Me.radDefined.Anchor = CType(resources.GetObject("radDefined.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.radDefined.Appearance = CType(resources.GetObject("radDefined.Appearance"), System.Windows.Forms.Appearance)
        Me.radDefined.BackgroundImage = CType(resources.GetObject("radDefined.BackgroundImage"), System.Drawing.Image)
        Me.radDefined.CheckAlign = CType(resources.GetObject("radDefined.CheckAlign"), System.Drawing.ContentAlignment)
        Me.radDefined.Checked = True
        Me.radDefined.Dock = CType(resources.GetObject("radDefined.Dock"), System.Windows.Forms.DockStyle)
        Me.radDefined.Enabled = CType(resources.GetObject("radDefined.Enabled"), Boolean)
        Me.radDefined.FlatStyle = CType(resources.GetObject("radDefined.FlatStyle"), System.Windows.Forms.FlatStyle)
        Me.radDefined.Font = CType(resources.GetObject("radDefined.Font"), System.Drawing.Font)
        Me.radDefined.Image = CType(resources.GetObject("radDefined.Image"), System.Drawing.Image)
        Me.radDefined.ImageAlign = CType(resources.GetObject("radDefined.ImageAlign"), System.Drawing.ContentAlignment)
        Me.radDefined.ImageIndex = CType(resources.GetObject("radDefined.ImageIndex"), Integer)
        Me.radDefined.ImeMode = CType(resources.GetObject("radDefined.ImeMode"), System.Windows.Forms.ImeMode)
        Me.radDefined.Location = CType(resources.GetObject("radDefined.Location"), System.Drawing.Point)
        Me.radDefined.Name = "radDefined"
        Me.radDefined.RightToLeft = CType(resources.GetObject("radDefined.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.radDefined.Size = CType(resources.GetObject("radDefined.Size"), System.Drawing.Size)
        Me.radDefined.TabIndex = CType(resources.GetObject("radDefined.TabIndex"), Integer)
        Me.radDefined.TabStop = True
        Me.radDefined.Text = resources.GetString("radDefined.Text")
        Me.radDefined.TextAlign = CType(resources.GetObject("radDefined.TextAlign"), System.Drawing.ContentAlignment)
        Me.radDefined.Visible = CType(resources.GetObject("radDefined.Visible"), Boolean)
        '
        'panSize
        '
        Me.panSize.AccessibleDescription = CType(resources.GetObject("panSize.AccessibleDescription"), String)
        Me.panSize.AccessibleName = CType(resources.GetObject("panSize.AccessibleName"), String)
        Me.panSize.Anchor = CType(resources.GetObject("panSize.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.panSize.BackgroundImage = CType(resources.GetObject("panSize.BackgroundImage"), System.Drawing.Image)
        Me.panSize.Controls.AddRange(New System.Windows.Forms.Control() {Me.txtHeight, Me.txtWidth, Me.Label4, Me.Label5})
        Me.panSize.Dock = CType(resources.GetObject("panSize.Dock"), System.Windows.Forms.DockStyle)
        Me.panSize.Enabled = CType(resources.GetObject("panSize.Enabled"), Boolean)
        Me.panSize.Font = CType(resources.GetObject("panSize.Font"), System.Drawing.Font)
        Me.panSize.ImeMode = CType(resources.GetObject("panSize.ImeMode"), System.Windows.Forms.ImeMode)
        Me.panSize.Location = CType(resources.GetObject("panSize.Location"), System.Drawing.Point)
        Me.panSize.Name = "panSize"
        Me.panSize.RightToLeft = CType(resources.GetObject("panSize.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.panSize.Size = CType(resources.GetObject("panSize.Size"), System.Drawing.Size)
        Me.panSize.TabIndex = CType(resources.GetObject("panSize.TabIndex"), Integer)
        Me.panSize.TabStop = False
        Me.panSize.Text = resources.GetString("panSize.Text")
        Me.panSize.Visible = CType(resources.GetObject("panSize.Visible"), Boolean)
        '
        'txtHeight
        '
        Me.txtHeight.AccessibleDescription = CType(resources.GetObject("txtHeight.AccessibleDescription"), String)
        Me.txtHeight.AccessibleName = CType(resources.GetObject("txtHeight.AccessibleName"), String)
        Me.txtHeight.Anchor = CType(resources.GetObject("txtHeight.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.txtHeight.AutoSize = CType(resources.GetObject("txtHeight.AutoSize"), Boolean)
        Me.txtHeight.BackgroundImage = CType(resources.GetObject("txtHeight.BackgroundImage"), System.Drawing.Image)
        Me.txtHeight.Dock = CType(resources.GetObject("txtHeight.Dock"), System.Windows.Forms.DockStyle)
        Me.txtHeight.Enabled = CType(resources.GetObject("txtHeight.Enabled"), Boolean)
        Me.txtHeight.Font = CType(resources.GetObject("txtHeight.Font"), System.Drawing.Font)
        Me.txtHeight.ImeMode = CType(resources.GetObject("txtHeight.ImeMode"), System.Windows.Forms.ImeMode)
        Me.txtHeight.Location = CType(resources.GetObject("txtHeight.Location"), System.Drawing.Point)
        Me.txtHeight.MaxLength = CType(resources.GetObject("txtHeight.MaxLength"), Integer)
        Me.txtHeight.Multiline = CType(resources.GetObject("txtHeight.Multiline"), Boolean)
        Me.txtHeight.Name = "txtHeight"
        Me.txtHeight.PasswordChar = CType(resources.GetObject("txtHeight.PasswordChar"), Char)
        Me.txtHeight.RightToLeft = CType(resources.GetObject("txtHeight.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.txtHeight.ScrollBars = CType(resources.GetObject("txtHeight.ScrollBars"), System.Windows.Forms.ScrollBars)
        Me.txtHeight.Size = CType(resources.GetObject("txtHeight.Size"), System.Drawing.Size)
        Me.txtHeight.TabIndex = CType(resources.GetObject("txtHeight.TabIndex"), Integer)
        Me.txtHeight.Text = resources.GetString("txtHeight.Text")
        Me.txtHeight.TextAlign = CType(resources.GetObject("txtHeight.TextAlign"), System.Windows.Forms.HorizontalAlignment)
        Me.txtHeight.Visible = CType(resources.GetObject("txtHeight.Visible"), Boolean)
        Me.txtHeight.WordWrap = CType(resources.GetObject("txtHeight.WordWrap"), Boolean)
        '
        'txtWidth
        '
        Me.txtWidth.AccessibleDescription = CType(resources.GetObject("txtWidth.AccessibleDescription"), String)
        Me.txtWidth.AccessibleName = CType(resources.GetObject("txtWidth.AccessibleName"), String)
        Me.txtWidth.Anchor = CType(resources.GetObject("txtWidth.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.txtWidth.AutoSize = CType(resources.GetObject("txtWidth.AutoSize"), Boolean)
        Me.txtWidth.BackgroundImage = CType(resources.GetObject("txtWidth.BackgroundImage"), System.Drawing.Image)
        Me.txtWidth.Dock = CType(resources.GetObject("txtWidth.Dock"), System.Windows.Forms.DockStyle)
        Me.txtWidth.Enabled = CType(resources.GetObject("txtWidth.Enabled"), Boolean)
        Me.txtWidth.Font = CType(resources.GetObject("txtWidth.Font"), System.Drawing.Font)
        Me.txtWidth.ImeMode = CType(resources.GetObject("txtWidth.ImeMode"), System.Windows.Forms.ImeMode)
        Me.txtWidth.Location = CType(resources.GetObject("txtWidth.Location"), System.Drawing.Point)
        Me.txtWidth.MaxLength = CType(resources.GetObject("txtWidth.MaxLength"), Integer)
        Me.txtWidth.Multiline = CType(resources.GetObject("txtWidth.Multiline"), Boolean)
        Me.txtWidth.Name = "txtWidth"
        Me.txtWidth.PasswordChar = CType(resources.GetObject("txtWidth.PasswordChar"), Char)
        Me.txtWidth.RightToLeft = CType(resources.GetObject("txtWidth.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.txtWidth.ScrollBars = CType(resources.GetObject("txtWidth.ScrollBars"), System.Windows.Forms.ScrollBars)
        Me.txtWidth.Size = CType(resources.GetObject("txtWidth.Size"), System.Drawing.Size)
        Me.txtWidth.TabIndex = CType(resources.GetObject("txtWidth.TabIndex"), Integer)
        Me.txtWidth.Text = resources.GetString("txtWidth.Text")
        Me.txtWidth.TextAlign = CType(resources.GetObject("txtWidth.TextAlign"), System.Windows.Forms.HorizontalAlignment)
        Me.txtWidth.Visible = CType(resources.GetObject("txtWidth.Visible"), Boolean)
        Me.txtWidth.WordWrap = CType(resources.GetObject("txtWidth.WordWrap"), Boolean)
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
        'Label5
        '
        Me.Label5.AccessibleDescription = CType(resources.GetObject("Label5.AccessibleDescription"), String)
        Me.Label5.AccessibleName = CType(resources.GetObject("Label5.AccessibleName"), String)
        Me.Label5.Anchor = CType(resources.GetObject("Label5.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.Label5.AutoSize = CType(resources.GetObject("Label5.AutoSize"), Boolean)
        Me.Label5.Dock = CType(resources.GetObject("Label5.Dock"), System.Windows.Forms.DockStyle)
        Me.Label5.Enabled = CType(resources.GetObject("Label5.Enabled"), Boolean)
        Me.Label5.Font = CType(resources.GetObject("Label5.Font"), System.Drawing.Font)
        Me.Label5.Image = CType(resources.GetObject("Label5.Image"), System.Drawing.Image)
        Me.Label5.ImageAlign = CType(resources.GetObject("Label5.ImageAlign"), System.Drawing.ContentAlignment)
        Me.Label5.ImageIndex = CType(resources.GetObject("Label5.ImageIndex"), Integer)
        Me.Label5.ImeMode = CType(resources.GetObject("Label5.ImeMode"), System.Windows.Forms.ImeMode)
        Me.Label5.Location = CType(resources.GetObject("Label5.Location"), System.Drawing.Point)
        Me.Label5.Name = "Label5"
        Me.Label5.RightToLeft = CType(resources.GetObject("Label5.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.Label5.Size = CType(resources.GetObject("Label5.Size"), System.Drawing.Size)
        Me.Label5.TabIndex = CType(resources.GetObject("Label5.TabIndex"), Integer)
        Me.Label5.Text = resources.GetString("Label5.Text")
        Me.Label5.TextAlign = CType(resources.GetObject("Label5.TextAlign"), System.Drawing.ContentAlignment)
        Me.Label5.Visible = CType(resources.GetObject("Label5.Visible"), Boolean)
        '
        'radFitToPage
        '
        Me.radFitToPage.AccessibleDescription = CType(resources.GetObject("radFitToPage.AccessibleDescription"), String)
        Me.radFitToPage.AccessibleName = CType(resources.GetObject("radFitToPage.AccessibleName"), String)
        Me.radFitToPage.Anchor = CType(resources.GetObject("radFitToPage.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.radFitToPage.Appearance = CType(resources.GetObject("radFitToPage.Appearance"), System.Windows.Forms.Appearance)
        Me.radFitToPage.BackgroundImage = CType(resources.GetObject("radFitToPage.BackgroundImage"), System.Drawing.Image)
        Me.radFitToPage.CheckAlign = CType(resources.GetObject("radFitToPage.CheckAlign"), System.Drawing.ContentAlignment)
        Me.radFitToPage.Dock = CType(resources.GetObject("radFitToPage.Dock"), System.Windows.Forms.DockStyle)
        Me.radFitToPage.Enabled = CType(resources.GetObject("radFitToPage.Enabled"), Boolean)
        Me.radFitToPage.FlatStyle = CType(resources.GetObject("radFitToPage.FlatStyle"), System.Windows.Forms.FlatStyle)
        Me.radFitToPage.Font = CType(resources.GetObject("radFitToPage.Font"), System.Drawing.Font)
        Me.radFitToPage.Image = CType(resources.GetObject("radFitToPage.Image"), System.Drawing.Image)
        Me.radFitToPage.ImageAlign = CType(resources.GetObject("radFitToPage.ImageAlign"), System.Drawing.ContentAlignment)
        Me.radFitToPage.ImageIndex = CType(resources.GetObject("radFitToPage.ImageIndex"), Integer)
        Me.radFitToPage.ImeMode = CType(resources.GetObject("radFitToPage.ImeMode"), System.Windows.Forms.ImeMode)
        Me.radFitToPage.Location = CType(resources.GetObject("radFitToPage.Location"), System.Drawing.Point)
        Me.radFitToPage.Name = "radFitToPage"
        Me.radFitToPage.RightToLeft = CType(resources.GetObject("radFitToPage.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.radFitToPage.Size = CType(resources.GetObject("radFitToPage.Size"), System.Drawing.Size)
        Me.radFitToPage.TabIndex = CType(resources.GetObject("radFitToPage.TabIndex"), Integer)
        Me.radFitToPage.Text = resources.GetString("radFitToPage.Text")
        Me.radFitToPage.TextAlign = CType(resources.GetObject("radFitToPage.TextAlign"), System.Drawing.ContentAlignment)
        Me.radFitToPage.Visible = CType(resources.GetObject("radFitToPage.Visible"), Boolean)
        '
        'txtName
        '
        Me.txtName.AccessibleDescription = CType(resources.GetObject("txtName.AccessibleDescription"), String)
        Me.txtName.AccessibleName = CType(resources.GetObject("txtName.AccessibleName"), String)
        Me.txtName.Anchor = CType(resources.GetObject("txtName.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.txtName.AutoSize = CType(resources.GetObject("txtName.AutoSize"), Boolean)
        Me.txtName.BackgroundImage = CType(resources.GetObject("txtName.BackgroundImage"), System.Drawing.Image)
        Me.txtName.Dock = CType(resources.GetObject("txtName.Dock"), System.Windows.Forms.DockStyle)
        Me.txtName.Enabled = CType(resources.GetObject("txtName.Enabled"), Boolean)
        Me.txtName.Font = CType(resources.GetObject("txtName.Font"), System.Drawing.Font)
        Me.txtName.ImeMode = CType(resources.GetObject("txtName.ImeMode"), System.Windows.Forms.ImeMode)
        Me.txtName.Location = CType(resources.GetObject("txtName.Location"), System.Drawing.Point)
        Me.txtName.MaxLength = CType(resources.GetObject("txtName.MaxLength"), Integer)
        Me.txtName.Multiline = CType(resources.GetObject("txtName.Multiline"), Boolean)
        Me.txtName.Name = "txtName"
        Me.txtName.PasswordChar = CType(resources.GetObject("txtName.PasswordChar"), Char)
        Me.txtName.RightToLeft = CType(resources.GetObject("txtName.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.txtName.ScrollBars = CType(resources.GetObject("txtName.ScrollBars"), System.Windows.Forms.ScrollBars)
        Me.txtName.Size = CType(resources.GetObject("txtName.Size"), System.Drawing.Size)
        Me.txtName.TabIndex = CType(resources.GetObject("txtName.TabIndex"), Integer)
        Me.txtName.Text = resources.GetString("txtName.Text")
        Me.txtName.TextAlign = CType(resources.GetObject("txtName.TextAlign"), System.Windows.Forms.HorizontalAlignment)
        Me.txtName.Visible = CType(resources.GetObject("txtName.Visible"), Boolean)
        Me.txtName.WordWrap = CType(resources.GetObject("txtName.WordWrap"), Boolean)
        '
        'Label27
        '
        Me.Label27.AccessibleDescription = CType(resources.GetObject("Label27.AccessibleDescription"), String)
        Me.Label27.AccessibleName = CType(resources.GetObject("Label27.AccessibleName"), String)
        Me.Label27.Anchor = CType(resources.GetObject("Label27.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.Label27.AutoSize = CType(resources.GetObject("Label27.AutoSize"), Boolean)
        Me.Label27.Dock = CType(resources.GetObject("Label27.Dock"), System.Windows.Forms.DockStyle)
        Me.Label27.Enabled = CType(resources.GetObject("Label27.Enabled"), Boolean)
        Me.Label27.Font = CType(resources.GetObject("Label27.Font"), System.Drawing.Font)
        Me.Label27.Image = CType(resources.GetObject("Label27.Image"), System.Drawing.Image)
        Me.Label27.ImageAlign = CType(resources.GetObject("Label27.ImageAlign"), System.Drawing.ContentAlignment)
        Me.Label27.ImageIndex = CType(resources.GetObject("Label27.ImageIndex"), Integer)
        Me.Label27.ImeMode = CType(resources.GetObject("Label27.ImeMode"), System.Windows.Forms.ImeMode)
        Me.Label27.Location = CType(resources.GetObject("Label27.Location"), System.Drawing.Point)
        Me.Label27.Name = "Label27"
        Me.Label27.RightToLeft = CType(resources.GetObject("Label27.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.Label27.Size = CType(resources.GetObject("Label27.Size"), System.Drawing.Size)
        Me.Label27.TabIndex = CType(resources.GetObject("Label27.TabIndex"), Integer)
        Me.Label27.Text = resources.GetString("Label27.Text")
        Me.Label27.TextAlign = CType(resources.GetObject("Label27.TextAlign"), System.Drawing.ContentAlignment)
        Me.Label27.Visible = CType(resources.GetObject("Label27.Visible"), Boolean)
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
        'butPlayEffectApp
        '
        Me.butPlayEffectApp.AccessibleDescription = CType(resources.GetObject("butPlayEffectApp.AccessibleDescription"), String)
        Me.butPlayEffectApp.AccessibleName = CType(resources.GetObject("butPlayEffectApp.AccessibleName"), String)
        Me.butPlayEffectApp.Anchor = CType(resources.GetObject("butPlayEffectApp.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.butPlayEffectApp.BackgroundImage = CType(resources.GetObject("butPlayEffectApp.BackgroundImage"), System.Drawing.Image)
        Me.butPlayEffectApp.Dock = CType(resources.GetObject("butPlayEffectApp.Dock"), System.Windows.Forms.DockStyle)
        Me.butPlayEffectApp.Enabled = CType(resources.GetObject("butPlayEffectApp.Enabled"), Boolean)
        Me.butPlayEffectApp.FlatStyle = CType(resources.GetObject("butPlayEffectApp.FlatStyle"), System.Windows.Forms.FlatStyle)
        Me.butPlayEffectApp.Font = CType(resources.GetObject("butPlayEffectApp.Font"), System.Drawing.Font)
        Me.butPlayEffectApp.Image = CType(resources.GetObject("butPlayEffectApp.Image"), System.Drawing.Bitmap)
        Me.butPlayEffectApp.ImageAlign = CType(resources.GetObject("butPlayEffectApp.ImageAlign"), System.Drawing.ContentAlignment)
        Me.butPlayEffectApp.ImageIndex = CType(resources.GetObject("butPlayEffectApp.ImageIndex"), Integer)
        Me.butPlayEffectApp.ImageList = Me.ImageUtilList
        Me.butPlayEffectApp.ImeMode = CType(resources.GetObject("butPlayEffectApp.ImeMode"), System.Windows.Forms.ImeMode)
        Me.butPlayEffectApp.Location = CType(resources.GetObject("butPlayEffectApp.Location"), System.Drawing.Point)
        Me.butPlayEffectApp.Name = "butPlayEffectApp"
        Me.butPlayEffectApp.RightToLeft = CType(resources.GetObject("butPlayEffectApp.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.butPlayEffectApp.Size = CType(resources.GetObject("butPlayEffectApp.Size"), System.Drawing.Size)
        Me.butPlayEffectApp.TabIndex = CType(resources.GetObject("butPlayEffectApp.TabIndex"), Integer)
        Me.butPlayEffectApp.Text = resources.GetString("butPlayEffectApp.Text")
        Me.butPlayEffectApp.TextAlign = CType(resources.GetObject("butPlayEffectApp.TextAlign"), System.Drawing.ContentAlignment)
        Me.butPlayEffectApp.Visible = CType(resources.GetObject("butPlayEffectApp.Visible"), Boolean)
        '
        'ImageUtilList
        '
        Me.ImageUtilList.ColorDepth = System.Windows.Forms.ColorDepth.Depth8Bit
        Me.ImageUtilList.ImageSize = CType(resources.GetObject("ImageUtilList.ImageSize"), System.Drawing.Size)
        Me.ImageUtilList.ImageStream = CType(resources.GetObject("ImageUtilList.ImageStream"), System.Windows.Forms.ImageListStreamer)
        Me.ImageUtilList.TransparentColor = System.Drawing.Color.Transparent
        '
        'panApparitionPreview
        '
        Me.panApparitionPreview.AccessibleDescription = CType(resources.GetObject("panApparitionPreview.AccessibleDescription"), String)
        Me.panApparitionPreview.AccessibleName = CType(resources.GetObject("panApparitionPreview.AccessibleName"), String)
        Me.panApparitionPreview.Anchor = CType(resources.GetObject("panApparitionPreview.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.panApparitionPreview.AutoScroll = CType(resources.GetObject("panApparitionPreview.AutoScroll"), Boolean)
        Me.panApparitionPreview.AutoScrollMargin = CType(resources.GetObject("panApparitionPreview.AutoScrollMargin"), System.Drawing.Size)
        Me.panApparitionPreview.AutoScrollMinSize = CType(resources.GetObject("panApparitionPreview.AutoScrollMinSize"), System.Drawing.Size)
        Me.panApparitionPreview.BackgroundImage = CType(resources.GetObject("panApparitionPreview.BackgroundImage"), System.Drawing.Image)
        Me.panApparitionPreview.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.panApparitionPreview.Dock = CType(resources.GetObject("panApparitionPreview.Dock"), System.Windows.Forms.DockStyle)
        Me.panApparitionPreview.Enabled = CType(resources.GetObject("panApparitionPreview.Enabled"), Boolean)
        Me.panApparitionPreview.Font = CType(resources.GetObject("panApparitionPreview.Font"), System.Drawing.Font)
        Me.panApparitionPreview.ImeMode = CType(resources.GetObject("panApparitionPreview.ImeMode"), System.Windows.Forms.ImeMode)
        Me.panApparitionPreview.Location = CType(resources.GetObject("panApparitionPreview.Location"), System.Drawing.Point)
        Me.panApparitionPreview.Name = "panApparitionPreview"
        Me.panApparitionPreview.RightToLeft = CType(resources.GetObject("panApparitionPreview.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.panApparitionPreview.Size = CType(resources.GetObject("panApparitionPreview.Size"), System.Drawing.Size)
        Me.panApparitionPreview.TabIndex = CType(resources.GetObject("panApparitionPreview.TabIndex"), Integer)
        Me.panApparitionPreview.Text = resources.GetString("panApparitionPreview.Text")
        Me.panApparitionPreview.Visible = CType(resources.GetObject("panApparitionPreview.Visible"), Boolean)
        '
        'cboApparitionEffect
        '
        Me.cboApparitionEffect.AccessibleDescription = CType(resources.GetObject("cboApparitionEffect.AccessibleDescription"), String)
        Me.cboApparitionEffect.AccessibleName = CType(resources.GetObject("cboApparitionEffect.AccessibleName"), String)
        Me.cboApparitionEffect.Anchor = CType(resources.GetObject("cboApparitionEffect.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.cboApparitionEffect.BackgroundImage = CType(resources.GetObject("cboApparitionEffect.BackgroundImage"), System.Drawing.Image)
        Me.cboApparitionEffect.Dock = CType(resources.GetObject("cboApparitionEffect.Dock"), System.Windows.Forms.DockStyle)
        Me.cboApparitionEffect.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cboApparitionEffect.Enabled = CType(resources.GetObject("cboApparitionEffect.Enabled"), Boolean)
        Me.cboApparitionEffect.Font = CType(resources.GetObject("cboApparitionEffect.Font"), System.Drawing.Font)
        Me.cboApparitionEffect.ImeMode = CType(resources.GetObject("cboApparitionEffect.ImeMode"), System.Windows.Forms.ImeMode)
        Me.cboApparitionEffect.IntegralHeight = CType(resources.GetObject("cboApparitionEffect.IntegralHeight"), Boolean)
        Me.cboApparitionEffect.ItemHeight = CType(resources.GetObject("cboApparitionEffect.ItemHeight"), Integer)
        Me.cboApparitionEffect.Location = CType(resources.GetObject("cboApparitionEffect.Location"), System.Drawing.Point)
        Me.cboApparitionEffect.MaxDropDownItems = CType(resources.GetObject("cboApparitionEffect.MaxDropDownItems"), Integer)
        Me.cboApparitionEffect.MaxLength = CType(resources.GetObject("cboApparitionEffect.MaxLength"), Integer)
        Me.cboApparitionEffect.Name = "cboApparitionEffect"
        Me.cboApparitionEffect.RightToLeft = CType(resources.GetObject("cboApparitionEffect.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.cboApparitionEffect.Size = CType(resources.GetObject("cboApparitionEffect.Size"), System.Drawing.Size)
        Me.cboApparitionEffect.TabIndex = CType(resources.GetObject("cboApparitionEffect.TabIndex"), Integer)
        Me.cboApparitionEffect.Text = resources.GetString("cboApparitionEffect.Text")
        Me.cboApparitionEffect.Visible = CType(resources.GetObject("cboApparitionEffect.Visible"), Boolean)
        '
        'lblApEffect
        '
        Me.lblApEffect.AccessibleDescription = CType(resources.GetObject("lblApEffect.AccessibleDescription"), String)
        Me.lblApEffect.AccessibleName = CType(resources.GetObject("lblApEffect.AccessibleName"), String)
        Me.lblApEffect.Anchor = CType(resources.GetObject("lblApEffect.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.lblApEffect.AutoSize = CType(resources.GetObject("lblApEffect.AutoSize"), Boolean)
        Me.lblApEffect.Dock = CType(resources.GetObject("lblApEffect.Dock"), System.Windows.Forms.DockStyle)
        Me.lblApEffect.Enabled = CType(resources.GetObject("lblApEffect.Enabled"), Boolean)
        Me.lblApEffect.Font = CType(resources.GetObject("lblApEffect.Font"), System.Drawing.Font)
        Me.lblApEffect.Image = CType(resources.GetObject("lblApEffect.Image"), System.Drawing.Image)
        Me.lblApEffect.ImageAlign = CType(resources.GetObject("lblApEffect.ImageAlign"), System.Drawing.ContentAlignment)
        Me.lblApEffect.ImageIndex = CType(resources.GetObject("lblApEffect.ImageIndex"), Integer)
        Me.lblApEffect.ImeMode = CType(resources.GetObject("lblApEffect.ImeMode"), System.Windows.Forms.ImeMode)
        Me.lblApEffect.Location = CType(resources.GetObject("lblApEffect.Location"), System.Drawing.Point)
        Me.lblApEffect.Name = "lblApEffect"
        Me.lblApEffect.RightToLeft = CType(resources.GetObject("lblApEffect.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.lblApEffect.Size = CType(resources.GetObject("lblApEffect.Size"), System.Drawing.Size)
        Me.lblApEffect.TabIndex = CType(resources.GetObject("lblApEffect.TabIndex"), Integer)
        Me.lblApEffect.Text = resources.GetString("lblApEffect.Text")
        Me.lblApEffect.TextAlign = CType(resources.GetObject("lblApEffect.TextAlign"), System.Drawing.ContentAlignment)
        Me.lblApEffect.Visible = CType(resources.GetObject("lblApEffect.Visible"), Boolean)
        '
        'txtApparitionDelay
        '
        Me.txtApparitionDelay.AccessibleDescription = CType(resources.GetObject("txtApparitionDelay.AccessibleDescription"), String)
        Me.txtApparitionDelay.AccessibleName = CType(resources.GetObject("txtApparitionDelay.AccessibleName"), String)
        Me.txtApparitionDelay.Anchor = CType(resources.GetObject("txtApparitionDelay.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.txtApparitionDelay.AutoSize = CType(resources.GetObject("txtApparitionDelay.AutoSize"), Boolean)
        Me.txtApparitionDelay.BackgroundImage = CType(resources.GetObject("txtApparitionDelay.BackgroundImage"), System.Drawing.Image)
        Me.txtApparitionDelay.Dock = CType(resources.GetObject("txtApparitionDelay.Dock"), System.Windows.Forms.DockStyle)
        Me.txtApparitionDelay.Enabled = CType(resources.GetObject("txtApparitionDelay.Enabled"), Boolean)
        Me.txtApparitionDelay.Font = CType(resources.GetObject("txtApparitionDelay.Font"), System.Drawing.Font)
        Me.txtApparitionDelay.ImeMode = CType(resources.GetObject("txtApparitionDelay.ImeMode"), System.Windows.Forms.ImeMode)
        Me.txtApparitionDelay.Location = CType(resources.GetObject("txtApparitionDelay.Location"), System.Drawing.Point)
        Me.txtApparitionDelay.MaxLength = CType(resources.GetObject("txtApparitionDelay.MaxLength"), Integer)
        Me.txtApparitionDelay.Multiline = CType(resources.GetObject("txtApparitionDelay.Multiline"), Boolean)
        Me.txtApparitionDelay.Name = "txtApparitionDelay"
        Me.txtApparitionDelay.PasswordChar = CType(resources.GetObject("txtApparitionDelay.PasswordChar"), Char)
        Me.txtApparitionDelay.RightToLeft = CType(resources.GetObject("txtApparitionDelay.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.txtApparitionDelay.ScrollBars = CType(resources.GetObject("txtApparitionDelay.ScrollBars"), System.Windows.Forms.ScrollBars)
        Me.txtApparitionDelay.Size = CType(resources.GetObject("txtApparitionDelay.Size"), System.Drawing.Size)
        Me.txtApparitionDelay.TabIndex = CType(resources.GetObject("txtApparitionDelay.TabIndex"), Integer)
        Me.txtApparitionDelay.Text = resources.GetString("txtApparitionDelay.Text")
        Me.txtApparitionDelay.TextAlign = CType(resources.GetObject("txtApparitionDelay.TextAlign"), System.Windows.Forms.HorizontalAlignment)
        Me.txtApparitionDelay.Visible = CType(resources.GetObject("txtApparitionDelay.Visible"), Boolean)
        Me.txtApparitionDelay.WordWrap = CType(resources.GetObject("txtApparitionDelay.WordWrap"), Boolean)
        '
        'lblApDelay
        '
        Me.lblApDelay.AccessibleDescription = CType(resources.GetObject("lblApDelay.AccessibleDescription"), String)
        Me.lblApDelay.AccessibleName = CType(resources.GetObject("lblApDelay.AccessibleName"), String)
        Me.lblApDelay.Anchor = CType(resources.GetObject("lblApDelay.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.lblApDelay.AutoSize = CType(resources.GetObject("lblApDelay.AutoSize"), Boolean)
        Me.lblApDelay.Dock = CType(resources.GetObject("lblApDelay.Dock"), System.Windows.Forms.DockStyle)
        Me.lblApDelay.Enabled = CType(resources.GetObject("lblApDelay.Enabled"), Boolean)
        Me.lblApDelay.Font = CType(resources.GetObject("lblApDelay.Font"), System.Drawing.Font)
        Me.lblApDelay.Image = CType(resources.GetObject("lblApDelay.Image"), System.Drawing.Image)
        Me.lblApDelay.ImageAlign = CType(resources.GetObject("lblApDelay.ImageAlign"), System.Drawing.ContentAlignment)
        Me.lblApDelay.ImageIndex = CType(resources.GetObject("lblApDelay.ImageIndex"), Integer)
        Me.lblApDelay.ImeMode = CType(resources.GetObject("lblApDelay.ImeMode"), System.Windows.Forms.ImeMode)
        Me.lblApDelay.Location = CType(resources.GetObject("lblApDelay.Location"), System.Drawing.Point)
        Me.lblApDelay.Name = "lblApDelay"
        Me.lblApDelay.RightToLeft = CType(resources.GetObject("lblApDelay.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.lblApDelay.Size = CType(resources.GetObject("lblApDelay.Size"), System.Drawing.Size)
        Me.lblApDelay.TabIndex = CType(resources.GetObject("lblApDelay.TabIndex"), Integer)
        Me.lblApDelay.Text = resources.GetString("lblApDelay.Text")
        Me.lblApDelay.TextAlign = CType(resources.GetObject("lblApDelay.TextAlign"), System.Drawing.ContentAlignment)
        Me.lblApDelay.Visible = CType(resources.GetObject("lblApDelay.Visible"), Boolean)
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
        'txtDisparitionDelay
        '
        Me.txtDisparitionDelay.AccessibleDescription = CType(resources.GetObject("txtDisparitionDelay.AccessibleDescription"), String)
        Me.txtDisparitionDelay.AccessibleName = CType(resources.GetObject("txtDisparitionDelay.AccessibleName"), String)
        Me.txtDisparitionDelay.Anchor = CType(resources.GetObject("txtDisparitionDelay.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.txtDisparitionDelay.AutoSize = CType(resources.GetObject("txtDisparitionDelay.AutoSize"), Boolean)
        Me.txtDisparitionDelay.BackgroundImage = CType(resources.GetObject("txtDisparitionDelay.BackgroundImage"), System.Drawing.Image)
        Me.txtDisparitionDelay.Dock = CType(resources.GetObject("txtDisparitionDelay.Dock"), System.Windows.Forms.DockStyle)
        Me.txtDisparitionDelay.Enabled = CType(resources.GetObject("txtDisparitionDelay.Enabled"), Boolean)
        Me.txtDisparitionDelay.Font = CType(resources.GetObject("txtDisparitionDelay.Font"), System.Drawing.Font)
        Me.txtDisparitionDelay.ImeMode = CType(resources.GetObject("txtDisparitionDelay.ImeMode"), System.Windows.Forms.ImeMode)
        Me.txtDisparitionDelay.Location = CType(resources.GetObject("txtDisparitionDelay.Location"), System.Drawing.Point)
        Me.txtDisparitionDelay.MaxLength = CType(resources.GetObject("txtDisparitionDelay.MaxLength"), Integer)
        Me.txtDisparitionDelay.Multiline = CType(resources.GetObject("txtDisparitionDelay.Multiline"), Boolean)
        Me.txtDisparitionDelay.Name = "txtDisparitionDelay"
        Me.txtDisparitionDelay.PasswordChar = CType(resources.GetObject("txtDisparitionDelay.PasswordChar"), Char)
        Me.txtDisparitionDelay.RightToLeft = CType(resources.GetObject("txtDisparitionDelay.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.txtDisparitionDelay.ScrollBars = CType(resources.GetObject("txtDisparitionDelay.ScrollBars"), System.Windows.Forms.ScrollBars)
        Me.txtDisparitionDelay.Size = CType(resources.GetObject("txtDisparitionDelay.Size"), System.Drawing.Size)
        Me.txtDisparitionDelay.TabIndex = CType(resources.GetObject("txtDisparitionDelay.TabIndex"), Integer)
        Me.txtDisparitionDelay.Text = resources.GetString("txtDisparitionDelay.Text")
        Me.txtDisparitionDelay.TextAlign = CType(resources.GetObject("txtDisparitionDelay.TextAlign"), System.Windows.Forms.HorizontalAlignment)
        Me.txtDisparitionDelay.Visible = CType(resources.GetObject("txtDisparitionDelay.Visible"), Boolean)
        Me.txtDisparitionDelay.WordWrap = CType(resources.GetObject("txtDisparitionDelay.WordWrap"), Boolean)
        '
        'lblDispDelay
        '
        Me.lblDispDelay.AccessibleDescription = CType(resources.GetObject("lblDispDelay.AccessibleDescription"), String)
        Me.lblDispDelay.AccessibleName = CType(resources.GetObject("lblDispDelay.AccessibleName"), String)
        Me.lblDispDelay.Anchor = CType(resources.GetObject("lblDispDelay.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.lblDispDelay.AutoSize = CType(resources.GetObject("lblDispDelay.AutoSize"), Boolean)
        Me.lblDispDelay.Dock = CType(resources.GetObject("lblDispDelay.Dock"), System.Windows.Forms.DockStyle)
        Me.lblDispDelay.Enabled = CType(resources.GetObject("lblDispDelay.Enabled"), Boolean)
        Me.lblDispDelay.Font = CType(resources.GetObject("lblDispDelay.Font"), System.Drawing.Font)
        Me.lblDispDelay.Image = CType(resources.GetObject("lblDispDelay.Image"), System.Drawing.Image)
        Me.lblDispDelay.ImageAlign = CType(resources.GetObject("lblDispDelay.ImageAlign"), System.Drawing.ContentAlignment)
        Me.lblDispDelay.ImageIndex = CType(resources.GetObject("lblDispDelay.ImageIndex"), Integer)
        Me.lblDispDelay.ImeMode = CType(resources.GetObject("lblDispDelay.ImeMode"), System.Windows.Forms.ImeMode)
        Me.lblDispDelay.Location = CType(resources.GetObject("lblDispDelay.Location"), System.Drawing.Point)
        Me.lblDispDelay.Name = "lblDispDelay"
        Me.lblDispDelay.RightToLeft = CType(resources.GetObject("lblDispDelay.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.lblDispDelay.Size = CType(resources.GetObject("lblDispDelay.Size"), System.Drawing.Size)
        Me.lblDispDelay.TabIndex = CType(resources.GetObject("lblDispDelay.TabIndex"), Integer)
        Me.lblDispDelay.Text = resources.GetString("lblDispDelay.Text")
        Me.lblDispDelay.TextAlign = CType(resources.GetObject("lblDispDelay.TextAlign"), System.Drawing.ContentAlignment)
        Me.lblDispDelay.Visible = CType(resources.GetObject("lblDispDelay.Visible"), Boolean)
        '
        'Label8
        '
        Me.Label8.AccessibleDescription = CType(resources.GetObject("Label8.AccessibleDescription"), String)
        Me.Label8.AccessibleName = CType(resources.GetObject("Label8.AccessibleName"), String)
        Me.Label8.Anchor = CType(resources.GetObject("Label8.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.Label8.AutoSize = CType(resources.GetObject("Label8.AutoSize"), Boolean)
        Me.Label8.Dock = CType(resources.GetObject("Label8.Dock"), System.Windows.Forms.DockStyle)
        Me.Label8.Enabled = CType(resources.GetObject("Label8.Enabled"), Boolean)
        Me.Label8.Font = CType(resources.GetObject("Label8.Font"), System.Drawing.Font)
        Me.Label8.Image = CType(resources.GetObject("Label8.Image"), System.Drawing.Image)
        Me.Label8.ImageAlign = CType(resources.GetObject("Label8.ImageAlign"), System.Drawing.ContentAlignment)
        Me.Label8.ImageIndex = CType(resources.GetObject("Label8.ImageIndex"), Integer)
        Me.Label8.ImeMode = CType(resources.GetObject("Label8.ImeMode"), System.Windows.Forms.ImeMode)
        Me.Label8.Location = CType(resources.GetObject("Label8.Location"), System.Drawing.Point)
        Me.Label8.Name = "Label8"
        Me.Label8.RightToLeft = CType(resources.GetObject("Label8.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.Label8.Size = CType(resources.GetObject("Label8.Size"), System.Drawing.Size)
        Me.Label8.TabIndex = CType(resources.GetObject("Label8.TabIndex"), Integer)
        Me.Label8.Text = resources.GetString("Label8.Text")
        Me.Label8.TextAlign = CType(resources.GetObject("Label8.TextAlign"), System.Drawing.ContentAlignment)
        Me.Label8.Visible = CType(resources.GetObject("Label8.Visible"), Boolean)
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
        'LmShadowLine3
        '
        Me.LmShadowLine3.AccessibleDescription = CType(resources.GetObject("LmShadowLine3.AccessibleDescription"), String)
        Me.LmShadowLine3.AccessibleName = CType(resources.GetObject("LmShadowLine3.AccessibleName"), String)
        Me.LmShadowLine3.Anchor = CType(resources.GetObject("LmShadowLine3.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.LmShadowLine3.AutoScroll = CType(resources.GetObject("LmShadowLine3.AutoScroll"), Boolean)
        Me.LmShadowLine3.AutoScrollMargin = CType(resources.GetObject("LmShadowLine3.AutoScrollMargin"), System.Drawing.Size)
        Me.LmShadowLine3.AutoScrollMinSize = CType(resources.GetObject("LmShadowLine3.AutoScrollMinSize"), System.Drawing.Size)
        Me.LmShadowLine3.BackgroundImage = CType(resources.GetObject("LmShadowLine3.BackgroundImage"), System.Drawing.Image)
        Me.LmShadowLine3.Dock = CType(resources.GetObject("LmShadowLine3.Dock"), System.Windows.Forms.DockStyle)
        Me.LmShadowLine3.Enabled = CType(resources.GetObject("LmShadowLine3.Enabled"), Boolean)
        Me.LmShadowLine3.Font = CType(resources.GetObject("LmShadowLine3.Font"), System.Drawing.Font)
        Me.LmShadowLine3.ImeMode = CType(resources.GetObject("LmShadowLine3.ImeMode"), System.Windows.Forms.ImeMode)
        Me.LmShadowLine3.Location = CType(resources.GetObject("LmShadowLine3.Location"), System.Drawing.Point)
        Me.LmShadowLine3.Name = "LmShadowLine3"
        Me.LmShadowLine3.RightToLeft = CType(resources.GetObject("LmShadowLine3.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.LmShadowLine3.Size = CType(resources.GetObject("LmShadowLine3.Size"), System.Drawing.Size)
        Me.LmShadowLine3.TabIndex = CType(resources.GetObject("LmShadowLine3.TabIndex"), Integer)
        Me.LmShadowLine3.Visible = CType(resources.GetObject("LmShadowLine3.Visible"), Boolean)
        '
        'LabelInitialState
        '
        Me.LabelInitialState.AccessibleDescription = CType(resources.GetObject("LabelInitialState.AccessibleDescription"), String)
        Me.LabelInitialState.AccessibleName = CType(resources.GetObject("LabelInitialState.AccessibleName"), String)
        Me.LabelInitialState.Anchor = CType(resources.GetObject("LabelInitialState.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.LabelInitialState.AutoSize = CType(resources.GetObject("LabelInitialState.AutoSize"), Boolean)
        Me.LabelInitialState.Dock = CType(resources.GetObject("LabelInitialState.Dock"), System.Windows.Forms.DockStyle)
        Me.LabelInitialState.Enabled = CType(resources.GetObject("LabelInitialState.Enabled"), Boolean)
        Me.LabelInitialState.Font = CType(resources.GetObject("LabelInitialState.Font"), System.Drawing.Font)
        Me.LabelInitialState.Image = CType(resources.GetObject("LabelInitialState.Image"), System.Drawing.Image)
        Me.LabelInitialState.ImageAlign = CType(resources.GetObject("LabelInitialState.ImageAlign"), System.Drawing.ContentAlignment)
        Me.LabelInitialState.ImageIndex = CType(resources.GetObject("LabelInitialState.ImageIndex"), Integer)
        Me.LabelInitialState.ImeMode = CType(resources.GetObject("LabelInitialState.ImeMode"), System.Windows.Forms.ImeMode)
        Me.LabelInitialState.Location = CType(resources.GetObject("LabelInitialState.Location"), System.Drawing.Point)
        Me.LabelInitialState.Name = "LabelInitialState"
        Me.LabelInitialState.RightToLeft = CType(resources.GetObject("LabelInitialState.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.LabelInitialState.Size = CType(resources.GetObject("LabelInitialState.Size"), System.Drawing.Size)
        Me.LabelInitialState.TabIndex = CType(resources.GetObject("LabelInitialState.TabIndex"), Integer)
        Me.LabelInitialState.Text = resources.GetString("LabelInitialState.Text")
        Me.LabelInitialState.TextAlign = CType(resources.GetObject("LabelInitialState.TextAlign"), System.Drawing.ContentAlignment)
        Me.LabelInitialState.Visible = CType(resources.GetObject("LabelInitialState.Visible"), Boolean)
        '
        'LmShadowLine4
        '
        Me.LmShadowLine4.AccessibleDescription = CType(resources.GetObject("LmShadowLine4.AccessibleDescription"), String)
        Me.LmShadowLine4.AccessibleName = CType(resources.GetObject("LmShadowLine4.AccessibleName"), String)
        Me.LmShadowLine4.Anchor = CType(resources.GetObject("LmShadowLine4.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.LmShadowLine4.AutoScroll = CType(resources.GetObject("LmShadowLine4.AutoScroll"), Boolean)
        Me.LmShadowLine4.AutoScrollMargin = CType(resources.GetObject("LmShadowLine4.AutoScrollMargin"), System.Drawing.Size)
        Me.LmShadowLine4.AutoScrollMinSize = CType(resources.GetObject("LmShadowLine4.AutoScrollMinSize"), System.Drawing.Size)
        Me.LmShadowLine4.BackgroundImage = CType(resources.GetObject("LmShadowLine4.BackgroundImage"), System.Drawing.Image)
        Me.LmShadowLine4.Dock = CType(resources.GetObject("LmShadowLine4.Dock"), System.Windows.Forms.DockStyle)
        Me.LmShadowLine4.Enabled = CType(resources.GetObject("LmShadowLine4.Enabled"), Boolean)
        Me.LmShadowLine4.Font = CType(resources.GetObject("LmShadowLine4.Font"), System.Drawing.Font)
        Me.LmShadowLine4.ImeMode = CType(resources.GetObject("LmShadowLine4.ImeMode"), System.Windows.Forms.ImeMode)
        Me.LmShadowLine4.Location = CType(resources.GetObject("LmShadowLine4.Location"), System.Drawing.Point)
        Me.LmShadowLine4.Name = "LmShadowLine4"
        Me.LmShadowLine4.RightToLeft = CType(resources.GetObject("LmShadowLine4.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.LmShadowLine4.Size = CType(resources.GetObject("LmShadowLine4.Size"), System.Drawing.Size)
        Me.LmShadowLine4.TabIndex = CType(resources.GetObject("LmShadowLine4.TabIndex"), Integer)
        Me.LmShadowLine4.Visible = CType(resources.GetObject("LmShadowLine4.Visible"), Boolean)
        '
        'chkDisplayAppear
        '
        Me.chkDisplayAppear.AccessibleDescription = CType(resources.GetObject("chkDisplayAppear.AccessibleDescription"), String)
        Me.chkDisplayAppear.AccessibleName = CType(resources.GetObject("chkDisplayAppear.AccessibleName"), String)
        Me.chkDisplayAppear.Anchor = CType(resources.GetObject("chkDisplayAppear.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.chkDisplayAppear.Appearance = CType(resources.GetObject("chkDisplayAppear.Appearance"), System.Windows.Forms.Appearance)
        Me.chkDisplayAppear.BackgroundImage = CType(resources.GetObject("chkDisplayAppear.BackgroundImage"), System.Drawing.Image)
        Me.chkDisplayAppear.CheckAlign = CType(resources.GetObject("chkDisplayAppear.CheckAlign"), System.Drawing.ContentAlignment)
        Me.chkDisplayAppear.Dock = CType(resources.GetObject("chkDisplayAppear.Dock"), System.Windows.Forms.DockStyle)
        Me.chkDisplayAppear.Enabled = CType(resources.GetObject("chkDisplayAppear.Enabled"), Boolean)
        Me.chkDisplayAppear.FlatStyle = CType(resources.GetObject("chkDisplayAppear.FlatStyle"), System.Windows.Forms.FlatStyle)
        Me.chkDisplayAppear.Font = CType(resources.GetObject("chkDisplayAppear.Font"), System.Drawing.Font)
        Me.chkDisplayAppear.Image = CType(resources.GetObject("chkDisplayAppear.Image"), System.Drawing.Image)
        Me.chkDisplayAppear.ImageAlign = CType(resources.GetObject("chkDisplayAppear.ImageAlign"), System.Drawing.ContentAlignment)
        Me.chkDisplayAppear.ImageIndex = CType(resources.GetObject("chkDisplayAppear.ImageIndex"), Integer)
        Me.chkDisplayAppear.ImeMode = CType(resources.GetObject("chkDisplayAppear.ImeMode"), System.Windows.Forms.ImeMode)
        Me.chkDisplayAppear.Location = CType(resources.GetObject("chkDisplayAppear.Location"), System.Drawing.Point)
        Me.chkDisplayAppear.Name = "chkDisplayAppear"
        Me.chkDisplayAppear.RightToLeft = CType(resources.GetObject("chkDisplayAppear.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.chkDisplayAppear.Size = CType(resources.GetObject("chkDisplayAppear.Size"), System.Drawing.Size)
        Me.chkDisplayAppear.TabIndex = CType(resources.GetObject("chkDisplayAppear.TabIndex"), Integer)
        Me.chkDisplayAppear.Text = resources.GetString("chkDisplayAppear.Text")
        Me.chkDisplayAppear.TextAlign = CType(resources.GetObject("chkDisplayAppear.TextAlign"), System.Drawing.ContentAlignment)
        Me.chkDisplayAppear.Visible = CType(resources.GetObject("chkDisplayAppear.Visible"), Boolean)
        '
        'PanelDelayEffect
        '
        Me.PanelDelayEffect.AccessibleDescription = CType(resources.GetObject("PanelDelayEffect.AccessibleDescription"), String)
        Me.PanelDelayEffect.AccessibleName = CType(resources.GetObject("PanelDelayEffect.AccessibleName"), String)
        Me.PanelDelayEffect.Anchor = CType(resources.GetObject("PanelDelayEffect.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.PanelDelayEffect.AutoScroll = CType(resources.GetObject("PanelDelayEffect.AutoScroll"), Boolean)
        Me.PanelDelayEffect.AutoScrollMargin = CType(resources.GetObject("PanelDelayEffect.AutoScrollMargin"), System.Drawing.Size)
        Me.PanelDelayEffect.AutoScrollMinSize = CType(resources.GetObject("PanelDelayEffect.AutoScrollMinSize"), System.Drawing.Size)
        Me.PanelDelayEffect.BackgroundImage = CType(resources.GetObject("PanelDelayEffect.BackgroundImage"), System.Drawing.Image)
        Me.PanelDelayEffect.Controls.AddRange(New System.Windows.Forms.Control() {Me.Label2, Me.lblApEffect, Me.cboApparitionEffect, Me.lblDispDelay, Me.Label3, Me.lblApparitionDisparition, Me.lblApDelay, Me.butPlayEffectApp, Me.panApparitionPreview, Me.LmShadowLine3, Me.txtApparitionDelay, Me.txtDisparitionDelay})
        Me.PanelDelayEffect.Dock = CType(resources.GetObject("PanelDelayEffect.Dock"), System.Windows.Forms.DockStyle)
        Me.PanelDelayEffect.Enabled = CType(resources.GetObject("PanelDelayEffect.Enabled"), Boolean)
        Me.PanelDelayEffect.Font = CType(resources.GetObject("PanelDelayEffect.Font"), System.Drawing.Font)
        Me.PanelDelayEffect.ImeMode = CType(resources.GetObject("PanelDelayEffect.ImeMode"), System.Windows.Forms.ImeMode)
        Me.PanelDelayEffect.Location = CType(resources.GetObject("PanelDelayEffect.Location"), System.Drawing.Point)
        Me.PanelDelayEffect.Name = "PanelDelayEffect"
        Me.PanelDelayEffect.RightToLeft = CType(resources.GetObject("PanelDelayEffect.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.PanelDelayEffect.Size = CType(resources.GetObject("PanelDelayEffect.Size"), System.Drawing.Size)
        Me.PanelDelayEffect.TabIndex = CType(resources.GetObject("PanelDelayEffect.TabIndex"), Integer)
        Me.PanelDelayEffect.Text = resources.GetString("PanelDelayEffect.Text")
        Me.PanelDelayEffect.Visible = CType(resources.GetObject("PanelDelayEffect.Visible"), Boolean)
        '
        'LMTabGeneral
        '
        Me.AccessibleDescription = CType(resources.GetObject("$this.AccessibleDescription"), String)
        Me.AccessibleName = CType(resources.GetObject("$this.AccessibleName"), String)
        Me.Anchor = CType(resources.GetObject("$this.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.AutoScroll = CType(resources.GetObject("$this.AutoScroll"), Boolean)
        Me.AutoScrollMargin = CType(resources.GetObject("$this.AutoScrollMargin"), System.Drawing.Size)
        Me.AutoScrollMinSize = CType(resources.GetObject("$this.AutoScrollMinSize"), System.Drawing.Size)
        Me.BackgroundImage = CType(resources.GetObject("$this.BackgroundImage"), System.Drawing.Image)
        Me.Controls.AddRange(New System.Windows.Forms.Control() {Me.PanelDelayEffect, Me.Label8, Me.panPosition, Me.radDefined, Me.panSize, Me.radFitToPage, Me.txtName, Me.Label27, Me.LabelSizePosition, Me.LmShadowLine1, Me.LmShadowLine2, Me.LabelInitialState, Me.chkDisplayAppear, Me.LmShadowLine4})
        Me.Dock = CType(resources.GetObject("$this.Dock"), System.Windows.Forms.DockStyle)
        Me.Enabled = CType(resources.GetObject("$this.Enabled"), Boolean)
        Me.Font = CType(resources.GetObject("$this.Font"), System.Drawing.Font)
        Me.ImeMode = CType(resources.GetObject("$this.ImeMode"), System.Windows.Forms.ImeMode)
        Me.Location = CType(resources.GetObject("$this.Location"), System.Drawing.Point)
        Me.Name = "LMTabGeneral"
        Me.RightToLeft = CType(resources.GetObject("$this.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.Size = CType(resources.GetObject("$this.Size"), System.Drawing.Size)
        Me.TabIndex = CType(resources.GetObject("$this.TabIndex"), Integer)
        Me.Visible = CType(resources.GetObject("$this.Visible"), Boolean)
        Me.panPosition.ResumeLayout(False)
        Me.panSize.ResumeLayout(False)
        Me.PanelDelayEffect.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub

End Class
