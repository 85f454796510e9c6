Partial Class FormProject
    Inherits System.Windows.Forms.Form

    'Form esegue l'override del metodo Dispose per pulire l'elenco dei componenti.
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        MyBase.Dispose(disposing)
    End Sub

    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents Label23 As System.Windows.Forms.Label
    Friend WithEvents Label24 As System.Windows.Forms.Label
    Friend WithEvents ButHelp As System.Windows.Forms.Button
    Friend WithEvents Label33 As System.Windows.Forms.Label
    Friend WithEvents LmShadowLine2 As LMUtilRes5.LMShadowLine
    Friend WithEvents ImageUtilList As System.Windows.Forms.ImageList
    Friend WithEvents Label32 As System.Windows.Forms.Label
    Friend WithEvents ButOk As System.Windows.Forms.Button
    Friend WithEvents ButCancel As System.Windows.Forms.Button
    Friend WithEvents chkLoop As System.Windows.Forms.CheckBox
    Friend WithEvents Label20 As System.Windows.Forms.Label
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents TabControlProject As System.Windows.Forms.TabControl
    Friend WithEvents TabFile As System.Windows.Forms.TabPage
    Friend WithEvents TabMetaTags As System.Windows.Forms.TabPage
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents LmShadowLine8 As LMUtilRes5.LMShadowLine
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents LmShadowLine9 As LMUtilRes5.LMShadowLine
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents LmShadowLine10 As LMUtilRes5.LMShadowLine
    Friend WithEvents Label34 As System.Windows.Forms.Label
    Friend WithEvents TextH As System.Windows.Forms.TextBox
    Friend WithEvents LmShadowLine11 As LMUtilRes5.LMShadowLine
    Friend WithEvents TextW As System.Windows.Forms.TextBox
    Friend WithEvents TextSoundName As LMUtilRes5.LMPathBox
    Friend WithEvents TextFirstPage As LMUtilRes5.LMPathBox
    Friend WithEvents ButDelSoundFile As System.Windows.Forms.Button
    Friend WithEvents TextKeywords As System.Windows.Forms.TextBox
    Friend WithEvents TextDescription As System.Windows.Forms.TextBox
    Friend WithEvents ButSoundFile As System.Windows.Forms.Button
    Friend WithEvents ButLibSoundFile As System.Windows.Forms.Button
    Friend WithEvents ButFirstPageFile As System.Windows.Forms.Button

    'Richiesto da Progettazione Windows Form
    Private components As System.ComponentModel.IContainer

    'NOTA: la procedura che segue è richiesta da Progettazione Windows Form
    'Può essere modificata in Progettazione Windows Form.  
    'Non modificarla nell'editor del codice.
	<System.Diagnostics.DebuggerStepThrough()> _
	Private Sub InitializeComponent()
		Me.components = New System.ComponentModel.Container
		Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(FormProject))
		Me.Label4 = New System.Windows.Forms.Label
		Me.Label23 = New System.Windows.Forms.Label
		Me.Label24 = New System.Windows.Forms.Label
		Me.ButHelp = New System.Windows.Forms.Button
		Me.Label33 = New System.Windows.Forms.Label
		Me.LmShadowLine2 = New LMUtilRes5.LMShadowLine
		Me.ImageUtilList = New System.Windows.Forms.ImageList(Me.components)
		Me.Label32 = New System.Windows.Forms.Label
		Me.ButOk = New System.Windows.Forms.Button
		Me.ButCancel = New System.Windows.Forms.Button
		Me.chkLoop = New System.Windows.Forms.CheckBox
		Me.Label20 = New System.Windows.Forms.Label
		Me.Label1 = New System.Windows.Forms.Label
		Me.TabControlProject = New System.Windows.Forms.TabControl
		Me.TabFile = New System.Windows.Forms.TabPage
		Me.ButFirstPageFile = New System.Windows.Forms.Button
		Me.ButLibSoundFile = New System.Windows.Forms.Button
		Me.Label3 = New System.Windows.Forms.Label
		Me.LmShadowLine10 = New LMUtilRes5.LMShadowLine
		Me.Label34 = New System.Windows.Forms.Label
		Me.TextH = New System.Windows.Forms.TextBox
		Me.LmShadowLine11 = New LMUtilRes5.LMShadowLine
		Me.TextW = New System.Windows.Forms.TextBox
		Me.TextSoundName = New LMUtilRes5.LMPathBox
		Me.TextFirstPage = New LMUtilRes5.LMPathBox
		Me.ButDelSoundFile = New System.Windows.Forms.Button
		Me.TabMetaTags = New System.Windows.Forms.TabPage
		Me.TextKeywords = New System.Windows.Forms.TextBox
		Me.Label2 = New System.Windows.Forms.Label
		Me.LmShadowLine8 = New LMUtilRes5.LMShadowLine
		Me.Label6 = New System.Windows.Forms.Label
		Me.TextDescription = New System.Windows.Forms.TextBox
		Me.LmShadowLine9 = New LMUtilRes5.LMShadowLine
		Me.ButSoundFile = New System.Windows.Forms.Button
		Me.TabControlProject.SuspendLayout()
		Me.TabFile.SuspendLayout()
		Me.TabMetaTags.SuspendLayout()
		Me.SuspendLayout()
		'
		'Label4
		'
		resources.ApplyResources(Me.Label4, "Label4")
		Me.Label4.Name = "Label4"
		'
		'Label23
		'
		resources.ApplyResources(Me.Label23, "Label23")
		Me.Label23.Name = "Label23"
		'
		'Label24
		'
		resources.ApplyResources(Me.Label24, "Label24")
		Me.Label24.Name = "Label24"
		'
		'ButHelp
		'
		resources.ApplyResources(Me.ButHelp, "ButHelp")
		Me.ButHelp.Name = "ButHelp"
		'
		'Label33
		'
		Me.Label33.FlatStyle = System.Windows.Forms.FlatStyle.System
		resources.ApplyResources(Me.Label33, "Label33")
		Me.Label33.Name = "Label33"
		'
		'LmShadowLine2
		'
		resources.ApplyResources(Me.LmShadowLine2, "LmShadowLine2")
		Me.LmShadowLine2.Name = "LmShadowLine2"
		'
		'ImageUtilList
		'
		Me.ImageUtilList.ImageStream = CType(resources.GetObject("ImageUtilList.ImageStream"), System.Windows.Forms.ImageListStreamer)
		Me.ImageUtilList.TransparentColor = System.Drawing.Color.Transparent
		Me.ImageUtilList.Images.SetKeyName(0, "")
		Me.ImageUtilList.Images.SetKeyName(1, "")
		'
		'Label32
		'
		Me.Label32.FlatStyle = System.Windows.Forms.FlatStyle.System
		resources.ApplyResources(Me.Label32, "Label32")
		Me.Label32.Name = "Label32"
		'
		'ButOk
		'
		resources.ApplyResources(Me.ButOk, "ButOk")
		Me.ButOk.Name = "ButOk"
		'
		'ButCancel
		'
		resources.ApplyResources(Me.ButCancel, "ButCancel")
		Me.ButCancel.Name = "ButCancel"
		'
		'chkLoop
		'
		resources.ApplyResources(Me.chkLoop, "chkLoop")
		Me.chkLoop.Name = "chkLoop"
		'
		'Label20
		'
		resources.ApplyResources(Me.Label20, "Label20")
		Me.Label20.Name = "Label20"
		'
		'Label1
		'
		resources.ApplyResources(Me.Label1, "Label1")
		Me.Label1.Name = "Label1"
		'
		'TabControlProject
		'
		Me.TabControlProject.Controls.Add(Me.TabFile)
		Me.TabControlProject.Controls.Add(Me.TabMetaTags)
		resources.ApplyResources(Me.TabControlProject, "TabControlProject")
		Me.TabControlProject.ImageList = Me.ImageUtilList
		Me.TabControlProject.Name = "TabControlProject"
		Me.TabControlProject.SelectedIndex = 0
		'
		'TabFile
		'
		Me.TabFile.Controls.Add(Me.ButFirstPageFile)
		Me.TabFile.Controls.Add(Me.ButLibSoundFile)
		Me.TabFile.Controls.Add(Me.Label3)
		Me.TabFile.Controls.Add(Me.LmShadowLine10)
		Me.TabFile.Controls.Add(Me.Label34)
		Me.TabFile.Controls.Add(Me.TextH)
		Me.TabFile.Controls.Add(Me.LmShadowLine11)
		Me.TabFile.Controls.Add(Me.TextW)
		Me.TabFile.Controls.Add(Me.TextSoundName)
		Me.TabFile.Controls.Add(Me.TextFirstPage)
		Me.TabFile.Controls.Add(Me.ButDelSoundFile)
		Me.TabFile.Controls.AddRange(New System.Windows.Forms.Control() {Me.chkLoop, Me.Label4})
		resources.ApplyResources(Me.TabFile, "TabFile")
		Me.TabFile.Name = "TabFile"
		'
		'ButFirstPageFile
		'
		resources.ApplyResources(Me.ButFirstPageFile, "ButFirstPageFile")
		Me.ButFirstPageFile.Name = "ButFirstPageFile"
		'
		'ButLibSoundFile
		'
		resources.ApplyResources(Me.ButLibSoundFile, "ButLibSoundFile")
		Me.ButLibSoundFile.Name = "ButLibSoundFile"
		'
		'Label3
		'
		resources.ApplyResources(Me.Label3, "Label3")
		Me.Label3.Name = "Label3"
		'
		'LmShadowLine10
		'
		resources.ApplyResources(Me.LmShadowLine10, "LmShadowLine10")
		Me.LmShadowLine10.Name = "LmShadowLine10"
		'
		'Label34
		'
		resources.ApplyResources(Me.Label34, "Label34")
		Me.Label34.Name = "Label34"
		'
		'TextH
		'
		resources.ApplyResources(Me.TextH, "TextH")
		Me.TextH.Name = "TextH"
		'
		'LmShadowLine11
		'
		resources.ApplyResources(Me.LmShadowLine11, "LmShadowLine11")
		Me.LmShadowLine11.Name = "LmShadowLine11"
		'
		'TextW
		'
		resources.ApplyResources(Me.TextW, "TextW")
		Me.TextW.Name = "TextW"
		'
		'TextSoundName
		'
		resources.ApplyResources(Me.TextSoundName, "TextSoundName")
		Me.TextSoundName.Name = "TextSoundName"
		'
		'TextFirstPage
		'
		resources.ApplyResources(Me.TextFirstPage, "TextFirstPage")
		Me.TextFirstPage.Name = "TextFirstPage"
		'
		'ButDelSoundFile
		'
		resources.ApplyResources(Me.ButDelSoundFile, "ButDelSoundFile")
		Me.ButDelSoundFile.Name = "ButDelSoundFile"
		'
		'TabMetaTags
		'
		Me.TabMetaTags.Controls.Add(Me.TextKeywords)
		Me.TabMetaTags.Controls.Add(Me.Label2)
		Me.TabMetaTags.Controls.Add(Me.LmShadowLine8)
		Me.TabMetaTags.Controls.Add(Me.Label6)
		Me.TabMetaTags.Controls.Add(Me.TextDescription)
		Me.TabMetaTags.Controls.Add(Me.LmShadowLine9)
		resources.ApplyResources(Me.TabMetaTags, "TabMetaTags")
		Me.TabMetaTags.Name = "TabMetaTags"
		'
		'TextKeywords
		'
		resources.ApplyResources(Me.TextKeywords, "TextKeywords")
		Me.TextKeywords.Name = "TextKeywords"
		'
		'Label2
		'
		resources.ApplyResources(Me.Label2, "Label2")
		Me.Label2.Name = "Label2"
		'
		'LmShadowLine8
		'
		resources.ApplyResources(Me.LmShadowLine8, "LmShadowLine8")
		Me.LmShadowLine8.Name = "LmShadowLine8"
		'
		'Label6
		'
		resources.ApplyResources(Me.Label6, "Label6")
		Me.Label6.Name = "Label6"
		'
		'TextDescription
		'
		resources.ApplyResources(Me.TextDescription, "TextDescription")
		Me.TextDescription.Name = "TextDescription"
		'
		'LmShadowLine9
		'
		resources.ApplyResources(Me.LmShadowLine9, "LmShadowLine9")
		Me.LmShadowLine9.Name = "LmShadowLine9"
		'
		'ButSoundFile
		'
		resources.ApplyResources(Me.ButSoundFile, "ButSoundFile")
		Me.ButSoundFile.Name = "ButSoundFile"
		'
		'FormProject
		'
		Me.AcceptButton = Me.ButOk
		resources.ApplyResources(Me, "$this")
		Me.CancelButton = Me.ButCancel
		Me.Controls.Add(Me.TabControlProject)
		Me.Controls.Add(Me.ButOk)
		Me.Controls.Add(Me.ButCancel)
		Me.Controls.Add(Me.ButSoundFile)
		Me.MaximizeBox = False
		Me.MinimizeBox = False
		Me.Name = "FormProject"
		Me.ShowInTaskbar = False
		Me.TabControlProject.ResumeLayout(False)
		Me.TabFile.ResumeLayout(False)
		Me.TabFile.PerformLayout()
		Me.TabMetaTags.ResumeLayout(False)
		Me.TabMetaTags.PerformLayout()
		Me.ResumeLayout(False)

	End Sub
End Class
