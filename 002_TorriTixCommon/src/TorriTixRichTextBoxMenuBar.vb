' Keeps a DevExpress toolbar and a TorriTixRichTextBox in step: the bar's font, size, style,
' alignment, bullet and colour items write formatting to the box's current selection, and the
' box's SelectionChanged event writes the selection's formatting back into those items. The
' constructor builds every item and two ColorPopup helpers. Each helper fills a drop-down with
' colour tabs and tints its button's glyph. The box is attached later through the RichTextBox
' property, which hands it on to both popups. While the items are being filled from the selection,
' a flag stops their change events from writing the same values back to the box.
Imports System
Imports System.ComponentModel
Imports System.Drawing
Imports System.Drawing.Design
Imports System.Drawing.Drawing2D
Imports System.Resources
Imports DevExpress.Data
Imports DevExpress.Utils
Imports DevExpress.Utils.Menu
Imports DevExpress.XtraBars
Imports DevExpress.XtraBars.Styles
Imports DevExpress.XtraEditors
Imports DevExpress.XtraEditors.ViewInfo
Imports DevExpress.XtraEditors.Controls
Imports DevExpress.XtraEditors.Popup
Imports DevExpress.XtraEditors.Drawing
Imports DevExpress.XtraEditors.Repository
Imports DevExpress.XtraTab

