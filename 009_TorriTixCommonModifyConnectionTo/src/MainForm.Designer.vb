<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class MainForm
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
        Me.components = New System.ComponentModel.Container()
        Me.MsiOpenFileDialog = New System.Windows.Forms.OpenFileDialog()
        Me.SetupFileButtonEdit = New DevExpress.XtraEditors.ButtonEdit()
        Me.LabelControl1 = New DevExpress.XtraEditors.LabelControl()
        Me.Step3aLabelControl = New DevExpress.XtraEditors.LabelControl()
        Me.ClinicConnectionStringButtonEdit = New DevExpress.XtraEditors.ButtonEdit()
        Me.LabelControl3 = New DevExpress.XtraEditors.LabelControl()
        Me.SaveSimpleButton = New DevExpress.XtraEditors.SimpleButton()
        Me.DescriptionLabelControl = New DevExpress.XtraEditors.LabelControl()
        Me.BinariesConnectionStringButtonEdit = New DevExpress.XtraEditors.ButtonEdit()
        Me.LabelControl5 = New DevExpress.XtraEditors.LabelControl()
        Me.EnterKeyHelper1 = New TorriTix.Common.Controls.EnterKeyHelper(Me.components)
        Me.ApplicationRadioGroup = New DevExpress.XtraEditors.RadioGroup()
        Me.LabelControl6 = New DevExpress.XtraEditors.LabelControl()
        CType(Me.SetupFileButtonEdit.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ClinicConnectionStringButtonEdit.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.BinariesConnectionStringButtonEdit.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ApplicationRadioGroup.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'MsiOpenFileDialog
        '
        Me.MsiOpenFileDialog.FileName = "ClinicClientSetup.msi"
        Me.MsiOpenFileDialog.Filter = "Windows Installer files (*.msi)|*.msi"
        Me.MsiOpenFileDialog.Title = "Select setup file to modify"
        '
        'SetupFileButtonEdit
        '
        Me.SetupFileButtonEdit.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.EnterKeyHelper1.SetEnterIndex(Me.SetupFileButtonEdit, 2)
        Me.SetupFileButtonEdit.Location = New System.Drawing.Point(192, 114)
        Me.SetupFileButtonEdit.Name = "SetupFileButtonEdit"
        Me.SetupFileButtonEdit.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton()})
        Me.SetupFileButtonEdit.Size = New System.Drawing.Size(305, 20)
        Me.SetupFileButtonEdit.TabIndex = 4
        '
        'LabelControl1
        '
        Me.EnterKeyHelper1.SetEnterIndex(Me.LabelControl1, 0)
        Me.LabelControl1.Location = New System.Drawing.Point(12, 117)
        Me.LabelControl1.Name = "LabelControl1"
        Me.LabelControl1.Size = New System.Drawing.Size(93, 13)
        Me.LabelControl1.TabIndex = 3
        Me.LabelControl1.Text = "2. Select setup file:"
        '
        'Step3aLabelControl
        '
        Me.EnterKeyHelper1.SetEnterIndex(Me.Step3aLabelControl, 0)
        Me.Step3aLabelControl.Location = New System.Drawing.Point(12, 150)
        Me.Step3aLabelControl.Name = "Step3aLabelControl"
        Me.Step3aLabelControl.Size = New System.Drawing.Size(161, 13)
        Me.Step3aLabelControl.TabIndex = 5
        Me.Step3aLabelControl.Text = "3a. Enter Clinic connection string:"
        '
        'ClinicConnectionStringButtonEdit
        '
        Me.ClinicConnectionStringButtonEdit.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.EnterKeyHelper1.SetEnterIndex(Me.ClinicConnectionStringButtonEdit, 3)
        Me.ClinicConnectionStringButtonEdit.Location = New System.Drawing.Point(192, 147)
        Me.ClinicConnectionStringButtonEdit.Name = "ClinicConnectionStringButtonEdit"
        Me.ClinicConnectionStringButtonEdit.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton()})
        Me.ClinicConnectionStringButtonEdit.Size = New System.Drawing.Size(305, 20)
        Me.ClinicConnectionStringButtonEdit.TabIndex = 6
        '
        'LabelControl3
        '
        Me.EnterKeyHelper1.SetEnterIndex(Me.LabelControl3, 0)
        Me.LabelControl3.Location = New System.Drawing.Point(12, 216)
        Me.LabelControl3.Name = "LabelControl3"
        Me.LabelControl3.Size = New System.Drawing.Size(96, 13)
        Me.LabelControl3.TabIndex = 9
        Me.LabelControl3.Text = "4. Modify setup file:"
        '
        'SaveSimpleButton
        '
        Me.EnterKeyHelper1.SetEnterIndex(Me.SaveSimpleButton, 5)
        Me.SaveSimpleButton.Location = New System.Drawing.Point(192, 206)
        Me.SaveSimpleButton.Name = "SaveSimpleButton"
        Me.SaveSimpleButton.Size = New System.Drawing.Size(75, 23)
        Me.SaveSimpleButton.TabIndex = 10
        Me.SaveSimpleButton.Text = "Save"
        '
        'DescriptionLabelControl
        '
        Me.EnterKeyHelper1.SetEnterIndex(Me.DescriptionLabelControl, 0)
        Me.DescriptionLabelControl.Location = New System.Drawing.Point(12, 12)
        Me.DescriptionLabelControl.Name = "DescriptionLabelControl"
        Me.DescriptionLabelControl.Size = New System.Drawing.Size(320, 39)
        Me.DescriptionLabelControl.TabIndex = 0
        Me.DescriptionLabelControl.Text = "This tool modifies the database connections used by TorriTix Clinic. " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Run this tool on the ClinicClientSetu" & _
            "p.msi file before deploying it to" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "client machines."
        '
        'BinariesConnectionStringButtonEdit
        '
        Me.BinariesConnectionStringButtonEdit.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.EnterKeyHelper1.SetEnterIndex(Me.BinariesConnectionStringButtonEdit, 4)
        Me.BinariesConnectionStringButtonEdit.Location = New System.Drawing.Point(192, 173)
        Me.BinariesConnectionStringButtonEdit.Name = "BinariesConnectionStringButtonEdit"
        Me.BinariesConnectionStringButtonEdit.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton()})
        Me.BinariesConnectionStringButtonEdit.Size = New System.Drawing.Size(304, 20)
        Me.BinariesConnectionStringButtonEdit.TabIndex = 8
        '
        'LabelControl5
        '
        Me.EnterKeyHelper1.SetEnterIndex(Me.LabelControl5, 0)
        Me.LabelControl5.Location = New System.Drawing.Point(12, 176)
        Me.LabelControl5.Name = "LabelControl5"
        Me.LabelControl5.Size = New System.Drawing.Size(174, 13)
        Me.LabelControl5.TabIndex = 7
        Me.LabelControl5.Text = "3b. Enter Binaries connection string:"
        '
        'EnterKeyHelper1
        '
        Me.EnterKeyHelper1.Enabled = True
        Me.EnterKeyHelper1.EnterColor = System.Drawing.Color.Empty
        Me.EnterKeyHelper1.GotoFirst = True
        Me.EnterKeyHelper1.SearchFieldColor = System.Drawing.Color.Empty
        Me.EnterKeyHelper1.SkipComboSelectIndex = False
        Me.EnterKeyHelper1.SkipNextControlName = ""
        '
        'ApplicationRadioGroup
        '
        Me.ApplicationRadioGroup.EditValue = "Clinic"
        Me.EnterKeyHelper1.SetEnterIndex(Me.ApplicationRadioGroup, 1)
        Me.ApplicationRadioGroup.Location = New System.Drawing.Point(192, 69)
        Me.ApplicationRadioGroup.Name = "ApplicationRadioGroup"
        Me.ApplicationRadioGroup.Properties.Items.AddRange(New DevExpress.XtraEditors.Controls.RadioGroupItem() {New DevExpress.XtraEditors.Controls.RadioGroupItem("Clinic", "Clinic"), New DevExpress.XtraEditors.Controls.RadioGroupItem("Practice", "Practice")})
        Me.ApplicationRadioGroup.Size = New System.Drawing.Size(304, 39)
        Me.ApplicationRadioGroup.TabIndex = 2
        '
        'LabelControl6
        '
        Me.EnterKeyHelper1.SetEnterIndex(Me.LabelControl6, 0)
        Me.LabelControl6.Location = New System.Drawing.Point(12, 69)
        Me.LabelControl6.Name = "LabelControl6"
        Me.LabelControl6.Size = New System.Drawing.Size(96, 13)
        Me.LabelControl6.TabIndex = 1
        Me.LabelControl6.Text = "1. Select application"
        '
        'MainForm
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(514, 254)
        Me.Controls.Add(Me.LabelControl6)
        Me.Controls.Add(Me.ApplicationRadioGroup)
        Me.Controls.Add(Me.BinariesConnectionStringButtonEdit)
        Me.Controls.Add(Me.LabelControl5)
        Me.Controls.Add(Me.DescriptionLabelControl)
        Me.Controls.Add(Me.SaveSimpleButton)
        Me.Controls.Add(Me.LabelControl3)
        Me.Controls.Add(Me.ClinicConnectionStringButtonEdit)
        Me.Controls.Add(Me.Step3aLabelControl)
        Me.Controls.Add(Me.LabelControl1)
        Me.Controls.Add(Me.SetupFileButtonEdit)
        Me.Name = "MainForm"
        Me.Text = "Modify Connection Tool"
        CType(Me.SetupFileButtonEdit.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ClinicConnectionStringButtonEdit.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.BinariesConnectionStringButtonEdit.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ApplicationRadioGroup.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents MsiOpenFileDialog As System.Windows.Forms.OpenFileDialog
    Friend WithEvents SetupFileButtonEdit As DevExpress.XtraEditors.ButtonEdit
    Friend WithEvents LabelControl1 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents Step3aLabelControl As DevExpress.XtraEditors.LabelControl
    Friend WithEvents ClinicConnectionStringButtonEdit As DevExpress.XtraEditors.ButtonEdit
    Friend WithEvents LabelControl3 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents SaveSimpleButton As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents DescriptionLabelControl As DevExpress.XtraEditors.LabelControl
    Friend WithEvents BinariesConnectionStringButtonEdit As DevExpress.XtraEditors.ButtonEdit
    Friend WithEvents LabelControl5 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents EnterKeyHelper1 As TorriTix.Common.Controls.EnterKeyHelper
    Friend WithEvents ApplicationRadioGroup As DevExpress.XtraEditors.RadioGroup
    Friend WithEvents LabelControl6 As DevExpress.XtraEditors.LabelControl

End Class
