<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class TorriTixShowMoreLessUC
    Inherits DevExpress.XtraEditors.XtraUserControl

    'UserControl overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        MyBase.Dispose(disposing)
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(TorriTixShowMoreLessUC))
        Me.HideSimpleButton = New DevExpress.XtraEditors.SimpleButton
        Me.AddNewRowSimpleButton = New DevExpress.XtraEditors.SimpleButton
        Me.ShowMoreSimpleButton = New DevExpress.XtraEditors.SimpleButton
        Me.ShowLessSimpleButton = New DevExpress.XtraEditors.SimpleButton
        Me.SuspendLayout()
        '
        'HideSimpleButton
        '
        Me.HideSimpleButton.AccessibleDescription = Nothing
        Me.HideSimpleButton.AccessibleName = Nothing
        Me.HideSimpleButton.AllowFocus = False
        resources.ApplyResources(Me.HideSimpleButton, "HideSimpleButton")
        Me.HideSimpleButton.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.HideSimpleButton.Appearance.Options.UseBackColor = True
        Me.HideSimpleButton.BackgroundImage = Nothing
        Me.HideSimpleButton.ButtonStyle = DevExpress.XtraEditors.Controls.BorderStyles.UltraFlat
        Me.HideSimpleButton.Name = "HideSimpleButton"
        '
        'AddNewRowSimpleButton
        '
        Me.AddNewRowSimpleButton.AccessibleDescription = Nothing
        Me.AddNewRowSimpleButton.AccessibleName = Nothing
        Me.AddNewRowSimpleButton.AllowFocus = False
        resources.ApplyResources(Me.AddNewRowSimpleButton, "AddNewRowSimpleButton")
        Me.AddNewRowSimpleButton.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.AddNewRowSimpleButton.Appearance.Options.UseBackColor = True
        Me.AddNewRowSimpleButton.BackgroundImage = Nothing
        Me.AddNewRowSimpleButton.ButtonStyle = DevExpress.XtraEditors.Controls.BorderStyles.UltraFlat
        Me.AddNewRowSimpleButton.Name = "AddNewRowSimpleButton"
        '
        'ShowMoreSimpleButton
        '
        Me.ShowMoreSimpleButton.AccessibleDescription = Nothing
        Me.ShowMoreSimpleButton.AccessibleName = Nothing
        Me.ShowMoreSimpleButton.AllowFocus = False
        resources.ApplyResources(Me.ShowMoreSimpleButton, "ShowMoreSimpleButton")
        Me.ShowMoreSimpleButton.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.ShowMoreSimpleButton.Appearance.Options.UseBackColor = True
        Me.ShowMoreSimpleButton.BackgroundImage = Nothing
        Me.ShowMoreSimpleButton.ButtonStyle = DevExpress.XtraEditors.Controls.BorderStyles.UltraFlat
        Me.ShowMoreSimpleButton.Name = "ShowMoreSimpleButton"
        '
        'ShowLessSimpleButton
        '
        Me.ShowLessSimpleButton.AccessibleDescription = Nothing
        Me.ShowLessSimpleButton.AccessibleName = Nothing
        Me.ShowLessSimpleButton.AllowFocus = False
        resources.ApplyResources(Me.ShowLessSimpleButton, "ShowLessSimpleButton")
        Me.ShowLessSimpleButton.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.ShowLessSimpleButton.Appearance.Options.UseBackColor = True
        Me.ShowLessSimpleButton.BackgroundImage = Nothing
        Me.ShowLessSimpleButton.ButtonStyle = DevExpress.XtraEditors.Controls.BorderStyles.UltraFlat
        Me.ShowLessSimpleButton.Name = "ShowLessSimpleButton"
        '
        'TorriTixShowMoreLessUC
        '
        Me.AccessibleDescription = Nothing
        Me.AccessibleName = Nothing
        resources.ApplyResources(Me, "$this")
        Me.BackgroundImage = Nothing
        Me.Controls.Add(Me.ShowMoreSimpleButton)
        Me.Controls.Add(Me.ShowLessSimpleButton)
        Me.Controls.Add(Me.AddNewRowSimpleButton)
        Me.Controls.Add(Me.HideSimpleButton)
        Me.Name = "TorriTixShowMoreLessUC"
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents HideSimpleButton As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents AddNewRowSimpleButton As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents ShowMoreSimpleButton As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents ShowLessSimpleButton As DevExpress.XtraEditors.SimpleButton

End Class
