Partial Class FormPage
    Inherits System.Windows.Forms.Form

    'Form overrides dispose to clean up the component list.
	Protected Overloads Overrides Sub Dispose(ByVal Disposing As Boolean)
		If Disposing Then
			If Not components Is Nothing Then
				components.Dispose()
			End If
		End If
		MyBase.Dispose(Disposing)
	End Sub

	'Required by the Windows Form Designer
	Private components As System.ComponentModel.IContainer

    Friend WithEvents CheckKeepBack As System.Windows.Forms.CheckBox
    Friend WithEvents btnSelFromLib As System.Windows.Forms.Button
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents butFNSelUp As System.Windows.Forms.Button
    Friend WithEvents txtFilename As LMUtilRes5.LMPathBox
    Friend WithEvents LmTabAction As LMWebCreatorKernelRes5.LMTabAction
    Friend WithEvents CheckClosePage As System.Windows.Forms.CheckBox
    Friend WithEvents ImageUtilList As System.Windows.Forms.ImageList
    Friend WithEvents TabPage As System.Windows.Forms.TabPage
    Friend WithEvents Panel1 As System.Windows.Forms.Panel
    Friend WithEvents ButOk As System.Windows.Forms.Button
    Friend WithEvents LmTabAction1 As LMWebCreatorKernelRes5.LMTabAction
    Friend WithEvents ButCancel As System.Windows.Forms.Button
    Friend WithEvents TabGeneral As System.Windows.Forms.TabPage
    Friend WithEvents TabAction As System.Windows.Forms.TabPage
    Friend WithEvents MainPanelPassword As System.Windows.Forms.Panel
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents Label35 As System.Windows.Forms.Label
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents Panel2 As System.Windows.Forms.Panel
    Friend WithEvents PanelPassword As System.Windows.Forms.Panel
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents LmTabGeneral1 As LMWebCreatorKernelRes5.LMTabGeneral
    Friend WithEvents TextSessionTime As System.Windows.Forms.TextBox
    Friend WithEvents TabControl1 As System.Windows.Forms.TabControl
    Friend WithEvents CheckPassword As System.Windows.Forms.CheckBox
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents TextPassword As System.Windows.Forms.TextBox
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents GroupBox2 As System.Windows.Forms.GroupBox
    Friend WithEvents Label9 As System.Windows.Forms.Label
    Friend WithEvents TextLogin As System.Windows.Forms.TextBox
    Friend WithEvents Label10 As System.Windows.Forms.Label
    Friend WithEvents Label11 As System.Windows.Forms.Label
    Friend WithEvents GroupBox3 As System.Windows.Forms.GroupBox
    Friend WithEvents LmBackgroundFile As LMUtilRes5.LMPathBox
    Friend WithEvents GroupBox4 As System.Windows.Forms.GroupBox
    Friend WithEvents LmTabBranch1 As LMWebCreatorKernelRes5.LMTabBranch
    Friend WithEvents Label13 As System.Windows.Forms.Label
    Friend WithEvents ButHelp As System.Windows.Forms.Button
    Friend WithEvents RadioBkFilename As System.Windows.Forms.RadioButton
    Friend WithEvents Label12 As System.Windows.Forms.Label
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents Panel3 As System.Windows.Forms.Panel
    Friend WithEvents PanelGrpBkFile As System.Windows.Forms.Panel
    Friend WithEvents GroupBox7 As System.Windows.Forms.GroupBox
    Friend WithEvents GroupBox8 As System.Windows.Forms.GroupBox
    Friend WithEvents PanelGrpColor As System.Windows.Forms.Panel
    Friend WithEvents Label14 As System.Windows.Forms.Label
    Friend WithEvents RadioBorderCaption As System.Windows.Forms.RadioButton
    Friend WithEvents LmShadowLine1 As LMUtilRes5.LMShadowLine
    Friend WithEvents ButColor As System.Windows.Forms.Button
    Friend WithEvents RadioColor As System.Windows.Forms.RadioButton
    Friend WithEvents PanelColor As System.Windows.Forms.Panel
    Friend WithEvents TextTitle As System.Windows.Forms.TextBox
    Friend WithEvents RadioNoBorder As System.Windows.Forms.RadioButton
    Friend WithEvents TabBranch As System.Windows.Forms.TabPage
    Friend WithEvents RadioBorder As System.Windows.Forms.RadioButton
End Class
