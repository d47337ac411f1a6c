' Stand-in for DevExpress (XtraGrid): a grid over a DataGridView that shows the rows of its DataSource and edits them in place with the validate/update events.

Namespace DevExpress.XtraGrid

    Public Class GridControl
        Inherits Control
        Public Const InvalidRowHandle As Integer = Integer.MinValue
        Public Const NewItemRowHandle As Integer = Integer.MinValue + 1
        Friend ReadOnly Grid As New GridRows() With {.Dock = DockStyle.Fill, .ReadOnly = True, .AllowUserToDeleteRows = False, .SelectionMode = DataGridViewSelectionMode.FullRowSelect, .RowHeadersWidth = 24}
        Private m_MainView As BaseView
        Public ReadOnly Property ViewCollection As New List(Of BaseView)

        Public Sub New()
            Controls.Add(Grid)
            MainView = New GridView()
        End Sub

        Public Property DataSource As Object
            Get
                Return Grid.DataSource
            End Get
            Set(value As Object)
                Grid.DataSource = value
                DirectCast(m_MainView, GridView).PopulateColumns()
            End Set
        End Property

        Public Property MainView As BaseView
            Get
                Return m_MainView
            End Get
            Set(value As BaseView)
                m_MainView = value
                If Not ViewCollection.Contains(value) Then ViewCollection.Add(value)
                value.Attach(Me)
            End Set
        End Property

        ''' <summary>
        ''' Always the main view in this stub; DevExpress returns whichever view has focus, such as
        ''' an open detail view.
        ''' </summary>
        Public ReadOnly Property FocusedView As BaseView
            Get
                Return m_MainView
            End Get
        End Property

        ''' <summary>Focus given to the grid goes on to its rows.</summary>
        Protected Overrides Sub OnGotFocus(e As EventArgs)
            MyBase.OnGotFocus(e)
            Grid.Focus()
        End Sub

        ''' <summary>Tab in a cell's editor is Tab in the rows.</summary>
        Protected Overrides Function ProcessDialogKey(keyData As Keys) As Boolean
            Dim view As GridView = TryCast(m_MainView, GridView)
            If (keyData And Keys.KeyCode) = Keys.Tab AndAlso view IsNot Nothing AndAlso view.ActiveEditor IsNot Nothing Then Return Grid.PressTab(keyData)
            Return MyBase.ProcessDialogKey(keyData)
        End Function
    End Class

    ''' <summary>
    ''' The rows of a GridControl. Its view has the keys first: Mono's DataGridView raises no KeyDown for
    ''' Tab and goes on with a key that KeyDown handled. An item is added to the DataSource when a value
    ''' is posted in the new-item row (GridView.CloseEditor), not when that row is entered.
    ''' </summary>
    Friend NotInheritable Class GridRows
        Inherits DataGridView

        Friend Function PressTab(pKeyData As Keys) As Boolean
            Return ProcessDialogKey(pKeyData)
        End Function

        ''' <summary>The next cell, at a row's end the first of the next row (Mono's GetNextColumn finds none).</summary>
        Friend Sub MoveToNextCell()
            ProcessTabKey(Keys.Tab)
        End Sub

        ''' <summary>Tab: KeyDown, the open editor closes, then the next cell, or with UseTabKey off the next control.</summary>
        Protected Overrides Function ProcessDataGridViewKey(e As KeyEventArgs) As Boolean
            Dim view As GridView = DirectCast(DirectCast(Parent, GridControl).MainView, GridView)
            If e.KeyCode = Keys.Tab AndAlso Not e.Handled Then
                If view.OnTabKey(e) Then Return True
                If Not view.OptionsNavigation.UseTabKey Then Return False
            End If
            Return e.Handled OrElse MyBase.ProcessDataGridViewKey(e)
        End Function

        Protected Overrides Sub OnUserAddedRow(e As DataGridViewRowEventArgs)
        End Sub
    End Class

End Namespace

Namespace DevExpress.XtraGrid

    Friend Module FieldValue
        ''' <summary>An edited value as the field's type; empty text is a null (DBNull in a DataRowView).</summary>
        Friend Function [Of](pValue As Object, pField As PropertyDescriptor, pItem As Object) As Object
            Dim t As Type = If(Nullable.GetUnderlyingType(pField.PropertyType), pField.PropertyType)
            If pValue Is Nothing OrElse (TypeOf pValue Is String AndAlso CStr(pValue) = String.Empty AndAlso t IsNot GetType(String)) Then
                Return If(TypeOf pItem Is DataRowView, DBNull.Value, Nothing)
            ElseIf t IsNot GetType(Object) Then
                Return Convert.ChangeType(pValue, t)
            End If
            Return pValue
        End Function
    End Module

