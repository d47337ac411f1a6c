' Stand-in for DevExpress (XtraTreeList): a tree of the DataSource rows (KeyFieldName/ParentFieldName) with expanded, selected and focused nodes.

Namespace DevExpress.XtraTreeList.Nodes

    Public Class TreeListNode
        Private m_Expanded As Boolean
        Friend ReadOnly Data As Object
        Friend ReadOnly Children As New List(Of TreeListNode)
        Friend ParentNode As TreeListNode

        Friend Sub New(pTreeList As TreeList, pData As Object)
            TreeList = pTreeList
            Data = pData
        End Sub

        Public ReadOnly Property TreeList As TreeList

        Public Function GetValue(pColumn As Object) As Object
            ' Only a field name works here, matched case-insensitively; DevExpress also accepts a
            ' column object or a column index.
            Dim pd As PropertyDescriptor = TypeDescriptor.GetProperties(Data).Find(CStr(pColumn), True)
            Return If(pd Is Nothing, Nothing, pd.GetValue(Data))
        End Function

        Default Public ReadOnly Property Item(pColumn As String) As Object
            Get
                Return GetValue(pColumn)
            End Get
        End Property

        Public ReadOnly Property HasChildren As Boolean
            Get
                Return Children.Count > 0
            End Get
        End Property

        Public Property Expanded As Boolean
            Get
                Return m_Expanded
            End Get
            Set(value As Boolean)
                m_Expanded = value
                TreeList.Invalidate()
            End Set
        End Property
    End Class

End Namespace

Namespace DevExpress.XtraTreeList.Nodes.Operations

    Public MustInherit Class TreeListOperation
        Public MustOverride Sub Execute(pNode As TreeListNode)
    End Class

End Namespace

