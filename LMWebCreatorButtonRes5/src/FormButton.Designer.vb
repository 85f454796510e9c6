Partial Class FormButton
    Inherits System.Windows.Forms.Form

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
        Me.TabControlGlobal = New System.Windows.Forms.TabControl()
        Me.TabBouton = New System.Windows.Forms.TabPage()
        Me.TabGeneral = New System.Windows.Forms.TabPage()
        Me.TabAction = New System.Windows.Forms.TabPage()
        Me.TabLink = New System.Windows.Forms.TabPage()
        Me.Panel1 = New System.Windows.Forms.Panel()
        Me.Label35 = New System.Windows.Forms.Label()
        Me.radInvisible = New System.Windows.Forms.RadioButton()
        Me.rad2D = New System.Windows.Forms.RadioButton()
        Me.rad3D = New System.Windows.Forms.RadioButton()
        Me.radImage = New System.Windows.Forms.RadioButton()
        Me.Panel2D = New System.Windows.Forms.Panel()
        Me.Label16 = New System.Windows.Forms.Label()
        Me.butColFond = New System.Windows.Forms.Button()
        Me.chkTransFond = New System.Windows.Forms.CheckBox()
        Me.Label17 = New System.Windows.Forms.Label()
        Me.butColBordure = New System.Windows.Forms.Button()
        Me.chkTransBordure = New System.Windows.Forms.CheckBox()
        Me.Label22 = New System.Windows.Forms.Label()
        Me.txtEpaisseur = New System.Windows.Forms.TextBox()
        Me.Panel3D = New System.Windows.Forms.Panel()
        Me.chk2state3d = New System.Windows.Forms.CheckBox()
        Me.chkDownPos3d = New System.Windows.Forms.CheckBox()
        Me.PanelBitmap = New System.Windows.Forms.Panel()
        Me.Label45 = New System.Windows.Forms.Label()
        Me.txtFNup = New LMUtilRes5.LMPathBox()
        Me.butFNSelUp = New System.Windows.Forms.Button()
        Me.butDelUp = New System.Windows.Forms.Button()
        Me.Label46 = New System.Windows.Forms.Label()
        Me.txtFNdown = New LMUtilRes5.LMPathBox()
        Me.butFNSelDown = New System.Windows.Forms.Button()
        Me.butDelDown = New System.Windows.Forms.Button()
        Me.Label47 = New System.Windows.Forms.Label()
        Me.txtFNover = New LMUtilRes5.LMPathBox()
        Me.butFNSelOver = New System.Windows.Forms.Button()
        Me.butDelOver = New System.Windows.Forms.Button()
        Me.Label48 = New System.Windows.Forms.Label()
        Me.txtFNmask = New LMUtilRes5.LMPathBox()
        Me.butFNSelMask = New System.Windows.Forms.Button()
        Me.butDelMask = New System.Windows.Forms.Button()
        Me.btnSelFromLib = New System.Windows.Forms.Button()
        Me.butConfigure = New System.Windows.Forms.Button()
        Me.chk2stateBitmap = New System.Windows.Forms.CheckBox()
        Me.chkDownPosBitmap = New System.Windows.Forms.CheckBox()
        Me.Label21 = New System.Windows.Forms.Label()
        Me.Panel2 = New System.Windows.Forms.Panel()
        Me.TabControlLabel = New System.Windows.Forms.TabControl()
        Me.TabLabelUp = New System.Windows.Forms.TabPage()
        Me.TabLabelDown = New System.Windows.Forms.TabPage()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.txtButTextRaised = New System.Windows.Forms.TextBox()
        Me.ButLabelRaisedFont = New System.Windows.Forms.Button()
        Me.Label19 = New System.Windows.Forms.Label()
        Me.radEngravedRaised = New System.Windows.Forms.RadioButton()
        Me.radNoneRaised = New System.Windows.Forms.RadioButton()
        Me.radEmbossedRaised = New System.Windows.Forms.RadioButton()
        Me.Label18 = New System.Windows.Forms.Label()
        Me.LmTextPosRaised = New LMUtilRes5.LMTextPos()
        Me.CheckUseRaiseText = New System.Windows.Forms.CheckBox()
        Me.panTxtRaisedText = New System.Windows.Forms.Panel()
        Me.Label36 = New System.Windows.Forms.Label()
        Me.txtButTextPressed = New System.Windows.Forms.TextBox()
        Me.CheckUseRaiseSetting = New System.Windows.Forms.CheckBox()
        Me.panTxtRaisedSetting = New System.Windows.Forms.Panel()
        Me.ButLabelPressedFont = New System.Windows.Forms.Button()
        Me.Label28 = New System.Windows.Forms.Label()
        Me.radEngravedPressed = New System.Windows.Forms.RadioButton()
        Me.radNonePressed = New System.Windows.Forms.RadioButton()
        Me.radEmbossedPressed = New System.Windows.Forms.RadioButton()
        Me.Label30 = New System.Windows.Forms.Label()
        Me.LmTextPosPressed = New LMUtilRes5.LMTextPos()
        Me.Label31 = New System.Windows.Forms.Label()
        Me.txtLeftPressed = New System.Windows.Forms.TextBox()
        Me.Label32 = New System.Windows.Forms.Label()
        Me.txtTopPressed = New System.Windows.Forms.TextBox()
        Me.lmObjTabGeneral = New LMWebCreatorKernelRes5.LMTabGeneral()
        Me.LmTabAction = New LMWebCreatorKernelRes5.LMTabAction()
        Me.TabControlLink = New System.Windows.Forms.TabControl()
        Me.TabLink0 = New System.Windows.Forms.TabPage()
        Me.TabLink1 = New System.Windows.Forms.TabPage()
        Me.lmTabBranchPressed = New LMWebCreatorKernelRes5.LMTabBranch()
        Me.chkShowPressed = New System.Windows.Forms.CheckBox()
        Me.lmTabBranchRaised = New LMWebCreatorKernelRes5.LMTabBranch()
        Me.ButHelp = New System.Windows.Forms.Button()
        Me.ButOk = New System.Windows.Forms.Button()
        Me.ButCancel = New System.Windows.Forms.Button()
        Me.TabControlGlobal.SuspendLayout()
        Me.TabBouton.SuspendLayout()
        Me.TabGeneral.SuspendLayout()
        Me.TabAction.SuspendLayout()
        Me.TabLink.SuspendLayout()
        Me.Panel1.SuspendLayout()
        Me.Panel2D.SuspendLayout()
        Me.Panel3D.SuspendLayout()
        Me.PanelBitmap.SuspendLayout()
        Me.Panel2.SuspendLayout()
        Me.TabControlLabel.SuspendLayout()
        Me.TabLabelUp.SuspendLayout()
        Me.TabLabelDown.SuspendLayout()
        Me.panTxtRaisedText.SuspendLayout()
        Me.panTxtRaisedSetting.SuspendLayout()
        Me.TabControlLink.SuspendLayout()
        Me.TabLink0.SuspendLayout()
        Me.TabLink1.SuspendLayout()
        Me.SuspendLayout()
        '
        'TabControlGlobal
        '
        Me.TabControlGlobal.Controls.Add(Me.TabBouton)
        Me.TabControlGlobal.Controls.Add(Me.TabGeneral)
        Me.TabControlGlobal.Controls.Add(Me.TabAction)
        Me.TabControlGlobal.Controls.Add(Me.TabLink)
        Me.TabControlGlobal.Location = New System.Drawing.Point(8, 8)
        Me.TabControlGlobal.Name = "TabControlGlobal"
        Me.TabControlGlobal.Size = New System.Drawing.Size(484, 480)
        Me.TabControlGlobal.TabIndex = 0
        '
        'TabBouton
        '
        Me.TabBouton.Controls.Add(Me.Panel1)
        Me.TabBouton.Controls.Add(Me.Panel2D)
        Me.TabBouton.Controls.Add(Me.Panel3D)
        Me.TabBouton.Controls.Add(Me.PanelBitmap)
        Me.TabBouton.Controls.Add(Me.Label21)
        Me.TabBouton.Controls.Add(Me.Panel2)
        Me.TabBouton.Controls.Add(Me.TabControlLabel)
        Me.TabBouton.Name = "TabBouton"
        Me.TabBouton.TabIndex = 0
        Me.TabBouton.Text = "Button"
        '
        'TabGeneral
        '
        Me.TabGeneral.Controls.Add(Me.lmObjTabGeneral)
        Me.TabGeneral.Name = "TabGeneral"
        Me.TabGeneral.TabIndex = 1
        Me.TabGeneral.Text = "General"
        '
        'TabAction
        '
        Me.TabAction.Controls.Add(Me.LmTabAction)
        Me.TabAction.Name = "TabAction"
        Me.TabAction.TabIndex = 2
        Me.TabAction.Text = "Action"
        '
        'TabLink
        '
        Me.TabLink.Controls.Add(Me.TabControlLink)
        Me.TabLink.Name = "TabLink"
        Me.TabLink.TabIndex = 3
        Me.TabLink.Text = "Links"
        '
        'Panel1
        '
        Me.Panel1.Controls.Add(Me.Label35)
        Me.Panel1.Controls.Add(Me.radInvisible)
        Me.Panel1.Controls.Add(Me.rad2D)
        Me.Panel1.Controls.Add(Me.rad3D)
        Me.Panel1.Controls.Add(Me.radImage)
        Me.Panel1.Location = New System.Drawing.Point(4, 4)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(468, 28)
        Me.Panel1.TabIndex = 0
        '
        'Label35
        '
        Me.Label35.Location = New System.Drawing.Point(4, 6)
        Me.Label35.Name = "Label35"
        Me.Label35.Size = New System.Drawing.Size(54, 17)
        Me.Label35.TabIndex = 0
        Me.Label35.Text = "Style:"
        '
        'radInvisible
        '
        Me.radInvisible.Location = New System.Drawing.Point(60, 4)
        Me.radInvisible.Name = "radInvisible"
        Me.radInvisible.Size = New System.Drawing.Size(96, 20)
        Me.radInvisible.TabIndex = 1
        Me.radInvisible.Text = "Invisible"
        '
        'rad2D
        '
        Me.rad2D.Location = New System.Drawing.Point(164, 4)
        Me.rad2D.Name = "rad2D"
        Me.rad2D.Size = New System.Drawing.Size(40, 20)
        Me.rad2D.TabIndex = 2
        Me.rad2D.Text = "2D"
        '
        'rad3D
        '
        Me.rad3D.Location = New System.Drawing.Point(224, 4)
        Me.rad3D.Name = "rad3D"
        Me.rad3D.Size = New System.Drawing.Size(40, 20)
        Me.rad3D.TabIndex = 3
        Me.rad3D.Text = "3D"
        '
        'radImage
        '
        Me.radImage.Location = New System.Drawing.Point(284, 4)
        Me.radImage.Name = "radImage"
        Me.radImage.Size = New System.Drawing.Size(72, 20)
        Me.radImage.TabIndex = 4
        Me.radImage.Text = "Bitmap"
        '
        'Panel2D
        '
        Me.Panel2D.Controls.Add(Me.Label16)
        Me.Panel2D.Controls.Add(Me.butColFond)
        Me.Panel2D.Controls.Add(Me.chkTransFond)
        Me.Panel2D.Controls.Add(Me.Label17)
        Me.Panel2D.Controls.Add(Me.butColBordure)
        Me.Panel2D.Controls.Add(Me.chkTransBordure)
        Me.Panel2D.Controls.Add(Me.Label22)
        Me.Panel2D.Controls.Add(Me.txtEpaisseur)
        Me.Panel2D.Location = New System.Drawing.Point(4, 36)
        Me.Panel2D.Name = "Panel2D"
        Me.Panel2D.Size = New System.Drawing.Size(360, 200)
        Me.Panel2D.TabIndex = 1
        '
        'Label16
        '
        Me.Label16.Location = New System.Drawing.Point(4, 8)
        Me.Label16.Name = "Label16"
        Me.Label16.Size = New System.Drawing.Size(150, 17)
        Me.Label16.TabIndex = 0
        Me.Label16.Text = "Background colour:"
        '
        'butColFond
        '
        Me.butColFond.Location = New System.Drawing.Point(158, 4)
        Me.butColFond.Name = "butColFond"
        Me.butColFond.Size = New System.Drawing.Size(80, 23)
        Me.butColFond.TabIndex = 1
        Me.butColFond.Text = "Colour..."
        '
        'chkTransFond
        '
        Me.chkTransFond.Location = New System.Drawing.Point(244, 6)
        Me.chkTransFond.Name = "chkTransFond"
        Me.chkTransFond.Size = New System.Drawing.Size(112, 20)
        Me.chkTransFond.TabIndex = 2
        Me.chkTransFond.Text = "Transparent"
        '
        'Label17
        '
        Me.Label17.Location = New System.Drawing.Point(4, 38)
        Me.Label17.Name = "Label17"
        Me.Label17.Size = New System.Drawing.Size(110, 17)
        Me.Label17.TabIndex = 3
        Me.Label17.Text = "Frame colour:"
        '
        'butColBordure
        '
        Me.butColBordure.Location = New System.Drawing.Point(158, 34)
        Me.butColBordure.Name = "butColBordure"
        Me.butColBordure.Size = New System.Drawing.Size(80, 23)
        Me.butColBordure.TabIndex = 4
        Me.butColBordure.Text = "Colour..."
        '
        'chkTransBordure
        '
        Me.chkTransBordure.Location = New System.Drawing.Point(244, 36)
        Me.chkTransBordure.Name = "chkTransBordure"
        Me.chkTransBordure.Size = New System.Drawing.Size(112, 20)
        Me.chkTransBordure.TabIndex = 5
        Me.chkTransBordure.Text = "Transparent"
        '
        'Label22
        '
        Me.Label22.Location = New System.Drawing.Point(4, 68)
        Me.Label22.Name = "Label22"
        Me.Label22.Size = New System.Drawing.Size(102, 17)
        Me.Label22.TabIndex = 6
        Me.Label22.Text = "Frame width:"
        '
        'txtEpaisseur
        '
        Me.txtEpaisseur.Location = New System.Drawing.Point(158, 66)
        Me.txtEpaisseur.Name = "txtEpaisseur"
        Me.txtEpaisseur.Size = New System.Drawing.Size(40, 20)
        Me.txtEpaisseur.TabIndex = 7
        '
        'Panel3D
        '
        Me.Panel3D.Controls.Add(Me.chk2state3d)
        Me.Panel3D.Controls.Add(Me.chkDownPos3d)
        Me.Panel3D.Location = New System.Drawing.Point(4, 36)
        Me.Panel3D.Name = "Panel3D"
        Me.Panel3D.Size = New System.Drawing.Size(360, 200)
        Me.Panel3D.TabIndex = 2
        '
        'chk2state3d
        '
        Me.chk2state3d.Location = New System.Drawing.Point(4, 6)
        Me.chk2state3d.Name = "chk2state3d"
        Me.chk2state3d.Size = New System.Drawing.Size(152, 20)
        Me.chk2state3d.TabIndex = 0
        Me.chk2state3d.Text = "Two-state button"
        '
        'chkDownPos3d
        '
        Me.chkDownPos3d.Location = New System.Drawing.Point(4, 32)
        Me.chkDownPos3d.Name = "chkDownPos3d"
        Me.chkDownPos3d.Size = New System.Drawing.Size(152, 20)
        Me.chkDownPos3d.TabIndex = 1
        Me.chkDownPos3d.Text = "Pressed at start"
        '
        'PanelBitmap
        '
        Me.PanelBitmap.Controls.Add(Me.Label45)
        Me.PanelBitmap.Controls.Add(Me.txtFNup)
        Me.PanelBitmap.Controls.Add(Me.butFNSelUp)
        Me.PanelBitmap.Controls.Add(Me.butDelUp)
        Me.PanelBitmap.Controls.Add(Me.Label46)
        Me.PanelBitmap.Controls.Add(Me.txtFNdown)
        Me.PanelBitmap.Controls.Add(Me.butFNSelDown)
        Me.PanelBitmap.Controls.Add(Me.butDelDown)
        Me.PanelBitmap.Controls.Add(Me.Label47)
        Me.PanelBitmap.Controls.Add(Me.txtFNover)
        Me.PanelBitmap.Controls.Add(Me.butFNSelOver)
        Me.PanelBitmap.Controls.Add(Me.butDelOver)
        Me.PanelBitmap.Controls.Add(Me.Label48)
        Me.PanelBitmap.Controls.Add(Me.txtFNmask)
        Me.PanelBitmap.Controls.Add(Me.butFNSelMask)
        Me.PanelBitmap.Controls.Add(Me.butDelMask)
        Me.PanelBitmap.Controls.Add(Me.btnSelFromLib)
        Me.PanelBitmap.Controls.Add(Me.butConfigure)
        Me.PanelBitmap.Controls.Add(Me.chk2stateBitmap)
        Me.PanelBitmap.Controls.Add(Me.chkDownPosBitmap)
        Me.PanelBitmap.Location = New System.Drawing.Point(4, 36)
        Me.PanelBitmap.Name = "PanelBitmap"
        Me.PanelBitmap.Size = New System.Drawing.Size(360, 200)
        Me.PanelBitmap.TabIndex = 3
        '
        'Label45
        '
        Me.Label45.Location = New System.Drawing.Point(4, 8)
        Me.Label45.Name = "Label45"
        Me.Label45.Size = New System.Drawing.Size(62, 17)
        Me.Label45.TabIndex = 0
        Me.Label45.Text = "Raised:"
        '
        'txtFNup
        '
        Me.txtFNup.Location = New System.Drawing.Point(84, 5)
        Me.txtFNup.Name = "txtFNup"
        Me.txtFNup.Size = New System.Drawing.Size(148, 22)
        Me.txtFNup.TabIndex = 1
        '
        'butFNSelUp
        '
        Me.butFNSelUp.Location = New System.Drawing.Point(236, 4)
        Me.butFNSelUp.Name = "butFNSelUp"
        Me.butFNSelUp.Size = New System.Drawing.Size(56, 23)
        Me.butFNSelUp.TabIndex = 2
        Me.butFNSelUp.Text = "File..."
        '
        'butDelUp
        '
        Me.butDelUp.Enabled = False
        Me.butDelUp.Location = New System.Drawing.Point(296, 4)
        Me.butDelUp.Name = "butDelUp"
        Me.butDelUp.Size = New System.Drawing.Size(60, 23)
        Me.butDelUp.TabIndex = 3
        Me.butDelUp.Text = "Delete"
        '
        'Label46
        '
        Me.Label46.Location = New System.Drawing.Point(4, 36)
        Me.Label46.Name = "Label46"
        Me.Label46.Size = New System.Drawing.Size(70, 17)
        Me.Label46.TabIndex = 4
        Me.Label46.Text = "Pressed:"
        '
        'txtFNdown
        '
        Me.txtFNdown.Location = New System.Drawing.Point(84, 33)
        Me.txtFNdown.Name = "txtFNdown"
        Me.txtFNdown.Size = New System.Drawing.Size(148, 22)
        Me.txtFNdown.TabIndex = 5
        '
        'butFNSelDown
        '
        Me.butFNSelDown.Location = New System.Drawing.Point(236, 32)
        Me.butFNSelDown.Name = "butFNSelDown"
        Me.butFNSelDown.Size = New System.Drawing.Size(56, 23)
        Me.butFNSelDown.TabIndex = 6
        Me.butFNSelDown.Text = "File..."
        '
        'butDelDown
        '
        Me.butDelDown.Enabled = False
        Me.butDelDown.Location = New System.Drawing.Point(296, 32)
        Me.butDelDown.Name = "butDelDown"
        Me.butDelDown.Size = New System.Drawing.Size(60, 23)
        Me.butDelDown.TabIndex = 7
        Me.butDelDown.Text = "Delete"
        '
        'Label47
        '
        Me.Label47.Location = New System.Drawing.Point(4, 64)
        Me.Label47.Name = "Label47"
        Me.Label47.Size = New System.Drawing.Size(78, 17)
        Me.Label47.TabIndex = 8
        Me.Label47.Text = "Rollover:"
        '
        'txtFNover
        '
        Me.txtFNover.Location = New System.Drawing.Point(84, 61)
        Me.txtFNover.Name = "txtFNover"
        Me.txtFNover.Size = New System.Drawing.Size(148, 22)
        Me.txtFNover.TabIndex = 9
        '
        'butFNSelOver
        '
        Me.butFNSelOver.Location = New System.Drawing.Point(236, 60)
        Me.butFNSelOver.Name = "butFNSelOver"
        Me.butFNSelOver.Size = New System.Drawing.Size(56, 23)
        Me.butFNSelOver.TabIndex = 10
        Me.butFNSelOver.Text = "File..."
        '
        'butDelOver
        '
        Me.butDelOver.Enabled = False
        Me.butDelOver.Location = New System.Drawing.Point(296, 60)
        Me.butDelOver.Name = "butDelOver"
        Me.butDelOver.Size = New System.Drawing.Size(60, 23)
        Me.butDelOver.TabIndex = 11
        Me.butDelOver.Text = "Delete"
        '
        'Label48
        '
        Me.Label48.Location = New System.Drawing.Point(4, 92)
        Me.Label48.Name = "Label48"
        Me.Label48.Size = New System.Drawing.Size(46, 17)
        Me.Label48.TabIndex = 12
        Me.Label48.Text = "Mask:"
        '
        'txtFNmask
        '
        Me.txtFNmask.Location = New System.Drawing.Point(84, 89)
        Me.txtFNmask.Name = "txtFNmask"
        Me.txtFNmask.Size = New System.Drawing.Size(148, 22)
        Me.txtFNmask.TabIndex = 13
        '
        'butFNSelMask
        '
        Me.butFNSelMask.Location = New System.Drawing.Point(236, 88)
        Me.butFNSelMask.Name = "butFNSelMask"
        Me.butFNSelMask.Size = New System.Drawing.Size(56, 23)
        Me.butFNSelMask.TabIndex = 14
        Me.butFNSelMask.Text = "File..."
        '
        'butDelMask
        '
        Me.butDelMask.Enabled = False
        Me.butDelMask.Location = New System.Drawing.Point(296, 88)
        Me.butDelMask.Name = "butDelMask"
        Me.butDelMask.Size = New System.Drawing.Size(60, 23)
        Me.butDelMask.TabIndex = 15
        Me.butDelMask.Text = "Delete"
        '
        'btnSelFromLib
        '
        Me.btnSelFromLib.Location = New System.Drawing.Point(4, 118)
        Me.btnSelFromLib.Name = "btnSelFromLib"
        Me.btnSelFromLib.Size = New System.Drawing.Size(120, 23)
        Me.btnSelFromLib.TabIndex = 16
        Me.btnSelFromLib.Text = "From library..."
        '
        'butConfigure
        '
        Me.butConfigure.Location = New System.Drawing.Point(130, 118)
        Me.butConfigure.Name = "butConfigure"
        Me.butConfigure.Size = New System.Drawing.Size(100, 23)
        Me.butConfigure.TabIndex = 17
        Me.butConfigure.Text = "Aspect..."
        '
        'chk2stateBitmap
        '
        Me.chk2stateBitmap.Location = New System.Drawing.Point(4, 150)
        Me.chk2stateBitmap.Name = "chk2stateBitmap"
        Me.chk2stateBitmap.Size = New System.Drawing.Size(152, 20)
        Me.chk2stateBitmap.TabIndex = 18
        Me.chk2stateBitmap.Text = "Two-state button"
        '
        'chkDownPosBitmap
        '
        Me.chkDownPosBitmap.Location = New System.Drawing.Point(4, 174)
        Me.chkDownPosBitmap.Name = "chkDownPosBitmap"
        Me.chkDownPosBitmap.Size = New System.Drawing.Size(152, 20)
        Me.chkDownPosBitmap.TabIndex = 19
        Me.chkDownPosBitmap.Text = "Pressed at start"
        '
        'Label21
        '
        Me.Label21.Location = New System.Drawing.Point(372, 40)
        Me.Label21.Name = "Label21"
        Me.Label21.Size = New System.Drawing.Size(70, 17)
        Me.Label21.TabIndex = 4
        Me.Label21.Text = "Preview:"
        '
        'Panel2
        '
        Me.Panel2.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Panel2.Location = New System.Drawing.Point(372, 58)
        Me.Panel2.Name = "Panel2"
        Me.Panel2.Size = New System.Drawing.Size(100, 100)
        Me.Panel2.TabIndex = 5
        '
        'TabControlLabel
        '
        Me.TabControlLabel.Controls.Add(Me.TabLabelUp)
        Me.TabControlLabel.Controls.Add(Me.TabLabelDown)
        Me.TabControlLabel.Location = New System.Drawing.Point(4, 240)
        Me.TabControlLabel.Name = "TabControlLabel"
        Me.TabControlLabel.Size = New System.Drawing.Size(468, 204)
        Me.TabControlLabel.TabIndex = 6
        '
        'TabLabelUp
        '
        Me.TabLabelUp.Controls.Add(Me.Label6)
        Me.TabLabelUp.Controls.Add(Me.txtButTextRaised)
        Me.TabLabelUp.Controls.Add(Me.ButLabelRaisedFont)
        Me.TabLabelUp.Controls.Add(Me.Label19)
        Me.TabLabelUp.Controls.Add(Me.radEngravedRaised)
        Me.TabLabelUp.Controls.Add(Me.radNoneRaised)
        Me.TabLabelUp.Controls.Add(Me.radEmbossedRaised)
        Me.TabLabelUp.Controls.Add(Me.Label18)
        Me.TabLabelUp.Controls.Add(Me.LmTextPosRaised)
        Me.TabLabelUp.Name = "TabLabelUp"
        Me.TabLabelUp.TabIndex = 0
        Me.TabLabelUp.Text = "Raised label"
        '
        'TabLabelDown
        '
        Me.TabLabelDown.Controls.Add(Me.CheckUseRaiseText)
        Me.TabLabelDown.Controls.Add(Me.panTxtRaisedText)
        Me.TabLabelDown.Controls.Add(Me.CheckUseRaiseSetting)
        Me.TabLabelDown.Controls.Add(Me.panTxtRaisedSetting)
        Me.TabLabelDown.Name = "TabLabelDown"
        Me.TabLabelDown.TabIndex = 1
        Me.TabLabelDown.Text = "Pressed label"
        '
        'Label6
        '
        Me.Label6.Location = New System.Drawing.Point(8, 10)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(46, 17)
        Me.Label6.TabIndex = 0
        Me.Label6.Text = "Text:"
        '
        'txtButTextRaised
        '
        Me.txtButTextRaised.Location = New System.Drawing.Point(80, 8)
        Me.txtButTextRaised.Name = "txtButTextRaised"
        Me.txtButTextRaised.Size = New System.Drawing.Size(360, 20)
        Me.txtButTextRaised.TabIndex = 1
        '
        'ButLabelRaisedFont
        '
        Me.ButLabelRaisedFont.Location = New System.Drawing.Point(8, 40)
        Me.ButLabelRaisedFont.Name = "ButLabelRaisedFont"
        Me.ButLabelRaisedFont.Size = New System.Drawing.Size(90, 23)
        Me.ButLabelRaisedFont.TabIndex = 2
        Me.ButLabelRaisedFont.Text = "Font..."
        '
        'Label19
        '
        Me.Label19.Location = New System.Drawing.Point(110, 42)
        Me.Label19.Name = "Label19"
        Me.Label19.Size = New System.Drawing.Size(54, 17)
        Me.Label19.TabIndex = 3
        Me.Label19.Text = "Style:"
        '
        'radEngravedRaised
        '
        Me.radEngravedRaised.Location = New System.Drawing.Point(110, 60)
        Me.radEngravedRaised.Name = "radEngravedRaised"
        Me.radEngravedRaised.Size = New System.Drawing.Size(88, 20)
        Me.radEngravedRaised.TabIndex = 4
        Me.radEngravedRaised.Text = "Engraved"
        '
        'radNoneRaised
        '
        Me.radNoneRaised.Location = New System.Drawing.Point(110, 82)
        Me.radNoneRaised.Name = "radNoneRaised"
        Me.radNoneRaised.Size = New System.Drawing.Size(56, 20)
        Me.radNoneRaised.TabIndex = 5
        Me.radNoneRaised.Text = "None"
        '
        'radEmbossedRaised
        '
        Me.radEmbossedRaised.Location = New System.Drawing.Point(110, 104)
        Me.radEmbossedRaised.Name = "radEmbossedRaised"
        Me.radEmbossedRaised.Size = New System.Drawing.Size(88, 20)
        Me.radEmbossedRaised.TabIndex = 6
        Me.radEmbossedRaised.Text = "Embossed"
        '
        'Label18
        '
        Me.Label18.Location = New System.Drawing.Point(220, 42)
        Me.Label18.Name = "Label18"
        Me.Label18.Size = New System.Drawing.Size(78, 17)
        Me.Label18.TabIndex = 7
        Me.Label18.Text = "Position:"
        '
        'LmTextPosRaised
        '
        Me.LmTextPosRaised.Location = New System.Drawing.Point(220, 60)
        Me.LmTextPosRaised.Name = "LmTextPosRaised"
        Me.LmTextPosRaised.Size = New System.Drawing.Size(66, 66)
        Me.LmTextPosRaised.TabIndex = 8
        '
        'CheckUseRaiseText
        '
        Me.CheckUseRaiseText.Location = New System.Drawing.Point(8, 6)
        Me.CheckUseRaiseText.Name = "CheckUseRaiseText"
        Me.CheckUseRaiseText.Size = New System.Drawing.Size(256, 20)
        Me.CheckUseRaiseText.TabIndex = 0
        Me.CheckUseRaiseText.Text = "Same text as the raised label"
        '
        'panTxtRaisedText
        '
        Me.panTxtRaisedText.Controls.Add(Me.Label36)
        Me.panTxtRaisedText.Controls.Add(Me.txtButTextPressed)
        Me.panTxtRaisedText.Location = New System.Drawing.Point(0, 28)
        Me.panTxtRaisedText.Name = "panTxtRaisedText"
        Me.panTxtRaisedText.Size = New System.Drawing.Size(456, 28)
        Me.panTxtRaisedText.TabIndex = 1
        '
        'Label36
        '
        Me.Label36.Location = New System.Drawing.Point(8, 6)
        Me.Label36.Name = "Label36"
        Me.Label36.Size = New System.Drawing.Size(46, 17)
        Me.Label36.TabIndex = 0
        Me.Label36.Text = "Text:"
        '
        'txtButTextPressed
        '
        Me.txtButTextPressed.Location = New System.Drawing.Point(80, 4)
        Me.txtButTextPressed.Name = "txtButTextPressed"
        Me.txtButTextPressed.Size = New System.Drawing.Size(360, 20)
        Me.txtButTextPressed.TabIndex = 1
        '
        'CheckUseRaiseSetting
        '
        Me.CheckUseRaiseSetting.Location = New System.Drawing.Point(8, 58)
        Me.CheckUseRaiseSetting.Name = "CheckUseRaiseSetting"
        Me.CheckUseRaiseSetting.Size = New System.Drawing.Size(288, 20)
        Me.CheckUseRaiseSetting.TabIndex = 2
        Me.CheckUseRaiseSetting.Text = "Same settings as the raised label"
        '
        'panTxtRaisedSetting
        '
        Me.panTxtRaisedSetting.Controls.Add(Me.ButLabelPressedFont)
        Me.panTxtRaisedSetting.Controls.Add(Me.Label28)
        Me.panTxtRaisedSetting.Controls.Add(Me.radEngravedPressed)
        Me.panTxtRaisedSetting.Controls.Add(Me.radNonePressed)
        Me.panTxtRaisedSetting.Controls.Add(Me.radEmbossedPressed)
        Me.panTxtRaisedSetting.Controls.Add(Me.Label30)
        Me.panTxtRaisedSetting.Controls.Add(Me.LmTextPosPressed)
        Me.panTxtRaisedSetting.Controls.Add(Me.Label31)
        Me.panTxtRaisedSetting.Controls.Add(Me.txtLeftPressed)
        Me.panTxtRaisedSetting.Controls.Add(Me.Label32)
        Me.panTxtRaisedSetting.Controls.Add(Me.txtTopPressed)
        Me.panTxtRaisedSetting.Location = New System.Drawing.Point(0, 80)
        Me.panTxtRaisedSetting.Name = "panTxtRaisedSetting"
        Me.panTxtRaisedSetting.Size = New System.Drawing.Size(456, 90)
        Me.panTxtRaisedSetting.TabIndex = 3
        '
        'ButLabelPressedFont
        '
        Me.ButLabelPressedFont.Location = New System.Drawing.Point(8, 2)
        Me.ButLabelPressedFont.Name = "ButLabelPressedFont"
        Me.ButLabelPressedFont.Size = New System.Drawing.Size(90, 23)
        Me.ButLabelPressedFont.TabIndex = 0
        Me.ButLabelPressedFont.Text = "Font..."
        '
        'Label28
        '
        Me.Label28.Location = New System.Drawing.Point(110, 4)
        Me.Label28.Name = "Label28"
        Me.Label28.Size = New System.Drawing.Size(54, 17)
        Me.Label28.TabIndex = 1
        Me.Label28.Text = "Style:"
        '
        'radEngravedPressed
        '
        Me.radEngravedPressed.Location = New System.Drawing.Point(110, 22)
        Me.radEngravedPressed.Name = "radEngravedPressed"
        Me.radEngravedPressed.Size = New System.Drawing.Size(88, 20)
        Me.radEngravedPressed.TabIndex = 2
        Me.radEngravedPressed.Text = "Engraved"
        '
        'radNonePressed
        '
        Me.radNonePressed.Location = New System.Drawing.Point(110, 44)
        Me.radNonePressed.Name = "radNonePressed"
        Me.radNonePressed.Size = New System.Drawing.Size(56, 20)
        Me.radNonePressed.TabIndex = 3
        Me.radNonePressed.Text = "None"
        '
        'radEmbossedPressed
        '
        Me.radEmbossedPressed.Location = New System.Drawing.Point(110, 66)
        Me.radEmbossedPressed.Name = "radEmbossedPressed"
        Me.radEmbossedPressed.Size = New System.Drawing.Size(88, 20)
        Me.radEmbossedPressed.TabIndex = 4
        Me.radEmbossedPressed.Text = "Embossed"
        '
        'Label30
        '
        Me.Label30.Location = New System.Drawing.Point(220, 4)
        Me.Label30.Name = "Label30"
        Me.Label30.Size = New System.Drawing.Size(78, 17)
        Me.Label30.TabIndex = 5
        Me.Label30.Text = "Position:"
        '
        'LmTextPosPressed
        '
        Me.LmTextPosPressed.Location = New System.Drawing.Point(220, 20)
        Me.LmTextPosPressed.Name = "LmTextPosPressed"
        Me.LmTextPosPressed.Size = New System.Drawing.Size(66, 66)
        Me.LmTextPosPressed.TabIndex = 6
        '
        'Label31
        '
        Me.Label31.Location = New System.Drawing.Point(296, 26)
        Me.Label31.Name = "Label31"
        Me.Label31.Size = New System.Drawing.Size(102, 17)
        Me.Label31.TabIndex = 7
        Me.Label31.Text = "Offset left:"
        '
        'txtLeftPressed
        '
        Me.txtLeftPressed.Location = New System.Drawing.Point(400, 24)
        Me.txtLeftPressed.Name = "txtLeftPressed"
        Me.txtLeftPressed.Size = New System.Drawing.Size(44, 20)
        Me.txtLeftPressed.TabIndex = 8
        '
        'Label32
        '
        Me.Label32.Location = New System.Drawing.Point(296, 54)
        Me.Label32.Name = "Label32"
        Me.Label32.Size = New System.Drawing.Size(94, 17)
        Me.Label32.TabIndex = 9
        Me.Label32.Text = "Offset top:"
        '
        'txtTopPressed
        '
        Me.txtTopPressed.Location = New System.Drawing.Point(400, 52)
        Me.txtTopPressed.Name = "txtTopPressed"
        Me.txtTopPressed.Size = New System.Drawing.Size(44, 20)
        Me.txtTopPressed.TabIndex = 10
        '
        'lmObjTabGeneral
        '
        Me.lmObjTabGeneral.Anchor = System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left
        Me.lmObjTabGeneral.Location = New System.Drawing.Point(4, 4)
        Me.lmObjTabGeneral.Name = "lmObjTabGeneral"
        Me.lmObjTabGeneral.Size = New System.Drawing.Size(456, 360)
        Me.lmObjTabGeneral.TabIndex = 0
        '
        'LmTabAction
        '
        Me.LmTabAction.Anchor = System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left
        Me.LmTabAction.Location = New System.Drawing.Point(4, 4)
        Me.LmTabAction.Name = "LmTabAction"
        Me.LmTabAction.Size = New System.Drawing.Size(456, 360)
        Me.LmTabAction.TabIndex = 0
        '
        'TabControlLink
        '
        Me.TabControlLink.Controls.Add(Me.TabLink0)
        Me.TabControlLink.Controls.Add(Me.TabLink1)
        Me.TabControlLink.Location = New System.Drawing.Point(4, 4)
        Me.TabControlLink.Name = "TabControlLink"
        Me.TabControlLink.Size = New System.Drawing.Size(468, 440)
        Me.TabControlLink.TabIndex = 0
        '
        'TabLink0
        '
        Me.TabLink0.Controls.Add(Me.lmTabBranchPressed)
        Me.TabLink0.Controls.Add(Me.chkShowPressed)
        Me.TabLink0.Name = "TabLink0"
        Me.TabLink0.TabIndex = 0
        Me.TabLink0.Text = "Pressed"
        '
        'TabLink1
        '
        Me.TabLink1.Controls.Add(Me.lmTabBranchRaised)
        Me.TabLink1.Name = "TabLink1"
        Me.TabLink1.TabIndex = 1
        Me.TabLink1.Text = "Raised"
        '
        'lmTabBranchPressed
        '
        Me.lmTabBranchPressed.Anchor = System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left
        Me.lmTabBranchPressed.Location = New System.Drawing.Point(2, 2)
        Me.lmTabBranchPressed.Name = "lmTabBranchPressed"
        Me.lmTabBranchPressed.Size = New System.Drawing.Size(456, 360)
        Me.lmTabBranchPressed.TabIndex = 0
        '
        'chkShowPressed
        '
        Me.chkShowPressed.Location = New System.Drawing.Point(8, 368)
        Me.chkShowPressed.Name = "chkShowPressed"
        Me.chkShowPressed.Size = New System.Drawing.Size(208, 20)
        Me.chkShowPressed.TabIndex = 1
        Me.chkShowPressed.Text = "Show the button pressed"
        '
        'lmTabBranchRaised
        '
        Me.lmTabBranchRaised.Anchor = System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left
        Me.lmTabBranchRaised.Location = New System.Drawing.Point(2, 2)
        Me.lmTabBranchRaised.Name = "lmTabBranchRaised"
        Me.lmTabBranchRaised.Size = New System.Drawing.Size(456, 360)
        Me.lmTabBranchRaised.TabIndex = 0
        '
        'ButHelp
        '
        Me.ButHelp.Location = New System.Drawing.Point(8, 496)
        Me.ButHelp.Name = "ButHelp"
        Me.ButHelp.Size = New System.Drawing.Size(75, 23)
        Me.ButHelp.TabIndex = 1
        Me.ButHelp.Text = "Help"
        '
        'ButOk
        '
        Me.ButOk.DialogResult = System.Windows.Forms.DialogResult.OK
        Me.ButOk.Location = New System.Drawing.Point(336, 496)
        Me.ButOk.Name = "ButOk"
        Me.ButOk.Size = New System.Drawing.Size(75, 23)
        Me.ButOk.TabIndex = 2
        Me.ButOk.Text = "OK"
        '
        'ButCancel
        '
        Me.ButCancel.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.ButCancel.Location = New System.Drawing.Point(417, 496)
        Me.ButCancel.Name = "ButCancel"
        Me.ButCancel.Size = New System.Drawing.Size(75, 23)
        Me.ButCancel.TabIndex = 3
        Me.ButCancel.Text = "Cancel"
        '
        'FormButton
        '
        Me.ClientSize = New System.Drawing.Size(500, 528)
        Me.Controls.Add(Me.TabControlGlobal)
        Me.Controls.Add(Me.ButHelp)
        Me.Controls.Add(Me.ButOk)
        Me.Controls.Add(Me.ButCancel)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "FormButton"
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent
        Me.Text = "Button properties"
        Me.TabControlGlobal.ResumeLayout(False)
        Me.TabBouton.ResumeLayout(False)
        Me.TabGeneral.ResumeLayout(False)
        Me.TabAction.ResumeLayout(False)
        Me.TabLink.ResumeLayout(False)
        Me.Panel1.ResumeLayout(False)
        Me.Panel2D.ResumeLayout(False)
        Me.Panel3D.ResumeLayout(False)
        Me.PanelBitmap.ResumeLayout(False)
        Me.Panel2.ResumeLayout(False)
        Me.TabControlLabel.ResumeLayout(False)
        Me.TabLabelUp.ResumeLayout(False)
        Me.TabLabelDown.ResumeLayout(False)
        Me.panTxtRaisedText.ResumeLayout(False)
        Me.panTxtRaisedSetting.ResumeLayout(False)
        Me.TabControlLink.ResumeLayout(False)
        Me.TabLink0.ResumeLayout(False)
        Me.TabLink1.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub

    Friend WithEvents ButHelp As System.Windows.Forms.Button
    Friend WithEvents Label39 As System.Windows.Forms.Label
    Friend WithEvents Label38 As System.Windows.Forms.Label
    Friend WithEvents Label37 As System.Windows.Forms.Label
    Friend WithEvents txtLeftPressed As System.Windows.Forms.TextBox
    Friend WithEvents txtTopPressed As System.Windows.Forms.TextBox
    Friend WithEvents Label30 As System.Windows.Forms.Label
    Friend WithEvents txtButTextPressed As System.Windows.Forms.TextBox
    Friend WithEvents panTxtRaisedText As System.Windows.Forms.Panel
    Friend WithEvents panTxtRaisedSetting As System.Windows.Forms.Panel
    Friend WithEvents CheckUseRaiseText As System.Windows.Forms.CheckBox
    Friend WithEvents radEngravedPressed As System.Windows.Forms.RadioButton
    Friend WithEvents Label28 As System.Windows.Forms.Label
    Friend WithEvents Panel3D As System.Windows.Forms.Panel
    Friend WithEvents Label32 As System.Windows.Forms.Label
    Friend WithEvents Label31 As System.Windows.Forms.Label
    Friend WithEvents ButLabelPressedFont As System.Windows.Forms.Button
    Friend WithEvents radNonePressed As System.Windows.Forms.RadioButton
    Friend WithEvents radEmbossedPressed As System.Windows.Forms.RadioButton
    Friend WithEvents lmTabBranchPressed As LMWebCreatorKernelRes5.LMTabBranch
    Friend WithEvents lmTabBranchRaised As LMWebCreatorKernelRes5.LMTabBranch
    Friend WithEvents PanelBitmap As System.Windows.Forms.Panel
    Friend WithEvents ImageUtilList As System.Windows.Forms.ImageList
    Friend WithEvents Panel1 As System.Windows.Forms.Panel
    Friend WithEvents Panel2D As System.Windows.Forms.Panel
    Friend WithEvents ButOk As System.Windows.Forms.Button
    Friend WithEvents ButCancel As System.Windows.Forms.Button
    Friend WithEvents Label16 As System.Windows.Forms.Label
    Friend WithEvents Label17 As System.Windows.Forms.Label
    Friend WithEvents Label22 As System.Windows.Forms.Label
    Friend WithEvents TabControlLink As System.Windows.Forms.TabControl
    Friend WithEvents TabBouton As System.Windows.Forms.TabPage
    Friend WithEvents TabGeneral As System.Windows.Forms.TabPage
    Friend WithEvents Label21 As System.Windows.Forms.Label
    Friend WithEvents TabAction As System.Windows.Forms.TabPage
    Friend WithEvents TabLink As System.Windows.Forms.TabPage
    Friend WithEvents TabLink0 As System.Windows.Forms.TabPage
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents TabLink1 As System.Windows.Forms.TabPage
    Friend WithEvents TabControlGlobal As System.Windows.Forms.TabControl
    Friend WithEvents Label35 As System.Windows.Forms.Label
    Friend WithEvents Label20 As System.Windows.Forms.Label
    Friend WithEvents Label40 As System.Windows.Forms.Label
    Friend WithEvents Label19 As System.Windows.Forms.Label
    Friend WithEvents Label18 As System.Windows.Forms.Label
    Friend WithEvents TabControlLabel As System.Windows.Forms.TabControl
    Friend WithEvents Panel2 As System.Windows.Forms.Panel
    Friend WithEvents TabLabelUp As System.Windows.Forms.TabPage
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents TabLabelDown As System.Windows.Forms.TabPage
    Friend WithEvents Label36 As System.Windows.Forms.Label
    Friend WithEvents butColFond As System.Windows.Forms.Button
    Friend WithEvents butColBordure As System.Windows.Forms.Button
    Friend WithEvents txtEpaisseur As System.Windows.Forms.TextBox
    Friend WithEvents CheckUseRaiseSetting As System.Windows.Forms.CheckBox
    Friend WithEvents ButLabelRaisedFont As System.Windows.Forms.Button
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents radEngravedRaised As System.Windows.Forms.RadioButton
    Friend WithEvents radEmbossedRaised As System.Windows.Forms.RadioButton
    Friend WithEvents radNoneRaised As System.Windows.Forms.RadioButton
    Friend WithEvents btnSelFromLib As System.Windows.Forms.Button
    Friend WithEvents chkDownPos3d As System.Windows.Forms.CheckBox
    Friend WithEvents chkDownPosBitmap As System.Windows.Forms.CheckBox
    Friend WithEvents butConfigure As System.Windows.Forms.Button
    Friend WithEvents chk2state3d As System.Windows.Forms.CheckBox
    Friend WithEvents butDelDown As System.Windows.Forms.Button
    Friend WithEvents butDelOver As System.Windows.Forms.Button
    Friend WithEvents chk2stateBitmap As System.Windows.Forms.CheckBox
    Friend WithEvents butDelMask As System.Windows.Forms.Button
    Friend WithEvents butDelUp As System.Windows.Forms.Button
    Friend WithEvents butFNSelDown As System.Windows.Forms.Button
    Friend WithEvents rad3D As System.Windows.Forms.RadioButton
    Friend WithEvents butFNSelOver As System.Windows.Forms.Button
    Friend WithEvents butFNSelMask As System.Windows.Forms.Button
    Friend WithEvents butFNSelUp As System.Windows.Forms.Button
    Friend WithEvents rad2D As System.Windows.Forms.RadioButton
    Friend WithEvents Label45 As System.Windows.Forms.Label
    Friend WithEvents Label46 As System.Windows.Forms.Label
    Friend WithEvents Label47 As System.Windows.Forms.Label
    Friend WithEvents Label48 As System.Windows.Forms.Label
    Friend WithEvents radImage As System.Windows.Forms.RadioButton
    Friend WithEvents txtButTextRaised As System.Windows.Forms.TextBox
    Friend WithEvents chkTransFond As System.Windows.Forms.CheckBox
    Friend WithEvents chkTransBordure As System.Windows.Forms.CheckBox
    Friend WithEvents radInvisible As System.Windows.Forms.RadioButton
    Friend WithEvents LmShadowLine4 As LMUtilRes5.LMShadowLine
    Friend WithEvents LmShadowLine5 As LMUtilRes5.LMShadowLine
    Friend WithEvents LmShadowLine6 As LMUtilRes5.LMShadowLine
    Friend WithEvents chkShowPressed As System.Windows.Forms.CheckBox
    Friend WithEvents txtFNmask As LMUtilRes5.LMPathBox
    Friend WithEvents txtFNover As LMUtilRes5.LMPathBox
    Friend WithEvents txtFNdown As LMUtilRes5.LMPathBox
    Friend WithEvents txtFNup As LMUtilRes5.LMPathBox
    Friend WithEvents LmTextPosPressed As LMUtilRes5.LMTextPos
    Friend WithEvents LmTextPosRaised As LMUtilRes5.LMTextPos
    Friend WithEvents lmObjTabGeneral As LMWebCreatorKernelRes5.LMTabGeneral
    Friend WithEvents LmTabAction As LMWebCreatorKernelRes5.LMTabAction

End Class