End Namespace

Namespace DevExpress.XtraGrid.Columns

    Public Class GridColumn
        Friend ReadOnly Column As DataGridViewColumn

        Friend Sub New(pColumn As DataGridViewColumn)
            Column = pColumn
        End Sub

        ''' <summary>
        ''' Read-only in this stub, unlike DevExpress, where FieldName can be set to bind a column
        ''' to another field.
        ''' </summary>
        Public ReadOnly Property FieldName As String
            Get
                Return Column.DataPropertyName
            End Get
        End Property

        Public Property Name As String
            Get
                Return Column.Name
            End Get
            Set(value As String)
                Column.Name = value
            End Set
        End Property

        Public Property Caption As String
            Get
                Return Column.HeaderText
            End Get
            Set(value As String)
                Column.HeaderText = value
            End Set
        End Property

        Public Property Visible As Boolean
            Get
                Return Column.Visible
            End Get
            Set(value As Boolean)
                Column.Visible = value
            End Set
        End Property

        Public Property VisibleIndex As Integer
            Get
                Return If(Column.Visible, Column.DisplayIndex, -1)
            End Get
            Set(value As Integer)
                Column.Visible = value >= 0
                If value >= 0 Then Column.DisplayIndex = value
            End Set
        End Property
    End Class

End Namespace

Namespace DevExpress.XtraGrid.Views.Base

    Public MustInherit Class BaseView
        Inherits Component
        Public Property Name As String
        Friend MustOverride Sub Attach(pGrid As GridControl)
    End Class

    Public Class ValidateRowEventArgs
        Inherits EventArgs
        Public Sub New(pRowHandle As Integer, pRow As Object)
            RowHandle = pRowHandle
            Row = pRow
        End Sub
        Public ReadOnly Property RowHandle As Integer
        Public ReadOnly Property Row As Object
        Public Property Valid As Boolean = True
        Public Property ErrorText As String = String.Empty
    End Class

    Public Class InvalidRowExceptionEventArgs
        Inherits EventArgs
        Public Sub New(pErrorText As String, pRow As Object)
            ErrorText = pErrorText
            Row = pRow
        End Sub
        Public ReadOnly Property ErrorText As String
        Public ReadOnly Property Row As Object
        Public Property ExceptionMode As ExceptionMode = ExceptionMode.DisplayError
    End Class

    Public Class RowObjectEventArgs
        Inherits EventArgs
        Public Sub New(pRowHandle As Integer, pRow As Object)
            RowHandle = pRowHandle
            Row = pRow
        End Sub
        Public ReadOnly Property RowHandle As Integer
        Public ReadOnly Property Row As Object
    End Class

    Public Class CellValueChangedEventArgs
        Inherits EventArgs
        Public Sub New(pRowHandle As Integer, pColumn As GridColumn, pValue As Object)
            RowHandle = pRowHandle
            Column = pColumn
            Value = pValue
        End Sub
        Public ReadOnly Property RowHandle As Integer
        Public ReadOnly Property Column As GridColumn
        Public ReadOnly Property Value As Object
    End Class

End Namespace

