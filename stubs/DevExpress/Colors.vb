' Stand-in for DevExpress (XtraEditors.Popup, .ViewInfo): colour cells and colour lists that raise EnterColor when a colour is picked.

Namespace DevExpress.XtraEditors.Popup

    Public Class EnterColorEventArgs
        Inherits EventArgs
        Public Sub New(pColor As Color)
            Color = pColor
        End Sub
        Public ReadOnly Property Color As Color
    End Class

    Public NotInheritable Class ColorListBoxViewInfo
        Private Sub New()
        End Sub

        Public Shared ReadOnly Property WebColors As Object()
            Get
                Return ColorsOf(KnownColor.Transparent, KnownColor.YellowGreen)
            End Get
        End Property

        Public Shared ReadOnly Property SystemColors As Object()
            Get
                Return ColorsOf(KnownColor.ActiveBorder, KnownColor.WindowText)
            End Get
        End Property

        Private Shared Function ColorsOf(pFirst As KnownColor, pLast As KnownColor) As Object()
            Dim list As New List(Of Object)
            For k As Integer = pFirst To pLast
                list.Add(Color.FromKnownColor(CType(k, KnownColor)))
            Next
            Return list.ToArray()
        End Function
    End Class

    ''' <summary>List of named colours; a click or Enter picks the colour.</summary>
    Public Class ColorListBox
        Inherits BaseControl
        Private ReadOnly m_List As New ListBox() With {.Dock = DockStyle.Fill, .IntegralHeight = False, .FormattingEnabled = True}
        Public Event EnterColor As EventHandler(Of EnterColorEventArgs)

        Public Sub New()
            Controls.Add(m_List)
            AddHandler m_List.Format, Sub(s, e) e.Value = DirectCast(e.ListItem, Color).Name
            AddHandler m_List.Click, Sub(s, e) OnPick()
            AddHandler m_List.KeyDown, Sub(s, e) If e.KeyCode = Keys.Enter Then OnPick()
        End Sub

        Public ReadOnly Property Items As ListBox.ObjectCollection
            Get
                Return m_List.Items
            End Get
        End Property

        Private Sub OnPick()
            If m_List.SelectedItem IsNot Nothing Then RaiseEvent EnterColor(Me, New EnterColorEventArgs(DirectCast(m_List.SelectedItem, Color)))
        End Sub
    End Class

    ''' <summary>Grid of colour cells; clicking a cell picks its colour.</summary>
    Public Class ColorCellsControl
        Inherits BaseControl
        Friend Shared ReadOnly CellColors As Color() = {Color.White, Color.Silver, Color.Gray, Color.Black, Color.Red, Color.Maroon, Color.Yellow, Color.Olive,
            Color.Lime, Color.Green, Color.Aqua, Color.Teal, Color.Blue, Color.Navy, Color.Fuchsia, Color.Purple,
            Color.Orange, Color.Brown, Color.Pink, Color.LightBlue, Color.LightGreen, Color.LightYellow, Color.Gold, Color.DarkBlue}
        Friend Const CellSize As Integer = 20
        Friend Const Columns As Integer = 8
        Public Event EnterColor As EventHandler(Of EnterColorEventArgs)
        Public Property Properties As RepositoryItemColorEdit

        Public Sub New(pOwner As Object)
            DoubleBuffered = True
            Size = ColorCellsControlViewInfo.BestSize
        End Sub

        Protected Overrides Sub OnPaint(e As PaintEventArgs)
            For i As Integer = 0 To CellColors.Length - 1
                Dim r As New Rectangle((i Mod Columns) * CellSize + 2, (i \ Columns) * CellSize + 2, CellSize - 4, CellSize - 4)
                Using b As New SolidBrush(CellColors(i))
                    e.Graphics.FillRectangle(b, r)
                End Using
                e.Graphics.DrawRectangle(Pens.Gray, r)
            Next
        End Sub

        Protected Overrides Sub OnMouseClick(e As MouseEventArgs)
            MyBase.OnMouseClick(e)
            Dim i As Integer = (e.Y \ CellSize) * Columns + e.X \ CellSize
            If e.X < Columns * CellSize AndAlso i < CellColors.Length Then RaiseEvent EnterColor(Me, New EnterColorEventArgs(CellColors(i)))
        End Sub
    End Class

End Namespace

Namespace DevExpress.XtraEditors.ViewInfo

    Public NotInheritable Class ColorCellsControlViewInfo
        Private Sub New()
        End Sub

        Public Shared ReadOnly Property BestSize As Size
            Get
                Return New Size(Popup.ColorCellsControl.Columns * Popup.ColorCellsControl.CellSize, (Popup.ColorCellsControl.CellColors.Length \ Popup.ColorCellsControl.Columns) * Popup.ColorCellsControl.CellSize)
            End Get
        End Property
    End Class

End Namespace
