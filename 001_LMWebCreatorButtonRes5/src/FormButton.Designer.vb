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
