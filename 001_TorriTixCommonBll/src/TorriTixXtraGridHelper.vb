Imports DevExpress.XtraGrid.Views.Grid.ViewInfo

''' <summary>
''' Is handling MouseClick = Selection and DoubleClick = Edit
''' which is difficult to handle simultaneously with GridView control of Devexpress.
''' </summary>
''' <remarks>
''' When ShowEditorMode is set to MouseDown, the Selection checkbox is also clicked and the row is selected,
''' but the double click is not handled , because, if we handle double click for editing the row, and checkbox is clicked in the first DClick, 
''' when checkbox is marked , the underlying datasource queries again to gather the info, and converts what was clicked (checkbox) to a row
''' plus the second click (automatically counted for click of previous ver) will be registered as double click 
'''  
''' When ShowEditorMode is set to MouseUp, when checkbox is clicked in the first Click, checks in the Selection column, 
''' not getting active editor and focus out of the editor,and then clicks the editor automatically when the second click event of first click 
''' is being handled ,makes clear the checkbox when the first click is done.
'''  
''' Usage: Instantiate the class in a form that contains a Grid control, handling its MouseDown event
''' in case of ShowEditorMode = EditorShowMode.MouseDown or its MouseUp event in case of ShowEditorMode = EditorShowMode.MouseUp
''' </remarks>
Public Class TorriTixXtraGridHelper

    ''' <summary>
    ''' Environment.TickCount in milliseconds at the last click seen by the view or the active
    ''' editor.
    ''' </summary>
    Private clickTick As Integer
    Private activeEditor As DevExpress.XtraEditors.BaseEdit
    ''' <summary>
    ''' Set only in MouseDown mode, where the click that opens the editor also reaches the
    ''' editor's MouseDown; that one click must not count toward a double-click.
    ''' </summary>
    Private firstClickFlag As Boolean
    Private WithEvents m_GridControl As DevExpress.XtraGrid.GridControl
    Private WithEvents m_GridView As DevExpress.XtraGrid.Views.Grid.GridView

    'constructor for setting the controls
    Public Sub New(ByVal grid As DevExpress.XtraGrid.GridControl, ByVal view As DevExpress.XtraGrid.Views.Grid.GridView)
        m_GridControl = grid
        m_GridView = view
        ' The helper hooks the view's events itself, so the form only subscribes to this
        ' class's DoubleClick.
        AddHandler m_GridView.DoubleClick, AddressOf GridView_DoubleClick
        AddHandler m_GridView.HiddenEditor, AddressOf GridView_HiddenEditor
        AddHandler m_GridView.ShownEditor, AddressOf GridView_ShownEditor
        AddHandler m_GridView.MouseDown, AddressOf GridView_MouseDown
        AddHandler m_GridView.MouseUp, AddressOf GridView_MouseUp
    End Sub


    'handles double click of grid 
    Public Delegate Sub DoubleClickEventHandler(ByVal sender As Object, ByVal rowHandle As Integer, ByVal column As DevExpress.XtraGrid.Columns.GridColumn)
    Public Event DoubleClick As DoubleClickEventHandler

    Private Sub GridView_DoubleClick(ByVal sender As Object, ByVal e As System.EventArgs)
        Dim view As DevExpress.XtraGrid.Views.Grid.GridView = DirectCast(sender, DevExpress.XtraGrid.Views.Grid.GridView)
        Try
            ' Cursor.Position is in screen coordinates and CalcHitInfo needs grid client
            ' coordinates. When the double-click misses every row, the handle passed on is not
            ' a data row, so subscribers must check it.
            Dim rowHandle As Integer = Me.getClickedRow(view, m_GridControl.PointToClient(Cursor.Position))
            DoDoubleClickRow(view, rowHandle, view.FocusedColumn)
        Catch ex As Exception
            Throw
        End Try
    End Sub

    ''' <summary>
    ''' Detaching when the editor closes means each shown editor carries at most one handler
    ''' from this helper.
    ''' </summary>
    Private Sub GridView_HiddenEditor(ByVal sender As Object, ByVal e As EventArgs)
        If Not activeEditor Is Nothing Then
            RemoveHandler activeEditor.MouseDown, AddressOf Editor_MouseDown
            activeEditor = Nothing
        End If
    End Sub

    Public Sub Editor_MouseDown( _
        ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs)
        Dim editor As DevExpress.XtraEditors.BaseEdit = DirectCast(sender, DevExpress.XtraEditors.BaseEdit)
        ' Clicks on an open editor go to the editor, not to the view, so a double-click is
        ' found here by timing. The limit is half the system double-click time, so a 500 ms
        ' setting allows 250 ms.
        If (System.Environment.TickCount - Me.clickTick) < SystemInformation.DoubleClickTime / 2 Then
            ' Skips the first MouseDown once; it is the same click that opened the editor.
            If Me.firstClickFlag Then
                Me.firstClickFlag = False
                Return
            End If
            ' The editor is expected to sit directly on the GridControl, or the cast throws.
            ' The focused row is used because the editor covers the focused cell.
            Dim view As DevExpress.XtraGrid.Views.Grid.GridView = DirectCast(DirectCast(editor.Parent, DevExpress.XtraGrid.GridControl).FocusedView, DevExpress.XtraGrid.Views.Grid.GridView)
            Dim rowHandle As Integer = view.FocusedRowHandle
            DoDoubleClickRow(view, rowHandle, view.FocusedColumn)
        End If
        ' Updated on every editor click, so a third quick click is measured from the second
        ' one.
        Me.clickTick = System.Environment.TickCount
    End Sub

    Private Sub GridView_ShownEditor(ByVal sender As Object, ByVal e As EventArgs)
        Dim view As DevExpress.XtraGrid.Views.Grid.GridView = DirectCast(sender, DevExpress.XtraGrid.Views.Grid.GridView)
        ' Only an editor opened within one double-click time of the last click is watched. An
        ' editor opened by keyboard or later gets no handler.
        If (System.Environment.TickCount - Me.clickTick) < System.Windows.Forms.SystemInformation.DoubleClickTime Then
            If view.GetShowEditorMode() = DevExpress.Utils.EditorShowMode.MouseDown Then
                Me.firstClickFlag = True
            End If
            AddHandler view.ActiveEditor.MouseDown, AddressOf Editor_MouseDown
            Me.activeEditor = view.ActiveEditor
        End If
    End Sub


    Private Sub GridView_MouseDown(ByVal sender As Object, _
                                    ByVal e As System.Windows.Forms.MouseEventArgs)

        Dim view As DevExpress.XtraGrid.Views.Grid.GridView = DirectCast(sender, DevExpress.XtraGrid.Views.Grid.GridView)

        ' MouseUp mode records its tick on mouse up instead, so the tick matches the event
        ' that opens the editor. Modes other than MouseDown and MouseUp record on both, and
        ' the later mouse-up value wins.
        If view.GetShowEditorMode() <> DevExpress.Utils.EditorShowMode.MouseUp Then
            Me.setTickCount(view, e)
        End If
    End Sub

    Private Sub GridView_MouseUp(ByVal sender As Object, _
                                ByVal e As System.Windows.Forms.MouseEventArgs)

        Dim view As DevExpress.XtraGrid.Views.Grid.GridView = DirectCast(sender, DevExpress.XtraGrid.Views.Grid.GridView)

        ' Mirror of GridView_MouseDown: the tick is taken on mouse up unless the editor opens
        ' on mouse down.
        If view.GetShowEditorMode() <> DevExpress.Utils.EditorShowMode.MouseDown Then
            Me.setTickCount(view, e)
        End If
    End Sub
    Private Sub DoDoubleClickRow( _
        ByVal view As DevExpress.XtraGrid.Views.Grid.GridView, _
        ByVal rowHandle As Integer, ByVal column As DevExpress.XtraGrid.Columns.GridColumn)
        RaiseEvent DoubleClick(Me, rowHandle, column)
    End Sub
    ''' <summary>
    ''' pt must be in grid client coordinates. The result is the hit-test row handle, which may
    ''' not be a data row.
    ''' </summary>
    Public Function getClickedRow(ByVal view As DevExpress.XtraGrid.Views.Grid.GridView, ByVal pt As System.Drawing.Point) As Integer
        Dim info As GridHitInfo = view.CalcHitInfo(pt)
        Return info.RowHandle
    End Function
    Private Sub setTickCount(ByVal view As DevExpress.XtraGrid.Views.Grid.GridView, ByVal e As System.Windows.Forms.MouseEventArgs)
        Me.clickTick = System.Environment.TickCount
    End Sub

End Class