Namespace DevExpress.XtraTreeList

    Public Class TreeListNodesIterator
        Private ReadOnly m_TreeList As TreeList

        Friend Sub New(pTreeList As TreeList)
            m_TreeList = pTreeList
        End Sub

        ''' <summary>Runs the operation on every node, parents before their children.</summary>
        Public Sub DoOperation(pOperation As TreeListOperation)
            For Each n As TreeListNode In m_TreeList.AllNodes()
                pOperation.Execute(n)
            Next
        End Sub
    End Class

    ''' <summary>
    ''' Rows of DataSource as a tree (a row's ParentFieldName value is its parent's KeyFieldName
    ''' value), drawn one visible node per line; a click focuses and selects, a double click expands.
    ''' </summary>
    Public Class TreeList
        Inherits Control
        Private Const cRowHeight As Integer = 18
        Private ReadOnly m_Roots As New List(Of TreeListNode)
        Private m_DataSource As Object
        Private m_FocusedNode As TreeListNode
        Private m_TopVisibleNodeIndex As Integer
        Private m_UpdateCount As Integer
        Public Property KeyFieldName As String = "ID"
        Public Property ParentFieldName As String = "ParentID"
        Public ReadOnly Property Selection As New List(Of TreeListNode)
        Public ReadOnly Property NodesIterator As TreeListNodesIterator

        Public Sub New()
            NodesIterator = New TreeListNodesIterator(Me)
            DoubleBuffered = True
            BackColor = SystemColors.Window
        End Sub

        Public Property DataSource As Object
            Get
                Return m_DataSource
            End Get
            Set(value As Object)
                ' The tree is built only here, from the list as it is at that moment; later
                ' ListChanged notifications and later changes of KeyFieldName or ParentFieldName
                ' are not picked up, unlike DevExpress, which rebuilds its nodes on both.
                m_DataSource = value
                m_Roots.Clear()
                Selection.Clear()
                m_FocusedNode = Nothing
                Dim byKey As New Dictionary(Of Object, TreeListNode)
                Dim nodes As New List(Of TreeListNode)
                For Each item As Object In DirectCast(ListBindingHelper.GetList(value), IEnumerable)
                    Dim n As New TreeListNode(Me, item)
                    nodes.Add(n)
                    byKey(n.GetValue(KeyFieldName)) = n
                Next
                For Each n As TreeListNode In nodes
                    Dim parentKey As Object = n.GetValue(ParentFieldName)
                    If parentKey IsNot Nothing AndAlso byKey.ContainsKey(parentKey) Then
                        n.ParentNode = byKey(parentKey)
                        n.ParentNode.Children.Add(n)
                    Else
                        m_Roots.Add(n)
                    End If
                Next
                If m_Roots.Count > 0 Then m_FocusedNode = m_Roots(0)
                Invalidate()
            End Set
        End Property

        Friend Function AllNodes() As List(Of TreeListNode)
            Dim list As New List(Of TreeListNode)
            AddNodes(m_Roots, list, False)
            Return list
        End Function

        Private Function VisibleNodes() As List(Of TreeListNode)
            Dim list As New List(Of TreeListNode)
            AddNodes(m_Roots, list, True)
            Return list
        End Function

        Private Shared Sub AddNodes(pNodes As List(Of TreeListNode), pList As List(Of TreeListNode), pVisibleOnly As Boolean)
            For Each n As TreeListNode In pNodes
                pList.Add(n)
                If Not pVisibleOnly OrElse n.Expanded Then AddNodes(n.Children, pList, pVisibleOnly)
            Next
        End Sub

        Public Function FindNodeByKeyID(pKeyID As Object) As TreeListNode
            Return AllNodes().Find(Function(n) Object.Equals(n.GetValue(KeyFieldName), pKeyID))
        End Function

        Public Function GetVisibleIndexByNode(pNode As TreeListNode) As Integer
            Return VisibleNodes().IndexOf(pNode)
        End Function

        ''' <summary>Focusing a node expands its parents so that it is visible.</summary>
        Public Property FocusedNode As TreeListNode
            Get
                Return m_FocusedNode
            End Get
            Set(value As TreeListNode)
                m_FocusedNode = value
                Dim p As TreeListNode = If(value Is Nothing, Nothing, value.ParentNode)
                While p IsNot Nothing
                    p.Expanded = True
                    p = p.ParentNode
                End While
                Invalidate()
            End Set
        End Property

        Public Property TopVisibleNodeIndex As Integer
            Get
                Return m_TopVisibleNodeIndex
            End Get
            Set(value As Integer)
                ' There is no scroll bar, mouse wheel or arrow-key navigation, so only this
                ' property scrolls, whereas DevExpress scrolls with all three.
                m_TopVisibleNodeIndex = Math.Max(0, Math.Min(value, VisibleNodes().Count - 1))
                Invalidate()
            End Set
        End Property

        Public Sub CollapseAll()
            For Each n As TreeListNode In AllNodes()
                n.Expanded = False
            Next
        End Sub

        Public Sub BeginUpdate()
            m_UpdateCount += 1
        End Sub

        Public Sub EndUpdate()
            m_UpdateCount -= 1
            Invalidate()
        End Sub

        Protected Overrides Sub OnPaint(e As PaintEventArgs)
            If m_UpdateCount > 0 Then Return
            Dim visible As List(Of TreeListNode) = VisibleNodes()
            Dim y As Integer = 0
            For i As Integer = m_TopVisibleNodeIndex To visible.Count - 1
                Dim n As TreeListNode = visible(i)
                Dim depth As Integer = 0
                Dim p As TreeListNode = n.ParentNode
                While p IsNot Nothing
                    depth += 1
                    p = p.ParentNode
                End While
                Dim r As New Rectangle(0, y, Width, cRowHeight)
                If n Is m_FocusedNode OrElse Selection.Contains(n) Then e.Graphics.FillRectangle(SystemBrushes.Highlight, r)
                Dim text As String = If(n.HasChildren, If(n.Expanded, "- ", "+ "), "  ") & String.Join(" | ", From pd As PropertyDescriptor In TypeDescriptor.GetProperties(n.Data).Cast(Of PropertyDescriptor)() Where pd.Name <> KeyFieldName AndAlso pd.Name <> ParentFieldName Select Convert.ToString(pd.GetValue(n.Data)))
                TextRenderer.DrawText(e.Graphics, text, Font, New Point(depth * 16 + 2, y + 2), If(n Is m_FocusedNode, SystemColors.HighlightText, ForeColor))
                y += cRowHeight
            Next
        End Sub

        Private Function NodeAt(pY As Integer) As TreeListNode
            Dim i As Integer = m_TopVisibleNodeIndex + pY \ cRowHeight
            Dim visible As List(Of TreeListNode) = VisibleNodes()
            Return If(i < visible.Count, visible(i), Nothing)
        End Function

        Protected Overrides Sub OnMouseDown(e As MouseEventArgs)
            MyBase.OnMouseDown(e)
            Focus()
            Dim n As TreeListNode = NodeAt(e.Y)
            If n Is Nothing Then Return
            If (ModifierKeys And Keys.Control) = 0 Then Selection.Clear()
            ' Ctrl+click always appends, so a node clicked twice is in Selection twice; DevExpress
            ' toggles it and keeps several nodes selected only when OptionsSelection.MultiSelect
            ' is on.
            Selection.Add(n)
            FocusedNode = n
        End Sub

        Protected Overrides Sub OnMouseDoubleClick(e As MouseEventArgs)
            MyBase.OnMouseDoubleClick(e)
            Dim n As TreeListNode = NodeAt(e.Y)
            If n IsNot Nothing Then n.Expanded = Not n.Expanded
        End Sub
    End Class

End Namespace
