' Stand-in for DevExpress (XtraBars, .Ribbon, .Alerter): bars and items shown as WinForms tool strips and drop-down menus.

Namespace DevExpress.XtraBars

    Public Enum BarButtonStyle
        [Default]
        Check
        DropDown
        CheckDropDown
    End Enum

    Public Enum BarDockStyle
        None
        Left
        Top
        Right
        Bottom
        Standalone
    End Enum

    <Flags>
    Public Enum BarCanDockStyle
        None = 0
        Floating = 1
        Left = 2
        Top = 4
        Right = 8
        Bottom = 16
        Standalone = 32
        All = 63
    End Enum

    <Flags>
    Public Enum BarLinkUserDefines
        None = 0
        Caption = 1
        Glyph = 2
        PaintStyle = 4
        Width = 8
    End Enum

    Public Enum BarStaticItemSize
        None
        Content
        Spring
    End Enum

    ''' <summary>List that tells its owner about every item added.</summary>
    Public Class BarCollection(Of T)
        Inherits Collection(Of T)
        Private ReadOnly m_OnAdd As Action(Of T)

        Friend Sub New(pOnAdd As Action(Of T))
            m_OnAdd = pOnAdd
        End Sub

        Public Sub AddRange(pItems As T())
            For Each i As T In pItems
                Add(i)
            Next
        End Sub

        ''' <summary>
        ''' Only adding is hooked here. Removing a bar, item or dock control from these collections
        ''' leaves its tool strip and manager in place in this stub, whereas DevExpress detaches it.
        ''' </summary>
        Protected Overrides Sub InsertItem(index As Integer, item As T)
            MyBase.InsertItem(index, item)
            m_OnAdd(item)
        End Sub
    End Class

    Public Class ItemClickEventArgs
        Inherits EventArgs
        Public Sub New(pItem As BarItem, pLink As BarItemLink)
            Item = pItem
            Link = pLink
        End Sub
        Public ReadOnly Property Item As BarItem
        Public ReadOnly Property Link As BarItemLink
    End Class

    Public Class BarShortcut
        Public Sub New(pKey As Keys)
            Key = pKey
        End Sub
        Public ReadOnly Property Key As Keys
    End Class

    Public Class BarAndDockingController
        Public ReadOnly Property LookAndFeel As New UserLookAndFeel()
    End Class

    Public Class BarOptions
        Friend Owner As Bar
        Private m_DrawDragBorder As Boolean = True
        ''' <summary>
        ''' MultiLine, UseWholeRow and AllowQuickCustomization are only stored in this stub. In
        ''' DevExpress a multi-line bar wraps its links and UseWholeRow stretches the bar across its
        ''' dock row.
        ''' </summary>
        Public Property MultiLine As Boolean
        Public Property UseWholeRow As Boolean
        Public Property AllowQuickCustomization As Boolean = True

        Public Property DrawDragBorder As Boolean
            Get
                Return m_DrawDragBorder
            End Get
            Set(value As Boolean)
                m_DrawDragBorder = value
                Owner.Strip.GripStyle = If(value, ToolStripGripStyle.Visible, ToolStripGripStyle.Hidden)
            End Set
        End Property
    End Class

    Public Class LinkPersistInfo
        Public Sub New(pItem As BarItem)
            Me.New(pItem, False)
        End Sub

        Public Sub New(pItem As BarItem, pBeginGroup As Boolean)
            Item = pItem
            BeginGroup = pBeginGroup
        End Sub

        ''' <summary>
        ''' Only Width is taken from the user-defined values. pCaption, pVisible and
        ''' pMostRecentlyUsed are ignored here, whereas DevExpress shows the given caption when
        ''' pUserDefine includes Caption.
        ''' </summary>
        Public Sub New(pUserDefine As BarLinkUserDefines, pItem As BarItem, pCaption As String, pBeginGroup As Boolean, pVisible As Boolean, pMostRecentlyUsed As Boolean, pWidth As Integer)
            Me.New(pItem, pBeginGroup)
            If (pUserDefine And BarLinkUserDefines.Width) <> 0 Then Width = pWidth
        End Sub

        Public ReadOnly Property Item As BarItem
        Public ReadOnly Property BeginGroup As Boolean
        Public ReadOnly Property Width As Integer
    End Class

    ''' <summary>One place an item is shown: a tool strip item on a bar or a menu item in a popup menu.</summary>
    Public Class BarItemLink
        Friend Sub New(pItem As BarItem, pHolder As BarLinksHolder, pWidth As Integer)
            Item = pItem
            Holder = pHolder
            Width = pWidth
            ToolStripItem = pItem.CreateToolStripItem(Me)
            Refresh()
        End Sub

        Public ReadOnly Property Item As BarItem
        Friend ReadOnly Holder As BarLinksHolder
        Friend ReadOnly Width As Integer
        Friend ToolStripItem As ToolStripItem

        Friend Sub Refresh()
            Item.UpdateToolStripItem(Me)
        End Sub

        ''' <summary>A new tool strip item in the old one's place, for an item whose kind has changed.</summary>
        Friend Sub Recreate()
            Dim index As Integer = Holder.ToolStripItems.IndexOf(ToolStripItem)
            Holder.ToolStripItems.Remove(ToolStripItem)
            ToolStripItem.Dispose()
            ToolStripItem = Item.CreateToolStripItem(Me)
            Holder.ToolStripItems.Insert(index, ToolStripItem)
            Refresh()
        End Sub
    End Class

    ''' <summary>A bar or popup menu: LinksPersistInfo puts items on it, and they join its manager.</summary>
    Public MustInherit Class BarLinksHolder
        Inherits Component
        Private m_Manager As BarManager

        Public Sub New()
            LinksPersistInfo = New BarCollection(Of LinkPersistInfo)(AddressOf AddLink)
        End Sub

        Public ReadOnly Property LinksPersistInfo As BarCollection(Of LinkPersistInfo)
        Friend MustOverride ReadOnly Property ToolStripItems As ToolStripItemCollection
        Friend MustOverride ReadOnly Property IsMenu As Boolean

        Public ReadOnly Property Manager As BarManager
            Get
                Return m_Manager
            End Get
        End Property

        Friend Overridable Sub SetManager(pManager As BarManager)
            m_Manager = pManager
            For Each info As LinkPersistInfo In LinksPersistInfo.ToList()
                If info.Item.Manager Is Nothing Then pManager.Items.Add(info.Item)
            Next
        End Sub

        Private Sub AddLink(pInfo As LinkPersistInfo)
            Dim link As New BarItemLink(pInfo.Item, Me, pInfo.Width)
            pInfo.Item.Links.Add(link)
            If pInfo.BeginGroup AndAlso ToolStripItems.Count > 0 Then ToolStripItems.Add(New ToolStripSeparator())
            ToolStripItems.Add(link.ToolStripItem)
            If m_Manager IsNot Nothing AndAlso pInfo.Item.Manager Is Nothing Then m_Manager.Items.Add(pInfo.Item)
        End Sub
    End Class

    ''' <summary>A tool strip docked by its manager into the BarDockControl of its DockStyle.</summary>
    Public Class Bar
        Inherits BarLinksHolder
        Private m_DockStyle As BarDockStyle = BarDockStyle.Top
        Friend ReadOnly Strip As New ToolStrip() With {.Dock = Windows.Forms.DockStyle.Top}
        Public ReadOnly Property OptionsBar As New BarOptions()
        Public Property BarName As String
        Public Property Text As String
        ''' <summary>
        ''' DockCol, DockRow and CanDockStyle are ignored here. Bars on one side stack in the order
        ''' UpdateDocks meets them and cannot be dragged or floated, unlike DevExpress.
        ''' </summary>
        Public Property DockCol As Integer
        Public Property DockRow As Integer
        Public Property CanDockStyle As BarCanDockStyle = BarCanDockStyle.All

        Public Sub New()
            OptionsBar.Owner = Me
        End Sub

        Friend Overrides ReadOnly Property ToolStripItems As ToolStripItemCollection
            Get
                Return Strip.Items
            End Get
        End Property

        Friend Overrides ReadOnly Property IsMenu As Boolean
            Get
                Return False
            End Get
        End Property

        Public Property DockStyle As BarDockStyle
            Get
                Return m_DockStyle
            End Get
            Set(value As BarDockStyle)
                m_DockStyle = value
                If Manager IsNot Nothing Then Manager.UpdateDocks()
            End Set
        End Property
    End Class

    Public Interface PopupControl
        Sub ShowPopup(pScreenPoint As Point)
        Sub HidePopup()
    End Interface

    Public Class PopupMenu
        Inherits BarLinksHolder
        Implements PopupControl
        Friend ReadOnly Menu As New ContextMenuStrip()

        Public Sub New()
        End Sub

        Public Sub New(pManager As BarManager)
            SetManager(pManager)
        End Sub

        Friend Overrides ReadOnly Property ToolStripItems As ToolStripItemCollection
            Get
                Return Menu.Items
            End Get
        End Property

        Friend Overrides ReadOnly Property IsMenu As Boolean
            Get
                Return True
            End Get
        End Property

        Public Sub ShowPopup(pScreenPoint As Point) Implements PopupControl.ShowPopup
            Menu.Show(pScreenPoint)
        End Sub

        Public Sub HidePopup() Implements PopupControl.HidePopup
            Menu.Close()
        End Sub
    End Class

    ''' <summary>Panel of any controls, dropped down below the item that owns it.</summary>
    Public Class PopupControlContainer
        Inherits Control
        Implements PopupControl
        Private m_DropDown As ToolStripDropDown
        Public Property BorderStyle As BorderStyles = BorderStyles.Default
        Public Property Manager As BarManager

        Friend ReadOnly Property DropDown As ToolStripDropDown
            Get
                If m_DropDown Is Nothing Then
                    m_DropDown = New ToolStripDropDown()
                    Visible = True
                    m_DropDown.Items.Add(New ToolStripControlHost(Me) With {.AutoSize = False, .Size = Size})
                End If
                Return m_DropDown
            End Get
        End Property

        Public Sub ShowPopup(pScreenPoint As Point) Implements PopupControl.ShowPopup
            DropDown.Show(pScreenPoint)
        End Sub

        Public Sub HidePopup() Implements PopupControl.HidePopup
            If m_DropDown IsNot Nothing Then m_DropDown.Close()
        End Sub
    End Class

    ''' <summary>An item on bars and menus; a click raises ItemClick.</summary>
    Public Class BarItem
        Inherits Component
        Private m_Manager As BarManager
        Private m_Caption As String = String.Empty
        Private m_Hint As String = String.Empty
        Private m_Enabled As Boolean = True
        Private m_Glyph As Image
        Private m_LargeGlyph As Image
        Public ReadOnly Property Links As New List(Of BarItemLink)
        Public Property Name As String
        Public Property Id As Integer
        Public Property AccessibleDescription As String
        Public Property AccessibleName As String
        Public Event ItemClick As EventHandler(Of ItemClickEventArgs)

        Public ReadOnly Property Manager As BarManager
            Get
                Return m_Manager
            End Get
        End Property

        Friend Sub SetManager(pManager As BarManager)
            If m_Manager Is pManager Then Return
            m_Manager = pManager
            OnManagerChanged()
        End Sub

        Protected Overridable Sub OnManagerChanged()
        End Sub

        Public Property Caption As String
            Get
                Return m_Caption
            End Get
            Set(value As String)
                m_Caption = value
                RefreshLinks()
            End Set
        End Property

        Public Property Hint As String
            Get
                Return m_Hint
            End Get
            Set(value As String)
                m_Hint = value
                RefreshLinks()
            End Set
        End Property

        Public Property Enabled As Boolean
            Get
                Return m_Enabled
            End Get
            Set(value As Boolean)
                m_Enabled = value
                RefreshLinks()
            End Set
        End Property

        Public Property Glyph As Image
            Get
                Return m_Glyph
            End Get
            Set(value As Image)
                m_Glyph = value
                RefreshLinks()
            End Set
        End Property

        ''' <summary>
        ''' Setting LargeGlyph refreshes the links, but UpdateToolStripItem shows only Glyph. Large
        ''' images never appear in this stub, while DevExpress uses them for large buttons.
        ''' </summary>
        Public Property LargeGlyph As Image
            Get
                Return m_LargeGlyph
            End Get
            Set(value As Image)
                m_LargeGlyph = value
                RefreshLinks()
            End Set
        End Property

        Protected Sub RefreshLinks()
            For Each l As BarItemLink In Links
                l.Refresh()
            Next
        End Sub

        Protected Friend Overridable Sub OnClick(pLink As BarItemLink)
            RaiseEvent ItemClick(Me, New ItemClickEventArgs(Me, pLink))
        End Sub

        ''' <summary>What a user's click on a link does; a check button also toggles Down first.</summary>
        Friend Overridable Sub OnPress(pLink As BarItemLink)
            OnClick(pLink)
        End Sub

        Friend Overridable Function CreateToolStripItem(pLink As BarItemLink) As ToolStripItem
            Dim tsi As ToolStripItem
            If pLink.Holder.IsMenu Then tsi = New ToolStripMenuItem() Else tsi = New ToolStripButton()
            AddHandler tsi.Click, Sub(s, e) OnPress(pLink)
            Return tsi
        End Function

        Friend Overridable Sub UpdateToolStripItem(pLink As BarItemLink)
            Dim tsi As ToolStripItem = pLink.ToolStripItem
            tsi.Text = m_Caption
            tsi.Image = m_Glyph
            tsi.ToolTipText = If(m_Hint = String.Empty, m_Caption, m_Hint)
            tsi.Enabled = m_Enabled
            If m_Glyph IsNot Nothing AndAlso Not pLink.Holder.IsMenu Then tsi.DisplayStyle = ToolStripItemDisplayStyle.Image
        End Sub
    End Class

    Public Class BarButtonItem
        Inherits BarItem
        Private m_Down As Boolean
        Private m_ButtonStyle As BarButtonStyle = BarButtonStyle.Default
        Private m_DropDownControl As PopupControl
        ''' <summary>
        ''' ItemShortcut is only stored here: pressing its key raises no ItemClick, unlike
        ''' DevExpress, where the shortcut invokes the item.
        ''' </summary>
        Public Property ItemShortcut As BarShortcut
        Public Event DownChanged As EventHandler(Of ItemClickEventArgs)

        Public Property ButtonStyle As BarButtonStyle
            Get
                Return m_ButtonStyle
            End Get
            Set(value As BarButtonStyle)
                m_ButtonStyle = value
                RefreshLinks()
            End Set
        End Property

        Public Property DropDownControl As PopupControl
            Get
                Return m_DropDownControl
            End Get
            Set(value As PopupControl)
                m_DropDownControl = value
                RefreshLinks()
            End Set
        End Property

        Public Property Down As Boolean
            Get
                Return m_Down
            End Get
            Set(value As Boolean)
                If m_Down = value Then Return
                m_Down = value
                RefreshLinks()
                RaiseEvent DownChanged(Me, New ItemClickEventArgs(Me, If(Links.Count > 0, Links(0), Nothing)))
            End Set
        End Property

        Friend Overrides Sub OnPress(pLink As BarItemLink)
            If m_ButtonStyle = BarButtonStyle.Check OrElse m_ButtonStyle = BarButtonStyle.CheckDropDown Then Down = Not Down
            MyBase.OnPress(pLink)
        End Sub

        Friend Overrides Function CreateToolStripItem(pLink As BarItemLink) As ToolStripItem
            If pLink.Holder.IsMenu OrElse (m_ButtonStyle <> BarButtonStyle.DropDown AndAlso m_ButtonStyle <> BarButtonStyle.CheckDropDown) Then Return MyBase.CreateToolStripItem(pLink)
            Dim split As New ToolStripSplitButton()
            AddHandler split.ButtonClick, Sub(s, e) OnPress(pLink)
            Return split
        End Function

        Friend Overrides Sub UpdateToolStripItem(pLink As BarItemLink)
            MyBase.UpdateToolStripItem(pLink)
            Dim button As ToolStripButton = TryCast(pLink.ToolStripItem, ToolStripButton)
            If button IsNot Nothing Then button.Checked = m_Down
            Dim menuItem As ToolStripMenuItem = TryCast(pLink.ToolStripItem, ToolStripMenuItem)
            If menuItem IsNot Nothing Then menuItem.Checked = m_Down
            Dim split As ToolStripSplitButton = TryCast(pLink.ToolStripItem, ToolStripSplitButton)
            If split IsNot Nothing Then
                If TypeOf m_DropDownControl Is PopupMenu Then split.DropDown = DirectCast(m_DropDownControl, PopupMenu).Menu
                If TypeOf m_DropDownControl Is PopupControlContainer Then split.DropDown = DirectCast(m_DropDownControl, PopupControlContainer).DropDown
            End If
        End Sub
    End Class

    ''' <summary>An editor on a bar (text, combo or progress bar after its Edit); EditValue follows it.</summary>
    Public Class BarEditItem
        Inherits BarItem
        Private m_EditValue As Object
        Private m_Updating As Boolean
        Private m_Edit As RepositoryItem
        ''' <summary>
        ''' AutoFillWidth is ignored here. The editor takes the link's Width when that is above zero
        ''' and otherwise the tool strip default, while DevExpress stretches it over the bar's free
        ''' space.
        ''' </summary>
        Public Property AutoFillWidth As Boolean

        ''' <summary>The editor shown; the designer sets it after the item is put on its bar.</summary>
        Public Property Edit As RepositoryItem
            Get
                Return m_Edit
            End Get
            Set(value As RepositoryItem)
                m_Edit = value
                For Each l As BarItemLink In Links
                    l.Recreate()
                Next
            End Set
        End Property
        Public Event EditValueChanged As EventHandler

        Public Property EditValue As Object
            Get
                Return m_EditValue
            End Get
            Set(value As Object)
                If Object.Equals(m_EditValue, value) Then Return
                m_EditValue = value
                RefreshLinks()
                RaiseEvent EditValueChanged(Me, EventArgs.Empty)
            End Set
        End Property

        Friend Overrides Function CreateToolStripItem(pLink As BarItemLink) As ToolStripItem
            Dim tsi As ToolStripItem
            If TypeOf Edit Is RepositoryItemProgressBar Then
                tsi = New ToolStripProgressBar()
            ElseIf TypeOf Edit Is RepositoryItemComboBox Then
                Dim combo As New ToolStripComboBox()
                ' The combo items are copied when the tool strip item is created. Items added to
                ' the repository item later appear only after Edit is set again, unlike
                ' DevExpress.
                For Each o As Object In DirectCast(Edit, RepositoryItemComboBox).Items
                    combo.Items.Add(o)
                Next
                AddHandler combo.SelectedIndexChanged, Sub(s, e) OnEdited(combo.Text)
                AddHandler combo.KeyDown, Sub(s, e) If e.KeyCode = Keys.Enter Then OnEdited(combo.Text)
                tsi = combo
            Else
                Dim box As New ToolStripTextBox()
                AddHandler box.TextChanged, Sub(s, e) OnEdited(box.Text)
                tsi = box
            End If
            If pLink.Width > 0 Then tsi.Width = pLink.Width
            Return tsi
        End Function

        Private Sub OnEdited(pText As String)
            If Not m_Updating Then EditValue = pText
        End Sub

        Friend Overrides Sub UpdateToolStripItem(pLink As BarItemLink)
            m_Updating = True
            Try
                Dim bar As ToolStripProgressBar = TryCast(pLink.ToolStripItem, ToolStripProgressBar)
                If bar IsNot Nothing Then
                    ' The clamp uses the tool strip bar's own range, 0 to 100 unless changed, and
                    ' not the repository item's Minimum and Maximum as DevExpress does. EditValue
                    ' 150 shows 100, and Nothing shows 0.
                    bar.Value = Math.Max(bar.Minimum, Math.Min(bar.Maximum, CInt(Convert.ToDouble(If(m_EditValue, 0)))))
                Else
                    pLink.ToolStripItem.Text = Convert.ToString(m_EditValue)
                End If
                pLink.ToolStripItem.Enabled = Enabled
            Finally
                m_Updating = False
            End Try
        End Sub
    End Class

    Public Class BarStaticItem
        Inherits BarItem
        Public Property AutoSize As BarStaticItemSize = BarStaticItemSize.Content
        Public Property TextAlignment As StringAlignment = StringAlignment.Near

        Friend Overrides Function CreateToolStripItem(pLink As BarItemLink) As ToolStripItem
            ' Any TextAlignment other than Near centres the text, so Far is centred here rather
            ' than right-aligned as in DevExpress. AutoSize None behaves like Content.
            Return New ToolStripStatusLabel() With {.Spring = (AutoSize = BarStaticItemSize.Spring), .TextAlign = If(TextAlignment = StringAlignment.Near, ContentAlignment.MiddleLeft, ContentAlignment.MiddleCenter)}
        End Function
    End Class

    ''' <summary>Edge of the form that holds the tool strips of the bars docked there.</summary>
    Public Class BarDockControl
        Inherits Control
        Public Property Manager As BarManager
        Friend Side As BarDockStyle
    End Class

    ''' <summary>Owns the bars and items of a form and docks the bars at its edges.</summary>
    Public Class BarManager
        Inherits Component
        Implements ISupportInitialize
        Private m_Form As Control
        Private ReadOnly m_Controller As New BarAndDockingController()
        Private Shared ReadOnly s_Sides As BarDockStyle() = {BarDockStyle.Top, BarDockStyle.Bottom, BarDockStyle.Left, BarDockStyle.Right}
        Public ReadOnly Property Bars As BarCollection(Of Bar)
        Public ReadOnly Property Items As BarCollection(Of BarItem)
        Public ReadOnly Property DockControls As BarCollection(Of BarDockControl)
        Public ReadOnly Property RepositoryItems As New List(Of RepositoryItem)
        Public Property MainMenu As Bar
        Public Property StatusBar As Bar
        Public Property MaxItemId As Integer

        Public Sub New()
            Bars = New BarCollection(Of Bar)(Sub(b)
                                                 b.SetManager(Me)
                                                 UpdateDocks()
                                             End Sub)
            Items = New BarCollection(Of BarItem)(Sub(i) i.SetManager(Me))
            DockControls = New BarCollection(Of BarDockControl)(Sub(d)
                                                                    d.Manager = Me
                                                                    d.Side = s_Sides(Math.Min(DockControls.Count - 1, 3))
                                                                    d.Dock = DirectCast([Enum].Parse(GetType(DockStyle), d.Side.ToString()), DockStyle)
                                                                    UpdateDocks()
                                                                End Sub)
        End Sub

        Public Sub New(pContainer As IContainer)
            Me.New()
            pContainer.Add(Me)
        End Sub

        Public Property Form As Control
            Get
                Return m_Form
            End Get
            Set(value As Control)
                m_Form = value
                If value IsNot Nothing AndAlso DockControls.Count = 0 Then
                    For Each side As BarDockStyle In s_Sides
                        Dim dc As New BarDockControl()
                        DockControls.Add(dc)
                        value.Controls.Add(dc)
                    Next
                End If
                UpdateDocks()
            End Set
        End Property

        Public Function GetController() As BarAndDockingController
            Return m_Controller
        End Function

        Friend Sub UpdateDocks()
            For Each dc As BarDockControl In DockControls
                Dim extent As Integer = 0
                For Each b As Bar In Bars
                    If b.DockStyle = dc.Side Then
                        If b.Strip.Parent IsNot dc Then dc.Controls.Add(b.Strip)
                        b.Strip.Dock = dc.Dock
                        extent += If(dc.Side = BarDockStyle.Left OrElse dc.Side = BarDockStyle.Right, b.Strip.Width, b.Strip.Height)
                    End If
                Next
                If dc.Side = BarDockStyle.Left OrElse dc.Side = BarDockStyle.Right Then dc.Width = extent Else dc.Height = extent
            Next
        End Sub

        ''' <summary>
        ''' BeginInit does nothing here, so each addition made during designer initialisation
        ''' updates the docks at once instead of waiting for EndInit, as DevExpress does.
        ''' </summary>
        Public Sub BeginInit() Implements ISupportInitialize.BeginInit
        End Sub

        Public Sub EndInit() Implements ISupportInitialize.EndInit
            UpdateDocks()
        End Sub
    End Class

End Namespace

Namespace DevExpress.XtraBars.Ribbon

    Public Class RibbonPageGroup
        Inherits Component
        Public Property Name As String
        Public Property Text As String
    End Class

    Public Class RibbonPage
        Inherits Component
        Public Property Name As String
        Public Property Text As String
        Public ReadOnly Property Groups As New List(Of RibbonPageGroup)
    End Class

    ''' <summary>Holds the pages, items and editors of a ribbon; the page captions are shown as a strip.</summary>
    Public Class RibbonControl
        Inherits Control
        Public ReadOnly Property Items As New List(Of BarItem)
        Public ReadOnly Property Pages As New List(Of RibbonPage)
        Public ReadOnly Property RepositoryItems As New List(Of RepositoryItem)

        Public Sub New()
            Dock = DockStyle.Top
            Height = 24
        End Sub

        ''' <summary>
        ''' Only the page captions are painted, 12 pixels apart from the top-left corner. Groups and
        ''' item links are never drawn, unlike the DevExpress ribbon.
        ''' </summary>
        Protected Overrides Sub OnPaint(e As PaintEventArgs)
            Dim x As Integer = 4
            For Each p As RibbonPage In Pages
                TextRenderer.DrawText(e.Graphics, p.Text, Font, New Point(x, 4), ForeColor)
                x += TextRenderer.MeasureText(p.Text, Font).Width + 12
            Next
        End Sub
    End Class

End Namespace

Namespace DevExpress.XtraBars.Alerter

    Public Class AlertInfo
        Public Sub New(pCaption As String, pText As String)
            Caption = pCaption
            Text = pText
        End Sub
        Public Property Caption As String
        Public Property Text As String
    End Class

End Namespace
