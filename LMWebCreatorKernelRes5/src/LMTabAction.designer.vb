Partial Public Class LMTabAction
    Inherits System.Windows.Forms.UserControl

    'REMARQUE : la procédure suivante est requise par le Concepteur Windows Form
    'Elle peut être modifiée à l'aide du Concepteur Windows Form.  
    'Ne la modifiez pas à l'aide de l'éditeur de code.
    <System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container
        Dim resources As System.Resources.ResourceManager = New System.Resources.ResourceManager(GetType(LMTabAction))
        Me.ImageUtilList = New System.Windows.Forms.ImageList(Me.components)
        Me.Label42 = New System.Windows.Forms.Label
        Me.LmShadowLine2 = New LMUtilRes5.LMShadowLine
        Me.PanelEventAction = New System.Windows.Forms.Panel
        Me.Label6 = New System.Windows.Forms.Label
        Me.Label14 = New System.Windows.Forms.Label
        Me.Label8 = New System.Windows.Forms.Label
        Me.ButRemoveAction = New System.Windows.Forms.Button
        Me.ButAddAction = New System.Windows.Forms.Button
        Me.lbEventAction = New System.Windows.Forms.ListBox
        Me.cbEAActions = New System.Windows.Forms.ComboBox
        Me.Label15 = New System.Windows.Forms.Label
        Me.cbEAEvents = New System.Windows.Forms.ComboBox
        Me.Label16 = New System.Windows.Forms.Label
        Me.cbEAObjects = New System.Windows.Forms.ComboBox
        Me.PanelToolTip = New System.Windows.Forms.Panel
        Me.Label4 = New System.Windows.Forms.Label
        Me.Label5 = New System.Windows.Forms.Label
        Me.txtSoundName = New LMUtilRes5.LMPathBox
        Me.butDelSound = New System.Windows.Forms.Button
        Me.butOpenSound = New System.Windows.Forms.Button
        Me.butSoundFromLib = New System.Windows.Forms.Button
        Me.Label3 = New System.Windows.Forms.Label
        Me.txtDelay = New System.Windows.Forms.TextBox
        Me.Label2 = New System.Windows.Forms.Label
        Me.butColor = New System.Windows.Forms.Button
        Me.butFont = New System.Windows.Forms.Button
        Me.txtToolTip = New System.Windows.Forms.TextBox
        Me.Label1 = New System.Windows.Forms.Label
        Me.PanelRollOver = New System.Windows.Forms.Panel
        Me.lbRollOver = New LMWebCreatorKernelRes5.LMCheckedListBox
        Me.lblTitreRollOVer = New System.Windows.Forms.Label
        Me.TabControl1 = New System.Windows.Forms.TabControl
        Me.TabPageRollOver = New System.Windows.Forms.TabPage
        Me.TabPageEventAction = New System.Windows.Forms.TabPage
        Me.Label7 = New System.Windows.Forms.Label
        Me.LmShadowLine1 = New LMUtilRes5.LMShadowLine
        Me.PanelEventAction.SuspendLayout()
        Me.PanelToolTip.SuspendLayout()
        Me.PanelRollOver.SuspendLayout()
        Me.TabControl1.SuspendLayout()
        Me.TabPageRollOver.SuspendLayout()
        Me.TabPageEventAction.SuspendLayout()
        Me.SuspendLayout()
        '
        'ImageUtilList
        '
        Me.ImageUtilList.ColorDepth = System.Windows.Forms.ColorDepth.Depth8Bit
        Me.ImageUtilList.ImageSize = CType(resources.GetObject("ImageUtilList.ImageSize"), System.Drawing.Size)
        Me.ImageUtilList.ImageStream = CType(resources.GetObject("ImageUtilList.ImageStream"), System.Windows.Forms.ImageListStreamer)
        Me.ImageUtilList.TransparentColor = System.Drawing.Color.Transparent
        '
        'Label42
        '
        Me.Label42.AccessibleDescription = CType(resources.GetObject("Label42.AccessibleDescription"), String)
        Me.Label42.AccessibleName = CType(resources.GetObject("Label42.AccessibleName"), String)
        Me.Label42.Anchor = CType(resources.GetObject("Label42.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.Label42.AutoSize = CType(resources.GetObject("Label42.AutoSize"), Boolean)
        Me.Label42.Dock = CType(resources.GetObject("Label42.Dock"), System.Windows.Forms.DockStyle)
        Me.Label42.Enabled = CType(resources.GetObject("Label42.Enabled"), Boolean)
        Me.Label42.Font = CType(resources.GetObject("Label42.Font"), System.Drawing.Font)
        Me.Label42.Image = CType(resources.GetObject("Label42.Image"), System.Drawing.Image)
        Me.Label42.ImageAlign = CType(resources.GetObject("Label42.ImageAlign"), System.Drawing.ContentAlignment)
        Me.Label42.ImageIndex = CType(resources.GetObject("Label42.ImageIndex"), Integer)
        Me.Label42.ImeMode = CType(resources.GetObject("Label42.ImeMode"), System.Windows.Forms.ImeMode)
        Me.Label42.Location = CType(resources.GetObject("Label42.Location"), System.Drawing.Point)
        Me.Label42.Name = "Label42"
        Me.Label42.RightToLeft = CType(resources.GetObject("Label42.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.Label42.Size = CType(resources.GetObject("Label42.Size"), System.Drawing.Size)
        Me.Label42.TabIndex = CType(resources.GetObject("Label42.TabIndex"), Integer)
        Me.Label42.Text = resources.GetString("Label42.Text")
        Me.Label42.TextAlign = CType(resources.GetObject("Label42.TextAlign"), System.Drawing.ContentAlignment)
        Me.Label42.Visible = CType(resources.GetObject("Label42.Visible"), Boolean)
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
        'PanelEventAction
        '
        Me.PanelEventAction.AccessibleDescription = CType(resources.GetObject("PanelEventAction.AccessibleDescription"), String)
        Me.PanelEventAction.AccessibleName = CType(resources.GetObject("PanelEventAction.AccessibleName"), String)
        Me.PanelEventAction.Anchor = CType(resources.GetObject("PanelEventAction.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.PanelEventAction.AutoScroll = CType(resources.GetObject("PanelEventAction.AutoScroll"), Boolean)
        Me.PanelEventAction.AutoScrollMargin = CType(resources.GetObject("PanelEventAction.AutoScrollMargin"), System.Drawing.Size)
        Me.PanelEventAction.AutoScrollMinSize = CType(resources.GetObject("PanelEventAction.AutoScrollMinSize"), System.Drawing.Size)
        Me.PanelEventAction.BackgroundImage = CType(resources.GetObject("PanelEventAction.BackgroundImage"), System.Drawing.Image)
        Me.PanelEventAction.Controls.AddRange(New System.Windows.Forms.Control() {Me.Label6, Me.Label14, Me.Label8, Me.ButRemoveAction, Me.ButAddAction, Me.lbEventAction, Me.cbEAActions, Me.Label15, Me.cbEAEvents, Me.Label16, Me.cbEAObjects})
        Me.PanelEventAction.Dock = CType(resources.GetObject("PanelEventAction.Dock"), System.Windows.Forms.DockStyle)
        Me.PanelEventAction.Enabled = CType(resources.GetObject("PanelEventAction.Enabled"), Boolean)
        Me.PanelEventAction.Font = CType(resources.GetObject("PanelEventAction.Font"), System.Drawing.Font)
        Me.PanelEventAction.ImeMode = CType(resources.GetObject("PanelEventAction.ImeMode"), System.Windows.Forms.ImeMode)
        Me.PanelEventAction.Location = CType(resources.GetObject("PanelEventAction.Location"), System.Drawing.Point)
        Me.PanelEventAction.Name = "PanelEventAction"
        Me.PanelEventAction.RightToLeft = CType(resources.GetObject("PanelEventAction.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.PanelEventAction.Size = CType(resources.GetObject("PanelEventAction.Size"), System.Drawing.Size)
        Me.PanelEventAction.TabIndex = CType(resources.GetObject("PanelEventAction.TabIndex"), Integer)
        Me.PanelEventAction.Text = resources.GetString("PanelEventAction.Text")
        Me.PanelEventAction.Visible = CType(resources.GetObject("PanelEventAction.Visible"), Boolean)
        '
        'Label6
        '
        Me.Label6.AccessibleDescription = CType(resources.GetObject("Label6.AccessibleDescription"), String)
        Me.Label6.AccessibleName = CType(resources.GetObject("Label6.AccessibleName"), String)
        Me.Label6.Anchor = CType(resources.GetObject("Label6.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.Label6.AutoSize = CType(resources.GetObject("Label6.AutoSize"), Boolean)
        Me.Label6.Dock = CType(resources.GetObject("Label6.Dock"), System.Windows.Forms.DockStyle)
        Me.Label6.Enabled = CType(resources.GetObject("Label6.Enabled"), Boolean)
        Me.Label6.Font = CType(resources.GetObject("Label6.Font"), System.Drawing.Font)
        Me.Label6.Image = CType(resources.GetObject("Label6.Image"), System.Drawing.Image)
        Me.Label6.ImageAlign = CType(resources.GetObject("Label6.ImageAlign"), System.Drawing.ContentAlignment)
        Me.Label6.ImageIndex = CType(resources.GetObject("Label6.ImageIndex"), Integer)
        Me.Label6.ImeMode = CType(resources.GetObject("Label6.ImeMode"), System.Windows.Forms.ImeMode)
        Me.Label6.Location = CType(resources.GetObject("Label6.Location"), System.Drawing.Point)
        Me.Label6.Name = "Label6"
        Me.Label6.RightToLeft = CType(resources.GetObject("Label6.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.Label6.Size = CType(resources.GetObject("Label6.Size"), System.Drawing.Size)
        Me.Label6.TabIndex = CType(resources.GetObject("Label6.TabIndex"), Integer)
        Me.Label6.Text = resources.GetString("Label6.Text")
        Me.Label6.TextAlign = CType(resources.GetObject("Label6.TextAlign"), System.Drawing.ContentAlignment)
        Me.Label6.Visible = CType(resources.GetObject("Label6.Visible"), Boolean)
        '
        'Label14
        '
        Me.Label14.AccessibleDescription = CType(resources.GetObject("Label14.AccessibleDescription"), String)
        Me.Label14.AccessibleName = CType(resources.GetObject("Label14.AccessibleName"), String)
        Me.Label14.Anchor = CType(resources.GetObject("Label14.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.Label14.AutoSize = CType(resources.GetObject("Label14.AutoSize"), Boolean)
        Me.Label14.Dock = CType(resources.GetObject("Label14.Dock"), System.Windows.Forms.DockStyle)
        Me.Label14.Enabled = CType(resources.GetObject("Label14.Enabled"), Boolean)
        Me.Label14.Font = CType(resources.GetObject("Label14.Font"), System.Drawing.Font)
        Me.Label14.Image = CType(resources.GetObject("Label14.Image"), System.Drawing.Image)
        Me.Label14.ImageAlign = CType(resources.GetObject("Label14.ImageAlign"), System.Drawing.ContentAlignment)
        Me.Label14.ImageIndex = CType(resources.GetObject("Label14.ImageIndex"), Integer)
        Me.Label14.ImeMode = CType(resources.GetObject("Label14.ImeMode"), System.Windows.Forms.ImeMode)
        Me.Label14.Location = CType(resources.GetObject("Label14.Location"), System.Drawing.Point)
        Me.Label14.Name = "Label14"
        Me.Label14.RightToLeft = CType(resources.GetObject("Label14.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.Label14.Size = CType(resources.GetObject("Label14.Size"), System.Drawing.Size)
        Me.Label14.TabIndex = CType(resources.GetObject("Label14.TabIndex"), Integer)
        Me.Label14.Text = resources.GetString("Label14.Text")
        Me.Label14.TextAlign = CType(resources.GetObject("Label14.TextAlign"), System.Drawing.ContentAlignment)
        Me.Label14.Visible = CType(resources.GetObject("Label14.Visible"), Boolean)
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
        'ButRemoveAction
        '
        Me.ButRemoveAction.AccessibleDescription = CType(resources.GetObject("ButRemoveAction.AccessibleDescription"), String)
        Me.ButRemoveAction.AccessibleName = CType(resources.GetObject("ButRemoveAction.AccessibleName"), String)
        Me.ButRemoveAction.Anchor = CType(resources.GetObject("ButRemoveAction.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.ButRemoveAction.BackgroundImage = CType(resources.GetObject("ButRemoveAction.BackgroundImage"), System.Drawing.Image)
        Me.ButRemoveAction.Dock = CType(resources.GetObject("ButRemoveAction.Dock"), System.Windows.Forms.DockStyle)
        Me.ButRemoveAction.Enabled = CType(resources.GetObject("ButRemoveAction.Enabled"), Boolean)
        Me.ButRemoveAction.FlatStyle = CType(resources.GetObject("ButRemoveAction.FlatStyle"), System.Windows.Forms.FlatStyle)
        Me.ButRemoveAction.Font = CType(resources.GetObject("ButRemoveAction.Font"), System.Drawing.Font)
        Me.ButRemoveAction.Image = CType(resources.GetObject("ButRemoveAction.Image"), System.Drawing.Bitmap)
        Me.ButRemoveAction.ImageAlign = CType(resources.GetObject("ButRemoveAction.ImageAlign"), System.Drawing.ContentAlignment)
        Me.ButRemoveAction.ImageIndex = CType(resources.GetObject("ButRemoveAction.ImageIndex"), Integer)
        Me.ButRemoveAction.ImageList = Me.ImageUtilList
        Me.ButRemoveAction.ImeMode = CType(resources.GetObject("ButRemoveAction.ImeMode"), System.Windows.Forms.ImeMode)
        Me.ButRemoveAction.Location = CType(resources.GetObject("ButRemoveAction.Location"), System.Drawing.Point)
        Me.ButRemoveAction.Name = "ButRemoveAction"
        Me.ButRemoveAction.RightToLeft = CType(resources.GetObject("ButRemoveAction.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.ButRemoveAction.Size = CType(resources.GetObject("ButRemoveAction.Size"), System.Drawing.Size)
        Me.ButRemoveAction.TabIndex = CType(resources.GetObject("ButRemoveAction.TabIndex"), Integer)
        Me.ButRemoveAction.Text = resources.GetString("ButRemoveAction.Text")
        Me.ButRemoveAction.TextAlign = CType(resources.GetObject("ButRemoveAction.TextAlign"), System.Drawing.ContentAlignment)
        Me.ButRemoveAction.Visible = CType(resources.GetObject("ButRemoveAction.Visible"), Boolean)
        '
        'ButAddAction
        '
        Me.ButAddAction.AccessibleDescription = CType(resources.GetObject("ButAddAction.AccessibleDescription"), String)
        Me.ButAddAction.AccessibleName = CType(resources.GetObject("ButAddAction.AccessibleName"), String)
        Me.ButAddAction.Anchor = CType(resources.GetObject("ButAddAction.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.ButAddAction.BackgroundImage = CType(resources.GetObject("ButAddAction.BackgroundImage"), System.Drawing.Image)
        Me.ButAddAction.Dock = CType(resources.GetObject("ButAddAction.Dock"), System.Windows.Forms.DockStyle)
        Me.ButAddAction.Enabled = CType(resources.GetObject("ButAddAction.Enabled"), Boolean)
        Me.ButAddAction.FlatStyle = CType(resources.GetObject("ButAddAction.FlatStyle"), System.Windows.Forms.FlatStyle)
        Me.ButAddAction.Font = CType(resources.GetObject("ButAddAction.Font"), System.Drawing.Font)
        Me.ButAddAction.Image = CType(resources.GetObject("ButAddAction.Image"), System.Drawing.Bitmap)
        Me.ButAddAction.ImageAlign = CType(resources.GetObject("ButAddAction.ImageAlign"), System.Drawing.ContentAlignment)
        Me.ButAddAction.ImageIndex = CType(resources.GetObject("ButAddAction.ImageIndex"), Integer)
        Me.ButAddAction.ImageList = Me.ImageUtilList
        Me.ButAddAction.ImeMode = CType(resources.GetObject("ButAddAction.ImeMode"), System.Windows.Forms.ImeMode)
        Me.ButAddAction.Location = CType(resources.GetObject("ButAddAction.Location"), System.Drawing.Point)
        Me.ButAddAction.Name = "ButAddAction"
        Me.ButAddAction.RightToLeft = CType(resources.GetObject("ButAddAction.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.ButAddAction.Size = CType(resources.GetObject("ButAddAction.Size"), System.Drawing.Size)
        Me.ButAddAction.TabIndex = CType(resources.GetObject("ButAddAction.TabIndex"), Integer)
        Me.ButAddAction.Text = resources.GetString("ButAddAction.Text")
        Me.ButAddAction.TextAlign = CType(resources.GetObject("ButAddAction.TextAlign"), System.Drawing.ContentAlignment)
        Me.ButAddAction.Visible = CType(resources.GetObject("ButAddAction.Visible"), Boolean)
        '
        'lbEventAction
        '
        Me.lbEventAction.AccessibleDescription = CType(resources.GetObject("lbEventAction.AccessibleDescription"), String)
        Me.lbEventAction.AccessibleName = CType(resources.GetObject("lbEventAction.AccessibleName"), String)
        Me.lbEventAction.Anchor = CType(resources.GetObject("lbEventAction.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.lbEventAction.BackgroundImage = CType(resources.GetObject("lbEventAction.BackgroundImage"), System.Drawing.Image)
        Me.lbEventAction.ColumnWidth = CType(resources.GetObject("lbEventAction.ColumnWidth"), Integer)
        Me.lbEventAction.Dock = CType(resources.GetObject("lbEventAction.Dock"), System.Windows.Forms.DockStyle)
        Me.lbEventAction.Enabled = CType(resources.GetObject("lbEventAction.Enabled"), Boolean)
        Me.lbEventAction.Font = CType(resources.GetObject("lbEventAction.Font"), System.Drawing.Font)
        Me.lbEventAction.HorizontalExtent = CType(resources.GetObject("lbEventAction.HorizontalExtent"), Integer)
        Me.lbEventAction.HorizontalScrollbar = CType(resources.GetObject("lbEventAction.HorizontalScrollbar"), Boolean)
        Me.lbEventAction.ImeMode = CType(resources.GetObject("lbEventAction.ImeMode"), System.Windows.Forms.ImeMode)
        Me.lbEventAction.IntegralHeight = CType(resources.GetObject("lbEventAction.IntegralHeight"), Boolean)
        Me.lbEventAction.ItemHeight = CType(resources.GetObject("lbEventAction.ItemHeight"), Integer)
        Me.lbEventAction.Location = CType(resources.GetObject("lbEventAction.Location"), System.Drawing.Point)
        Me.lbEventAction.Name = "lbEventAction"
        Me.lbEventAction.RightToLeft = CType(resources.GetObject("lbEventAction.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.lbEventAction.ScrollAlwaysVisible = CType(resources.GetObject("lbEventAction.ScrollAlwaysVisible"), Boolean)
        Me.lbEventAction.Size = CType(resources.GetObject("lbEventAction.Size"), System.Drawing.Size)
        Me.lbEventAction.TabIndex = CType(resources.GetObject("lbEventAction.TabIndex"), Integer)
        Me.lbEventAction.Visible = CType(resources.GetObject("lbEventAction.Visible"), Boolean)
        '
        'cbEAActions
        '
        Me.cbEAActions.AccessibleDescription = CType(resources.GetObject("cbEAActions.AccessibleDescription"), String)
        Me.cbEAActions.AccessibleName = CType(resources.GetObject("cbEAActions.AccessibleName"), String)
        Me.cbEAActions.Anchor = CType(resources.GetObject("cbEAActions.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.cbEAActions.BackgroundImage = CType(resources.GetObject("cbEAActions.BackgroundImage"), System.Drawing.Image)
        Me.cbEAActions.Dock = CType(resources.GetObject("cbEAActions.Dock"), System.Windows.Forms.DockStyle)
        Me.cbEAActions.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cbEAActions.Enabled = CType(resources.GetObject("cbEAActions.Enabled"), Boolean)
        Me.cbEAActions.Font = CType(resources.GetObject("cbEAActions.Font"), System.Drawing.Font)
        Me.cbEAActions.ImeMode = CType(resources.GetObject("cbEAActions.ImeMode"), System.Windows.Forms.ImeMode)
        Me.cbEAActions.IntegralHeight = CType(resources.GetObject("cbEAActions.IntegralHeight"), Boolean)
        Me.cbEAActions.ItemHeight = CType(resources.GetObject("cbEAActions.ItemHeight"), Integer)
        Me.cbEAActions.Location = CType(resources.GetObject("cbEAActions.Location"), System.Drawing.Point)
        Me.cbEAActions.MaxDropDownItems = CType(resources.GetObject("cbEAActions.MaxDropDownItems"), Integer)
        Me.cbEAActions.MaxLength = CType(resources.GetObject("cbEAActions.MaxLength"), Integer)
        Me.cbEAActions.Name = "cbEAActions"
        Me.cbEAActions.RightToLeft = CType(resources.GetObject("cbEAActions.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.cbEAActions.Size = CType(resources.GetObject("cbEAActions.Size"), System.Drawing.Size)
        Me.cbEAActions.TabIndex = CType(resources.GetObject("cbEAActions.TabIndex"), Integer)
        Me.cbEAActions.Text = resources.GetString("cbEAActions.Text")
        Me.cbEAActions.Visible = CType(resources.GetObject("cbEAActions.Visible"), Boolean)
        '
        'Label15
        '
        Me.Label15.AccessibleDescription = CType(resources.GetObject("Label15.AccessibleDescription"), String)
        Me.Label15.AccessibleName = CType(resources.GetObject("Label15.AccessibleName"), String)
        Me.Label15.Anchor = CType(resources.GetObject("Label15.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.Label15.AutoSize = CType(resources.GetObject("Label15.AutoSize"), Boolean)
        Me.Label15.Dock = CType(resources.GetObject("Label15.Dock"), System.Windows.Forms.DockStyle)
        Me.Label15.Enabled = CType(resources.GetObject("Label15.Enabled"), Boolean)
        Me.Label15.Font = CType(resources.GetObject("Label15.Font"), System.Drawing.Font)
        Me.Label15.Image = CType(resources.GetObject("Label15.Image"), System.Drawing.Image)
        Me.Label15.ImageAlign = CType(resources.GetObject("Label15.ImageAlign"), System.Drawing.ContentAlignment)
        Me.Label15.ImageIndex = CType(resources.GetObject("Label15.ImageIndex"), Integer)
        Me.Label15.ImeMode = CType(resources.GetObject("Label15.ImeMode"), System.Windows.Forms.ImeMode)
        Me.Label15.Location = CType(resources.GetObject("Label15.Location"), System.Drawing.Point)
        Me.Label15.Name = "Label15"
        Me.Label15.RightToLeft = CType(resources.GetObject("Label15.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.Label15.Size = CType(resources.GetObject("Label15.Size"), System.Drawing.Size)
        Me.Label15.TabIndex = CType(resources.GetObject("Label15.TabIndex"), Integer)
        Me.Label15.Text = resources.GetString("Label15.Text")
        Me.Label15.TextAlign = CType(resources.GetObject("Label15.TextAlign"), System.Drawing.ContentAlignment)
        Me.Label15.Visible = CType(resources.GetObject("Label15.Visible"), Boolean)
        '
        'cbEAEvents
        '
        Me.cbEAEvents.AccessibleDescription = CType(resources.GetObject("cbEAEvents.AccessibleDescription"), String)
        Me.cbEAEvents.AccessibleName = CType(resources.GetObject("cbEAEvents.AccessibleName"), String)
        Me.cbEAEvents.Anchor = CType(resources.GetObject("cbEAEvents.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.cbEAEvents.BackgroundImage = CType(resources.GetObject("cbEAEvents.BackgroundImage"), System.Drawing.Image)
        Me.cbEAEvents.Dock = CType(resources.GetObject("cbEAEvents.Dock"), System.Windows.Forms.DockStyle)
        Me.cbEAEvents.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cbEAEvents.Enabled = CType(resources.GetObject("cbEAEvents.Enabled"), Boolean)
        Me.cbEAEvents.Font = CType(resources.GetObject("cbEAEvents.Font"), System.Drawing.Font)
        Me.cbEAEvents.ImeMode = CType(resources.GetObject("cbEAEvents.ImeMode"), System.Windows.Forms.ImeMode)
        Me.cbEAEvents.IntegralHeight = CType(resources.GetObject("cbEAEvents.IntegralHeight"), Boolean)
        Me.cbEAEvents.ItemHeight = CType(resources.GetObject("cbEAEvents.ItemHeight"), Integer)
        Me.cbEAEvents.Location = CType(resources.GetObject("cbEAEvents.Location"), System.Drawing.Point)
        Me.cbEAEvents.MaxDropDownItems = CType(resources.GetObject("cbEAEvents.MaxDropDownItems"), Integer)
        Me.cbEAEvents.MaxLength = CType(resources.GetObject("cbEAEvents.MaxLength"), Integer)
        Me.cbEAEvents.Name = "cbEAEvents"
        Me.cbEAEvents.RightToLeft = CType(resources.GetObject("cbEAEvents.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.cbEAEvents.Size = CType(resources.GetObject("cbEAEvents.Size"), System.Drawing.Size)
        Me.cbEAEvents.TabIndex = CType(resources.GetObject("cbEAEvents.TabIndex"), Integer)
        Me.cbEAEvents.Text = resources.GetString("cbEAEvents.Text")
        Me.cbEAEvents.Visible = CType(resources.GetObject("cbEAEvents.Visible"), Boolean)
        '
        'Label16
        '
        Me.Label16.AccessibleDescription = CType(resources.GetObject("Label16.AccessibleDescription"), String)
        Me.Label16.AccessibleName = CType(resources.GetObject("Label16.AccessibleName"), String)
        Me.Label16.Anchor = CType(resources.GetObject("Label16.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.Label16.AutoSize = CType(resources.GetObject("Label16.AutoSize"), Boolean)
        Me.Label16.Dock = CType(resources.GetObject("Label16.Dock"), System.Windows.Forms.DockStyle)
        Me.Label16.Enabled = CType(resources.GetObject("Label16.Enabled"), Boolean)
        Me.Label16.Font = CType(resources.GetObject("Label16.Font"), System.Drawing.Font)
        Me.Label16.Image = CType(resources.GetObject("Label16.Image"), System.Drawing.Image)
        Me.Label16.ImageAlign = CType(resources.GetObject("Label16.ImageAlign"), System.Drawing.ContentAlignment)
        Me.Label16.ImageIndex = CType(resources.GetObject("Label16.ImageIndex"), Integer)
        Me.Label16.ImeMode = CType(resources.GetObject("Label16.ImeMode"), System.Windows.Forms.ImeMode)
        Me.Label16.Location = CType(resources.GetObject("Label16.Location"), System.Drawing.Point)
        Me.Label16.Name = "Label16"
        Me.Label16.RightToLeft = CType(resources.GetObject("Label16.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.Label16.Size = CType(resources.GetObject("Label16.Size"), System.Drawing.Size)
        Me.Label16.TabIndex = CType(resources.GetObject("Label16.TabIndex"), Integer)
        Me.Label16.Text = resources.GetString("Label16.Text")
        Me.Label16.TextAlign = CType(resources.GetObject("Label16.TextAlign"), System.Drawing.ContentAlignment)
        Me.Label16.Visible = CType(resources.GetObject("Label16.Visible"), Boolean)
        '
        'cbEAObjects
        '
        Me.cbEAObjects.AccessibleDescription = CType(resources.GetObject("cbEAObjects.AccessibleDescription"), String)
        Me.cbEAObjects.AccessibleName = CType(resources.GetObject("cbEAObjects.AccessibleName"), String)
        Me.cbEAObjects.Anchor = CType(resources.GetObject("cbEAObjects.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.cbEAObjects.BackgroundImage = CType(resources.GetObject("cbEAObjects.BackgroundImage"), System.Drawing.Image)
        Me.cbEAObjects.Dock = CType(resources.GetObject("cbEAObjects.Dock"), System.Windows.Forms.DockStyle)
        Me.cbEAObjects.DrawMode = System.Windows.Forms.DrawMode.OwnerDrawFixed
        Me.cbEAObjects.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cbEAObjects.Enabled = CType(resources.GetObject("cbEAObjects.Enabled"), Boolean)
        Me.cbEAObjects.Font = CType(resources.GetObject("cbEAObjects.Font"), System.Drawing.Font)
        Me.cbEAObjects.ImeMode = CType(resources.GetObject("cbEAObjects.ImeMode"), System.Windows.Forms.ImeMode)
        Me.cbEAObjects.IntegralHeight = CType(resources.GetObject("cbEAObjects.IntegralHeight"), Boolean)
        Me.cbEAObjects.ItemHeight = CType(resources.GetObject("cbEAObjects.ItemHeight"), Integer)
        Me.cbEAObjects.Location = CType(resources.GetObject("cbEAObjects.Location"), System.Drawing.Point)
        Me.cbEAObjects.MaxDropDownItems = CType(resources.GetObject("cbEAObjects.MaxDropDownItems"), Integer)
        Me.cbEAObjects.MaxLength = CType(resources.GetObject("cbEAObjects.MaxLength"), Integer)
        Me.cbEAObjects.Name = "cbEAObjects"
        Me.cbEAObjects.RightToLeft = CType(resources.GetObject("cbEAObjects.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.cbEAObjects.Size = CType(resources.GetObject("cbEAObjects.Size"), System.Drawing.Size)
        Me.cbEAObjects.TabIndex = CType(resources.GetObject("cbEAObjects.TabIndex"), Integer)
        Me.cbEAObjects.Text = resources.GetString("cbEAObjects.Text")
        Me.cbEAObjects.Visible = CType(resources.GetObject("cbEAObjects.Visible"), Boolean)
        '
        'PanelToolTip
        '
        Me.PanelToolTip.AccessibleDescription = CType(resources.GetObject("PanelToolTip.AccessibleDescription"), String)
        Me.PanelToolTip.AccessibleName = CType(resources.GetObject("PanelToolTip.AccessibleName"), String)
        Me.PanelToolTip.Anchor = CType(resources.GetObject("PanelToolTip.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.PanelToolTip.AutoScroll = CType(resources.GetObject("PanelToolTip.AutoScroll"), Boolean)
        Me.PanelToolTip.AutoScrollMargin = CType(resources.GetObject("PanelToolTip.AutoScrollMargin"), System.Drawing.Size)
        Me.PanelToolTip.AutoScrollMinSize = CType(resources.GetObject("PanelToolTip.AutoScrollMinSize"), System.Drawing.Size)
        Me.PanelToolTip.BackgroundImage = CType(resources.GetObject("PanelToolTip.BackgroundImage"), System.Drawing.Image)
        Me.PanelToolTip.Controls.AddRange(New System.Windows.Forms.Control() {Me.Label4, Me.Label5, Me.txtSoundName, Me.butDelSound, Me.butOpenSound, Me.butSoundFromLib, Me.Label3, Me.txtDelay, Me.Label2, Me.butColor, Me.butFont, Me.txtToolTip, Me.Label1})
        Me.PanelToolTip.Dock = CType(resources.GetObject("PanelToolTip.Dock"), System.Windows.Forms.DockStyle)
        Me.PanelToolTip.Enabled = CType(resources.GetObject("PanelToolTip.Enabled"), Boolean)
        Me.PanelToolTip.Font = CType(resources.GetObject("PanelToolTip.Font"), System.Drawing.Font)
        Me.PanelToolTip.ImeMode = CType(resources.GetObject("PanelToolTip.ImeMode"), System.Windows.Forms.ImeMode)
        Me.PanelToolTip.Location = CType(resources.GetObject("PanelToolTip.Location"), System.Drawing.Point)
        Me.PanelToolTip.Name = "PanelToolTip"
        Me.PanelToolTip.RightToLeft = CType(resources.GetObject("PanelToolTip.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.PanelToolTip.Size = CType(resources.GetObject("PanelToolTip.Size"), System.Drawing.Size)
        Me.PanelToolTip.TabIndex = CType(resources.GetObject("PanelToolTip.TabIndex"), Integer)
        Me.PanelToolTip.Text = resources.GetString("PanelToolTip.Text")
        Me.PanelToolTip.Visible = CType(resources.GetObject("PanelToolTip.Visible"), Boolean)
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
        'butOpenSound
        '
        Me.butOpenSound.AccessibleDescription = CType(resources.GetObject("butOpenSound.AccessibleDescription"), String)
        Me.butOpenSound.AccessibleName = CType(resources.GetObject("butOpenSound.AccessibleName"), String)
        Me.butOpenSound.Anchor = CType(resources.GetObject("butOpenSound.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.butOpenSound.BackgroundImage = CType(resources.GetObject("butOpenSound.BackgroundImage"), System.Drawing.Image)
        Me.butOpenSound.Dock = CType(resources.GetObject("butOpenSound.Dock"), System.Windows.Forms.DockStyle)
        Me.butOpenSound.Enabled = CType(resources.GetObject("butOpenSound.Enabled"), Boolean)
        Me.butOpenSound.FlatStyle = CType(resources.GetObject("butOpenSound.FlatStyle"), System.Windows.Forms.FlatStyle)
        Me.butOpenSound.Font = CType(resources.GetObject("butOpenSound.Font"), System.Drawing.Font)
        Me.butOpenSound.Image = CType(resources.GetObject("butOpenSound.Image"), System.Drawing.Bitmap)
        Me.butOpenSound.ImageAlign = CType(resources.GetObject("butOpenSound.ImageAlign"), System.Drawing.ContentAlignment)
        Me.butOpenSound.ImageIndex = CType(resources.GetObject("butOpenSound.ImageIndex"), Integer)
        Me.butOpenSound.ImageList = Me.ImageUtilList
        Me.butOpenSound.ImeMode = CType(resources.GetObject("butOpenSound.ImeMode"), System.Windows.Forms.ImeMode)
        Me.butOpenSound.Location = CType(resources.GetObject("butOpenSound.Location"), System.Drawing.Point)
        Me.butOpenSound.Name = "butOpenSound"
        Me.butOpenSound.RightToLeft = CType(resources.GetObject("butOpenSound.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.butOpenSound.Size = CType(resources.GetObject("butOpenSound.Size"), System.Drawing.Size)
        Me.butOpenSound.TabIndex = CType(resources.GetObject("butOpenSound.TabIndex"), Integer)
        Me.butOpenSound.Text = resources.GetString("butOpenSound.Text")
        Me.butOpenSound.TextAlign = CType(resources.GetObject("butOpenSound.TextAlign"), System.Drawing.ContentAlignment)
        Me.butOpenSound.Visible = CType(resources.GetObject("butOpenSound.Visible"), Boolean)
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
        'butColor
        '
        Me.butColor.AccessibleDescription = CType(resources.GetObject("butColor.AccessibleDescription"), String)
        Me.butColor.AccessibleName = CType(resources.GetObject("butColor.AccessibleName"), String)
        Me.butColor.Anchor = CType(resources.GetObject("butColor.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.butColor.BackgroundImage = CType(resources.GetObject("butColor.BackgroundImage"), System.Drawing.Image)
        Me.butColor.Dock = CType(resources.GetObject("butColor.Dock"), System.Windows.Forms.DockStyle)
        Me.butColor.Enabled = CType(resources.GetObject("butColor.Enabled"), Boolean)
        Me.butColor.FlatStyle = CType(resources.GetObject("butColor.FlatStyle"), System.Windows.Forms.FlatStyle)
        Me.butColor.Font = CType(resources.GetObject("butColor.Font"), System.Drawing.Font)
        Me.butColor.Image = CType(resources.GetObject("butColor.Image"), System.Drawing.Bitmap)
        Me.butColor.ImageAlign = CType(resources.GetObject("butColor.ImageAlign"), System.Drawing.ContentAlignment)
        Me.butColor.ImageIndex = CType(resources.GetObject("butColor.ImageIndex"), Integer)
        Me.butColor.ImageList = Me.ImageUtilList
        Me.butColor.ImeMode = CType(resources.GetObject("butColor.ImeMode"), System.Windows.Forms.ImeMode)
        Me.butColor.Location = CType(resources.GetObject("butColor.Location"), System.Drawing.Point)
        Me.butColor.Name = "butColor"
        Me.butColor.RightToLeft = CType(resources.GetObject("butColor.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.butColor.Size = CType(resources.GetObject("butColor.Size"), System.Drawing.Size)
        Me.butColor.TabIndex = CType(resources.GetObject("butColor.TabIndex"), Integer)
        Me.butColor.Text = resources.GetString("butColor.Text")
        Me.butColor.TextAlign = CType(resources.GetObject("butColor.TextAlign"), System.Drawing.ContentAlignment)
        Me.butColor.Visible = CType(resources.GetObject("butColor.Visible"), Boolean)
        '
        'butFont
        '
        Me.butFont.AccessibleDescription = CType(resources.GetObject("butFont.AccessibleDescription"), String)
        Me.butFont.AccessibleName = CType(resources.GetObject("butFont.AccessibleName"), String)
        Me.butFont.Anchor = CType(resources.GetObject("butFont.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.butFont.BackgroundImage = CType(resources.GetObject("butFont.BackgroundImage"), System.Drawing.Image)
        Me.butFont.Dock = CType(resources.GetObject("butFont.Dock"), System.Windows.Forms.DockStyle)
        Me.butFont.Enabled = CType(resources.GetObject("butFont.Enabled"), Boolean)
        Me.butFont.FlatStyle = CType(resources.GetObject("butFont.FlatStyle"), System.Windows.Forms.FlatStyle)
        Me.butFont.Font = CType(resources.GetObject("butFont.Font"), System.Drawing.Font)
        Me.butFont.ForeColor = System.Drawing.SystemColors.ControlText
        Me.butFont.Image = CType(resources.GetObject("butFont.Image"), System.Drawing.Bitmap)
        Me.butFont.ImageAlign = CType(resources.GetObject("butFont.ImageAlign"), System.Drawing.ContentAlignment)
        Me.butFont.ImageIndex = CType(resources.GetObject("butFont.ImageIndex"), Integer)
        Me.butFont.ImageList = Me.ImageUtilList
        Me.butFont.ImeMode = CType(resources.GetObject("butFont.ImeMode"), System.Windows.Forms.ImeMode)
        Me.butFont.Location = CType(resources.GetObject("butFont.Location"), System.Drawing.Point)
        Me.butFont.Name = "butFont"
        Me.butFont.RightToLeft = CType(resources.GetObject("butFont.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.butFont.Size = CType(resources.GetObject("butFont.Size"), System.Drawing.Size)
        Me.butFont.TabIndex = CType(resources.GetObject("butFont.TabIndex"), Integer)
        Me.butFont.Text = resources.GetString("butFont.Text")
        Me.butFont.TextAlign = CType(resources.GetObject("butFont.TextAlign"), System.Drawing.ContentAlignment)
        Me.butFont.Visible = CType(resources.GetObject("butFont.Visible"), Boolean)
        '
        'txtToolTip
        '
        Me.txtToolTip.AccessibleDescription = CType(resources.GetObject("txtToolTip.AccessibleDescription"), String)
        Me.txtToolTip.AccessibleName = CType(resources.GetObject("txtToolTip.AccessibleName"), String)
        Me.txtToolTip.Anchor = CType(resources.GetObject("txtToolTip.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.txtToolTip.AutoSize = CType(resources.GetObject("txtToolTip.AutoSize"), Boolean)
        Me.txtToolTip.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(225, Byte), Integer))
        Me.txtToolTip.BackgroundImage = CType(resources.GetObject("txtToolTip.BackgroundImage"), System.Drawing.Image)
        Me.txtToolTip.Dock = CType(resources.GetObject("txtToolTip.Dock"), System.Windows.Forms.DockStyle)
        Me.txtToolTip.Enabled = CType(resources.GetObject("txtToolTip.Enabled"), Boolean)
        Me.txtToolTip.Font = CType(resources.GetObject("txtToolTip.Font"), System.Drawing.Font)
        Me.txtToolTip.ImeMode = CType(resources.GetObject("txtToolTip.ImeMode"), System.Windows.Forms.ImeMode)
        Me.txtToolTip.Location = CType(resources.GetObject("txtToolTip.Location"), System.Drawing.Point)
        Me.txtToolTip.MaxLength = CType(resources.GetObject("txtToolTip.MaxLength"), Integer)
        Me.txtToolTip.Multiline = CType(resources.GetObject("txtToolTip.Multiline"), Boolean)
        Me.txtToolTip.Name = "txtToolTip"
        Me.txtToolTip.PasswordChar = CType(resources.GetObject("txtToolTip.PasswordChar"), Char)
        Me.txtToolTip.RightToLeft = CType(resources.GetObject("txtToolTip.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.txtToolTip.ScrollBars = CType(resources.GetObject("txtToolTip.ScrollBars"), System.Windows.Forms.ScrollBars)
        Me.txtToolTip.Size = CType(resources.GetObject("txtToolTip.Size"), System.Drawing.Size)
        Me.txtToolTip.TabIndex = CType(resources.GetObject("txtToolTip.TabIndex"), Integer)
        Me.txtToolTip.Text = resources.GetString("txtToolTip.Text")
        Me.txtToolTip.TextAlign = CType(resources.GetObject("txtToolTip.TextAlign"), System.Windows.Forms.HorizontalAlignment)
        Me.txtToolTip.Visible = CType(resources.GetObject("txtToolTip.Visible"), Boolean)
        Me.txtToolTip.WordWrap = CType(resources.GetObject("txtToolTip.WordWrap"), Boolean)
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
        'PanelRollOver
        '
        Me.PanelRollOver.AccessibleDescription = CType(resources.GetObject("PanelRollOver.AccessibleDescription"), String)
        Me.PanelRollOver.AccessibleName = CType(resources.GetObject("PanelRollOver.AccessibleName"), String)
        Me.PanelRollOver.Anchor = CType(resources.GetObject("PanelRollOver.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.PanelRollOver.AutoScroll = CType(resources.GetObject("PanelRollOver.AutoScroll"), Boolean)
        Me.PanelRollOver.AutoScrollMargin = CType(resources.GetObject("PanelRollOver.AutoScrollMargin"), System.Drawing.Size)
        Me.PanelRollOver.AutoScrollMinSize = CType(resources.GetObject("PanelRollOver.AutoScrollMinSize"), System.Drawing.Size)
        Me.PanelRollOver.BackgroundImage = CType(resources.GetObject("PanelRollOver.BackgroundImage"), System.Drawing.Image)
        Me.PanelRollOver.Controls.AddRange(New System.Windows.Forms.Control() {Me.lbRollOver, Me.lblTitreRollOVer})
        Me.PanelRollOver.Dock = CType(resources.GetObject("PanelRollOver.Dock"), System.Windows.Forms.DockStyle)
        Me.PanelRollOver.Enabled = CType(resources.GetObject("PanelRollOver.Enabled"), Boolean)
        Me.PanelRollOver.Font = CType(resources.GetObject("PanelRollOver.Font"), System.Drawing.Font)
        Me.PanelRollOver.ImeMode = CType(resources.GetObject("PanelRollOver.ImeMode"), System.Windows.Forms.ImeMode)
        Me.PanelRollOver.Location = CType(resources.GetObject("PanelRollOver.Location"), System.Drawing.Point)
        Me.PanelRollOver.Name = "PanelRollOver"
        Me.PanelRollOver.RightToLeft = CType(resources.GetObject("PanelRollOver.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.PanelRollOver.Size = CType(resources.GetObject("PanelRollOver.Size"), System.Drawing.Size)
        Me.PanelRollOver.TabIndex = CType(resources.GetObject("PanelRollOver.TabIndex"), Integer)
        Me.PanelRollOver.Text = resources.GetString("PanelRollOver.Text")
        Me.PanelRollOver.Visible = CType(resources.GetObject("PanelRollOver.Visible"), Boolean)
        '
        'lbRollOver
        '
        Me.lbRollOver.AccessibleDescription = CType(resources.GetObject("lbRollOver.AccessibleDescription"), String)
        Me.lbRollOver.AccessibleName = CType(resources.GetObject("lbRollOver.AccessibleName"), String)
        Me.lbRollOver.Anchor = CType(resources.GetObject("lbRollOver.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.lbRollOver.BackgroundImage = CType(resources.GetObject("lbRollOver.BackgroundImage"), System.Drawing.Image)
        Me.lbRollOver.CheckOnClick = True
        Me.lbRollOver.ColumnWidth = CType(resources.GetObject("lbRollOver.ColumnWidth"), Integer)
        Me.lbRollOver.Dock = CType(resources.GetObject("lbRollOver.Dock"), System.Windows.Forms.DockStyle)
        Me.lbRollOver.DrawMode = System.Windows.Forms.DrawMode.OwnerDrawFixed
        Me.lbRollOver.Enabled = CType(resources.GetObject("lbRollOver.Enabled"), Boolean)
        Me.lbRollOver.Font = CType(resources.GetObject("lbRollOver.Font"), System.Drawing.Font)
        Me.lbRollOver.HorizontalExtent = CType(resources.GetObject("lbRollOver.HorizontalExtent"), Integer)
        Me.lbRollOver.HorizontalScrollbar = CType(resources.GetObject("lbRollOver.HorizontalScrollbar"), Boolean)
        Me.lbRollOver.ImeMode = CType(resources.GetObject("lbRollOver.ImeMode"), System.Windows.Forms.ImeMode)
        Me.lbRollOver.IntegralHeight = CType(resources.GetObject("lbRollOver.IntegralHeight"), Boolean)
        Me.lbRollOver.ItemHeight = CType(resources.GetObject("lbRollOver.ItemHeight"), Integer)
        Me.lbRollOver.Location = CType(resources.GetObject("lbRollOver.Location"), System.Drawing.Point)
        Me.lbRollOver.Name = "lbRollOver"
        Me.lbRollOver.RightToLeft = CType(resources.GetObject("lbRollOver.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.lbRollOver.ScrollAlwaysVisible = CType(resources.GetObject("lbRollOver.ScrollAlwaysVisible"), Boolean)
        Me.lbRollOver.Size = CType(resources.GetObject("lbRollOver.Size"), System.Drawing.Size)
        Me.lbRollOver.TabIndex = CType(resources.GetObject("lbRollOver.TabIndex"), Integer)
        Me.lbRollOver.Visible = CType(resources.GetObject("lbRollOver.Visible"), Boolean)
        '
        'lblTitreRollOVer
        '
        Me.lblTitreRollOVer.AccessibleDescription = CType(resources.GetObject("lblTitreRollOVer.AccessibleDescription"), String)
        Me.lblTitreRollOVer.AccessibleName = CType(resources.GetObject("lblTitreRollOVer.AccessibleName"), String)
        Me.lblTitreRollOVer.Anchor = CType(resources.GetObject("lblTitreRollOVer.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.lblTitreRollOVer.AutoSize = CType(resources.GetObject("lblTitreRollOVer.AutoSize"), Boolean)
        Me.lblTitreRollOVer.Dock = CType(resources.GetObject("lblTitreRollOVer.Dock"), System.Windows.Forms.DockStyle)
        Me.lblTitreRollOVer.Enabled = CType(resources.GetObject("lblTitreRollOVer.Enabled"), Boolean)
        Me.lblTitreRollOVer.Font = CType(resources.GetObject("lblTitreRollOVer.Font"), System.Drawing.Font)
        Me.lblTitreRollOVer.Image = CType(resources.GetObject("lblTitreRollOVer.Image"), System.Drawing.Image)
        Me.lblTitreRollOVer.ImageAlign = CType(resources.GetObject("lblTitreRollOVer.ImageAlign"), System.Drawing.ContentAlignment)
        Me.lblTitreRollOVer.ImageIndex = CType(resources.GetObject("lblTitreRollOVer.ImageIndex"), Integer)
        Me.lblTitreRollOVer.ImeMode = CType(resources.GetObject("lblTitreRollOVer.ImeMode"), System.Windows.Forms.ImeMode)
        Me.lblTitreRollOVer.Location = CType(resources.GetObject("lblTitreRollOVer.Location"), System.Drawing.Point)
        Me.lblTitreRollOVer.Name = "lblTitreRollOVer"
        Me.lblTitreRollOVer.RightToLeft = CType(resources.GetObject("lblTitreRollOVer.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.lblTitreRollOVer.Size = CType(resources.GetObject("lblTitreRollOVer.Size"), System.Drawing.Size)
        Me.lblTitreRollOVer.TabIndex = CType(resources.GetObject("lblTitreRollOVer.TabIndex"), Integer)
        Me.lblTitreRollOVer.Text = resources.GetString("lblTitreRollOVer.Text")
        Me.lblTitreRollOVer.TextAlign = CType(resources.GetObject("lblTitreRollOVer.TextAlign"), System.Drawing.ContentAlignment)
        Me.lblTitreRollOVer.Visible = CType(resources.GetObject("lblTitreRollOVer.Visible"), Boolean)
        '
        'TabControl1
        '
        Me.TabControl1.AccessibleDescription = CType(resources.GetObject("TabControl1.AccessibleDescription"), String)
        Me.TabControl1.AccessibleName = CType(resources.GetObject("TabControl1.AccessibleName"), String)
        Me.TabControl1.Alignment = CType(resources.GetObject("TabControl1.Alignment"), System.Windows.Forms.TabAlignment)
        Me.TabControl1.Anchor = CType(resources.GetObject("TabControl1.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.TabControl1.Appearance = CType(resources.GetObject("TabControl1.Appearance"), System.Windows.Forms.TabAppearance)
        Me.TabControl1.BackgroundImage = CType(resources.GetObject("TabControl1.BackgroundImage"), System.Drawing.Image)
        Me.TabControl1.Controls.AddRange(New System.Windows.Forms.Control() {Me.TabPageRollOver, Me.TabPageEventAction})
        Me.TabControl1.Dock = CType(resources.GetObject("TabControl1.Dock"), System.Windows.Forms.DockStyle)
        Me.TabControl1.Enabled = CType(resources.GetObject("TabControl1.Enabled"), Boolean)
        Me.TabControl1.Font = CType(resources.GetObject("TabControl1.Font"), System.Drawing.Font)
        Me.TabControl1.ImeMode = CType(resources.GetObject("TabControl1.ImeMode"), System.Windows.Forms.ImeMode)
        Me.TabControl1.ItemSize = CType(resources.GetObject("TabControl1.ItemSize"), System.Drawing.Size)
        Me.TabControl1.Location = CType(resources.GetObject("TabControl1.Location"), System.Drawing.Point)
        Me.TabControl1.Name = "TabControl1"
        Me.TabControl1.Padding = CType(resources.GetObject("TabControl1.Padding"), System.Drawing.Point)
        Me.TabControl1.RightToLeft = CType(resources.GetObject("TabControl1.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.TabControl1.SelectedIndex = 0
        Me.TabControl1.ShowToolTips = CType(resources.GetObject("TabControl1.ShowToolTips"), Boolean)
        Me.TabControl1.Size = CType(resources.GetObject("TabControl1.Size"), System.Drawing.Size)
        Me.TabControl1.TabIndex = CType(resources.GetObject("TabControl1.TabIndex"), Integer)
        Me.TabControl1.Text = resources.GetString("TabControl1.Text")
        Me.TabControl1.Visible = CType(resources.GetObject("TabControl1.Visible"), Boolean)
        '
        'TabPageRollOver
        '
        Me.TabPageRollOver.AccessibleDescription = CType(resources.GetObject("TabPageRollOver.AccessibleDescription"), String)
        Me.TabPageRollOver.AccessibleName = CType(resources.GetObject("TabPageRollOver.AccessibleName"), String)
        Me.TabPageRollOver.Anchor = CType(resources.GetObject("TabPageRollOver.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.TabPageRollOver.AutoScroll = CType(resources.GetObject("TabPageRollOver.AutoScroll"), Boolean)
        Me.TabPageRollOver.AutoScrollMargin = CType(resources.GetObject("TabPageRollOver.AutoScrollMargin"), System.Drawing.Size)
        Me.TabPageRollOver.AutoScrollMinSize = CType(resources.GetObject("TabPageRollOver.AutoScrollMinSize"), System.Drawing.Size)
        Me.TabPageRollOver.BackgroundImage = CType(resources.GetObject("TabPageRollOver.BackgroundImage"), System.Drawing.Image)
        Me.TabPageRollOver.Controls.AddRange(New System.Windows.Forms.Control() {Me.PanelRollOver})
        Me.TabPageRollOver.Dock = CType(resources.GetObject("TabPageRollOver.Dock"), System.Windows.Forms.DockStyle)
        Me.TabPageRollOver.Enabled = CType(resources.GetObject("TabPageRollOver.Enabled"), Boolean)
        Me.TabPageRollOver.Font = CType(resources.GetObject("TabPageRollOver.Font"), System.Drawing.Font)
        Me.TabPageRollOver.ImageIndex = CType(resources.GetObject("TabPageRollOver.ImageIndex"), Integer)
        Me.TabPageRollOver.ImeMode = CType(resources.GetObject("TabPageRollOver.ImeMode"), System.Windows.Forms.ImeMode)
        Me.TabPageRollOver.Location = CType(resources.GetObject("TabPageRollOver.Location"), System.Drawing.Point)
        Me.TabPageRollOver.Name = "TabPageRollOver"
        Me.TabPageRollOver.RightToLeft = CType(resources.GetObject("TabPageRollOver.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.TabPageRollOver.Size = CType(resources.GetObject("TabPageRollOver.Size"), System.Drawing.Size)
        Me.TabPageRollOver.TabIndex = CType(resources.GetObject("TabPageRollOver.TabIndex"), Integer)
        Me.TabPageRollOver.Text = resources.GetString("TabPageRollOver.Text")
        Me.TabPageRollOver.ToolTipText = resources.GetString("TabPageRollOver.ToolTipText")
        Me.TabPageRollOver.Visible = CType(resources.GetObject("TabPageRollOver.Visible"), Boolean)
        '
        'TabPageEventAction
        '
        Me.TabPageEventAction.AccessibleDescription = CType(resources.GetObject("TabPageEventAction.AccessibleDescription"), String)
        Me.TabPageEventAction.AccessibleName = CType(resources.GetObject("TabPageEventAction.AccessibleName"), String)
        Me.TabPageEventAction.Anchor = CType(resources.GetObject("TabPageEventAction.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.TabPageEventAction.AutoScroll = CType(resources.GetObject("TabPageEventAction.AutoScroll"), Boolean)
        Me.TabPageEventAction.AutoScrollMargin = CType(resources.GetObject("TabPageEventAction.AutoScrollMargin"), System.Drawing.Size)
        Me.TabPageEventAction.AutoScrollMinSize = CType(resources.GetObject("TabPageEventAction.AutoScrollMinSize"), System.Drawing.Size)
        Me.TabPageEventAction.BackgroundImage = CType(resources.GetObject("TabPageEventAction.BackgroundImage"), System.Drawing.Image)
        Me.TabPageEventAction.Controls.AddRange(New System.Windows.Forms.Control() {Me.PanelEventAction})
        Me.TabPageEventAction.Dock = CType(resources.GetObject("TabPageEventAction.Dock"), System.Windows.Forms.DockStyle)
        Me.TabPageEventAction.Enabled = CType(resources.GetObject("TabPageEventAction.Enabled"), Boolean)
        Me.TabPageEventAction.Font = CType(resources.GetObject("TabPageEventAction.Font"), System.Drawing.Font)
        Me.TabPageEventAction.ImageIndex = CType(resources.GetObject("TabPageEventAction.ImageIndex"), Integer)
        Me.TabPageEventAction.ImeMode = CType(resources.GetObject("TabPageEventAction.ImeMode"), System.Windows.Forms.ImeMode)
        Me.TabPageEventAction.Location = CType(resources.GetObject("TabPageEventAction.Location"), System.Drawing.Point)
        Me.TabPageEventAction.Name = "TabPageEventAction"
        Me.TabPageEventAction.RightToLeft = CType(resources.GetObject("TabPageEventAction.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.TabPageEventAction.Size = CType(resources.GetObject("TabPageEventAction.Size"), System.Drawing.Size)
        Me.TabPageEventAction.TabIndex = CType(resources.GetObject("TabPageEventAction.TabIndex"), Integer)
        Me.TabPageEventAction.Text = resources.GetString("TabPageEventAction.Text")
        Me.TabPageEventAction.ToolTipText = resources.GetString("TabPageEventAction.ToolTipText")
        Me.TabPageEventAction.Visible = CType(resources.GetObject("TabPageEventAction.Visible"), Boolean)
        '
        'Label7
        '
        Me.Label7.AccessibleDescription = CType(resources.GetObject("Label7.AccessibleDescription"), String)
        Me.Label7.AccessibleName = CType(resources.GetObject("Label7.AccessibleName"), String)
        Me.Label7.Anchor = CType(resources.GetObject("Label7.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.Label7.AutoSize = CType(resources.GetObject("Label7.AutoSize"), Boolean)
        Me.Label7.Dock = CType(resources.GetObject("Label7.Dock"), System.Windows.Forms.DockStyle)
        Me.Label7.Enabled = CType(resources.GetObject("Label7.Enabled"), Boolean)
        Me.Label7.Font = CType(resources.GetObject("Label7.Font"), System.Drawing.Font)
        Me.Label7.Image = CType(resources.GetObject("Label7.Image"), System.Drawing.Image)
        Me.Label7.ImageAlign = CType(resources.GetObject("Label7.ImageAlign"), System.Drawing.ContentAlignment)
        Me.Label7.ImageIndex = CType(resources.GetObject("Label7.ImageIndex"), Integer)
        Me.Label7.ImeMode = CType(resources.GetObject("Label7.ImeMode"), System.Windows.Forms.ImeMode)
        Me.Label7.Location = CType(resources.GetObject("Label7.Location"), System.Drawing.Point)
        Me.Label7.Name = "Label7"
        Me.Label7.RightToLeft = CType(resources.GetObject("Label7.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.Label7.Size = CType(resources.GetObject("Label7.Size"), System.Drawing.Size)
        Me.Label7.TabIndex = CType(resources.GetObject("Label7.TabIndex"), Integer)
        Me.Label7.Text = resources.GetString("Label7.Text")
        Me.Label7.TextAlign = CType(resources.GetObject("Label7.TextAlign"), System.Drawing.ContentAlignment)
        Me.Label7.Visible = CType(resources.GetObject("Label7.Visible"), Boolean)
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
        'LMTabAction
        '
        Me.AccessibleDescription = CType(resources.GetObject("$this.AccessibleDescription"), String)
        Me.AccessibleName = CType(resources.GetObject("$this.AccessibleName"), String)
        Me.Anchor = CType(resources.GetObject("$this.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.AutoScroll = CType(resources.GetObject("$this.AutoScroll"), Boolean)
        Me.AutoScrollMargin = CType(resources.GetObject("$this.AutoScrollMargin"), System.Drawing.Size)
        Me.AutoScrollMinSize = CType(resources.GetObject("$this.AutoScrollMinSize"), System.Drawing.Size)
        Me.BackgroundImage = CType(resources.GetObject("$this.BackgroundImage"), System.Drawing.Image)
        Me.Controls.AddRange(New System.Windows.Forms.Control() {Me.Label7, Me.Label42, Me.LmShadowLine1, Me.TabControl1, Me.PanelToolTip, Me.LmShadowLine2})
        Me.Dock = CType(resources.GetObject("$this.Dock"), System.Windows.Forms.DockStyle)
        Me.Enabled = CType(resources.GetObject("$this.Enabled"), Boolean)
        Me.Font = CType(resources.GetObject("$this.Font"), System.Drawing.Font)
        Me.ImeMode = CType(resources.GetObject("$this.ImeMode"), System.Windows.Forms.ImeMode)
        Me.Location = CType(resources.GetObject("$this.Location"), System.Drawing.Point)
        Me.Name = "LMTabAction"
        Me.RightToLeft = CType(resources.GetObject("$this.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.Size = CType(resources.GetObject("$this.Size"), System.Drawing.Size)
        Me.TabIndex = CType(resources.GetObject("$this.TabIndex"), Integer)
        Me.Visible = CType(resources.GetObject("$this.Visible"), Boolean)
        Me.PanelEventAction.ResumeLayout(False)
        Me.PanelToolTip.ResumeLayout(False)
        Me.PanelRollOver.ResumeLayout(False)
        Me.TabControl1.ResumeLayout(False)
        Me.TabPageRollOver.ResumeLayout(False)
        Me.TabPageEventAction.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub

End Class
