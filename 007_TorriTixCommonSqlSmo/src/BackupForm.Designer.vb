<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class BackupForm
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
        Me.components = New System.ComponentModel.Container()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(BackupForm))
        Me.LayoutControl1 = New DevExpress.XtraLayout.LayoutControl()
        Me.DatabaseListBoxControl = New DevExpress.XtraEditors.ListBoxControl()
        Me.BrowseSimpleButton = New DevExpress.XtraEditors.SimpleButton()
        Me.BackupFolderTextEdit = New DevExpress.XtraEditors.TextEdit()
        Me.LayoutControlGroup1 = New DevExpress.XtraLayout.LayoutControlGroup()
        Me.LayoutControlItem2 = New DevExpress.XtraLayout.LayoutControlItem()
        Me.LayoutControlItem4 = New DevExpress.XtraLayout.LayoutControlItem()
        Me.LayoutControlItem5 = New DevExpress.XtraLayout.LayoutControlItem()
        Me.FolderBrowserDialog1 = New System.Windows.Forms.FolderBrowserDialog()
        Me.BarManager1 = New DevExpress.XtraBars.BarManager(Me.components)
        Me.Bar2 = New DevExpress.XtraBars.Bar()
        Me.StartBackupBarButtonItem = New DevExpress.XtraBars.BarButtonItem()
        Me.CancelBarButtonItem = New DevExpress.XtraBars.BarButtonItem()
        Me.Bar3 = New DevExpress.XtraBars.Bar()
        Me.ProgressbarBarEditItem = New DevExpress.XtraBars.BarEditItem()
        Me.ProgressbarRepositoryItemProgressBar = New DevExpress.XtraEditors.Repository.RepositoryItemProgressBar()
        Me.InfoBarStaticItem = New DevExpress.XtraBars.BarStaticItem()
        Me.barDockControlTop = New DevExpress.XtraBars.BarDockControl()
        Me.barDockControlBottom = New DevExpress.XtraBars.BarDockControl()
        Me.barDockControlLeft = New DevExpress.XtraBars.BarDockControl()
        Me.barDockControlRight = New DevExpress.XtraBars.BarDockControl()
        CType(Me.LayoutControl1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.LayoutControl1.SuspendLayout()
        CType(Me.DatabaseListBoxControl, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.BackupFolderTextEdit.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlGroup1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlItem2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlItem4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlItem5, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.BarManager1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ProgressbarRepositoryItemProgressBar, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'LayoutControl1
        '
        Me.LayoutControl1.AccessibleDescription = Nothing
        Me.LayoutControl1.AccessibleName = Nothing
        resources.ApplyResources(Me.LayoutControl1, "LayoutControl1")
        Me.LayoutControl1.BackgroundImage = Nothing
        Me.LayoutControl1.Controls.Add(Me.DatabaseListBoxControl)
        Me.LayoutControl1.Controls.Add(Me.BrowseSimpleButton)
        Me.LayoutControl1.Controls.Add(Me.BackupFolderTextEdit)
        Me.LayoutControl1.Font = Nothing
        Me.LayoutControl1.Name = "LayoutControl1"
        Me.LayoutControl1.Root = Me.LayoutControlGroup1
        '
        'DatabaseListBoxControl
        '
        Me.DatabaseListBoxControl.AccessibleDescription = Nothing
        Me.DatabaseListBoxControl.AccessibleName = Nothing
        resources.ApplyResources(Me.DatabaseListBoxControl, "DatabaseListBoxControl")
        Me.DatabaseListBoxControl.BackgroundImage = Nothing
        Me.DatabaseListBoxControl.Name = "DatabaseListBoxControl"
        Me.DatabaseListBoxControl.SelectionMode = System.Windows.Forms.SelectionMode.MultiExtended
        Me.DatabaseListBoxControl.StyleController = Me.LayoutControl1
        '
        'BrowseSimpleButton
        '
        Me.BrowseSimpleButton.AccessibleDescription = Nothing
        Me.BrowseSimpleButton.AccessibleName = Nothing
        resources.ApplyResources(Me.BrowseSimpleButton, "BrowseSimpleButton")
        Me.BrowseSimpleButton.BackgroundImage = Nothing
        Me.BrowseSimpleButton.Name = "BrowseSimpleButton"
        Me.BrowseSimpleButton.StyleController = Me.LayoutControl1
        '
        'BackupFolderTextEdit
        '
        resources.ApplyResources(Me.BackupFolderTextEdit, "BackupFolderTextEdit")
        Me.BackupFolderTextEdit.BackgroundImage = Nothing
        Me.BackupFolderTextEdit.EditValue = Nothing
        Me.BackupFolderTextEdit.Name = "BackupFolderTextEdit"
        Me.BackupFolderTextEdit.Properties.AccessibleDescription = Nothing
        Me.BackupFolderTextEdit.Properties.AccessibleName = Nothing
        Me.BackupFolderTextEdit.Properties.AutoHeight = CType(resources.GetObject("BackupFolderTextEdit.Properties.AutoHeight"), Boolean)
        Me.BackupFolderTextEdit.Properties.Mask.AutoComplete = CType(resources.GetObject("BackupFolderTextEdit.Properties.Mask.AutoComplete"), DevExpress.XtraEditors.Mask.AutoCompleteType)
        Me.BackupFolderTextEdit.Properties.Mask.BeepOnError = CType(resources.GetObject("BackupFolderTextEdit.Properties.Mask.BeepOnError"), Boolean)
        Me.BackupFolderTextEdit.Properties.Mask.EditMask = resources.GetString("BackupFolderTextEdit.Properties.Mask.EditMask")
        Me.BackupFolderTextEdit.Properties.Mask.IgnoreMaskBlank = CType(resources.GetObject("BackupFolderTextEdit.Properties.Mask.IgnoreMaskBlank"), Boolean)
        Me.BackupFolderTextEdit.Properties.Mask.MaskType = CType(resources.GetObject("BackupFolderTextEdit.Properties.Mask.MaskType"), DevExpress.XtraEditors.Mask.MaskType)
        Me.BackupFolderTextEdit.Properties.Mask.PlaceHolder = CType(resources.GetObject("BackupFolderTextEdit.Properties.Mask.PlaceHolder"), Char)
        Me.BackupFolderTextEdit.Properties.Mask.SaveLiteral = CType(resources.GetObject("BackupFolderTextEdit.Properties.Mask.SaveLiteral"), Boolean)
        Me.BackupFolderTextEdit.Properties.Mask.ShowPlaceHolders = CType(resources.GetObject("BackupFolderTextEdit.Properties.Mask.ShowPlaceHolders"), Boolean)
        Me.BackupFolderTextEdit.Properties.Mask.UseMaskAsDisplayFormat = CType(resources.GetObject("BackupFolderTextEdit.Properties.Mask.UseMaskAsDisplayFormat"), Boolean)
        Me.BackupFolderTextEdit.StyleController = Me.LayoutControl1
        '
        'LayoutControlGroup1
        '
        resources.ApplyResources(Me.LayoutControlGroup1, "LayoutControlGroup1")
        Me.LayoutControlGroup1.Items.AddRange(New DevExpress.XtraLayout.BaseLayoutItem() {Me.LayoutControlItem2, Me.LayoutControlItem4, Me.LayoutControlItem5})
        Me.LayoutControlGroup1.Location = New System.Drawing.Point(0, 0)
        Me.LayoutControlGroup1.Name = "Root"
        Me.LayoutControlGroup1.Size = New System.Drawing.Size(624, 253)
        Me.LayoutControlGroup1.Spacing = New DevExpress.XtraLayout.Utils.Padding(0, 0, 0, 0)
        Me.LayoutControlGroup1.TextVisible = False
        '
        'LayoutControlItem2
        '
        Me.LayoutControlItem2.Control = Me.BackupFolderTextEdit
        resources.ApplyResources(Me.LayoutControlItem2, "LayoutControlItem2")
        Me.LayoutControlItem2.Location = New System.Drawing.Point(0, 218)
        Me.LayoutControlItem2.Name = "LayoutControlItem2"
        Me.LayoutControlItem2.Size = New System.Drawing.Size(528, 33)
        Me.LayoutControlItem2.TextLocation = DevExpress.Utils.Locations.Left
        Me.LayoutControlItem2.TextSize = New System.Drawing.Size(180, 20)
        '
        'LayoutControlItem4
        '
        Me.LayoutControlItem4.Control = Me.BrowseSimpleButton
        resources.ApplyResources(Me.LayoutControlItem4, "LayoutControlItem4")
        Me.LayoutControlItem4.Location = New System.Drawing.Point(528, 218)
        Me.LayoutControlItem4.Name = "LayoutControlItem4"
        Me.LayoutControlItem4.Size = New System.Drawing.Size(94, 33)
        Me.LayoutControlItem4.TextLocation = DevExpress.Utils.Locations.Left
        Me.LayoutControlItem4.TextSize = New System.Drawing.Size(0, 0)
        Me.LayoutControlItem4.TextToControlDistance = 0
        Me.LayoutControlItem4.TextVisible = False
        '
        'LayoutControlItem5
        '
        Me.LayoutControlItem5.Control = Me.DatabaseListBoxControl
        resources.ApplyResources(Me.LayoutControlItem5, "LayoutControlItem5")
        Me.LayoutControlItem5.Location = New System.Drawing.Point(0, 0)
        Me.LayoutControlItem5.Name = "LayoutControlItem5"
        Me.LayoutControlItem5.Size = New System.Drawing.Size(622, 218)
        Me.LayoutControlItem5.TextAlignMode = DevExpress.XtraLayout.TextAlignModeItem.CustomSize
        Me.LayoutControlItem5.TextLocation = DevExpress.Utils.Locations.Top
        Me.LayoutControlItem5.TextSize = New System.Drawing.Size(310, 20)
        '
        'FolderBrowserDialog1
        '
        resources.ApplyResources(Me.FolderBrowserDialog1, "FolderBrowserDialog1")
        '
        'BarManager1
        '
        Me.BarManager1.Bars.AddRange(New DevExpress.XtraBars.Bar() {Me.Bar2, Me.Bar3})
        Me.BarManager1.DockControls.Add(Me.barDockControlTop)
        Me.BarManager1.DockControls.Add(Me.barDockControlBottom)
        Me.BarManager1.DockControls.Add(Me.barDockControlLeft)
        Me.BarManager1.DockControls.Add(Me.barDockControlRight)
        Me.BarManager1.Form = Me
        Me.BarManager1.Items.AddRange(New DevExpress.XtraBars.BarItem() {Me.StartBackupBarButtonItem, Me.CancelBarButtonItem, Me.InfoBarStaticItem, Me.ProgressbarBarEditItem})
        Me.BarManager1.MainMenu = Me.Bar2
        Me.BarManager1.MaxItemId = 4
        Me.BarManager1.RepositoryItems.AddRange(New DevExpress.XtraEditors.Repository.RepositoryItem() {Me.ProgressbarRepositoryItemProgressBar})
        Me.BarManager1.StatusBar = Me.Bar3
        '
        'Bar2
        '
        Me.Bar2.BarName = "Main menu"
        Me.Bar2.DockCol = 0
        Me.Bar2.DockRow = 0
        Me.Bar2.DockStyle = DevExpress.XtraBars.BarDockStyle.Top
        Me.Bar2.LinksPersistInfo.AddRange(New DevExpress.XtraBars.LinkPersistInfo() {New DevExpress.XtraBars.LinkPersistInfo(Me.StartBackupBarButtonItem), New DevExpress.XtraBars.LinkPersistInfo(Me.CancelBarButtonItem)})
        Me.Bar2.OptionsBar.MultiLine = True
        Me.Bar2.OptionsBar.UseWholeRow = True
        resources.ApplyResources(Me.Bar2, "Bar2")
        '
        'StartBackupBarButtonItem
        '
        Me.StartBackupBarButtonItem.AccessibleDescription = Nothing
        Me.StartBackupBarButtonItem.AccessibleName = Nothing
        resources.ApplyResources(Me.StartBackupBarButtonItem, "StartBackupBarButtonItem")
        Me.StartBackupBarButtonItem.Id = 0
        Me.StartBackupBarButtonItem.Name = "StartBackupBarButtonItem"
        '
        'CancelBarButtonItem
        '
        Me.CancelBarButtonItem.AccessibleDescription = Nothing
        Me.CancelBarButtonItem.AccessibleName = Nothing
        resources.ApplyResources(Me.CancelBarButtonItem, "CancelBarButtonItem")
        Me.CancelBarButtonItem.Enabled = False
        Me.CancelBarButtonItem.Id = 1
        Me.CancelBarButtonItem.Name = "CancelBarButtonItem"
        '
        'Bar3
        '
        Me.Bar3.BarName = "Status bar"
        Me.Bar3.CanDockStyle = DevExpress.XtraBars.BarCanDockStyle.Bottom
        Me.Bar3.DockCol = 0
        Me.Bar3.DockRow = 0
        Me.Bar3.DockStyle = DevExpress.XtraBars.BarDockStyle.Bottom
        Me.Bar3.LinksPersistInfo.AddRange(New DevExpress.XtraBars.LinkPersistInfo() {New DevExpress.XtraBars.LinkPersistInfo(DevExpress.XtraBars.BarLinkUserDefines.Width, Me.ProgressbarBarEditItem, "", False, True, True, 50), New DevExpress.XtraBars.LinkPersistInfo(Me.InfoBarStaticItem)})
        Me.Bar3.OptionsBar.AllowQuickCustomization = False
        Me.Bar3.OptionsBar.DrawDragBorder = False
        Me.Bar3.OptionsBar.UseWholeRow = True
        resources.ApplyResources(Me.Bar3, "Bar3")
        '
        'ProgressbarBarEditItem
        '
        Me.ProgressbarBarEditItem.AccessibleDescription = Nothing
        Me.ProgressbarBarEditItem.AccessibleName = Nothing
        Me.ProgressbarBarEditItem.AutoFillWidth = True
        resources.ApplyResources(Me.ProgressbarBarEditItem, "ProgressbarBarEditItem")
        Me.ProgressbarBarEditItem.Edit = Me.ProgressbarRepositoryItemProgressBar
        Me.ProgressbarBarEditItem.Id = 3
        Me.ProgressbarBarEditItem.Name = "ProgressbarBarEditItem"
        '
        'ProgressbarRepositoryItemProgressBar
        '
        Me.ProgressbarRepositoryItemProgressBar.AccessibleDescription = Nothing
        Me.ProgressbarRepositoryItemProgressBar.AccessibleName = Nothing
        resources.ApplyResources(Me.ProgressbarRepositoryItemProgressBar, "ProgressbarRepositoryItemProgressBar")
        Me.ProgressbarRepositoryItemProgressBar.Name = "ProgressbarRepositoryItemProgressBar"
        '
        'InfoBarStaticItem
        '
        Me.InfoBarStaticItem.AccessibleDescription = Nothing
        Me.InfoBarStaticItem.AccessibleName = Nothing
        Me.InfoBarStaticItem.AutoSize = DevExpress.XtraBars.BarStaticItemSize.Spring
        resources.ApplyResources(Me.InfoBarStaticItem, "InfoBarStaticItem")
        Me.InfoBarStaticItem.Id = 2
        Me.InfoBarStaticItem.Name = "InfoBarStaticItem"
        Me.InfoBarStaticItem.TextAlignment = System.Drawing.StringAlignment.Near
        '
        'barDockControlTop
        '
        Me.barDockControlTop.AccessibleDescription = Nothing
        Me.barDockControlTop.AccessibleName = Nothing
        resources.ApplyResources(Me.barDockControlTop, "barDockControlTop")
        Me.barDockControlTop.Font = Nothing
        '
        'barDockControlBottom
        '
        Me.barDockControlBottom.AccessibleDescription = Nothing
        Me.barDockControlBottom.AccessibleName = Nothing
        resources.ApplyResources(Me.barDockControlBottom, "barDockControlBottom")
        Me.barDockControlBottom.Font = Nothing
        '
        'barDockControlLeft
        '
        Me.barDockControlLeft.AccessibleDescription = Nothing
        Me.barDockControlLeft.AccessibleName = Nothing
        resources.ApplyResources(Me.barDockControlLeft, "barDockControlLeft")
        Me.barDockControlLeft.Font = Nothing
        '
        'barDockControlRight
        '
        Me.barDockControlRight.AccessibleDescription = Nothing
        Me.barDockControlRight.AccessibleName = Nothing
        resources.ApplyResources(Me.barDockControlRight, "barDockControlRight")
        Me.barDockControlRight.Font = Nothing
        '
        'BackupForm
        '
        Me.AccessibleDescription = Nothing
        Me.AccessibleName = Nothing
        resources.ApplyResources(Me, "$this")
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.Controls.Add(Me.LayoutControl1)
        Me.Controls.Add(Me.barDockControlLeft)
        Me.Controls.Add(Me.barDockControlRight)
        Me.Controls.Add(Me.barDockControlBottom)
        Me.Controls.Add(Me.barDockControlTop)
        Me.Icon = Nothing
        Me.Name = "BackupForm"
        Me.ShowIcon = False
        CType(Me.LayoutControl1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.LayoutControl1.ResumeLayout(False)
        CType(Me.DatabaseListBoxControl, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.BackupFolderTextEdit.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlGroup1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlItem2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlItem4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlItem5, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.BarManager1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ProgressbarRepositoryItemProgressBar, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents LayoutControl1 As DevExpress.XtraLayout.LayoutControl
    Friend WithEvents BackupFolderTextEdit As DevExpress.XtraEditors.TextEdit
    Friend WithEvents LayoutControlGroup1 As DevExpress.XtraLayout.LayoutControlGroup
    Friend WithEvents LayoutControlItem2 As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents FolderBrowserDialog1 As System.Windows.Forms.FolderBrowserDialog
    Friend WithEvents BrowseSimpleButton As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents LayoutControlItem4 As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents BarManager1 As DevExpress.XtraBars.BarManager
    Friend WithEvents Bar2 As DevExpress.XtraBars.Bar
    Friend WithEvents StartBackupBarButtonItem As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents CancelBarButtonItem As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents Bar3 As DevExpress.XtraBars.Bar
    Friend WithEvents InfoBarStaticItem As DevExpress.XtraBars.BarStaticItem
    Friend WithEvents barDockControlTop As DevExpress.XtraBars.BarDockControl
    Friend WithEvents barDockControlBottom As DevExpress.XtraBars.BarDockControl
    Friend WithEvents barDockControlLeft As DevExpress.XtraBars.BarDockControl
    Friend WithEvents barDockControlRight As DevExpress.XtraBars.BarDockControl
    Friend WithEvents DatabaseListBoxControl As DevExpress.XtraEditors.ListBoxControl
    Friend WithEvents LayoutControlItem5 As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents ProgressbarBarEditItem As DevExpress.XtraBars.BarEditItem
    Friend WithEvents ProgressbarRepositoryItemProgressBar As DevExpress.XtraEditors.Repository.RepositoryItemProgressBar
End Class