Namespace DevExpress.XtraGrid.Views.Grid.ViewInfo

    Public Class GridHitInfo
        Public Sub New(pRowHandle As Integer)
            RowHandle = pRowHandle
        End Sub
        Public ReadOnly Property RowHandle As Integer
    End Class

End Namespace

Namespace DevExpress.XtraGrid.Views.Grid

    Public Class GridOptionsBehavior
        Public Property Editable As Boolean = True
    End Class

    ''' <summary>
    ''' This stub never reads these options, so the focused cell and row look the same whichever way
    ''' they are set; DevExpress applies them when painting.
    ''' </summary>
    Public Class GridOptionsSelection
        Public Property EnableAppearanceFocusedCell As Boolean = True
        Public Property EnableAppearanceFocusedRow As Boolean = True
    End Class

    Public Class GridOptionsNavigation
        Public Property EnterMoveNextColumn As Boolean
        Public Property UseTabKey As Boolean = True
    End Class

    Public Class GridViewAppearances
        Public ReadOnly Property FocusedCell As New AppearanceObject()
    End Class

    ''' <summary>
    ''' The rows of the grid's DataSource; a click, F2, Enter or a typed key opens a TextEdit over
    ''' the focused cell, whose value is validated (ValidatingEditor) and posted when it closes;
    ''' leaving an edited row validates it (ValidateRow) and commits it (RowUpdated).
    ''' </summary>
    Public Class GridView
        Inherits BaseView
        Private m_Control As GridControl
        Private m_Editor As BaseEdit
        Private m_RowModified As Boolean
        Private ReadOnly m_Columns As New List(Of GridColumn)
        Public ReadOnly Property OptionsBehavior As New GridOptionsBehavior()
        Public ReadOnly Property OptionsSelection As New GridOptionsSelection()
        Public ReadOnly Property OptionsNavigation As New GridOptionsNavigation()
        Public ReadOnly Property Appearance As New GridViewAppearances()
        Public Event DoubleClick As EventHandler
        Public Event HiddenEditor As EventHandler
        Public Event ShownEditor As EventHandler
        Public Event MouseDown As MouseEventHandler
        Public Event MouseUp As MouseEventHandler
        Public Event KeyDown As KeyEventHandler
        Public Event ValidateRow As EventHandler(Of ValidateRowEventArgs)
        Public Event ValidatingEditor As EventHandler(Of BaseContainerValidateEditorEventArgs)
        Public Event RowUpdated As EventHandler(Of RowObjectEventArgs)
        Public Event CellValueChanging As EventHandler(Of XtraGrid.Views.Base.CellValueChangedEventArgs)
        Public Event InvalidValueException As EventHandler(Of InvalidValueExceptionEventArgs)
        Public Event InvalidRowException As EventHandler(Of InvalidRowExceptionEventArgs)

        Friend Overrides Sub Attach(pGrid As GridControl)
            m_Control = pGrid
            Dim g As DataGridView = pGrid.Grid
            AddHandler g.DoubleClick, Sub(s, e) RaiseEvent DoubleClick(Me, e)
            AddHandler g.MouseDown, Sub(s, e) RaiseEvent MouseDown(Me, e)
            AddHandler g.MouseUp, Sub(s, e) RaiseEvent MouseUp(Me, e)
            AddHandler g.KeyDown, AddressOf Grid_KeyDown
            AddHandler g.KeyPress, AddressOf Grid_KeyPress
            AddHandler g.CellMouseDown, Sub(s, e) If e.RowIndex >= 0 AndAlso e.ColumnIndex >= 0 AndAlso g.CurrentCell IsNot Nothing AndAlso g.CurrentCell.RowIndex = e.RowIndex AndAlso g.CurrentCell.ColumnIndex = e.ColumnIndex Then ShowEditorOnClick(e)
            AddHandler g.RowValidating, Sub(s, e) If m_RowModified AndAlso Not UpdateCurrentRow() Then e.Cancel = True
            AddHandler g.DataBindingComplete, Sub(s, e) PopulateColumns()
        End Sub

        Friend Sub PopulateColumns()
            m_Columns.Clear()
            For Each c As DataGridViewColumn In m_Control.Grid.Columns
                m_Columns.Add(New GridColumn(c))
            Next
        End Sub

        Private ReadOnly Property Grid As GridRows
            Get
                Return m_Control.Grid
            End Get
        End Property

        Public ReadOnly Property GridControl As GridControl
            Get
                Return m_Control
            End Get
        End Property

        Public ReadOnly Property Columns As ReadOnlyCollection(Of GridColumn)
            Get
                Return m_Columns.AsReadOnly()
            End Get
        End Property

        Public ReadOnly Property ActiveEditor As BaseEdit
            Get
                Return m_Editor
            End Get
        End Property

        Public ReadOnly Property Editable As Boolean
            Get
                Return OptionsBehavior.Editable
            End Get
        End Property

        Private Function HandleOf(pRowIndex As Integer) As Integer
            If pRowIndex < 0 Then Return GridControl.InvalidRowHandle
            If Grid.Rows(pRowIndex).IsNewRow Then Return GridControl.NewItemRowHandle
            Return pRowIndex
        End Function

        Private Function IndexOf(pRowHandle As Integer) As Integer
            If pRowHandle = GridControl.NewItemRowHandle AndAlso Grid.NewRowIndex >= 0 Then Return Grid.NewRowIndex
            If pRowHandle >= 0 AndAlso pRowHandle < Grid.Rows.Count Then Return pRowHandle
            Return -1
        End Function

        Public Property FocusedRowHandle As Integer
            Get
                Return HandleOf(If(Grid.CurrentCell Is Nothing, -1, Grid.CurrentCell.RowIndex))
            End Get
            Set(value As Integer)
                Dim i As Integer = IndexOf(value)
                If i >= 0 Then Grid.CurrentCell = Grid.Rows(i).Cells(If(Grid.CurrentCell Is Nothing, FirstVisibleColumn(), Grid.CurrentCell.ColumnIndex))
            End Set
        End Property

        Private Function FirstVisibleColumn() As Integer
            Dim c As DataGridViewColumn = Grid.Columns.GetFirstColumn(DataGridViewElementStates.Visible)
            Return If(c Is Nothing, 0, c.Index)
        End Function

        Public ReadOnly Property FocusedColumn As GridColumn
            Get
                If Grid.CurrentCell Is Nothing Then Return Nothing
                Return m_Columns.Find(Function(c) c.Column.Index = Grid.CurrentCell.ColumnIndex)
            End Get
        End Property

        Public ReadOnly Property DataRowCount As Integer
            Get
                Return Grid.Rows.Count - If(Grid.NewRowIndex >= 0, 1, 0)
            End Get
        End Property

        Public ReadOnly Property IsFirstRow As Boolean
            Get
                Return FocusedRowHandle = 0
            End Get
        End Property

        Public ReadOnly Property SelectedRowsCount As Integer
            Get
                Return GetSelectedRows().Length
            End Get
        End Property

        Public Function GetSelectedRows() As Integer()
            Return (From r As DataGridViewRow In Grid.SelectedRows.Cast(Of DataGridViewRow)() Order By r.Index Select HandleOf(r.Index)).ToArray()
        End Function

        Public Function GetRow(pRowHandle As Integer) As Object
            Dim i As Integer = IndexOf(pRowHandle)
            Return If(i < 0, Nothing, Grid.Rows(i).DataBoundItem)
        End Function

        Public Function GetDataRow(pRowHandle As Integer) As DataRow
            Dim v As DataRowView = TryCast(GetRow(pRowHandle), DataRowView)
            Return If(v Is Nothing, Nothing, v.Row)
        End Function

        Public Function GetRowCellValue(pRowHandle As Integer, pFieldName As String) As Object
            Dim item As Object = GetRow(pRowHandle)
            If item Is Nothing Then Return Nothing
            Dim pd As PropertyDescriptor = TypeDescriptor.GetProperties(item).Find(pFieldName, True)
            Return If(pd Is Nothing, Nothing, pd.GetValue(item))
        End Function

        Public Sub DeleteRow(pRowHandle As Integer)
            Dim i As Integer = IndexOf(pRowHandle)
            If i >= 0 AndAlso Not Grid.Rows(i).IsNewRow Then Grid.Rows.RemoveAt(i)
        End Sub

        Public Sub DeleteSelectedRows()
            For Each h As Integer In GetSelectedRows().Reverse()
                DeleteRow(h)
            Next
        End Sub

        ''' <summary>
        ''' This stub always returns a fixed mode; DevExpress works the mode out from
        ''' OptionsBehavior.EditorShowMode.
        ''' </summary>
        Public Function GetShowEditorMode() As EditorShowMode
            ' The editor opens when the mouse goes down on the focused cell.
            Return EditorShowMode.MouseDown
        End Function

        Public Function CalcHitInfo(pPoint As Point) As GridHitInfo
            Dim hit As DataGridView.HitTestInfo = Grid.HitTest(pPoint.X, pPoint.Y)
            Return New GridHitInfo(HandleOf(hit.RowIndex))
        End Function

        Public Sub ShowEditor()
            If m_Editor IsNot Nothing OrElse Not OptionsBehavior.Editable OrElse Grid.CurrentCell Is Nothing OrElse Grid.CurrentCell.OwningColumn.DataPropertyName = String.Empty Then Return
            m_Editor = NewEditor()
            m_Editor.Bounds = Grid.GetCellDisplayRectangle(Grid.CurrentCell.ColumnIndex, Grid.CurrentCell.RowIndex, False)
            m_Editor.EditValue = GetRowCellValue(FocusedRowHandle, FocusedColumn.FieldName)
            AddHandler m_Editor.KeyDown, AddressOf Editor_KeyDown
            AddHandler m_Editor.EditValueChanged, Sub(s, e) RaiseEvent CellValueChanging(Me, New XtraGrid.Views.Base.CellValueChangedEventArgs(FocusedRowHandle, FocusedColumn, DirectCast(s, BaseEdit).EditValue))
            m_Control.Controls.Add(m_Editor)
            m_Editor.BringToFront()
            m_Editor.Focus()
            RaiseEvent ShownEditor(Me, EventArgs.Empty)
        End Sub

        Public Sub HideEditor()
            If m_Editor Is Nothing Then Return
            Dim editor As BaseEdit = m_Editor
            m_Editor = Nothing
            m_Control.Controls.Remove(editor)
            Grid.Focus()
            ' The sender here is the closed editor; in DevExpress the sender of HiddenEditor is
            ' the view.
            RaiseEvent HiddenEditor(editor, EventArgs.Empty)
            editor.Dispose()
        End Sub

        ''' <summary>Validates the open editor's value; an invalid one raises InvalidValueException.</summary>
        Public Function ValidateEditor() As Boolean
            If m_Editor Is Nothing Then Return True
            Dim e As New BaseContainerValidateEditorEventArgs(m_Editor.EditValue)
            RaiseEvent ValidatingEditor(Me, e)
            If e.Valid Then
                m_Editor.EditValue = e.Value
                Return True
            End If
            Dim ie As New InvalidValueExceptionEventArgs(e.ErrorText, e.Value)
            RaiseEvent InvalidValueException(Me, ie)
            Select Case ie.ExceptionMode
                Case ExceptionMode.DisplayError : m_Editor.ErrorText = ie.ErrorText
                Case ExceptionMode.ThrowException : Throw New InvalidOperationException(ie.ErrorText)
                Case ExceptionMode.Ignore : HideEditor()
            End Select
            Return False
        End Function

        Public Sub CloseEditor()
            If m_Editor Is Nothing OrElse Not ValidateEditor() Then Return
            Dim value As Object = m_Editor.EditValue
            If Grid.Rows(Grid.CurrentCell.RowIndex).IsNewRow Then DirectCast(Grid.BindingContext(Grid.DataSource, Grid.DataMember), CurrencyManager).AddNew()
            Dim item As Object = GetRow(FocusedRowHandle)
            Dim pd As PropertyDescriptor = TypeDescriptor.GetProperties(item).Find(FocusedColumn.FieldName, True)
            pd.SetValue(item, FieldValue.Of(value, pd, item))
            m_RowModified = True
            HideEditor()
            Grid.InvalidateRow(Grid.CurrentCell.RowIndex)
        End Sub

        ''' <summary>Closes the editor, validates the edited row and commits it; False when it stays invalid.</summary>
        Public Function UpdateCurrentRow() As Boolean
            CloseEditor()
            If m_Editor IsNot Nothing Then Return False
            If Not m_RowModified Then Return True
            Dim handle As Integer = FocusedRowHandle
            Dim e As New ValidateRowEventArgs(handle, GetRow(handle))
            RaiseEvent ValidateRow(Me, e)
            If Not e.Valid Then
                Dim ie As New InvalidRowExceptionEventArgs(e.ErrorText, e.Row)
                RaiseEvent InvalidRowException(Me, ie)
                Select Case ie.ExceptionMode
                    ' DevExpress asks whether to correct the value and discards the row's changes
                    ' on No. This stub only shows the text with an OK button and returns False,
                    ' which keeps focus on the row.
                    Case ExceptionMode.DisplayError : MessageBox.Show(ie.ErrorText, "Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
                    Case ExceptionMode.ThrowException : Throw New InvalidOperationException(ie.ErrorText)
                    Case ExceptionMode.Ignore : CancelUpdateCurrentRow()
                End Select
                Return False
            End If
            DirectCast(Grid.BindingContext(Grid.DataSource, Grid.DataMember), CurrencyManager).EndCurrentEdit()
            m_RowModified = False
            RaiseEvent RowUpdated(Me, New RowObjectEventArgs(handle, e.Row))
            Return True
        End Function

        Public Sub CancelUpdateCurrentRow()
            HideEditor()
            DirectCast(Grid.BindingContext(Grid.DataSource, Grid.DataMember), CurrencyManager).CancelCurrentEdit()
            m_RowModified = False
            Grid.Refresh()
        End Sub

        Private Sub Grid_KeyDown(sender As Object, e As KeyEventArgs)
            RaiseEvent KeyDown(Me, e)
            If Not e.Handled AndAlso (e.KeyCode = Keys.F2 OrElse e.KeyCode = Keys.Enter) Then
                ShowEditor()
                e.Handled = True
            End If
        End Sub

        ''' <summary>Tab raises KeyDown and closes the open editor; True when the key is taken or the editor stays open.</summary>
        Friend Function OnTabKey(e As KeyEventArgs) As Boolean
            RaiseEvent KeyDown(Me, e)
            If Not e.Handled Then CloseEditor()
            Return e.Handled OrElse m_Editor IsNot Nothing
        End Function

        Private Sub Grid_KeyPress(sender As Object, e As KeyPressEventArgs)
            If Char.IsControl(e.KeyChar) Then Return
            ShowEditor()
            If TypeOf m_Editor Is TextEdit Then
                m_Editor.Text = e.KeyChar
                e.Handled = True
            End If
        End Sub

        Private Sub Editor_KeyDown(sender As Object, e As KeyEventArgs)
            RaiseEvent KeyDown(Me, e)
            If e.Handled Then Return
            If e.KeyCode = Keys.Escape Then
                HideEditor()
            ElseIf e.KeyCode = Keys.Enter Then
                e.Handled = True
                CloseEditor()
                If m_Editor Is Nothing AndAlso OptionsNavigation.EnterMoveNextColumn Then Grid.MoveToNextCell()
            End If
        End Sub
    End Class

End Namespace