''' <summary>
''' A bar whose items change the formatting of the attached TorriTixRichTextBox and reflect the
''' format at its selection. Every handler does nothing at design time or when no box is
''' attached.
''' </summary>
Public Class TorriTixRichTextBoxMenuBar
    Inherits DevExpress.XtraBars.Bar

#Region "Enumerations"
#End Region

#Region "Interfaces"
#End Region

#Region "Member Variables"
    ''' <summary>
    ''' Declared WithEvents so the Handles m_RichTextBox.* clauses below follow whichever box is
    ''' assigned; assigning a new box moves those handlers to it, and assigning Nothing detaches
    ''' them.
    ''' </summary>
    Friend WithEvents m_RichTextBox As TorriTixRichTextBox

    ''' <summary>
    ''' Created in InitializeBarItems before any box is attached, so it starts with no box; the
    ''' RichTextBox setter supplies one later.
    ''' </summary>
    Private m_FontColorPopup As ColorPopup
    Private m_BackColorPopup As ColorPopup
    ''' <summary>
    ''' True only while UpdateBarItemsForSelectedText is copying the selection's format into the
    ''' items; the format setters check it so that setting Down or EditValue there does not reapply
    ''' the format to the box.
    ''' </summary>
    Private m_IsUpdatingFormatControls As Boolean = False
    ''' <summary>
    ''' Read once in the constructor from LicenseManager and never changed; when True, every handler
    ''' and helper returns before touching the box.
    ''' </summary>
    Private m_IsDesignMode As Boolean = False
#End Region

#Region "Event Arguments"
#End Region

#Region "Delegates"
#End Region

#Region "Events"
#End Region

#Region "Properties"
    ''' <summary>
    ''' With DefaultValue Nothing, the designer writes no code for this property until a box is
    ''' chosen.
    ''' </summary>
    <Browsable(True), _
        Category("TorriTix"), _
        DefaultValue(GetType(TorriTixRichTextBox), Nothing), _
        Description("RichTextBox that this menu bar is attached to.")> _
    Public Property RichTextBox() As TorriTixRichTextBox
        Get
            Return m_RichTextBox
        End Get
        Set(ByVal Value As TorriTixRichTextBox)
            ' The field is assigned first because UpdateBarItemsForSelectedText and the WithEvents
            ' handlers read the new box; with Nothing, the update returns at once and the items
            ' keep their last state.
            m_RichTextBox = Value
            UpdateBarItemsForSelectedText()
            ' The popups were built in the constructor with Nothing, so this is where they receive
            ' the box they apply picked colours to.
            If m_FontColorPopup IsNot Nothing Then m_FontColorPopup.RichTextBox = Value
            If m_BackColorPopup IsNot Nothing Then m_BackColorPopup.RichTextBox = Value
        End Set
    End Property
#End Region

#Region "Constructors"
    Public Sub New()
        MyBase.New()

        ' Taken in the constructor because the usage mode is already known there, before the bar
        ' is sited.
        m_IsDesignMode = (System.ComponentModel.LicenseManager.UsageMode = System.ComponentModel.LicenseUsageMode.Designtime)

        ' All items exist once the constructor finishes, so the handlers and the RichTextBox
        ' setter can use them without null checks.
        InitializeBarItems()
    End Sub

#End Region

#Region "Overridden Functions"
#End Region

#Region "Non-Overridden Functions"
    ''' <summary>
    ''' Creates every item, its editor and its glyphs, then the two colour popups, and finally adds
    ''' the links to the bar in display order.
    ''' </summary>
    Private Sub InitializeBarItems()
        Me.RepositoryItemFontEdit1 = New DevExpress.XtraEditors.Repository.RepositoryItemFontEdit()
        ' The default buttons are replaced by a single drop-down arrow.
        Me.RepositoryItemFontEdit1.Buttons.Clear()
        Me.RepositoryItemFontEdit1.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() _
            {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Down)})
        Me.RepositoryItemFontEdit1.Name = "RepositoryItemFontEdit1"

        Me.FontBarEditItem = New DevExpress.XtraBars.BarEditItem()
        Me.FontBarEditItem.Edit = Me.RepositoryItemFontEdit1
        ' A placeholder shown until a box is attached and the selection's family replaces it.
        Me.FontBarEditItem.EditValue = "Arial"
        Me.FontBarEditItem.Id = 1
        Me.FontBarEditItem.Name = "FontBarEditItem"

        Me.RepositoryItemComboBox1 = New DevExpress.XtraEditors.Repository.RepositoryItemComboBox()
        Me.RepositoryItemComboBox1.Buttons.Clear()
        Me.RepositoryItemComboBox1.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() _
            {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Down)})
        ' Sizes are strings in points; the size handler parses them, so a typed value such as "13"
        ' or "10.5" works as well.
        Me.RepositoryItemComboBox1.Items.AddRange(New Object() {"8", "9", "10", "11", "12", "14", _
            "16", "18", "20", "22", "24", "26", _
            "28", "36", "48", "72"})
        Me.RepositoryItemComboBox1.Name = "RepositoryItemComboBox1"

        Me.FontSizeBarEditItem = New DevExpress.XtraBars.BarEditItem()
        Me.FontSizeBarEditItem.Edit = Me.RepositoryItemComboBox1
        ' Replaced by a Single such as 10.5 once UpdateBarItemsForSelectedText runs.
        Me.FontSizeBarEditItem.EditValue = "12"
        Me.FontSizeBarEditItem.Id = 2
        Me.FontSizeBarEditItem.Name = "FontSizeBarEditItem"

        Me.CutBarButtonItem = New DevExpress.XtraBars.BarButtonItem()
        ' Cut, Copy and Paste start disabled; the focus and selection handlers turn them on.
        Me.CutBarButtonItem.Enabled = False
        Me.CutBarButtonItem.ButtonStyle = DevExpress.XtraBars.BarButtonStyle.Default
        Me.CutBarButtonItem.Glyph = My.Resources.Cut_16x16_Image
        Me.CutBarButtonItem.LargeGlyph = My.Resources.Cut_32x32_Image
        Me.CutBarButtonItem.Id = 12
        Me.CutBarButtonItem.ItemShortcut = New DevExpress.XtraBars.BarShortcut(CType((System.Windows.Forms.Keys.Control Or System.Windows.Forms.Keys.X), System.Windows.Forms.Keys))
        Me.CutBarButtonItem.Name = "CutBarButtonItem"

        Me.CopyBarButtonItem = New DevExpress.XtraBars.BarButtonItem()
        Me.CopyBarButtonItem.Enabled = False
        Me.CopyBarButtonItem.ButtonStyle = DevExpress.XtraBars.BarButtonStyle.Default
        Me.CopyBarButtonItem.Glyph = My.Resources.Copy_16x16_Image
        Me.CopyBarButtonItem.LargeGlyph = My.Resources.Copy_32x32_Image
        Me.CopyBarButtonItem.Id = 13
        Me.CopyBarButtonItem.ItemShortcut = New DevExpress.XtraBars.BarShortcut(CType((System.Windows.Forms.Keys.Control Or System.Windows.Forms.Keys.C), System.Windows.Forms.Keys))
        Me.CopyBarButtonItem.Name = "CopyBarButtonItem"

        Me.PasteBarButtonItem = New DevExpress.XtraBars.BarButtonItem()
        Me.PasteBarButtonItem.Enabled = False
        Me.PasteBarButtonItem.ButtonStyle = DevExpress.XtraBars.BarButtonStyle.Default
        Me.PasteBarButtonItem.Glyph = My.Resources.Paste_16x16_Image
        Me.PasteBarButtonItem.LargeGlyph = My.Resources.Paste_32x32_Image
        Me.PasteBarButtonItem.Id = 14
        Me.PasteBarButtonItem.ItemShortcut = New DevExpress.XtraBars.BarShortcut(CType((System.Windows.Forms.Keys.Control Or System.Windows.Forms.Keys.V), System.Windows.Forms.Keys))
        Me.PasteBarButtonItem.Name = "PasteBarButtonItem"

        Me.BoldBarButtonItem = New DevExpress.XtraBars.BarButtonItem()
        ' Check style makes a click toggle Down and raise DownChanged, which is what the style and
        ' alignment handlers listen to.
        Me.BoldBarButtonItem.ButtonStyle = DevExpress.XtraBars.BarButtonStyle.Check
        Me.BoldBarButtonItem.Glyph = My.Resources.Text_Bold_16x16_Image
        Me.BoldBarButtonItem.LargeGlyph = My.Resources.Text_Bold_32x32_Image
        Me.BoldBarButtonItem.Id = 3
        Me.BoldBarButtonItem.ItemShortcut = New DevExpress.XtraBars.BarShortcut(CType((System.Windows.Forms.Keys.Control Or System.Windows.Forms.Keys.B), System.Windows.Forms.Keys))
        Me.BoldBarButtonItem.Name = "BoldBarButtonItem"

        Me.ItalicBarButtonItem = New DevExpress.XtraBars.BarButtonItem()
        Me.ItalicBarButtonItem.ButtonStyle = DevExpress.XtraBars.BarButtonStyle.Check
        Me.ItalicBarButtonItem.Glyph = My.Resources.Text_Italic_16x16_Image
        Me.ItalicBarButtonItem.LargeGlyph = My.Resources.Text_Italic_32x32_Image
        Me.ItalicBarButtonItem.Id = 4
        Me.ItalicBarButtonItem.ItemShortcut = New DevExpress.XtraBars.BarShortcut(CType((System.Windows.Forms.Keys.Control Or System.Windows.Forms.Keys.I), System.Windows.Forms.Keys))
        Me.ItalicBarButtonItem.Name = "ItalicBarButtonItem"

        Me.UnderlineBarButtonItem = New DevExpress.XtraBars.BarButtonItem()
        Me.UnderlineBarButtonItem.ButtonStyle = DevExpress.XtraBars.BarButtonStyle.Check
        Me.UnderlineBarButtonItem.Glyph = My.Resources.Text_Underline_16x16_Image
        Me.UnderlineBarButtonItem.LargeGlyph = My.Resources.Text_Underline_32x32_Image
        Me.UnderlineBarButtonItem.Id = 5
        Me.UnderlineBarButtonItem.ItemShortcut = New DevExpress.XtraBars.BarShortcut(CType((System.Windows.Forms.Keys.Control Or System.Windows.Forms.Keys.U), System.Windows.Forms.Keys))
        Me.UnderlineBarButtonItem.Name = "UnderlineBarButtonItem"

        ' The three alignment items are independent check buttons; UpdateBarItemsForSelectedText
        ' sets each Down from the selection's alignment.
        Me.LeftBarButtonItem = New DevExpress.XtraBars.BarButtonItem()
        Me.LeftBarButtonItem.ButtonStyle = DevExpress.XtraBars.BarButtonStyle.Check
        Me.LeftBarButtonItem.Glyph = My.Resources.Align_Left_16x16_Image
        Me.LeftBarButtonItem.LargeGlyph = My.Resources.Align_Left_32x32_Image
        Me.LeftBarButtonItem.Id = 6
        Me.LeftBarButtonItem.Name = "LeftBarButtonItem"

        Me.CenterBarButtonItem = New DevExpress.XtraBars.BarButtonItem()
        Me.CenterBarButtonItem.ButtonStyle = DevExpress.XtraBars.BarButtonStyle.Check
        Me.CenterBarButtonItem.Glyph = My.Resources.Align_Center_16x16_Image
        Me.CenterBarButtonItem.LargeGlyph = My.Resources.Align_Center_32x32_Image
        Me.CenterBarButtonItem.Id = 7
        Me.CenterBarButtonItem.Name = "CenterBarButtonItem"

        Me.RightBarButtonItem = New DevExpress.XtraBars.BarButtonItem()
        Me.RightBarButtonItem.ButtonStyle = DevExpress.XtraBars.BarButtonStyle.Check
        Me.RightBarButtonItem.Glyph = My.Resources.Align_Right_16x16_Image
        Me.RightBarButtonItem.LargeGlyph = My.Resources.Align_Right_32x32_Image
        Me.RightBarButtonItem.Id = 8
        Me.RightBarButtonItem.Name = "RightBarButtonItem"

        Me.BulletsBarButtonItem = New DevExpress.XtraBars.BarButtonItem()
        Me.BulletsBarButtonItem.ButtonStyle = DevExpress.XtraBars.BarButtonStyle.Check
        Me.BulletsBarButtonItem.Glyph = My.Resources.Bullets_16x16_Image
        Me.BulletsBarButtonItem.LargeGlyph = My.Resources.Bullets_32x32_Image
        Me.BulletsBarButtonItem.Id = 9
        Me.BulletsBarButtonItem.Name = "BulletsBarButtonItem"

        Me.FontColorPoupControlContainer = New DevExpress.XtraBars.PopupControlContainer()
        Me.FontColorPoupControlContainer.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.FontColorPoupControlContainer.Location = New System.Drawing.Point(227, 85)
        Me.FontColorPoupControlContainer.Manager = Me.Manager
        Me.FontColorPoupControlContainer.Name = "FontColorPoupControlContainer"
        ' A starting size only; the ColorPopup constructor resizes the container with
        ' CalcFormSize.
        Me.FontColorPoupControlContainer.Size = New System.Drawing.Size(200, 100)
        Me.FontColorPoupControlContainer.TabIndex = 4
        Me.FontColorPoupControlContainer.Visible = False

        Me.FontColorBarButtonItem = New DevExpress.XtraBars.BarButtonItem()
        Me.FontColorBarButtonItem.Id = 10
        ' The container is shown as this item's drop-down, and the ColorPopup fills it with tabs;
        ' ItemClick is handled separately and reapplies the current colour.
        Me.FontColorBarButtonItem.DropDownControl = CType(Me.FontColorPoupControlContainer, DevExpress.XtraBars.PopupControl)
        Me.FontColorBarButtonItem.ButtonStyle = DevExpress.XtraBars.BarButtonStyle.DropDown
        Me.FontColorBarButtonItem.Glyph = My.Resources.Text_Color_Foreground_16x16_Image
        Me.FontColorBarButtonItem.LargeGlyph = My.Resources.Text_Color_Foreground_32x32_Image
        Me.FontColorBarButtonItem.Name = "FontColorBarButtonItem"
        ' The box is still Nothing here, because the property can only be set after construction;
        ' True makes this popup set the text colour.
        m_FontColorPopup = New ColorPopup(FontColorPoupControlContainer, FontColorBarButtonItem, Me.RichTextBox, True)

        Me.BackColorPoupControlContainer = New DevExpress.XtraBars.PopupControlContainer()
        Me.BackColorPoupControlContainer.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.BackColorPoupControlContainer.Location = New System.Drawing.Point(227, 85)
        Me.BackColorPoupControlContainer.Manager = Me.Manager
        Me.BackColorPoupControlContainer.Name = "BackColorPoupControlContainer"
        Me.BackColorPoupControlContainer.Size = New System.Drawing.Size(200, 100)
        Me.BackColorPoupControlContainer.TabIndex = 4
        Me.BackColorPoupControlContainer.Visible = False

        Me.BackColorBarButtonItem = New DevExpress.XtraBars.BarButtonItem()
        Me.BackColorBarButtonItem.Id = 11
        Me.BackColorBarButtonItem.DropDownControl = CType(Me.BackColorPoupControlContainer, DevExpress.XtraBars.PopupControl)
        Me.BackColorBarButtonItem.ButtonStyle = DevExpress.XtraBars.BarButtonStyle.DropDown
        Me.BackColorBarButtonItem.Glyph = My.Resources.Text_Color_Background_16x16_Image
        Me.BackColorBarButtonItem.LargeGlyph = My.Resources.Text_Color_Background_32x32_Image
        Me.BackColorBarButtonItem.Name = "BackColorBarButtonItem"
        ' False makes this popup set the highlight (back) colour.
        m_BackColorPopup = New ColorPopup(BackColorPoupControlContainer, BackColorBarButtonItem, Me.RichTextBox, False)

        'Add each bar item
        Me.LinksPersistInfo.AddRange(New DevExpress.XtraBars.LinkPersistInfo() {New DevExpress.XtraBars.LinkPersistInfo(DevExpress.XtraBars.BarLinkUserDefines.Width, Me.FontBarEditItem, "", False, True, True, 184), New DevExpress.XtraBars.LinkPersistInfo(Me.FontSizeBarEditItem), New DevExpress.XtraBars.LinkPersistInfo(Me.CutBarButtonItem, True), New DevExpress.XtraBars.LinkPersistInfo(Me.CopyBarButtonItem), New DevExpress.XtraBars.LinkPersistInfo(Me.PasteBarButtonItem), New DevExpress.XtraBars.LinkPersistInfo(Me.BoldBarButtonItem, True), New DevExpress.XtraBars.LinkPersistInfo(Me.ItalicBarButtonItem), New DevExpress.XtraBars.LinkPersistInfo(Me.UnderlineBarButtonItem), New DevExpress.XtraBars.LinkPersistInfo(Me.LeftBarButtonItem, True), New DevExpress.XtraBars.LinkPersistInfo(Me.CenterBarButtonItem), New DevExpress.XtraBars.LinkPersistInfo(Me.RightBarButtonItem), New DevExpress.XtraBars.LinkPersistInfo(Me.BulletsBarButtonItem, True), New DevExpress.XtraBars.LinkPersistInfo(Me.FontColorBarButtonItem), New DevExpress.XtraBars.LinkPersistInfo(Me.BackColorBarButtonItem)})
    End Sub

    ''' <summary>
    ''' These fields are assigned only in InitializeBarItems. They are WithEvents so the Handles
    ''' clauses below bind to the items created there.
    ''' </summary>
    Friend WithEvents RepositoryItemFontEdit1 As DevExpress.XtraEditors.Repository.RepositoryItemFontEdit
    Friend WithEvents FontBarEditItem As DevExpress.XtraBars.BarEditItem
    Friend WithEvents RepositoryItemComboBox1 As DevExpress.XtraEditors.Repository.RepositoryItemComboBox
    Friend WithEvents FontSizeBarEditItem As DevExpress.XtraBars.BarEditItem
    Friend WithEvents CutBarButtonItem As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents CopyBarButtonItem As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents PasteBarButtonItem As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents BoldBarButtonItem As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents ItalicBarButtonItem As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents UnderlineBarButtonItem As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents LeftBarButtonItem As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents CenterBarButtonItem As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents RightBarButtonItem As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents BulletsBarButtonItem As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents FontColorBarButtonItem As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents BackColorBarButtonItem As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents FontColorPoupControlContainer As DevExpress.XtraBars.PopupControlContainer
    Friend WithEvents BackColorPoupControlContainer As DevExpress.XtraBars.PopupControlContainer

    ''' <summary>
    ''' Applies the popup's ResultColor. That is the last colour picked, or the colour
    ''' UpdateBarItemsForSelectedText read from the selection, or Color.Empty if neither has
    ''' happened.
    ''' </summary>
    Private Sub FontColorBarButtonItem_ItemClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles FontColorBarButtonItem.ItemClick
        If m_IsDesignMode Then Return
        If RichTextBox Is Nothing Then Return

        RichTextBox.SelectionColor = m_FontColorPopup.ResultColor
    End Sub

    Private Sub BackColorBarButtonItem_ItemClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles BackColorBarButtonItem.ItemClick
        If m_IsDesignMode Then Return
        If RichTextBox Is Nothing Then Return

        RichTextBox.SelectionBackColor = m_BackColorPopup.ResultColor
    End Sub

    ''' <summary>
    ''' Fires both for a user choice and for the family name stored by
    ''' UpdateBarItemsForSelectedText; in the second case CreateNewFont returns because of the
    ''' update flag.
    ''' </summary>
    Private Sub FontBarEditItem_EditValueChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles FontBarEditItem.EditValueChanged
        If m_IsDesignMode Then Return
        If RichTextBox Is Nothing Then Return

        CreateNewFont(CStr(FontBarEditItem.EditValue))
    End Sub

    Private Sub FontSizeBarEditItem_EditValueChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles FontSizeBarEditItem.EditValueChanged
        If m_IsDesignMode Then Return
        If RichTextBox Is Nothing Then Return

        ' The value is either a list string such as "14" or a Single such as 10.5 stored by
        ' UpdateBarItemsForSelectedText; both are read as text, and a blank, non-numeric or
        ' non-positive size is ignored.
        Dim lSize As Single
        If Not Single.TryParse(Convert.ToString(FontSizeBarEditItem.EditValue), lSize) OrElse lSize <= 0 Then Return
        ' Keeps the selection's family, style and unit and changes only the size.
        CreateNewFont(lSize)
    End Sub

    ''' <summary>
    ''' Passes the new Down state, so pressing adds Bold and releasing removes it.
    ''' </summary>
    Private Sub BoldBarButtonItem_DownChanged(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles BoldBarButtonItem.DownChanged
        If m_IsDesignMode Then Return
        If RichTextBox Is Nothing Then Return

        CreateNewFont(FontStyle.Bold, BoldBarButtonItem.Down)
    End Sub

    Private Sub ItalicBarButtonItem_DownChanged(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles ItalicBarButtonItem.DownChanged
        If m_IsDesignMode Then Return
        If RichTextBox Is Nothing Then Return

        CreateNewFont(FontStyle.Italic, ItalicBarButtonItem.Down)
    End Sub

    Private Sub UnderlineBarButtonItem_DownChanged(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles UnderlineBarButtonItem.DownChanged
        If m_IsDesignMode Then Return
        If RichTextBox Is Nothing Then Return

        CreateNewFont(FontStyle.Underline, UnderlineBarButtonItem.Down)
    End Sub

    Private Sub LeftBarButtonItem_DownChanged(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles LeftBarButtonItem.DownChanged
        If m_IsDesignMode Then Return
        If RichTextBox Is Nothing Then Return
        ' Only a press applies an alignment; releasing a button leaves the selection's alignment
        ' as it is.
        If LeftBarButtonItem.Down = False Then Return

        CreateNewFont(HorizontalAlignment.Left)
    End Sub

    Private Sub CenterBarButtonItem_DownChanged(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles CenterBarButtonItem.DownChanged
        If m_IsDesignMode Then Return
        If RichTextBox Is Nothing Then Return
        If CenterBarButtonItem.Down = False Then Return

        CreateNewFont(HorizontalAlignment.Center)
    End Sub

    Private Sub RightBarButtonItem_DownChanged(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles RightBarButtonItem.DownChanged
        If m_IsDesignMode Then Return
        If RichTextBox Is Nothing Then Return
        If RightBarButtonItem.Down = False Then Return

        CreateNewFont(HorizontalAlignment.Right)
    End Sub

    Private Sub BulletsBarButtonItem_DownChanged(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles BulletsBarButtonItem.DownChanged
        If m_IsDesignMode Then Return
        If RichTextBox Is Nothing Then Return
        ' The flag is checked here directly because this handler sets SelectionBullet itself
        ' instead of going through CreateNewFont.
        If m_IsUpdatingFormatControls = True Then Return

        RichTextBox.SelectionBullet = BulletsBarButtonItem.Down
    End Sub

    ''' <summary>
    ''' Builds a font from the selection's font (or the box font) with one style bit added or
    ''' removed. For example, Bold|Italic with Underline pressed gives Bold|Italic|Underline.
    ''' Bold|Italic with Bold released gives Bold|Italic Xor Bold = Italic.
    ''' </summary>
    Private Sub CreateNewFont(ByVal pFontStyle As System.Drawing.FontStyle, ByVal pActivate As Boolean)
        If m_IsDesignMode Then Return
        If RichTextBox Is Nothing Then Return
        If m_IsUpdatingFormatControls = True Then Return

        Dim lStyle As FontStyle = Me.GetFontToBeModified().Style
        If pActivate = True Then
            lStyle = lStyle Or pFontStyle
        Else
            lStyle = lStyle Xor pFontStyle
        End If
        ' GetFontToBeModified is called again and returns the same font as above, because nothing
        ' has been changed in between.
        Me.SetFontToBeModified(New Font(Me.GetFontToBeModified, lStyle))
    End Sub

    ''' <summary>
    ''' Swaps only the family name, keeping size, style, unit, GDI charset and vertical flag; this
    ''' relies on the guards above, since GetFontToBeModified returns Nothing in design mode or with
    ''' no box.
    ''' </summary>
    Private Sub CreateNewFont(ByVal pFontFamily As String)
        If m_IsDesignMode Then Return
        If RichTextBox Is Nothing Then Return
        If m_IsUpdatingFormatControls = True Then Return

        Dim f As Font = Me.GetFontToBeModified()
        Me.SetFontToBeModified(New Font(pFontFamily, f.Size, f.Style, f.Unit, f.GdiCharSet, f.GdiVerticalFont))
    End Sub

    ''' <summary>
    ''' Callers pass only sizes greater than zero; the size handler filters blank, non-numeric and
    ''' non-positive input.
    ''' </summary>
    Private Sub CreateNewFont(ByVal pFontSize As Single)
        If m_IsDesignMode Then Return
        If RichTextBox Is Nothing Then Return
        If m_IsUpdatingFormatControls = True Then Return

        Dim f As Font = Me.GetFontToBeModified()
        Me.SetFontToBeModified(New Font(f.FontFamily, pFontSize, f.Style, f.Unit, f.GdiCharSet, f.GdiVerticalFont))
    End Sub

    Private Sub CreateNewFont(ByVal pFontColor As Color)
        If m_IsDesignMode Then Return
        If RichTextBox Is Nothing Then Return
        If m_IsUpdatingFormatControls = True Then Return

        RichTextBox.SelectionColor = pFontColor
    End Sub

    ''' <summary>
    ''' Sets the paragraph alignment of the selection; the handlers call it only for the button that
    ''' was just pressed.
    ''' </summary>
    Private Sub CreateNewFont(ByVal pAlignment As HorizontalAlignment)
        If m_IsDesignMode Then Return
        If RichTextBox Is Nothing Then Return
        If m_IsUpdatingFormatControls = True Then Return

        RichTextBox.SelectionAlignment = pAlignment
    End Sub

    ''' <summary>
    ''' Returns the selection's font. It falls back to the box's Font, and returns Nothing in design
    ''' mode or when no box is attached.
    ''' </summary>
    Private Function GetFontToBeModified() As System.Drawing.Font
        Dim lFontToBeModified As System.Drawing.Font = Nothing

        If m_IsDesignMode = False AndAlso RichTextBox IsNot Nothing Then
            lFontToBeModified = RichTextBox.SelectionFont
            ' SelectionFont is Nothing when the selection spans more than one font, so the box's
            ' base font is used instead; a style change then applies that base font's family and
            ' size to the whole selection.
            If lFontToBeModified Is Nothing Then
                lFontToBeModified = RichTextBox.Font
            End If
        End If

        Return lFontToBeModified
    End Function

    ''' <summary>
    ''' Every font change ends here, so only the selected text is reformatted.
    ''' </summary>
    Private Sub SetFontToBeModified(ByVal pFont As System.Drawing.Font)
        If m_IsDesignMode Then Return
        If RichTextBox Is Nothing Then Return

        RichTextBox.SelectionFont = pFont
    End Sub

    ''' <summary>
    ''' Copies the selection's style, family, size, colours, alignment and bullet into the items; it
    ''' is called when a box is attached and on every SelectionChanged.
    ''' </summary>
    Private Sub UpdateBarItemsForSelectedText()
        If m_IsDesignMode Then Return
        If RichTextBox Is Nothing Then Return

        Try
            ' Set before any Down or EditValue assignment, because each of those raises a change
            ' event whose handler would otherwise write the value back.
            m_IsUpdatingFormatControls = True
            Dim font As System.Drawing.Font = GetFontToBeModified()

            ' FontStyle bits are Bold 1, Italic 2, Underline 4; Bold|Underline = 5, and 5 And 1 =
            ' 1 equals Bold, so Bold is pressed and Italic (5 And 2 = 0) is not.
            BoldBarButtonItem.Down = (font.Style And FontStyle.Bold).Equals(FontStyle.Bold)
            ItalicBarButtonItem.Down = (font.Style And FontStyle.Italic).Equals(FontStyle.Italic)
            UnderlineBarButtonItem.Down = (font.Style And FontStyle.Underline).Equals(FontStyle.Underline)

            FontBarEditItem.EditValue = font.FontFamily.Name
            ' Stored as a Single, not a list string; the size handler reads it with TryParse, so
            ' both forms work.
            FontSizeBarEditItem.EditValue = font.Size

            If Not (m_FontColorPopup Is Nothing) Then
                ' Setting ResultColor also repaints the colour strip on both glyphs, so the button
                ' shows the selection's colour.
                m_FontColorPopup.ResultColor = RichTextBox.SelectionColor
            End If
            If Not (m_BackColorPopup Is Nothing) Then
                m_BackColorPopup.ResultColor = RichTextBox.SelectionBackColor
            End If

            ' At most one of the three is pressed; Justify or other values leave all three
            ' released.
            LeftBarButtonItem.Down = RichTextBox.SelectionAlignment = HorizontalAlignment.Left
            CenterBarButtonItem.Down = RichTextBox.SelectionAlignment = HorizontalAlignment.Center
            RightBarButtonItem.Down = RichTextBox.SelectionAlignment = HorizontalAlignment.Right

            BulletsBarButtonItem.Down = RichTextBox.SelectionBullet
        Finally
            ' Cleared in Finally, so an exception while reading the selection cannot leave the
            ' setters disabled.
            m_IsUpdatingFormatControls = False
        End Try

    End Sub

    ''' <summary>
    ''' This handler and RichTextBox_SelectionChanged both handle the same event; this one refreshes
    ''' formatting, the other refreshes the clipboard items.
    ''' </summary>
    Private Sub LetterRichTextBox_SelectionChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles m_RichTextBox.SelectionChanged
        If m_IsDesignMode Then Return
        If RichTextBox Is Nothing Then Return

        UpdateBarItemsForSelectedText()
    End Sub

    Private Sub CutBarButtonItem_ItemClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles CutBarButtonItem.ItemClick
        If m_IsDesignMode Then Return
        If RichTextBox Is Nothing Then Return

        RichTextBox.Cut()

        ' After a cut the clipboard holds text, so Paste becomes enabled.
        Me.EnableAppropriateClipboardBarButtonItems()
    End Sub

    Private Sub CopyBarButtonItem_ItemClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles CopyBarButtonItem.ItemClick
        If m_IsDesignMode Then Return
        If RichTextBox Is Nothing Then Return

        RichTextBox.Copy()

        Me.EnableAppropriateClipboardBarButtonItems()
    End Sub

    Private Sub PasteBarButtonItem_ItemClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles PasteBarButtonItem.ItemClick
        If m_IsDesignMode Then Return
        If RichTextBox Is Nothing Then Return

        ' Paste stays enabled afterwards; only LostFocus disables it.
        RichTextBox.Paste()
    End Sub

    ''' <summary>
    ''' On focus, Cut/Copy are enabled if text is selected and Paste if the clipboard has text or an
    ''' image.
    ''' </summary>
    Private Sub RichTextBox_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles m_RichTextBox.GotFocus
        If m_IsDesignMode Then Return

        EnableAppropriateClipboardBarButtonItems()
    End Sub

    ''' <summary>
    ''' Leaving the box disables all three clipboard items, so they never act on a box without
    ''' focus; GotFocus or a selection change turns them back on.
    ''' </summary>
    Private Sub RichTextBox_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles m_RichTextBox.LostFocus
        If m_IsDesignMode Then Return

        CutBarButtonItem.Enabled = False
        CopyBarButtonItem.Enabled = False
        PasteBarButtonItem.Enabled = False
    End Sub

    Private Sub RichTextBox_SelectionChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles m_RichTextBox.SelectionChanged
        If m_IsDesignMode Then Return

        EnableAppropriateClipboardBarButtonItems()
    End Sub

    ''' <summary>
    ''' Only ever sets Enabled to True; the items go back to disabled only in LostFocus. The
    ''' clipboard test runs before the design-mode and null checks, so Paste can be enabled even
    ''' with no box attached.
    ''' </summary>
    Public Sub EnableAppropriateClipboardBarButtonItems()
        If My.Computer.Clipboard.ContainsText OrElse My.Computer.Clipboard.ContainsImage Then
            PasteBarButtonItem.Enabled = True
        End If

        If m_IsDesignMode Then Return
        If RichTextBox Is Nothing Then Return

        If RichTextBox.SelectionLength > 0 Then
            CutBarButtonItem.Enabled = True
            CopyBarButtonItem.Enabled = True
        End If
    End Sub

    ''' <summary>
    ''' The handler is removed before it is added, so repeated calls leave exactly one subscription
    ''' on the box's form; with no form found, nothing is subscribed.
    ''' </summary>
    Private Sub SubscribeToOwnerFormActivateEvent()
        If m_IsDesignMode Then Return
        If RichTextBox Is Nothing Then Return

        Dim baseForm As Form = m_RichTextBox.FindForm()

        If Not (baseForm Is Nothing) Then
            RemoveHandler baseForm.Activated, AddressOf Me.OwnerForm_Activated
            AddHandler baseForm.Activated, AddressOf Me.OwnerForm_Activated
        End If
    End Sub

    ''' <summary>
    ''' Activation refreshes the clipboard items, since another window may have changed the
    ''' clipboard.
    ''' </summary>
    Private Sub OwnerForm_Activated(ByVal sender As Object, ByVal e As EventArgs)
        Me.EnableAppropriateClipboardBarButtonItems()
    End Sub

#End Region

#Region "Support classes"

    ''' <summary>
    ''' Fills a PopupControlContainer with three tabs of colours: custom cells, web and system.
    ''' Picking a colour hides the popup and applies it to rtPad, as fore colour or back colour
    ''' according to m_IsFontColor. It also paints the colour as a strip on the item's glyphs.
    ''' </summary>
    Private Class ColorPopup
        ''' <summary>
        ''' Holds three pages built by SetTabPageProperties: custom cells on page 0, web colours on
        ''' 1 and system colours on 2.
        ''' </summary>
        Dim tabControl As XtraTabControl
        ''' <summary>
        ''' The colour last picked in the popup or set through ResultColor; it starts as
        ''' Color.Empty.
        ''' </summary>
        Dim fResultColor As Color
        Dim colorItem As BarItem
        Dim container As PopupControlContainer
        ''' <summary>
        ''' May be Nothing until the RichTextBox property is set, and OnEnterColor then only
        ''' hides the popup.
        ''' </summary>
        Dim rtPad As RichTextBox
        ''' <summary>
        ''' True applies picked colours as SelectionColor, False as SelectionBackColor.
        ''' </summary>
        Dim m_IsFontColor As Boolean

        Public Property RichTextBox() As RichTextBox
            Get
                Return Me.rtPad
            End Get

            Set(ByVal Value As RichTextBox)
                Me.rtPad = Value
            End Set
        End Property

        ''' <summary>
        ''' Builds the tab control inside the given container and sizes the container to fit; rtPad
        ''' may be Nothing, and item must be the bar item whose glyphs are tinted.
        ''' </summary>
        Public Sub New(ByVal container As PopupControlContainer, ByVal item As BarItem, ByVal rtPad As RichTextBox, ByVal pFontColor As Boolean)
            m_IsFontColor = pFontColor
            Me.rtPad = rtPad
            Me.container = container
            Me.colorItem = item
            fResultColor = Color.Empty

            Me.tabControl = CreateTabControl()
            Me.tabControl.TabStop = False
            ' Exactly three pages are added, matching the three cases in SetTabPageProperties.
            Me.tabControl.TabPages.AddRange(New XtraTabPage() {New XtraTabPage(), New XtraTabPage(), New XtraTabPage()})

            For i As Integer = 0 To Me.tabControl.TabPages.Count - 1
                SetTabPageProperties(i)
            Next

            Me.tabControl.Dock = System.Windows.Forms.DockStyle.Fill
            Me.container.Controls.AddRange(New Control() {Me.tabControl})
            ' Done last, once the tab control exists, because CalcFormSize measures it.
            Me.container.Size = CalcFormSize()
        End Sub

        Private Function CreateTabControl() As XtraTabControl
            Return New XtraTabControl()
        End Function

        Private Function CreateColorListBox() As ColorListBox
            Return New ColorListBox()
        End Function

        ''' <summary>
        ''' Creates the colour control for one page, wires its EnterColor to OnEnterColor, and docks
        ''' it to fill the page.
        ''' </summary>
        Private Sub SetTabPageProperties(ByVal pageIndex As Integer)
            Dim tabPage As XtraTabPage = Me.tabControl.TabPages(pageIndex)
            Dim ctrl As ColorListBox = Nothing
            Dim basectrl As BaseControl = Nothing
            Select Case pageIndex
                Case 0
                    tabPage.Text = Localizer.Active.GetLocalizedString(StringId.ColorTabCustom)
                    basectrl = New ColorCellsControl(Nothing)
                    Dim repo As New RepositoryItemColorEdit()
                    repo.ShowColorDialog = False
                    ' The control has just been created as a ColorCellsControl, so this cast
                    ' always succeeds; turning off ShowColorDialog keeps the choice inside the
                    ' cells.
                    CType(IIf(TypeOf basectrl Is ColorCellsControl, basectrl, Nothing), ColorCellsControl).Properties = repo
                    AddHandler CType(IIf(TypeOf basectrl Is ColorCellsControl, basectrl, Nothing), ColorCellsControl).EnterColor, AddressOf OnEnterColor
                    ' Uses the cells control's preferred size; the list pages are sized by docking
                    ' alone.
                    basectrl.Size = ColorCellsControlViewInfo.BestSize
                    Exit Select
                Case 1
                    tabPage.Text = Localizer.Active.GetLocalizedString(StringId.ColorTabWeb)
                    ctrl = CreateColorListBox()
                    ctrl.Items.AddRange(DevExpress.XtraEditors.Popup.ColorListBoxViewInfo.WebColors)
                    AddHandler ctrl.EnterColor, AddressOf Me.OnEnterColor
                    basectrl = ctrl
                    Exit Select
                Case 2
                    tabPage.Text = Localizer.Active.GetLocalizedString(StringId.ColorTabSystem)
                    ctrl = CreateColorListBox()
                    ctrl.Items.AddRange(DevExpress.XtraEditors.Popup.ColorListBoxViewInfo.SystemColors)
                    AddHandler ctrl.EnterColor, AddressOf Me.OnEnterColor
                    basectrl = ctrl
                    Exit Select
            End Select
            basectrl.Dock = System.Windows.Forms.DockStyle.Fill
            basectrl.BorderStyle = BorderStyles.NoBorder
            ' When the item belongs to a bar manager, the colour control follows the manager's
            ' look and feel; otherwise it keeps its own.
            If Not colorItem.Manager Is Nothing Then
                basectrl.LookAndFeel.ParentLookAndFeel = colorItem.Manager.GetController().LookAndFeel
            End If
            tabPage.Controls.Add(basectrl)
        End Sub

        ''' <summary>
        ''' The colour is stored before the popup closes, so ResultColor holds it even when no box
        ''' is attached.
        ''' </summary>
        Private Sub OnEnterColor(ByVal sender As Object, ByVal e As EnterColorEventArgs)
            Me.fResultColor = e.Color
            Me.OnEnterColor(e.Color)
        End Sub

        Private Sub OnEnterColor(ByVal clr As Color)
            ' The popup hides first, so it closes even when no box is attached.
            Me.container.HidePopup()
            If rtPad Is Nothing Then Return

            If m_IsFontColor Then
                rtPad.SelectionColor = clr
            Else
                rtPad.SelectionBackColor = clr
            End If

            ' Both glyph sizes are tinted, so the button shows the new colour in small and large
            ' display.
            SetColor(clr, False)
            SetColor(clr, True)
        End Sub

        ''' <summary>
        ''' Draws straight onto the item's glyph image, so the tint stays until the next call; an
        ''' item with no glyph is skipped.
        ''' </summary>
        Private Sub SetColor(ByVal pColor As Color, ByVal pIsLargeGlyph As Boolean)
            Dim glyph As Image = IIf(pIsLargeGlyph, colorItem.LargeGlyph, colorItem.Glyph)

            If Not glyph Is Nothing Then
                Using g As Graphics = Graphics.FromImage(glyph)
                    ' The strip covers the bottom rows: y 25 to 31 of a 32-pixel glyph, or y 12 to
                    ' 15 of a 16-pixel glyph, across the full width.
                    Dim rect As Rectangle = CType(IIf(pIsLargeGlyph, New Rectangle(0, 25, 32, 7), New Rectangle(0, 12, 16, 4)), Rectangle)
                    Using b As New SolidBrush(pColor)
                        g.FillRectangle(b, rect)
                    End Using
                End Using
            End If
        End Sub

        Private ReadOnly Property CellsControl() As ColorCellsControl
            Get
                ' Relies on SetTabPageProperties having placed the cells control as the only
                ' control on page 0.
                Return CType(Me.tabControl.TabPages(0).Controls(0), ColorCellsControl)
            End Get
        End Property

        Private ReadOnly Property CustomColorsName() As String
            Get
                Return "CustomColors"
            End Get
        End Property

        ''' <summary>
        ''' Setting this tints both glyphs but does not change the box; applying the colour is left
        ''' to the bar's ItemClick handlers.
        ''' </summary>
        Public Property ResultColor() As Color
            Get
                Return Me.fResultColor
            End Get
            Set(ByVal Value As Color)
                Me.fResultColor = Value
                SetColor(Value, True)
                SetColor(Value, False)
            End Set
        End Property

        Public Function CalcFormSize() As Size
            Dim size As Size = ColorCellsControlViewInfo.BestSize
            ' Keeps the cells control's width but fixes the client height at 113;
            ' CalcSizeByPageClient then adds room for the tab headers and borders.
            size.Height = 113
            Return Me.tabControl.CalcSizeByPageClient(size)
        End Function
    End Class
#End Region

End Class
