<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class ConnectionDevExForm
    Inherits DevExpress.XtraEditors.XtraForm

    'Form overrides dispose to clean up the component list.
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
        Me.components = New System.ComponentModel.Container
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(ConnectionDevExForm))
        Me.TestConnectionSimpleButton = New DevExpress.XtraEditors.SimpleButton
        Me.LabelControl1 = New DevExpress.XtraEditors.LabelControl
        Me.LabelControl2 = New DevExpress.XtraEditors.LabelControl
        Me.LabelControl3 = New DevExpress.XtraEditors.LabelControl
        Me.LabelControl4 = New DevExpress.XtraEditors.LabelControl
        Me.PasswordTextEdit = New DevExpress.XtraEditors.TextEdit
        Me.UserNameTextEdit = New DevExpress.XtraEditors.TextEdit
        Me.UseWindowsAuthenticationCheckEdit = New DevExpress.XtraEditors.CheckEdit
        Me.OkSimpleButton = New DevExpress.XtraEditors.SimpleButton
        Me.CancelSimpleButton = New DevExpress.XtraEditors.SimpleButton
        Me.ServerComboBoxEdit = New DevExpress.XtraEditors.ComboBoxEdit
        Me.DatabaseComboBoxEdit = New DevExpress.XtraEditors.ComboBoxEdit
        Me.LoadServersWorker = New System.ComponentModel.BackgroundWorker
        Me.LoadDatabasesWorker = New System.ComponentModel.BackgroundWorker
        Me.EnterKeyHelper1 = New TorriTix.Common.Controls.EnterKeyHelper(Me.components)
        CType(Me.PasswordTextEdit.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.UserNameTextEdit.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.UseWindowsAuthenticationCheckEdit.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ServerComboBoxEdit.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DatabaseComboBoxEdit.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'TestConnectionSimpleButton
        '
        Me.TestConnectionSimpleButton.AccessibleDescription = Nothing
        Me.TestConnectionSimpleButton.AccessibleName = Nothing
        resources.ApplyResources(Me.TestConnectionSimpleButton, "TestConnectionSimpleButton")
        Me.TestConnectionSimpleButton.BackgroundImage = Nothing
        Me.EnterKeyHelper1.SetEnterIndex(Me.TestConnectionSimpleButton, 6)
        Me.TestConnectionSimpleButton.Name = "TestConnectionSimpleButton"
        '
        'LabelControl1
        '
        Me.LabelControl1.AccessibleDescription = Nothing
        Me.LabelControl1.AccessibleName = Nothing
        resources.ApplyResources(Me.LabelControl1, "LabelControl1")
        Me.EnterKeyHelper1.SetEnterIndex(Me.LabelControl1, 0)
        Me.LabelControl1.Name = "LabelControl1"
        '
        'LabelControl2
        '
        Me.LabelControl2.AccessibleDescription = Nothing
        Me.LabelControl2.AccessibleName = Nothing
        resources.ApplyResources(Me.LabelControl2, "LabelControl2")
        Me.EnterKeyHelper1.SetEnterIndex(Me.LabelControl2, CType(0, Long))
        Me.LabelControl2.Name = "LabelControl2"
        '
        'LabelControl3
        '
        Me.LabelControl3.AccessibleDescription = Nothing
        Me.LabelControl3.AccessibleName = Nothing
        resources.ApplyResources(Me.LabelControl3, "LabelControl3")
        Me.EnterKeyHelper1.SetEnterIndex(Me.LabelControl3, CType(0, Long))
        Me.LabelControl3.Name = "LabelControl3"
        '
        'LabelControl4
        '
        Me.LabelControl4.AccessibleDescription = Nothing
        Me.LabelControl4.AccessibleName = Nothing
        resources.ApplyResources(Me.LabelControl4, "LabelControl4")
        Me.EnterKeyHelper1.SetEnterIndex(Me.LabelControl4, CType(0, Long))
        Me.LabelControl4.Name = "LabelControl4"
        '
        'PasswordTextEdit
        '
        resources.ApplyResources(Me.PasswordTextEdit, "PasswordTextEdit")
        Me.PasswordTextEdit.BackgroundImage = Nothing
        Me.PasswordTextEdit.EditValue = Nothing
        Me.EnterKeyHelper1.SetEnterIndex(Me.PasswordTextEdit, CType(4, Long))
        Me.PasswordTextEdit.Name = "PasswordTextEdit"
        Me.PasswordTextEdit.Properties.AccessibleDescription = Nothing
        Me.PasswordTextEdit.Properties.AccessibleName = Nothing
        Me.PasswordTextEdit.Properties.AutoHeight = CType(resources.GetObject("PasswordTextEdit.Properties.AutoHeight"), Boolean)
        Me.PasswordTextEdit.Properties.Mask.AutoComplete = CType(resources.GetObject("PasswordTextEdit.Properties.Mask.AutoComplete"), DevExpress.XtraEditors.Mask.AutoCompleteType)
        Me.PasswordTextEdit.Properties.Mask.BeepOnError = CType(resources.GetObject("PasswordTextEdit.Properties.Mask.BeepOnError"), Boolean)
        Me.PasswordTextEdit.Properties.Mask.EditMask = resources.GetString("PasswordTextEdit.Properties.Mask.EditMask")
        Me.PasswordTextEdit.Properties.Mask.IgnoreMaskBlank = CType(resources.GetObject("PasswordTextEdit.Properties.Mask.IgnoreMaskBlank"), Boolean)
        Me.PasswordTextEdit.Properties.Mask.MaskType = CType(resources.GetObject("PasswordTextEdit.Properties.Mask.MaskType"), DevExpress.XtraEditors.Mask.MaskType)
        Me.PasswordTextEdit.Properties.Mask.PlaceHolder = CType(resources.GetObject("PasswordTextEdit.Properties.Mask.PlaceHolder"), Char)
        Me.PasswordTextEdit.Properties.Mask.SaveLiteral = CType(resources.GetObject("PasswordTextEdit.Properties.Mask.SaveLiteral"), Boolean)
        Me.PasswordTextEdit.Properties.Mask.ShowPlaceHolders = CType(resources.GetObject("PasswordTextEdit.Properties.Mask.ShowPlaceHolders"), Boolean)
        Me.PasswordTextEdit.Properties.Mask.UseMaskAsDisplayFormat = CType(resources.GetObject("PasswordTextEdit.Properties.Mask.UseMaskAsDisplayFormat"), Boolean)
        Me.PasswordTextEdit.Properties.PasswordChar = Global.Microsoft.VisualBasic.ChrW(42)
        '
        'UserNameTextEdit
        '
        resources.ApplyResources(Me.UserNameTextEdit, "UserNameTextEdit")
        Me.UserNameTextEdit.BackgroundImage = Nothing
        Me.UserNameTextEdit.EditValue = Nothing
        Me.EnterKeyHelper1.SetEnterIndex(Me.UserNameTextEdit, CType(3, Long))
        Me.UserNameTextEdit.Name = "UserNameTextEdit"
        Me.UserNameTextEdit.Properties.AccessibleDescription = Nothing
        Me.UserNameTextEdit.Properties.AccessibleName = Nothing
        Me.UserNameTextEdit.Properties.AutoHeight = CType(resources.GetObject("UserNameTextEdit.Properties.AutoHeight"), Boolean)
        Me.UserNameTextEdit.Properties.Mask.AutoComplete = CType(resources.GetObject("UserNameTextEdit.Properties.Mask.AutoComplete"), DevExpress.XtraEditors.Mask.AutoCompleteType)
        Me.UserNameTextEdit.Properties.Mask.BeepOnError = CType(resources.GetObject("UserNameTextEdit.Properties.Mask.BeepOnError"), Boolean)
        Me.UserNameTextEdit.Properties.Mask.EditMask = resources.GetString("UserNameTextEdit.Properties.Mask.EditMask")
        Me.UserNameTextEdit.Properties.Mask.IgnoreMaskBlank = CType(resources.GetObject("UserNameTextEdit.Properties.Mask.IgnoreMaskBlank"), Boolean)
        Me.UserNameTextEdit.Properties.Mask.MaskType = CType(resources.GetObject("UserNameTextEdit.Properties.Mask.MaskType"), DevExpress.XtraEditors.Mask.MaskType)
        Me.UserNameTextEdit.Properties.Mask.PlaceHolder = CType(resources.GetObject("UserNameTextEdit.Properties.Mask.PlaceHolder"), Char)
        Me.UserNameTextEdit.Properties.Mask.SaveLiteral = CType(resources.GetObject("UserNameTextEdit.Properties.Mask.SaveLiteral"), Boolean)
        Me.UserNameTextEdit.Properties.Mask.ShowPlaceHolders = CType(resources.GetObject("UserNameTextEdit.Properties.Mask.ShowPlaceHolders"), Boolean)
        Me.UserNameTextEdit.Properties.Mask.UseMaskAsDisplayFormat = CType(resources.GetObject("UserNameTextEdit.Properties.Mask.UseMaskAsDisplayFormat"), Boolean)
        '
        'UseWindowsAuthenticationCheckEdit
        '
        resources.ApplyResources(Me.UseWindowsAuthenticationCheckEdit, "UseWindowsAuthenticationCheckEdit")
        Me.UseWindowsAuthenticationCheckEdit.BackgroundImage = Nothing
        Me.EnterKeyHelper1.SetEnterIndex(Me.UseWindowsAuthenticationCheckEdit, 2)
        Me.UseWindowsAuthenticationCheckEdit.Name = "UseWindowsAuthenticationCheckEdit"
        Me.UseWindowsAuthenticationCheckEdit.Properties.AccessibleDescription = Nothing
        Me.UseWindowsAuthenticationCheckEdit.Properties.AccessibleName = Nothing
        Me.UseWindowsAuthenticationCheckEdit.Properties.AutoHeight = CType(resources.GetObject("UseWindowsAuthenticationCheckEdit.Properties.AutoHeight"), Boolean)
        Me.UseWindowsAuthenticationCheckEdit.Properties.Caption = resources.GetString("UseWindowsAuthenticationCheckEdit.Properties.Caption")
        '
        'OkSimpleButton
        '
        Me.OkSimpleButton.AccessibleDescription = Nothing
        Me.OkSimpleButton.AccessibleName = Nothing
        resources.ApplyResources(Me.OkSimpleButton, "OkSimpleButton")
        Me.OkSimpleButton.BackgroundImage = Nothing
        Me.OkSimpleButton.DialogResult = System.Windows.Forms.DialogResult.OK
        Me.EnterKeyHelper1.SetEnterIndex(Me.OkSimpleButton, 7)
        Me.OkSimpleButton.Name = "OkSimpleButton"
        '
        'CancelSimpleButton
        '
        Me.CancelSimpleButton.AccessibleDescription = Nothing
        Me.CancelSimpleButton.AccessibleName = Nothing
        resources.ApplyResources(Me.CancelSimpleButton, "CancelSimpleButton")
        Me.CancelSimpleButton.BackgroundImage = Nothing
        Me.CancelSimpleButton.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.EnterKeyHelper1.SetEnterIndex(Me.CancelSimpleButton, CType(0, Long))
        Me.CancelSimpleButton.Name = "CancelSimpleButton"
        '
        'ServerComboBoxEdit
        '
        resources.ApplyResources(Me.ServerComboBoxEdit, "ServerComboBoxEdit")
        Me.ServerComboBoxEdit.BackgroundImage = Nothing
        Me.ServerComboBoxEdit.EditValue = Nothing
        Me.EnterKeyHelper1.SetEnterIndex(Me.ServerComboBoxEdit, CType(1, Long))
        Me.ServerComboBoxEdit.Name = "ServerComboBoxEdit"
        Me.ServerComboBoxEdit.Properties.AccessibleDescription = Nothing
        Me.ServerComboBoxEdit.Properties.AccessibleName = Nothing
        Me.ServerComboBoxEdit.Properties.AutoHeight = CType(resources.GetObject("ServerComboBoxEdit.Properties.AutoHeight"), Boolean)
        Me.ServerComboBoxEdit.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.ServerComboBoxEdit.Properties.Mask.AutoComplete = CType(resources.GetObject("ServerComboBoxEdit.Properties.Mask.AutoComplete"), DevExpress.XtraEditors.Mask.AutoCompleteType)
        Me.ServerComboBoxEdit.Properties.Mask.BeepOnError = CType(resources.GetObject("ServerComboBoxEdit.Properties.Mask.BeepOnError"), Boolean)
        Me.ServerComboBoxEdit.Properties.Mask.EditMask = resources.GetString("ServerComboBoxEdit.Properties.Mask.EditMask")
        Me.ServerComboBoxEdit.Properties.Mask.IgnoreMaskBlank = CType(resources.GetObject("ServerComboBoxEdit.Properties.Mask.IgnoreMaskBlank"), Boolean)
        Me.ServerComboBoxEdit.Properties.Mask.MaskType = CType(resources.GetObject("ServerComboBoxEdit.Properties.Mask.MaskType"), DevExpress.XtraEditors.Mask.MaskType)
        Me.ServerComboBoxEdit.Properties.Mask.PlaceHolder = CType(resources.GetObject("ServerComboBoxEdit.Properties.Mask.PlaceHolder"), Char)
        Me.ServerComboBoxEdit.Properties.Mask.SaveLiteral = CType(resources.GetObject("ServerComboBoxEdit.Properties.Mask.SaveLiteral"), Boolean)
        Me.ServerComboBoxEdit.Properties.Mask.ShowPlaceHolders = CType(resources.GetObject("ServerComboBoxEdit.Properties.Mask.ShowPlaceHolders"), Boolean)
        Me.ServerComboBoxEdit.Properties.Mask.UseMaskAsDisplayFormat = CType(resources.GetObject("ServerComboBoxEdit.Properties.Mask.UseMaskAsDisplayFormat"), Boolean)
        '
        'DatabaseComboBoxEdit
        '
        resources.ApplyResources(Me.DatabaseComboBoxEdit, "DatabaseComboBoxEdit")
        Me.DatabaseComboBoxEdit.BackgroundImage = Nothing
        Me.DatabaseComboBoxEdit.EditValue = Nothing
        Me.EnterKeyHelper1.SetEnterIndex(Me.DatabaseComboBoxEdit, CType(5, Long))
        Me.DatabaseComboBoxEdit.Name = "DatabaseComboBoxEdit"
        Me.DatabaseComboBoxEdit.Properties.AccessibleDescription = Nothing
        Me.DatabaseComboBoxEdit.Properties.AccessibleName = Nothing
        Me.DatabaseComboBoxEdit.Properties.AutoHeight = CType(resources.GetObject("DatabaseComboBoxEdit.Properties.AutoHeight"), Boolean)
        Me.DatabaseComboBoxEdit.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.DatabaseComboBoxEdit.Properties.Mask.AutoComplete = CType(resources.GetObject("DatabaseComboBoxEdit.Properties.Mask.AutoComplete"), DevExpress.XtraEditors.Mask.AutoCompleteType)
        Me.DatabaseComboBoxEdit.Properties.Mask.BeepOnError = CType(resources.GetObject("DatabaseComboBoxEdit.Properties.Mask.BeepOnError"), Boolean)
        Me.DatabaseComboBoxEdit.Properties.Mask.EditMask = resources.GetString("DatabaseComboBoxEdit.Properties.Mask.EditMask")
        Me.DatabaseComboBoxEdit.Properties.Mask.IgnoreMaskBlank = CType(resources.GetObject("DatabaseComboBoxEdit.Properties.Mask.IgnoreMaskBlank"), Boolean)
        Me.DatabaseComboBoxEdit.Properties.Mask.MaskType = CType(resources.GetObject("DatabaseComboBoxEdit.Properties.Mask.MaskType"), DevExpress.XtraEditors.Mask.MaskType)
        Me.DatabaseComboBoxEdit.Properties.Mask.PlaceHolder = CType(resources.GetObject("DatabaseComboBoxEdit.Properties.Mask.PlaceHolder"), Char)
        Me.DatabaseComboBoxEdit.Properties.Mask.SaveLiteral = CType(resources.GetObject("DatabaseComboBoxEdit.Properties.Mask.SaveLiteral"), Boolean)
        Me.DatabaseComboBoxEdit.Properties.Mask.ShowPlaceHolders = CType(resources.GetObject("DatabaseComboBoxEdit.Properties.Mask.ShowPlaceHolders"), Boolean)
        Me.DatabaseComboBoxEdit.Properties.Mask.UseMaskAsDisplayFormat = CType(resources.GetObject("DatabaseComboBoxEdit.Properties.Mask.UseMaskAsDisplayFormat"), Boolean)
        '
        'EnterKeyHelper1
        '
        Me.EnterKeyHelper1.Enabled = True
        Me.EnterKeyHelper1.EnterColor = System.Drawing.Color.Empty
        Me.EnterKeyHelper1.GotoFirst = True
        Me.EnterKeyHelper1.SearchFieldColor = System.Drawing.Color.Empty
        Me.EnterKeyHelper1.SkipComboSelectIndex = False
        '
        'ConnectionDevExForm
        '
        Me.AcceptButton = Me.OkSimpleButton
        Me.AccessibleDescription = Nothing
        Me.AccessibleName = Nothing
        resources.ApplyResources(Me, "$this")
        Me.BackgroundImage = Nothing
        Me.CancelButton = Me.CancelSimpleButton
        Me.Controls.Add(Me.DatabaseComboBoxEdit)
        Me.Controls.Add(Me.ServerComboBoxEdit)
        Me.Controls.Add(Me.CancelSimpleButton)
        Me.Controls.Add(Me.OkSimpleButton)
        Me.Controls.Add(Me.UseWindowsAuthenticationCheckEdit)
        Me.Controls.Add(Me.UserNameTextEdit)
        Me.Controls.Add(Me.PasswordTextEdit)
        Me.Controls.Add(Me.LabelControl4)
        Me.Controls.Add(Me.LabelControl3)
        Me.Controls.Add(Me.LabelControl2)
        Me.Controls.Add(Me.LabelControl1)
        Me.Controls.Add(Me.TestConnectionSimpleButton)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.Icon = Nothing
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "ConnectionDevExForm"
        CType(Me.PasswordTextEdit.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.UserNameTextEdit.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.UseWindowsAuthenticationCheckEdit.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ServerComboBoxEdit.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DatabaseComboBoxEdit.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents TestConnectionSimpleButton As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents LabelControl1 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LabelControl2 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LabelControl3 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LabelControl4 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents PasswordTextEdit As DevExpress.XtraEditors.TextEdit
    Friend WithEvents UserNameTextEdit As DevExpress.XtraEditors.TextEdit
    Friend WithEvents UseWindowsAuthenticationCheckEdit As DevExpress.XtraEditors.CheckEdit
    Friend WithEvents OkSimpleButton As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents CancelSimpleButton As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents ServerComboBoxEdit As DevExpress.XtraEditors.ComboBoxEdit
    Friend WithEvents DatabaseComboBoxEdit As DevExpress.XtraEditors.ComboBoxEdit
    Friend WithEvents LoadServersWorker As System.ComponentModel.BackgroundWorker
    Friend WithEvents LoadDatabasesWorker As System.ComponentModel.BackgroundWorker
    Friend WithEvents EnterKeyHelper1 As TorriTix.Common.Controls.EnterKeyHelper
End Class
