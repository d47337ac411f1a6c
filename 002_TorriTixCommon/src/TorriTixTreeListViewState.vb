' Saves and restores the view state of a DevExpress TreeList: its expanded nodes, selection,
' focused node and scroll offset. Nodes are recorded by their key field values rather than as node
' objects, and LoadState finds each key again with FindNodeByKeyID. SaveState fills the fields
' from the bound tree. The nested operation collects the keys of expanded nodes while the tree's
' NodesIterator visits its nodes. TreeList must be set before either call.
Imports DevExpress.XtraTreeList.Nodes.Operations
Imports DevExpress.XtraTreeList.Nodes
Imports DevExpress.XtraTreeList

Public Class TorriTixTreeListViewState
    Private m_Expanded As ArrayList
    Private m_Selected As ArrayList
    Private m_Focused As Object
    Private m_TopIndex As Integer
    Private m_TreeList As TreeList

    Public Property TreeList() As TreeList
        Get
            Return m_TreeList
        End Get
        Set(ByVal Value As TreeList)
            ' Setting a new tree discards state saved from the previous one, because those keys
            ' belong to the old tree.
            m_TreeList = Value
            Clear()
        End Set
    End Property

    Sub New()
        m_Expanded = New ArrayList
        m_Selected = New ArrayList
    End Sub

    Sub New(ByVal pTreeList As TreeList)
        Me.New()
        m_TreeList = pTreeList
    End Sub

    Public Sub Clear()
        m_Expanded.Clear()
        m_Selected.Clear()
        m_Focused = Nothing
        m_TopIndex = 0
    End Sub

    Private Function GetExpanded() As ArrayList
        Dim operation As New OperationSaveExpanded
        TreeList.NodesIterator.DoOperation(operation)
        Return (operation.Nodes)
    End Function

    Private Function GetSelected() As ArrayList
        Dim list As New ArrayList
        Dim node As TreeListNode
        For Each node In TreeList.Selection
            list.Add(node.GetValue(TreeList.KeyFieldName))
        Next
        Return (list)
    End Function

    Public Sub SaveState()
        ' With no focused node there is no anchor for the scroll offset, so the saved state is
        ' reset instead.
        If TreeList.FocusedNode Is Nothing Then
            Clear()
        Else
            m_Expanded = GetExpanded()
            m_Selected = GetSelected()
            m_Focused = TreeList.FocusedNode.Item(TreeList.KeyFieldName)
            ' Stores how far the focused row sits below the top row: focused visible index 12 with
            ' top index 9 gives 3.
            m_TopIndex = TreeList.GetVisibleIndexByNode(TreeList.FocusedNode) - TreeList.TopVisibleNodeIndex
        End If
    End Sub

    ''' <summary>
    ''' Returns False if any saved key is no longer found. Every key that is found is still
    ''' restored.
    ''' </summary>
    Public Function LoadState() As Boolean
        Dim state As Boolean = True
        TreeList.BeginUpdate()
        Try
            ' Collapsing first makes the expanded set equal the saved one instead of adding to it.
            TreeList.CollapseAll()
            For Each value As Object In m_Expanded
                Dim node As TreeListNode = TreeList.FindNodeByKeyID(value)
                If Not node Is Nothing Then
                    node.Expanded = True
                Else
                    state = False
                End If
            Next
            For Each value As Object In m_Selected
                Dim node As TreeListNode = TreeList.FindNodeByKeyID(value)
                If Not node Is Nothing Then
                    TreeList.Selection.Add(node)
                Else
                    state = False
                End If
            Next
            If Not TreeList.FindNodeByKeyID(m_Focused) Is Nothing Then
                TreeList.FocusedNode = TreeList.FindNodeByKeyID(m_Focused)
            Else
                state = False
            End If
        Finally
            TreeList.EndUpdate()
            ' This runs after EndUpdate so that visible indexes reflect the restored expansion. It
            ' puts the focused row back m_TopIndex rows below the top.
            TreeList.TopVisibleNodeIndex = TreeList.GetVisibleIndexByNode(TreeList.FocusedNode) - m_TopIndex
        End Try
        Return state
    End Function

    'Public Methods
    Public Sub SetNewFocusedNode(ByVal pKeyId As Object)
        If Not Me.TreeList.FindNodeByKeyID(pKeyId) Is Nothing Then
            Me.TreeList.FocusedNode = Me.TreeList.FindNodeByKeyID(pKeyId)
        End If
    End Sub

    Private Class OperationSaveExpanded
        Inherits TreeListOperation
        Sub New()
            MyBase.New()
        End Sub

        Dim vList As New ArrayList

        Public Overrides Sub Execute(ByVal pNode As TreeListNode)
            ' Only nodes with children are recorded, so a leaf's Expanded flag is ignored.
            If pNode.HasChildren AndAlso pNode.Expanded Then
                vList.Add(pNode.GetValue(pNode.TreeList.KeyFieldName))
            End If
        End Sub

        Public ReadOnly Property Nodes() As ArrayList
            Get
                Return vList
            End Get
        End Property
    End Class

End Class
