' Stand-in for DevExpress (XtraVerticalGrid): one record of the DataSource shown as field rows and edited in place with the validate events.

Namespace DevExpress.XtraVerticalGrid.Rows

    Public Class RowProperties
        Public Property FieldName As String
        Public Property Caption As String
    End Class

    Public Class BaseRow
        Public ReadOnly Property Properties As New RowProperties()
    End Class

End Namespace

Namespace DevExpress.XtraVerticalGrid.Events

    Public Class ValidateRecordEventArgs
        Inherits EventArgs
        Public Property Valid As Boolean = True
    End Class

    Public Class RowChangedEventArgs
        Inherits EventArgs
        Public Sub New(pRow As BaseRow)
            Row = pRow
        End Sub
        Public ReadOnly Property Row As BaseRow
    End Class

    Public Class CellValueChangedEventArgs
        Inherits EventArgs
        Public Sub New(pRow As BaseRow, pValue As Object)
            Row = pRow
            Value = pValue
        End Sub
        Public ReadOnly Property Row As BaseRow
        Public ReadOnly Property Value As Object
    End Class

End Namespace

Namespace DevExpress.XtraVerticalGrid

    ''' <summary>The current record of DataSource, a row per field: caption on the left, value editable on the right.</summary>
    Public Class VGridControl
        Inherits Control
        Private ReadOnly m_Grid As New DataGridView() With {.Dock = DockStyle.Fill, .AllowUserToAddRows = False, .AllowUserToDeleteRows = False, .RowHeadersVisible = False, .ColumnHeadersVisible = False}
        Private ReadOnly m_Rows As New List(Of BaseRow)
        Private m_DataSource As Object
        Public Event ValidateRecord As EventHandler(Of ValidateRecordEventArgs)
        Public Event ValidatingEditor As EventHandler(Of BaseContainerValidateEditorEventArgs)
        Public Event RowChanged As EventHandler(Of RowChangedEventArgs)
        Public Event CellValueChanging As EventHandler(Of XtraVerticalGrid.Events.CellValueChangedEventArgs)
        Public Event InvalidValueException As EventHandler(Of InvalidValueExceptionEventArgs)

        Public Sub New()
            m_Grid.Columns.Add("Caption", "")
            m_Grid.Columns.Add("Value", "")
            m_Grid.Columns(0).ReadOnly = True
            m_Grid.Columns(1).AutoSizeMode = DataGridViewAutoSizeColumnMode.Fill
            Controls.Add(m_Grid)
            AddHandler m_Grid.CellValidating, AddressOf Grid_CellValidating
            AddHandler m_Grid.CellEndEdit, AddressOf Grid_CellEndEdit
        End Sub

        Private ReadOnly Property Manager As CurrencyManager
            Get
                Return DirectCast(BindingContext(m_DataSource), CurrencyManager)
            End Get
        End Property

        Public Property DataSource As Object
            Get
                Return m_DataSource
            End Get
            Set(value As Object)
                m_DataSource = value
                m_Rows.Clear()
                m_Grid.Rows.Clear()
                If value Is Nothing Then Return
                For Each pd As PropertyDescriptor In ListBindingHelper.GetListItemProperties(value)
                    Dim row As New BaseRow()
                    row.Properties.FieldName = pd.Name
                    row.Properties.Caption = pd.DisplayName
                    m_Rows.Add(row)
                    m_Grid.Rows.Add(pd.DisplayName, Nothing)
                Next
                AddHandler Manager.CurrentChanged, Sub(s, e) ShowRecord()
                ShowRecord()
            End Set
        End Property

        Private Sub ShowRecord()
            Dim item As Object = If(Manager.Count > 0, Manager.Current, Nothing)
            For i As Integer = 0 To m_Rows.Count - 1
                m_Grid.Rows(i).Cells(1).Value = If(item Is Nothing, Nothing, Manager.GetItemProperties()(m_Rows(i).Properties.FieldName).GetValue(item))
            Next
        End Sub

        Public ReadOnly Property FocusedRow As BaseRow
            Get
                If m_Grid.CurrentCell Is Nothing OrElse m_Grid.CurrentCell.RowIndex >= m_Rows.Count Then Return Nothing
                Return m_Rows(m_Grid.CurrentCell.RowIndex)
            End Get
        End Property

        Private Sub Grid_CellValidating(sender As Object, e As DataGridViewCellValidatingEventArgs)
            If Not m_Grid.IsCurrentCellInEditMode Then Return
            Dim ve As New BaseContainerValidateEditorEventArgs(e.FormattedValue)
            RaiseEvent ValidatingEditor(Me, ve)
            m_Grid.Rows(e.RowIndex).ErrorText = String.Empty
            If ve.Valid Then Return
            Dim ie As New InvalidValueExceptionEventArgs(ve.ErrorText, ve.Value)
            RaiseEvent InvalidValueException(Me, ie)
            ' DisplayError puts the text in the row's error icon rather than the message box
            ' DevExpress shows, and ThrowException here only keeps the editor open instead of
            ' throwing.
            If ie.ExceptionMode = ExceptionMode.DisplayError Then m_Grid.Rows(e.RowIndex).ErrorText = ie.ErrorText
            If ie.ExceptionMode <> ExceptionMode.Ignore Then e.Cancel = True Else m_Grid.CancelEdit()
        End Sub

        Private Sub Grid_CellEndEdit(sender As Object, e As DataGridViewCellEventArgs)
            Dim row As BaseRow = m_Rows(e.RowIndex)
            Dim value As Object = m_Grid.Rows(e.RowIndex).Cells(1).Value
            ' CellValueChanging is raised once, after editing ends and just before the value is
            ' written to the record; DevExpress raises it on each change in the open editor and
            ' follows with CellValueChanged, which does not exist here.
            RaiseEvent CellValueChanging(Me, New XtraVerticalGrid.Events.CellValueChangedEventArgs(row, value))
            Dim pd As PropertyDescriptor = Manager.GetItemProperties()(row.Properties.FieldName)
            pd.SetValue(Manager.Current, XtraGrid.FieldValue.Of(value, pd, Manager.Current))
            RaiseEvent RowChanged(Me, New RowChangedEventArgs(row))
        End Sub

        Public Sub CloseEditor()
            m_Grid.EndEdit()
        End Sub

        ''' <summary>Validates the record (ValidateRecord) and commits it when valid.</summary>
        Public Sub UpdateFocusedRecord()
            CloseEditor()
            Dim e As New ValidateRecordEventArgs()
            RaiseEvent ValidateRecord(Me, e)
            If e.Valid Then Manager.EndCurrentEdit()
        End Sub
    End Class

End Namespace
