' Stand-in for DevExpress (XtraLayout, XtraTab): a layout control that places each item's control at the item's bounds beside its caption, and tab pages.

Namespace DevExpress.XtraLayout.Utils

    Public Structure Padding
        Public Sub New(pLeft As Integer, pRight As Integer, pTop As Integer, pBottom As Integer)
            Left = pLeft
            Right = pRight
            Top = pTop
            Bottom = pBottom
        End Sub
        Public Left, Right, Top, Bottom As Integer
    End Structure

End Namespace

Namespace DevExpress.XtraLayout

    Public Enum TextAlignModeItem
        UseParentOptions
        AutoSize
        CustomSize
    End Enum

    Public Class BaseLayoutItem
        Inherits Component
        Implements ISupportInitialize
        Friend Owner As LayoutControl
        Public Property Name As String
        Public Property Text As String = String.Empty
        Public Property TextVisible As Boolean = True
        Public Property Location As Point
        Public Property Size As Size

        Public Sub BeginInit() Implements ISupportInitialize.BeginInit
        End Sub

        Public Sub EndInit() Implements ISupportInitialize.EndInit
            If Owner IsNot Nothing Then Owner.PerformLayout()
        End Sub
    End Class

    Public Class LayoutControlItem
        Inherits BaseLayoutItem
        Public Property Control As Control
        Public Property TextLocation As Locations = Locations.Left
        Public Property TextSize As Size
        Public Property TextToControlDistance As Integer = 5
        Public Property TextAlignMode As TextAlignModeItem

        ''' <summary>Bounds of the control: the item's bounds less the caption area.</summary>
        Friend Function ControlBounds() As Rectangle
            ' TextSize is used as set, whatever TextAlignMode says, and any TextLocation other
            ' than Top puts the caption on the left. For example, an item 200 wide with a TextSize
            ' width of 60 gives a control at X+65, 135 wide. DevExpress sizes AutoSize captions
            ' from their text and puts Right and Bottom captions after the control.
            Dim r As New Rectangle(Location, Size)
            If Not TextVisible Then Return r
            If TextLocation = Locations.Top Then
                r.Y += TextSize.Height + TextToControlDistance
                r.Height -= TextSize.Height + TextToControlDistance
            Else
                r.X += TextSize.Width + TextToControlDistance
                r.Width -= TextSize.Width + TextToControlDistance
            End If
            Return r
        End Function
    End Class

    Public Class LayoutControlGroup
        Inherits BaseLayoutItem
        Public ReadOnly Property Items As New List(Of BaseLayoutItem)
        Public Property Spacing As Utils.Padding
    End Class

    Public Class LayoutControl
        Inherits Control
        Implements IStyleController, ISupportInitialize
        Private m_Root As LayoutControlGroup

        Public Property Root As LayoutControlGroup
            Get
                Return m_Root
            End Get
            Set(value As LayoutControlGroup)
                m_Root = value
                PerformLayout()
            End Set
        End Property

        ''' <summary>Every item of the Root group and of its nested groups.</summary>
        Public ReadOnly Property Items As List(Of BaseLayoutItem)
            Get
                Dim list As New List(Of BaseLayoutItem)
                If m_Root IsNot Nothing Then AddItems(m_Root, list)
                Return list
            End Get
        End Property

        Private Sub AddItems(pGroup As LayoutControlGroup, pList As List(Of BaseLayoutItem))
            pList.Add(pGroup)
            For Each i As BaseLayoutItem In pGroup.Items
                i.Owner = Me
                If TypeOf i Is LayoutControlGroup Then AddItems(DirectCast(i, LayoutControlGroup), pList) Else pList.Add(i)
            Next
        End Sub

        ''' <summary>
        ''' Each control is placed only from its item's own Location and Size, less the caption
        ''' area, and a group's Spacing is never read. DevExpress arranges the items itself and pads
        ''' them by their group's Spacing.
        ''' </summary>
        Protected Overrides Sub OnLayout(e As LayoutEventArgs)
            MyBase.OnLayout(e)
            For Each i As BaseLayoutItem In Items
                Dim item As LayoutControlItem = TryCast(i, LayoutControlItem)
                If item IsNot Nothing AndAlso item.Control IsNot Nothing Then item.Control.Bounds = item.ControlBounds()
            Next
            Invalidate()
        End Sub

        Protected Overrides Sub OnPaint(e As PaintEventArgs)
            MyBase.OnPaint(e)
            For Each i As BaseLayoutItem In Items
                Dim item As LayoutControlItem = TryCast(i, LayoutControlItem)
                If item IsNot Nothing AndAlso item.TextVisible Then TextRenderer.DrawText(e.Graphics, item.Text, Font, New Rectangle(item.Location, If(item.TextLocation = Locations.Top, New Size(item.Size.Width, item.TextSize.Height), New Size(item.TextSize.Width, item.Size.Height))), ForeColor, TextFormatFlags.VerticalCenter)
            Next
        End Sub

        Public Sub BeginInit() Implements ISupportInitialize.BeginInit
        End Sub

        Public Sub EndInit() Implements ISupportInitialize.EndInit
            PerformLayout()
        End Sub
    End Class

End Namespace

Namespace DevExpress.XtraTab

    Public Class XtraTabPage
        Inherits TabPage
    End Class

    Public Class XtraTabControl
        Inherits TabControl

        ''' <summary>Size of the whole control for a page area of the given size.</summary>
        Public Function CalcSizeByPageClient(pClientSize As Size) As Size
            Return New Size(pClientSize.Width + Width - DisplayRectangle.Width, pClientSize.Height + Height - DisplayRectangle.Height)
        End Function
    End Class

End Namespace
