Imports TorriTix.Common.Bll
Namespace Global.TorriTix.Common.Forms

    <Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
    Partial Class frmVarSearchString
        Inherits System.Windows.Forms.Form

        'Form overrides dispose to clean up the component list.
        <System.Diagnostics.DebuggerNonUserCode()> _
        Protected Overrides Sub Dispose(ByVal disposing As Boolean)
            Try
                If disposing AndAlso components IsNot Nothing Then
                    components.Dispose()
                End If
            Finally
                MyBase.Dispose(disposing)
            End Try
        End Sub

        'Required by the Windows Form Designer
        Private components As System.ComponentModel.IContainer

        'NOTE: The following procedure is required by the Windows Form Designer
        'It can be modified using the Windows Form Designer.  
        'Do not modify it using the code editor.
        <System.Diagnostics.DebuggerStepThrough()> _
        Private Sub InitializeComponent()
            Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmVarSearchString))
            Me.cmdOK = New DevExpress.XtraEditors.SimpleButton()
            Me.cmdCancel = New DevExpress.XtraEditors.SimpleButton()
            Me.txtSearchString = New DevExpress.XtraEditors.ButtonEdit()
            CType(Me.txtSearchString.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
            Me.SuspendLayout()
            '
            'cmdOK
            '
            Me.cmdOK.DialogResult = System.Windows.Forms.DialogResult.OK
            resources.ApplyResources(Me.cmdOK, "cmdOK")
            Me.cmdOK.Name = "cmdOK"
            '
            'cmdCancel
            '
            Me.cmdCancel.DialogResult = System.Windows.Forms.DialogResult.Cancel
            resources.ApplyResources(Me.cmdCancel, "cmdCancel")
            Me.cmdCancel.Name = "cmdCancel"
            '
            'txtSearchString
            '
            resources.ApplyResources(Me.txtSearchString, "txtSearchString")
            Me.txtSearchString.Name = "txtSearchString"
            Me.txtSearchString.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(CType(resources.GetObject("txtSearchString.Properties.Buttons"), DevExpress.XtraEditors.Controls.ButtonPredefines))})
            Me.txtSearchString.Properties.NullValuePrompt = resources.GetString("txtSearchString.Properties.NullValuePrompt")
            '
            'frmVarSearchString
            '
            resources.ApplyResources(Me, "$this")
            Me.Controls.Add(Me.txtSearchString)
            Me.Controls.Add(Me.cmdCancel)
            Me.Controls.Add(Me.cmdOK)
            Me.Name = "frmVarSearchString"
            Me.ShowInTaskbar = False
            CType(Me.txtSearchString.Properties, System.ComponentModel.ISupportInitialize).EndInit()
            Me.ResumeLayout(False)

        End Sub
        Public WithEvents cmdOK As DevExpress.XtraEditors.SimpleButton
        Public WithEvents cmdCancel As DevExpress.XtraEditors.SimpleButton
        Public WithEvents txtSearchString As DevExpress.XtraEditors.ButtonEdit

    End Class

End Namespace
