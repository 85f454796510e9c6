<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class FormTxtBranch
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

    Friend WithEvents PanelVLinkBKColor As System.Windows.Forms.Panel
    Friend WithEvents LmTabBranch1 As LMWebCreatorKernelRes5.LMTabBranch
    Friend WithEvents ImageUtilList As System.Windows.Forms.ImageList
    Friend WithEvents Label11 As System.Windows.Forms.Label
    Friend WithEvents Panel1 As System.Windows.Forms.Panel
    Friend WithEvents ButOk As System.Windows.Forms.Button
    Friend WithEvents ButCancel As System.Windows.Forms.Button
    Friend WithEvents Label10 As System.Windows.Forms.Label
    Friend WithEvents TabAction As System.Windows.Forms.TabPage
    Friend WithEvents TabLink As System.Windows.Forms.TabPage
    Friend WithEvents Label9 As System.Windows.Forms.Label
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents LmTabAction As LMWebCreatorKernelRes5.LMTabAction
    Friend WithEvents ButHelp As System.Windows.Forms.Button
    Friend WithEvents TabControl1 As System.Windows.Forms.TabControl
    Friend WithEvents Label13 As System.Windows.Forms.Label
    Friend WithEvents Label12 As System.Windows.Forms.Label
    Friend WithEvents CheckALink As System.Windows.Forms.CheckBox
    Friend WithEvents PanelALinkPreview As System.Windows.Forms.Panel
    Friend WithEvents PanelALinkBKColor As System.Windows.Forms.Panel
    Friend WithEvents LmShadowLine5 As LMUtilRes5.LMShadowLine
    Friend WithEvents PanelALinkColor As System.Windows.Forms.Panel
    Friend WithEvents ButALinkBKColor As System.Windows.Forms.Button
    Friend WithEvents CheckAUnderline As System.Windows.Forms.CheckBox
    Friend WithEvents CheckAStrike As System.Windows.Forms.CheckBox
    Friend WithEvents ButALinkColor As System.Windows.Forms.Button
    Friend WithEvents CheckATransBKColor As System.Windows.Forms.CheckBox
    Friend WithEvents PanelALink As System.Windows.Forms.Panel
    Friend WithEvents PanelVLinkPreview As System.Windows.Forms.Panel
    Friend WithEvents PanelVLinkColor As System.Windows.Forms.Panel
    Friend WithEvents ButVLinkBKColor As System.Windows.Forms.Button
    Friend WithEvents CheckVUnderline As System.Windows.Forms.CheckBox
    Friend WithEvents CheckVStrike As System.Windows.Forms.CheckBox
    Friend WithEvents LmTabHyperTextProperties As System.Windows.Forms.TabPage
    Friend WithEvents ButVLinkColor As System.Windows.Forms.Button
    Friend WithEvents CheckVTransBKColor As System.Windows.Forms.CheckBox
    Friend WithEvents CheckVLink As System.Windows.Forms.CheckBox
    Friend WithEvents PanelVLink As System.Windows.Forms.Panel
    Friend WithEvents LmShadowLine1 As LMUtilRes5.LMShadowLine
End Class
