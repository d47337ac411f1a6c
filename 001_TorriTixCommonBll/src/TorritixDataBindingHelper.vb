Imports System.ComponentModel
Imports DevExpress.XtraEditors.Controls
Imports DevExpress.XtraEditors
Imports DevExpress.XtraGrid.Views.Base
Imports DevExpress.XtraGrid.Views.Grid
Imports DevExpress.XtraGrid
Imports Torritix.Common
Imports Torritix.Security
Imports DevExpress.XtraVerticalGrid.Events
Imports DevExpress.XtraVerticalGrid
Imports System.Windows.Forms

Public Class TorritixDataBindingHelper
    Implements IDisposable

    Public Event RefreshData(ByVal sender As Object, ByVal e As ValueUpdatedEventArgs)
    Public Event BeforeInitatesSave()
    Public Event SaveFinished()
    Public Event DeleteFinished()
    Public Event NewRecordAdded()

    Private WithEvents bs As BindingSource
    Private WithEvents dgv As DataGridView
    Private WithEvents ds As DataSet
    Private WithEvents m_Table As DataTable
    Private WithEvents m_XGridView As GridView
    Private WithEvents m_XGrid As GridControl
    Private WithEvents m_VGrid As VGridControl

    Private m_Edit As Boolean = False
    Private m_LastDataRow As System.Data.DataRow = Nothing
    Private m_ActiveDataRow As System.Data.DataRow = Nothing
    Private m_Delete As Boolean = False
    Private m_UpdatePending As Boolean = False
    Private m_SaveInProgress As Boolean
    Private m_NewInProgress As Boolean = False
    Private m_Leaving As Boolean = False
    Private m_TableName As String
    Private m_SkipValidateRecord As Boolean = False
    Private m_ValidateActiveEditor As Boolean = False
    Private m_ActiveEditValue As Object
    Private m_VirtualColumnMapping As Collections.Specialized.NameValueCollection = Nothing
    Private m_LastColumnValidated As String = ""
    Private m_KeyDownDelete As Boolean = False
    Private m_DeleteMainMessage As String = ""
    Private m_DeleteChildMessage As String = ""
    Private m_ValueArg As ValueUpdatedEventArgs = Nothing ' RiskNr. 333
    Private m_Controls As ArrayList = Nothing
    ' RiskNr. 333

    ' RiskNr. 1114
    Private m_DoubleClick As Boolean = False
    ' RiskNr. 1114

    'RiskNr. 2161
    Private m_SaveMsg As String = ""
    'RiskNr. 2161

    Private m_XtraGridDeleteButtonDisabled As Boolean = False

    ''' <summary>
    ''' Propery for disabling the deletebutton for XtraGrids like Vbet
    ''' </summary>
    ''' <value>True or False</value>
    ''' <returns>True or False</returns>
    ''' <remarks>Boolean property</remarks>
    Public Property XtraGridDeleteButtonDisabled() As Boolean
        Get
            Return m_XtraGridDeleteButtonDisabled
        End Get
        Set(ByVal value As Boolean)
            m_XtraGridDeleteButtonDisabled = value
        End Set
    End Property

    ''' <summary>
    ''' Suppress new messagebox at EndEdit
    ''' </summary>
    ''' <remarks>Message box at endedit should not be shown in VH2k</remarks>
    Private m_SkipAskSave As Boolean = False

    ''' <summary>
    ''' Set the bindinghelper so its cannot save
    ''' </summary>
    ''' <remarks>See Also VetEndEdit. This must be set to True before EndEdit(skipsave = true) 
    ''' and before FormClose and after EndEdit(skipsave = false).</remarks>
    Private m_DoNotSave As Boolean = False

    ' RiskNr. 1680
    Private m_SkipPositionChanged As Boolean = False

    ''' <summary>
    ''' Attaches nothing. Members that use ds or bs need a data source set first.
    ''' </summary>
    Public Sub New()
        MyBase.New()

    End Sub

    Public Sub New(ByVal dSet As DataSet, ByVal bSource As BindingSource, Optional ByVal dGrid As DataGridView = Nothing)

        MyBase.New()

        ds = dSet
        dgv = dGrid
        bs = bSource
        m_TableName = GetTable()
        m_Table = ds.Tables(m_TableName)

        ' Without a DataGridView, edits are detected through the table's ColumnChanging event.
        If dgv IsNot Nothing Then
            AddHandler dgv.RowValidated, AddressOf dgv_RowValidated
            AddHandler dgv.RowValidating, AddressOf dgv_RowValidating
            AddHandler dgv.Leave, AddressOf dgv_Leave
            AddHandler dgv.CellBeginEdit, AddressOf dgv_CellBeginEdit
            AddHandler dgv.LostFocus, AddressOf dgv_LostFocus

        Else
            ' RiskNr. 1122
            AddHandler m_Table.ColumnChanging, AddressOf m_Table_Columnchanging
            ' RiskNr. 1122
        End If

        AddHandler bs.ListChanged, AddressOf bs_ListChanged
        AddHandler bs.PositionChanged, AddressOf bs_PositionChanged

    End Sub

    Public Sub New(ByVal dSet As DataSet, ByVal bSource As BindingSource, ByVal ParamArray pCtrls() As Control)

        MyBase.New()

        ds = dSet
        bs = bSource

        ' RiskNr. 1206
        m_TableName = GetTable()
        m_Table = ds.Tables(m_TableName)
        AddHandler m_Table.ColumnChanging, AddressOf m_Table_Columnchanging

        AddHandler bs.ListChanged, AddressOf bs_ListChanged
        AddHandler bs.PositionChanged, AddressOf bs_PositionChanged
        ' RiskNr. 1206

        If pCtrls.GetLength(0) > 0 Then
            ' m_Controls is created only when at least one control is passed.
            m_Controls = New ArrayList
        End If
        For i As Integer = pCtrls.GetLowerBound(0) To pCtrls.GetUpperBound(0)

            AddHandler pCtrls(i).Validating, AddressOf ControlValidating


            Dim txt As TextEdit
            Dim date_ As DateEdit
            Dim lue As LookUpEdit
            ' TextEdit is tested first, so date and lookup editors also take this branch. They get
            ' the same handler either way.
            If TypeOf pCtrls(i) Is TextEdit Then
                txt = CType(pCtrls(i), TextEdit)
                AddHandler txt.InvalidValue, AddressOf ControlInvalidValue
            ElseIf TypeOf pCtrls(i) Is DateEdit Then
                date_ = CType(pCtrls(i), DateEdit)
                AddHandler date_.InvalidValue, AddressOf ControlInvalidValue
            ElseIf TypeOf pCtrls(i) Is LookUpEdit Then
                lue = CType(pCtrls(i), LookUpEdit)
                AddHandler lue.InvalidValue, AddressOf ControlInvalidValue
            End If

            m_Controls.Add(pCtrls(i))
        Next

    End Sub

    Public Sub New(ByVal dSet As DataSet, ByVal bSource As BindingSource, _
                                    ByVal XgridView As GridView, _
                                    ByVal XtraGrid As DevExpress.XtraGrid.GridControl, _
                                    Optional ByVal virtualColumnMapping As System.Collections.Specialized.NameValueCollection = Nothing)
        MyBase.New()

        ds = dSet
        m_XGridView = XgridView
        m_XGrid = XtraGrid


        bs = bSource

        m_TableName = GetTable()
        m_Table = ds.Tables(m_TableName)

        ' Editor validation is on by default for grid views.
        m_ValidateActiveEditor = True

        AddHandler m_XGridView.ValidateRow, AddressOf XtraGridView_ValidateRow
        ' RiskNr. 2843
        AddHandler m_XGridView.ValidatingEditor, AddressOf XtraGridView_ValidatingEditor
        ' RiskNr. 2843
        AddHandler m_XGrid.Leave, AddressOf XtraGrid_Leave
        AddHandler m_XGrid.LostFocus, AddressOf XtraGrid_LostFocus
        AddHandler m_XGridView.RowUpdated, AddressOf XtraGridView_RowUpdated
        ' RiskNr. 2680
        'Note: CellValueChanging replaces CellValueChanged. Major changes in DevEx 11!! See XtraGridView Documentation
        '          CellValueChanged = GridEvent = CellValueChangedEventArgs
        '          CellValueChanging = BeforeEvent = CellValueChangingEventArgs 
        '          Examples: ValidatingEditor = BeforeEvent , CellValueChanged = Grid, CellValueChanging = BeforeEvent
        AddHandler m_XGridView.CellValueChanging, AddressOf XtraGridView_CellValueChanging
        ' RiskNr. 2680
        AddHandler m_XGridView.InvalidValueException, AddressOf XtraGrid_InvalidValueException
        AddHandler m_XGridView.InvalidRowException, AddressOf XtraGrid_InvalidRowException
        AddHandler m_XGridView.KeyDown, AddressOf XtraGrid_KeyDown

        AddHandler bs.ListChanged, AddressOf bs_ListChanged
        AddHandler bs.PositionChanged, AddressOf bs_PositionChanged

        m_VirtualColumnMapping = virtualColumnMapping

    End Sub

    Public Sub New(ByVal dSet As DataSet, ByVal bSource As BindingSource, ByVal VGrid As VGridControl)


        SetHandlers(dSet, bSource, VGrid)

    End Sub

    Private Sub SetHandlers(ByVal dSet As DataSet, ByVal bSource As BindingSource, ByVal VGrid As VGridControl)

        If ds IsNot Nothing Then
            If Not ds.Equals(dSet) Then
                ' The previous data set is disposed only when it is a different object. The
                ' previous table is always disposed.
                ds.Dispose()
            End If
        End If

        If bs IsNot Nothing Then
            ' Handlers are removed from the old source before the new one is hooked up. Otherwise
            ' events would reach this helper twice.
            RemoveHandler bs.ListChanged, AddressOf bs_ListChanged
            RemoveHandler bs.PositionChanged, AddressOf bs_PositionChanged
            bs.Equals(bSource)
        End If

        If m_Table IsNot Nothing Then
            m_Table.Dispose()
        End If

        If m_VGrid IsNot Nothing Then

            RemoveHandler m_VGrid.ValidateRecord, AddressOf VGrid_ValidateRecord

            RemoveHandler m_VGrid.ValidatingEditor, AddressOf XtraGridView_ValidatingEditor

            RemoveHandler m_VGrid.Leave, AddressOf XtraGrid_Leave
            RemoveHandler m_VGrid.LostFocus, AddressOf XtraGrid_LostFocus
            RemoveHandler m_VGrid.RowChanged, AddressOf VGrid_RowChanged

            ' RiskNr. 2680
            'Note: CellValueChanging replaces CellValueChanged. Major changes in DevEx 11!! See XtraGridView Documentation
            '          CellValueChanged = GridEvent = CellValueChangedEventArgs
            '          CellValueChanging = BeforeEvent = CellValueChangingEventArgs 
            '          Examples: ValidatingEditor = BeforeEvent , CellValueChanged = Grid, CellValueChanging = BeforeEvent
            RemoveHandler m_VGrid.CellValueChanging, AddressOf VGrid_CellValueChanging
            ' RiskNr. 2680

            RemoveHandler m_VGrid.InvalidValueException, AddressOf XtraGrid_InvalidValueException

        End If

        ds = dSet
        m_VGrid = VGrid
        bs = bSource

        ' RiskNr. 1206
        m_TableName = GetTable()
        m_Table = ds.Tables(m_TableName)

        m_ValidateActiveEditor = True


        AddHandler m_VGrid.ValidateRecord, AddressOf VGrid_ValidateRecord

        AddHandler m_VGrid.ValidatingEditor, AddressOf XtraGridView_ValidatingEditor

        AddHandler m_VGrid.Leave, AddressOf XtraGrid_Leave
        AddHandler m_VGrid.LostFocus, AddressOf XtraGrid_LostFocus
        AddHandler m_VGrid.RowChanged, AddressOf VGrid_RowChanged

        ' RiskNr. 2680
        'Note: CellValueChanging replaces CellValueChanged. Major changes in DevEx 11!! See XtraGridView Documentation
        '          CellValueChanged = GridEvent = CellValueChangedEventArgs
        '          CellValueChanging = BeforeEvent = CellValueChangingEventArgs 
        '          Examples: ValidatingEditor = BeforeEvent , CellValueChanged = Grid, CellValueChanging = BeforeEvent
        AddHandler m_VGrid.CellValueChanging, AddressOf VGrid_CellValueChanging
        ' RiskNr. 2680

        AddHandler m_VGrid.InvalidValueException, AddressOf XtraGrid_InvalidValueException

        If bs IsNot Nothing Then
            AddHandler bs.ListChanged, AddressOf bs_ListChanged
            AddHandler bs.PositionChanged, AddressOf bs_PositionChanged
        End If
        ' RiskNr. 1206
    End Sub

    Public Sub SetDataSource(ByVal dSet As DataSet, ByVal bSource As BindingSource, ByVal VGrid As VGridControl)
        SetHandlers(dSet, bSource, VGrid)
    End Sub


    Private Sub ControlInvalidValue(ByVal sender As Object, ByVal e As DevExpress.XtraEditors.Controls.InvalidValueExceptionEventArgs)
        e.ExceptionMode = DevExpress.XtraEditors.Controls.ExceptionMode.DisplayError
        ' Shows the error text from the most recent ControlValidating call.
        e.ErrorText = m_ValueArg.ErrorText
    End Sub

    Private Sub ControlValidating(ByVal sender As Object, ByVal e As System.ComponentModel.CancelEventArgs)
        Dim field As String
        Dim value As Object

        Dim dataProp As String = "Text"

        field = ""

        Try

            If m_DoubleClick Then Return


            ' LookUpEdit and DateEdit derive from TextEdit, so they must be tested before
            ' TextEdit.
            If TypeOf sender Is LookUpEdit Then
                dataProp = "EditValue"
                value = CType(sender, LookUpEdit).EditValue
            ElseIf TypeOf sender Is DateEdit Then
                dataProp = "EditValue"
                value = CType(sender, DateEdit).DateTime
            ElseIf TypeOf sender Is TextEdit Then
                dataProp = "Text"
                value = CType(sender, TextEdit).Text
            Else
                dataProp = "Text"
                value = CType(sender, Control).Text
            End If


            'RiskNr. 5111
            If CType(sender, Control).DataBindings(dataProp) IsNot Nothing Then
                'RiskNr. 5111

                field = CType(sender, Control).DataBindings(dataProp).BindingMemberInfo.BindingField

                ' Only controls bound through EditValue or Text are validated; other controls are
                ' passed over. The result stays in m_ValueArg for Save and ControlInvalidValue.
                m_ValueArg = New ValueUpdatedEventArgs(value)
                m_ValueArg.ValidateStatus = True

                If m_LastDataRow IsNot Nothing Then

                    ' The table must implement IDevExpressValidate. Validation runs against
                    ' m_LastDataRow, not against the control's own binding row.
                    CType(ds.Tables(m_TableName), IDevExpressValidate).DevExCtrl_ColumnChange(field, value, m_LastDataRow, m_ValueArg)

                    If m_ValueArg.ValidateStatus = False Then

                        ' Cancelling keeps focus in the control, and the error is stored on the
                        ' row column.
                        e.Cancel = True

                        CommonValidate.SetRowError(m_LastDataRow, field, m_ValueArg.ErrorText)
                    Else

                        e.Cancel = False

                        CommonValidate.SetRowError(m_LastDataRow, field, "")
                        ' Null and DBNull are written to the row. Empty text is not written, so
                        ' the row keeps its earlier value.
                        If IsDBNull(value) OrElse value Is Nothing Then
                            m_LastDataRow.Item(field) = value
                        Else
                            If String.IsNullOrEmpty(value) Then
                                Return
                            End If
                            m_LastDataRow.Item(field) = value
                        End If
                    End If
                End If
            End If


        Catch ex As Exception
            ExceptionHandler.ShowMessage(ex)
        End Try

    End Sub


    ''' <summary>
    ''' RowValidated event handler
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    ''' <remarks>
    ''' Method runs CommonValidate.Save()
    ''' </remarks>
    Private Sub dgv_RowValidated(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs)

        If m_UpdatePending Then

            If Not m_SaveInProgress Then
                Save()
            End If

            m_UpdatePending = False
            m_Leaving = False

        End If

    End Sub

    ''' <summary>
    ''' RowValidating event handler
    ''' </summary>
    ''' <param name="sender">sender</param>
    ''' <param name="e">CancelEventArgs</param>
    ''' <remarks>
    ''' Method runs CommonValidate.ValidateTable(m_LastDataRow)
    ''' </remarks>
    Private Sub dgv_RowValidating(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewCellCancelEventArgs)

        ' And and AndAlso share one precedence level and are read left to right. A new row whose
        ' ValidateTable returns True therefore keeps focus only while m_Leaving is False. While
        ' the grid is being left, no cancel is applied, so focus can leave an invalid row.
        Try
            ''Validate every Row
            If m_NewInProgress AndAlso CType(ds.Tables(m_TableName), _
                    ITableValidate).ValidateTable(m_LastDataRow, False) And Not m_Leaving Then
                e.Cancel = True
                Return
            End If

            'RiskNr. 713 extra olika validering
            If m_LastDataRow IsNot Nothing Then

                'RiskNr. 713  extra olika validering
                CType(ds.Tables(m_TableName), ITableValidate).ValidateTable(m_LastDataRow, False)

                If (CommonValidate.HasError(ds) Or m_LastDataRow.HasErrors) And Not m_Leaving Then
                    e.Cancel = True
                End If

            End If

        Catch ex As Exception
            ExceptionHandler.ShowMessage(ex)

        End Try

    End Sub

    ''' <summary>
    ''' Leave event handler
    ''' </summary>
    ''' <param name="sender">sender</param>
    ''' <param name="e">EventArgs</param>
    Private Sub dgv_Leave(ByVal sender As Object, ByVal e As System.EventArgs)

        ' m_Leaving is True from Leave until LostFocus resets it.
        m_Leaving = True

    End Sub

    ''' <summary>
    ''' BeginEdit event handler
    ''' </summary>
    ''' <param name="sender">sender</param>
    ''' <param name="e">CancelEventArgs</param>
    Private Sub dgv_CellBeginEdit(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewCellCancelEventArgs)

        '2012-05-23 Added to fix problem with edited row not refreashed.
        '            If sender is datagridview events will be raised normaly
        '            In case of just one class for everyting dosent matter if dirty is set for dgv
        m_Edit = True
        m_LastDataRow = GetCurrentRow()

    End Sub

    Private Sub dgv_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs)

        m_Leaving = False

    End Sub

    ''' <summary>
    ''' Returnes correct table name
    ''' </summary>
    ''' <returns>Table name as string or empty string</returns>
    Private Function GetTable() As String

        ' Without a binding source or data member the name is empty, and every later lookup
        ' through ds.Tables(m_TableName) depends on that.
        If bs Is Nothing Then Return ""
        If bs.DataMember Is Nothing Then Return ""
        If bs.DataMember.Length = 0 Then Return ""


        ' A data member that starts with "FK" is taken as the name of a relation in ds, and the
        ' bound table is that relation's child table. Any other data member is used as the table
        ' name itself.
        If Not bs.DataMember.Substring(0, 2) = "FK" Then
            Return bs.DataMember
        Else
            Return ds.Relations(bs.DataMember).ChildTable.TableName
        End If


    End Function


    ''' <summary>
    ''' ValidateRecord event handler
    ''' </summary>
    ''' <param name="e">ValidateRecordEventArgs</param>
    ''' <remarks></remarks>
    Private Sub ValidateRecord(ByVal e As DevExpress.XtraVerticalGrid.Events.ValidateRecordEventArgs)
        Dim isCalledByAddNew As Boolean = False
        Try
            If m_DoubleClick Then
                Return
            End If

            ValidateActiveEditor()

            ' A new record left with no data is dropped without validation. e.Valid keeps its
            ' default, so focus can move on.
            If ColumnsIsNull() Then
                CancelEdit(True)
                Return
            End If

            ' For a new record, a True result from ValidateTable marks the record invalid.
            ' isCalledByAddNew keeps the same row from being validated twice.
            If m_NewInProgress Then
                isCalledByAddNew = True
                If CType(ds.Tables(m_TableName), _
                        ITableValidate).ValidateTable(m_LastDataRow, False) Then
                    e.Valid = False
                    Return
                End If
            End If

            If m_LastDataRow IsNot Nothing Then

                If Not isCalledByAddNew Then
                    CType(ds.Tables(m_TableName), ITableValidate).ValidateTable(m_LastDataRow, False)
                End If

                ' Errors anywhere in the data set also keep the record invalid, not only errors on
                ' this row.
                If (CommonValidate.HasError(ds) Or m_LastDataRow.HasErrors) Then
                    e.Valid = False
                End If

            End If

        Catch ex As Exception
            ExceptionHandler.ShowMessage(ex)

        End Try

    End Sub

    ''' <summary>
    ''' ValidateRecord event handler
    ''' </summary>
    ''' <param name="e"></param>
    ''' <remarks></remarks>
    Private Sub ValidateRecord(ByVal e As DevExpress.XtraGrid.Views.Base.ValidateRowEventArgs)
        ' Same rules as the vertical grid overload above, for the GridView event arguments.
        Dim isCalledByAddNew As Boolean = False

        Try
            If m_DoubleClick Then
                Return
            End If

            ValidateActiveEditor()

            If ColumnsIsNull() Then
                CancelEdit(True)
                Return
            End If

            If m_NewInProgress Then
                isCalledByAddNew = True
                If CType(ds.Tables(m_TableName), _
                        ITableValidate).ValidateTable(m_LastDataRow, False) Then
                    e.Valid = False
                    Return
                End If
            End If

            If m_LastDataRow IsNot Nothing Then

                If Not isCalledByAddNew Then
                    CType(ds.Tables(m_TableName), ITableValidate).ValidateTable(m_LastDataRow, False)
                End If

                If (CommonValidate.HasError(ds) Or m_LastDataRow.HasErrors) Then
                    e.Valid = False
                End If

            End If

        Catch ex As Exception
            ExceptionHandler.ShowMessage(ex)

        End Try

    End Sub

    ''' <summary>
    ''' Inspekterar raden som är aktuell
    ''' </summary>
    ''' <returns>Sant om raden har entry status.</returns>
    ''' <remarks>
    ''' Entry status indikerar ett medan en post matats in i gränssnittet.
    ''' </remarks>
    Private Function IsNewRecord() As Boolean

        'ARENDE 2344
        If m_NewInProgress OrElse (m_LastDataRow IsNot Nothing AndAlso m_LastDataRow.RowState = DataRowState.Added) Then
            'ARENDE 2344
            Return True
        End If

        Return False

    End Function


    ''' <summary>
    ''' Kontrollerar om alla kolumner i tabellen är null.
    ''' </summary>
    ''' <returns></returns>
    ''' <remarks>
    ''' En kontroll som utfärdas när en ny post matats in i gränssnittet och 
    ''' användaren avstår och lämnar posten utan data.  
    ''' En ny rad exkluderas ur tabellen utom primärnyckeln (col_ID), tabellens referensid (m_tableName_col_PVREFID) 
    ''' samt språkkoden (col_LANGUAGECODE), användarid (col_USERID) skall exkluderas.
    ''' </remarks>
    Private Function ColumnsIsNull() As Boolean

        ' Returns True only for a new record whose remaining columns are all null in
        ' m_LastDataRow. Key, reference, language, user and per-table columns from LegalColumns
        ' are skipped. For example, a new TBL_DIAGNOSIS row with only col_ID and col_ISTERMINAL
        ' filled counts as empty. A record that is not new always gives False.
        Dim value As Boolean = False
        Dim upperColumnName As String = ""

        If IsNewRecord() Then

            Dim col As DataColumn

            For Each col In m_Table.Columns

                ' Column names are compared in upper case, so the checks below are not
                ' case-sensitive.
                upperColumnName = col.ColumnName.ToUpper

                If upperColumnName.Equals("COL_ID") Then
                ElseIf upperColumnName.Equals("COL_PVREFID") Then
                    '2012-02-06 Added to handle newly created tables where PVREF is no longer in use
                ElseIf upperColumnName.Equals("COL_REFID") Then
                ElseIf upperColumnName.Equals("COL_PVREF") Then

                ElseIf upperColumnName.Equals("COL_COLID") Then
                    'RiskNr. 291 flytta ut hårdkodad text
                ElseIf upperColumnName.Equals("COL_LANGUAGECODE") Then
                ElseIf upperColumnName.Equals("COL_USERID") Then
                ElseIf Not LegalColumns(upperColumnName) Then
                    If Not m_LastDataRow.IsNull(col.ColumnName) Then
                        Return False
                    End If

                End If

            Next

            value = True

        End If

        Return value

    End Function

    Private Function LegalColumns(ByVal pColName As String) As Boolean

        Dim value As Boolean = False

        ' pColName arrives in upper case from ColumnsIsNull. True means the column is ignored when
        ' deciding whether a new row is empty.
        Select Case m_Table.TableName.ToUpper

            Case "USP_ANIMALINACTIVETRANSLATION"
                If pColName = "COL_REMOVEFROM" Then
                    value = True
                End If
            Case "USP_CUSTOMERTYPETRANSLATION"
                If pColName = "COL_MYPVREFID" Then
                    value = True
                ElseIf pColName = "MY_PVREFID" Then
                    value = True
                End If
            Case "TBL_DIAGNOSIS"
                If pColName = "COL_ISTERMINAL" Then
                    value = True
                End If
            Case Else


        End Select

        Return value

    End Function

    '================================================================================
    ' VetGrid Event Handlers 
    '================================================================================

    '''----------------------------------------------------------------------------------------------
    ''' <I>ValidateRecord event handler</I>
    ''' <summary>
    ''' Occurs when the VGrid is about to move the focus from one record to another
    ''' when a user clears a cell or row, or moves focus to a AddNew Item
    ''' </summary>
    ''' <param name="sender">object type</param>
    ''' <param name="e">ValidateRecordEventArgs type</param>
    ''' <remarks>Method runs a save if e = valid</remarks>
    '''----------------------------------------------------------------------------------------------
    ''' 
    Private Sub VGrid_ValidateRecord(ByVal sender As Object, ByVal e As DevExpress.XtraVerticalGrid.Events.ValidateRecordEventArgs)

        ValidateRecord(e)

        If e.Valid Then
            ' A valid record is saved only when SkipValidateRecord is False.
            If Not m_SkipValidateRecord Then
                InitSave()
            End If
        End If

    End Sub

    Private Sub VGrid_RowChanged(ByVal sender As Object, ByVal e As DevExpress.XtraVerticalGrid.Events.RowChangedEventArgs)

    End Sub


    ''' <summary>
    ''' Occurs when the value of a cell is being changed in a editor.
    ''' </summary>
    ''' <param name="sender">object type</param>
    ''' <param name="e">CellValueChangedEventArgs type</param>
    ''' <remarks>This event handler calls CellValueChanging</remarks>
    ''' <remarks>Changed variables m_Edit, m_LastDataRow. Can replace in BEH?</remarks>
    Private Sub VGrid_CellValueChanging(ByVal sender As Object, ByVal e As DevExpress.XtraVerticalGrid.Events.CellValueChangedEventArgs)

        CellValueChanging()

    End Sub

    '================================================================================
    ' XtraGrid Event Handlers 
    '================================================================================

    Private Sub XtraGridView_ValidateRow(ByVal sender As Object, ByVal e As DevExpress.XtraGrid.Views.Base.ValidateRowEventArgs)

        If m_DoubleClick Then
            Return
        End If

        Dim gridview As GridView

        gridview = CType(sender, GridView)

        ' Only posts the editor value. Column checks run in ValidatingEditor, and the save runs on
        ' RowUpdated.
        gridview.CloseEditor()

    End Sub

    Private Sub XtraGridView_ValidatingEditor(ByVal sender As Object, ByVal e As DevExpress.XtraEditors.Controls.BaseContainerValidateEditorEventArgs)

        ' RiskNr. 1114
        If m_DoubleClick Then
            Return
        End If
        ' RiskNr. 1114

        Dim gridView As GridView

        Dim column As String
        column = ""

        Dim bindingRow As DataRow = Nothing

        ' The previous control-validation result is cleared so that an old failure does not stop
        ' Save. The grid editor result is kept in the local valueArg.
        m_ValueArg = Nothing

        Dim valueArg As ValueUpdatedEventArgs

        ' This handler serves both the vertical grid and the GridView. For the vertical grid the
        ' row being edited is m_LastDataRow.
        If TypeOf sender Is VGridControl Then
            Dim vgridView As VGridControl = CType(sender, VGridControl)

            column = vgridView.FocusedRow.Properties.FieldName
            bindingRow = m_LastDataRow

        Else


            gridView = CType(sender, GridView)

            column = gridView.FocusedColumn.FieldName

            ' With no editor or no edit value, the row update is cancelled and e.Valid keeps its
            ' default.
            If gridView.ActiveEditor Is Nothing OrElse gridView.ActiveEditor.EditValue Is Nothing Then
                gridView.CancelUpdateCurrentRow()
                Return
            ElseIf gridView.FocusedRowHandle < 0 Then
                ' Empty Row
                e.Valid = True
                ' A negative handle is the new-item row or a group row; it is accepted without
                ' column validation.
                e.ErrorText = ""

                Return
            Else
                bindingRow = gridView.GetDataRow(gridView.FocusedRowHandle)
            End If

        End If

        'RiskNr. 4548
        m_ActiveEditValue = e.Value
        ' The value and column are remembered for CheckVirtualColumn, which ValidateActiveEditor
        ' calls during a save.
        m_LastColumnValidated = column

        valueArg = New ValueUpdatedEventArgs(e.Value)
        valueArg.ValidateStatus = True

        ' Column validation runs only on the row being tracked. The table must implement
        ' IXtraGridValidate.
        If (bindingRow IsNot Nothing) AndAlso bindingRow.Equals(m_LastDataRow) Then

            ' RiskNr. 880
            CType(ds.Tables(m_TableName), _
                IXtraGridValidate).XtraGrid_ColumnChange(column, e.Value, m_LastDataRow, valueArg)
            'RiskNr. 2843 flytta if sats upp hit
            If valueArg.ValidateStatus = False Then

                e.Valid = False
                e.ErrorText = valueArg.ErrorText
                CommonValidate.SetRowError(m_LastDataRow, column, valueArg.ErrorText)
            Else

                e.Valid = True
                e.ErrorText = ""

                ' A non-empty value is left for the grid to write.
                If e.Value IsNot Nothing Then
                    If e.Value Is DBNull.Value Then
                    ElseIf Not String.IsNullOrEmpty(e.Value.ToString) Then
                        Return
                    End If
                End If

                ' Nothing, DBNull and empty text are all stored as DBNull, in both the editor
                ' value and the row, so an emptied cell is saved as null rather than "".
                e.Value = DBNull.Value

                If m_LastDataRow.Table.Columns.Contains(column) Then
                    m_LastDataRow.Item(column) = DBNull.Value
                End If

            End If
            ' RiskNr. 880
        End If

    End Sub

    Private Sub XtraGrid_InvalidValueException(ByVal sender As Object, ByVal e As DevExpress.XtraEditors.Controls.InvalidValueExceptionEventArgs)
        ' Shows the ErrorText set in ValidatingEditor.
        e.ExceptionMode = DevExpress.XtraEditors.Controls.ExceptionMode.DisplayError
    End Sub

    Private Sub XtraGrid_InvalidRowException(ByVal sender As Object, ByVal e As DevExpress.XtraGrid.Views.Base.InvalidRowExceptionEventArgs)
        ' The grid shows no row message of its own; errors are shown per cell.
        e.ExceptionMode = DevExpress.XtraEditors.Controls.ExceptionMode.NoAction
    End Sub

    Private Sub XtraGrid_Leave(ByVal sender As Object, ByVal e As System.EventArgs)

        m_Leaving = True
        ' For the vertical grid, which shows one record, leaving the control saves at once unless
        ' SkipValidateRecord is set.
        If m_VGrid IsNot Nothing AndAlso Not m_SkipValidateRecord Then
            'RiskNr. 4452
            Save()
        End If

    End Sub

    Private Sub XtraGrid_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs)
        m_Leaving = False
    End Sub

    Private Sub XtraGridView_RowUpdated(ByVal sender As Object, ByVal e As DevExpress.XtraGrid.Views.Base.RowObjectEventArgs)

        InitSave()

    End Sub

    ''' <summary>
    ''' Occurs when the value of a cell is being changed in a editor.
    ''' </summary>
    ''' <param name="sender">object type</param>
    ''' <param name="e">CellValueChangedEventArgs type</param>
    ''' <remarks>This event handler calls CellValueChanging</remarks>
    ''' <remarks>Changed variables m_Edit, m_LastDataRow. Can replace in BEH?</remarks>
    Private Sub XtraGridView_CellValueChanging(ByVal sender As Object, ByVal e As DevExpress.XtraGrid.Views.Base.CellValueChangedEventArgs)

        CellValueChanging()

    End Sub

    Private Sub XtraGrid_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs)

        Dim i As Int32 = 0
        Dim informationText As String

        ' Any key in the grid ends the double-click state, so validation and saving resume.
        GridDoubleClicked = False

        'RiskNr. 3112
        If XtraGridDeleteButtonDisabled = True Then
            Return
        End If


        'Language Resourcen variablen kan inte användas eftersom XtraGridBand property inte instantieras
        'korrekt i designläge. Den instantieras först då en koll görs direkt i koden. 
        If m_DeleteChildMessage.Length = 0 Then
            informationText = LanguageLib.GetText("AskDeleteChild", DevTypes.ResourcesType.Text)
        Else
            informationText = m_DeleteChildMessage
        End If

        ' The prompt is shown once for the whole selection, and only for the Delete key on an
        ' editable view.
        If m_XGridView.SelectedRowsCount.Equals(0) = False And e.KeyCode = Keys.Delete Then


            ' Disable delete key for readonly gridview
            If m_XGridView.Editable = False Then
                Return
            End If


            If LanguageLib.ShowConfirm(informationText, MessageBoxIcon.Question, _
                                    My.Application.Info.ProductName) = Windows.Forms.DialogResult.Yes Then

                'RiskNr. 4488
                m_KeyDownDelete = True

                ' m_KeyDownDelete keeps bs_PositionChanged and Delete from replacing m_LastDataRow
                ' while the grid moves between rows during this loop. Delete(True, delID) skips
                ' its own prompt and removal and only saves and logs. An exception on one row is
                ' caught, so the remaining rows are still processed.
                Dim aSelected() As Int32

                aSelected = m_XGridView.GetSelectedRows
                ' Selected rows are removed from the last to the first. Deleting an earlier handle
                ' would shift the handles of the rows after it.
                For i = aSelected.Length - 1 To 0 Step -1

                    Try
                        m_LastDataRow = CType(m_XGridView.GetRow(aSelected(i)), DataRowView).Row

                        ' RiskNr. 4403
                        Dim delID As Integer = 0
                        ' col_ID is read before DeleteRow. After the row is deleted, its current
                        ' values can no longer be read in ADO.NET. For an added row, DeleteRow
                        ' detaches it instead.
                        delID = CType(m_LastDataRow("col_ID"), Integer)

                        'RiskNr. 4435
                        m_XGridView.DeleteRow(aSelected(i))

                        'RiskNr. 4517
                        Me.Delete(True, delID) 'Skip DELETE ROW DOESNT TRIGGER DELETING EVENT IF IT IS PROGRAMMED, ONLY RELATION DELETES IT NOT ONE SELECTED IN XTRAGRID

                    Catch ex As Exception
                        ExceptionHandler.ShowMessage(ex)
                    End Try

                Next

                'RiskNr. 4488
                m_KeyDownDelete = False

            End If
        End If

    End Sub

    Private Sub CellValueChanging()

        m_Edit = True

        ' The first edited row is kept until a position change or a save replaces it.
        If m_LastDataRow Is Nothing Then
            m_LastDataRow = GetCurrentRow()
        End If

    End Sub

    Private Sub InitSave()

        ' Saves once per pending update. The flags are cleared even when a save is already running
        ' and this one is skipped.
        If m_UpdatePending Then

            If Not m_SaveInProgress Then
                Save()
            End If

            m_UpdatePending = False
            m_Leaving = False

        End If
    End Sub


    '================================================================================
    ' Local method to test state of things 
    '================================================================================

    Public Function IsDirty() As Boolean

        Return CommonValidate.IsDirty(m_Edit, m_LastDataRow, m_Delete)

    End Function

    ''' <summary>
    ''' ListChanged event handler
    ''' </summary>
    ''' <param name="sender">sender</param>
    ''' <param name="e">listchangedeventargs</param>
    ''' <remarks>Sets m_UpdatePending to true if dirty</remarks>
    Private Sub bs_ListChanged(ByVal sender As Object, ByVal e As System.ComponentModel.ListChangedEventArgs)

        ' Sets a pending update that InitSave or dgv_RowValidated later turns into a save.
        If CommonValidate.IsDirty(m_Edit, m_LastDataRow, m_Delete) Then
            m_UpdatePending = True
        End If

    End Sub

    ''' <summary>
    ''' BindingSource PositionChanged event handler
    ''' </summary>
    ''' <param name="sender">sender</param>
    ''' <param name="e">EventArgs</param>
    ''' <remarks>Sets current datarow if not delete or keydowndelete is True and current events has been trigged (PositionChanged and CurrentItemChanged)</remarks>
    Private Sub bs_PositionChanged(ByVal sender As Object, ByVal e As System.EventArgs)

        ' RiskNr. 1680 Set in some routines
        If Not m_SkipPositionChanged Then

            'Make sure active editor is not null
            m_ValidateActiveEditor = True

            Dim currentRow As DataRow

            ' Row tracking is skipped entirely while SkipPositionChanged is True.
            currentRow = GetCurrentRow()

            ' During a delete, m_LastDataRow keeps pointing at the row being removed, so that Save
            ' updates and logs that row.
            If Not m_Delete And Not m_KeyDownDelete Then
                m_LastDataRow = currentRow
            End If
        End If

    End Sub

    ''
    ''' <summary>
    ''' Lägger till och initierar en ny datarad
    ''' </summary>
    ''' <returns></returns>
    ''' <remarks></remarks>
    Public Function AddNew() As Boolean

        Dim value As Boolean = False

        ' A grid sitting on its new-row placeholder already counts as a new record, so no second
        ' one is added.
        If dgv IsNot Nothing Then
            If dgv.CurrentRow IsNot Nothing AndAlso dgv.CurrentRow.Index = dgv.NewRowIndex Then
                m_NewInProgress = True
            End If
        End If

        If Not m_NewInProgress And Not CommonValidate.HasError(ds) Then

            ' Validation is suspended so the blank row from AddNew raises no errors. The Finally
            ' block turns it back on.
            Try

                'RiskNr. 1206
                CType(ds.Tables(m_TableName), _
                    ITableValidate).SuspendValidation = True
                ' RiskNr. 1206

                bs.AddNew()
                ' m_NewInProgress stays True until a save or a cancel clears it.
                m_NewInProgress = True

                'RiskNr. 1543 Kontrollera  först om dgv finns
                If dgv IsNot Nothing Then
                    dgv.Focus()
                    'RiskNr. 3876 
                ElseIf m_XGrid IsNot Nothing Then
                    'RiskNr. 1543
                    m_XGrid.Focus()
                ElseIf m_VGrid IsNot Nothing Then
                    m_VGrid.Focus()
                End If

                value = True

            Catch ex As Exception
                ExceptionHandler.ShowMessage(ex)
                value = False
            Finally
                If bs.DataMember IsNot Nothing Then
                    CType(ds.Tables(m_TableName), ITableValidate).SuspendValidation = False
                End If
            End Try

        End If


        Return value

    End Function

    ''' <summary>
    ''' Validerar och sparar en ändrad post
    ''' </summary>
    ''' <remarks>
    ''' Denna rutin kontrollerar om tabellen eller raden innehåller ett sparabart ändrat värde 
    ''' samt om tabellen informerar om eventuella fel.
    ''' Om kontrollen indikerar att data ej rapporterats fel skickas ändringen vidare 
    ''' till det underliggande databaslagret 
    ''' </remarks>
    Public Function Save(Optional ByVal ThrowExc As Boolean = False, Optional ByVal forceUpdate As Boolean = False, Optional ByVal pDeleteID As Integer = 0) As Boolean

        ' RiskNr. 333
        Dim ret As Boolean
        ' RiskNr. 333

        ' RiskNr. 3513 Start rutin
        RaiseEvent BeforeInitatesSave() 'RiskNr. 3513 Slut rutin

        ret = False

        'Kontroll för att inte validering inte startar i rekursiv loop
        Static IsValidated As Boolean = False

        Dim currControl As Control = Nothing
        Dim previousControl As Control = Nothing
        Dim last As Boolean = False
        Dim saveStarted As Boolean = False

        Try

            If m_DoNotSave Then Return False


            ' RiskNr. 851
            If m_DoubleClick Then
                Return False
            End If
            ' RiskNr. 851

            ' Fångar inte skrivskyddade grids
            ' Gäller m_XGridView (grid) eller m_VGrid (enstaka post).
            If m_XGridView IsNot Nothing OrElse m_VGrid IsNot Nothing Then

                If m_LastDataRow IsNot Nothing AndAlso m_LastDataRow.RowState <> DataRowState.Deleted Then

                    ' RiskNr. 4038
                    If m_XGridView IsNot Nothing Then
                        ' CloseEditor posts the open editor's value to the row first, so the row
                        ' update and the empty-row check below both see the value just typed.
                        m_XGridView.CloseEditor()
                        ' IsValidated is a Static local, so it keeps its value between calls on
                        ' the same helper. UpdateCurrentRow and UpdateFocusedRecord raise the
                        ' grid's row events, which can call back into Save through RowUpdated,
                        ' ValidateRecord and InitSave. The flag makes that nested call return
                        ' False at once instead of recursing.
                        If IsValidated Then Return False
                        IsValidated = True
                        m_XGridView.UpdateCurrentRow()
                        IsValidated = False
                    Else
                        m_VGrid.CloseEditor()
                        If IsValidated Then Return False
                        IsValidated = True
                        m_VGrid.UpdateFocusedRecord()
                        IsValidated = False
                    End If

                    If ColumnsIsNull() Then
                        CancelEdit(True)
                        Return False
                    End If
                    ' RiskNr. 4038

                End If


            Else
                'RiskNr. 914
                If m_LastDataRow IsNot Nothing AndAlso _
                    m_LastDataRow.RowState <> DataRowState.Deleted Then


                    If m_Controls IsNot Nothing Then

                        For i As Integer = 0 To m_Controls.Count - 1

                            If CType(m_Controls.Item(i), Control).ContainsFocus Then

                                currControl = CType(m_Controls.Item(i), Control)

                                DoValidate(currControl)

                                Exit For
                            End If
                        Next

                        ' RiskNr. 4657
                        If m_ValueArg IsNot Nothing AndAlso m_ValueArg.ValidateStatus = False Then
                            Return False
                        Else
                            bs.EndEdit()
                        End If


                    Else

                        bs.EndEdit()

                    End If
                End If

            End If
            '------------------------------------------------------------------------------------------------------


            last = IsNewRecord()

            If SaveMessageNewRecord.Length > 0 _
                    AndAlso IsNewRecord() Then

                If LanguageLib.ShowConfirm(SaveMessageNewRecord, MessageBoxIcon.Question,
                        My.Application.Info.ProductName) <> Windows.Forms.DialogResult.Yes Then

                    CancelEdit()
                    Return False
                End If
            End If


            ' RiskNr. 773  Lade till tom grid kontroll
            If ((CommonValidate.IsDirty(m_Edit, m_LastDataRow, m_Delete) And
                        Not CommonValidate.HasError(ds)) _
                    Or forceUpdate) Then

                'RiskNr. 1486 Moved from ValidateRecord
                If m_ValueArg IsNot Nothing AndAlso m_ValueArg.ValidateStatus = False Then
                    ' A save runs only when something is dirty and the data set has no errors, or
                    ' when forceUpdate is set. Delete sets forceUpdate so a removal is written
                    ' even when IsDirty does not report it. A failed control validation recorded
                    ' in m_ValueArg still stops the save.
                    Return False
                End If
                ' m_SaveInProgress stays True until the update is done. m_Table_Columnchanging
                ' checks it, so writing col_UserID below does not mark the row as edited again.
                ' InitSave and dgv_RowValidated check it so they do not start a second save.
                m_SaveInProgress = True
                saveStarted = True

                ' Validate if true
                If m_ValidateActiveEditor And Not m_XGridView Is Nothing Then
                    ' Returnerar om aktiv editor ej validerar
                    ret = ValidateActiveEditor()
                    If ret = False Then Return False
                End If


                If m_LastDataRow IsNot Nothing Then
                    ' RiskNr. 3017
                    If m_LastDataRow.RowState = DataRowState.Modified Or m_LastDataRow.RowState = DataRowState.Added Then
                        ' Every modified or added row is stamped with the current user before the
                        ' update. Columns.Item returns Nothing for a missing column name, so
                        ' tables without col_UserID are left as they are.
                        Try
                            ' RiskNr. 637
                            If m_LastDataRow.Table.Columns.Item("col_UserID") IsNot Nothing Then
                                'RiskNr. 2962
                                m_LastDataRow("col_UserID") = User.UserId
                            End If

                        Catch ex As Exception
                            ExceptionHandler.ShowMessage(ex)
                        End Try
                    End If
                End If

                ' The data set must implement ITableUpdate. m_LastDataRow may be Nothing here, and
                ' the call is made either way.
                CType(ds, ITableUpdate).Update(m_LastDataRow)
                'RiskNr.1747

                ' RiskNr. 635
                If m_LastDataRow IsNot Nothing Then

                    ' A live row that still carries errors after the update stops the save. m_Edit
                    ' and m_NewInProgress stay set so the user can correct it. A deleted row with
                    ' errors is rolled back by CancelEdit, which brings the row back.
                    If Not (m_LastDataRow.RowState = DataRowState.Deleted) And
                       Not (m_LastDataRow.RowState = DataRowState.Detached) Then
                        If m_LastDataRow.HasErrors Then
                            'RiskNr. 4249
                            Return False
                        End If
                        'RiskNr. 1746
                    ElseIf m_LastDataRow.RowState = DataRowState.Deleted AndAlso m_LastDataRow.HasErrors Then
                        'RiskNr. 1746 
                        CancelEdit()
                        Return False
                    End If

                End If
                ' RiskNr. 635

                ' RiskNr. 3703 Loggar delete
                If Not pDeleteID = 0 Then

                    ' A non-zero pDeleteID is written to the change log with the table name, user
                    ' and time. Only Delete passes one.
                    Dim insertChange As ChangeLogDataSet = New ChangeLogDataSet
                    insertChange.InsertChangeLogHelp(pDeleteID, m_TableName, User.UserId, DateTime.Now)

                    insertChange.Dispose()

                End If
                'RiskNr. 3703

                m_NewInProgress = False
                m_Edit = False
                m_SaveInProgress = False
                ret = True
                ' RiskNr. 3703 added message
                If m_LastDataRow IsNot Nothing Then
                    If Not m_LastDataRow.HasErrors Then
                        ' SaveFinished is raised only for a row that has no errors after the
                        ' update.
                        RaiseEvent SaveFinished() 'RiskNr. 3703
                    End If

                End If
                ' last was taken before the update because m_NewInProgress is cleared above, and
                ' after that IsNewRecord may no longer report the record as new.
                If last Then
                    RaiseEvent NewRecordAdded()
                End If


                ' Set selected row
                If last And Not m_XGridView Is Nothing Then
                    Dim lastRow As Int32
                    ' The focused handle is read before RefreshData. A handler sets ReturnValue to
                    ' True to have that handle focused again after it reloads the data; for
                    ' example, a new row at handle 7 is focused again after the refresh.
                    lastRow = m_XGridView.FocusedRowHandle
                    Dim refreshArgs As New ValueUpdatedEventArgs(Nothing)
                    refreshArgs.ReturnValue = False
                    RaiseEvent RefreshData(Me, refreshArgs)
                    If refreshArgs.ReturnValue Then
                        m_XGridView.FocusedRowHandle = lastRow
                    End If
                End If

            End If

            ' True if: Only if ThrowExc is true
            ' Error is rethrown wrapped in original exception
            ' False if: Error is show to user in messageextended dialog 
            ' RiskNr. 3892 Lade till hantering av ny typ av error
        Catch ex As RowNotInTableException

            If Not ThrowExc Then

                ExceptionHandler.ShowMessage(ex)

            Else
                ' Only the message is carried into TorriTixException; the caught exception is not
                ' attached to it.
                Throw New TorriTixException(ex.Message)

            End If

        Catch ex As DBConcurrencyException
            'RiskNr. 3882 Flyttade ut annan handtering av exceptions

            If Not ThrowExc Then

                ExceptionHandler.ShowMessage(ex)

            Else

                Throw New TorriTixException(ex.Message)

            End If

        Catch ex As Exception

            ret = False

            If Not ThrowExc Then

                ExceptionHandler.ShowMessage(ex)

            Else

                Throw New TorriTixException(ex.Message)

            End If

        Finally
            If saveStarted Then m_SaveInProgress = False
        End Try

        Return ret

    End Function


    Private Sub DoValidate(ByVal ctrl As Control)

        If TypeOf ctrl Is DateEdit Then
            CType(ctrl, DateEdit).DoValidate()
        ElseIf TypeOf ctrl Is TextEdit Then
            CType(ctrl, TextEdit).DoValidate()
        ElseIf TypeOf ctrl Is LookUpEdit Then
            CType(ctrl, LookUpEdit).DoValidate()
        End If

    End Sub

    ''' <summary>
    ''' Validated the active editor in the current xtragridview.
    ''' </summary>
    ''' <remarks></remarks>
    Private Function ValidateActiveEditor() As Boolean
        If m_ValidateActiveEditor AndAlso m_XGridView IsNot Nothing Then


            ' Returns False only when the grid editor rejects its value. Without a GridView, or
            ' with m_ValidateActiveEditor off, this always returns True.
            If Not m_XGridView.ValidateEditor Then
                Return False
            Else
                ' 2012-02-02 Added new variable to store last valid New editor value For setting lastrow values for virtual columns. Fixed bug in A215.
                'RiskNr. 4549
                If m_ActiveEditValue IsNot Nothing AndAlso m_VirtualColumnMapping IsNot Nothing Then

                    'RiskNr. 4549
                    CheckVirtualColumn(m_LastDataRow, m_ActiveEditValue, m_XGridView.FocusedColumn.FieldName)

                End If

            End If
        End If
        Return True
    End Function

    Private Sub CheckVirtualColumn(ByRef lastRow As DataRow, ByVal activeEditValue As Object, ByVal focusedColumn As String)

        Dim values() As String

        'RiskNr. 4548
        values = m_VirtualColumnMapping.GetValues(focusedColumn)

        ' Only the first value mapped for the column is used; an unmapped column is ignored.
        If values IsNot Nothing AndAlso values.Length > 0 Then
            ' The mapped column is set only when the value was validated for this same column, so
            ' a value from another column is not copied. For example, with the mapping col_A to
            ' col_B, validating col_A with 5 sets col_B to 5 on the row.
            If m_LastColumnValidated = focusedColumn Then
                'RiskNr. 4548
                lastRow.Item(values(0)) = activeEditValue
            End If
        End If

    End Sub

    ''' <summary>
    ''' Removes the current row from the underlying datasource.
    ''' </summary>
    ''' <returns>True if successfull</returns>
    ''' <remarks></remarks>
    Public Function Delete(Optional ByVal skipRemove As Boolean = False, Optional ByVal vDeleteID As Integer = 0) As Boolean


        Dim value As Boolean = False
        Dim doDelete As Boolean
        Dim focusedRow As Int32

        focusedRow = -1
        'RiskNr. 242
        ' Cannot delete if in the middle of a new record
        If m_NewInProgress Then
            ' No delete while a new record is being entered.
            Return False
        End If

        Dim current As DataRow
        ' The method continues when there is a current row or an XtraGrid view.
        current = GetCurrentRow()

        ' Continue unless both the gridview and the current row are nothing
        If Not ((m_XGridView Is Nothing) AndAlso (current Is Nothing)) Then

            If Not skipRemove Then

                ' Guarding us against trying to delete on a non existing row. when you run remove on the XtraGrid
                If m_XGridView IsNot Nothing Then
                    ' A removal from the grid needs a focused data row. Its handle is kept so that
                    ' focus can go back to the same position afterwards.
                    If m_XGridView.FocusedRowHandle < 0 Then
                        Return False
                    Else
                        focusedRow = m_XGridView.FocusedRowHandle
                    End If
                End If
            End If


            ' Remove the row
            Try

                If skipRemove Then
                    doDelete = True
                Else
                    Dim informationText As String

                    'RiskNr. 2161
                    'Language Resourcen variablen kan inte användas eftersom  XtraGridBand property inte instantieras
                    'korrekt i designläge. Den instantieras först då en koll görs direkt i koden. 
                    If m_DeleteMainMessage.Length = 0 Then
                        informationText = LanguageLib.GetText("AskDelete", DevTypes.ResourcesType.Text)
                    Else
                        informationText = m_DeleteMainMessage
                    End If


                    doDelete = LanguageLib.ShowConfirm(informationText, MessageBoxIcon.Question,
                            My.Application.Info.ProductName) = Windows.Forms.DialogResult.Yes

                End If

                ' Askes for affimration on delete
                If doDelete Then

                    m_Delete = True

                    ' On the Delete-key path, m_LastDataRow and the ID were already set by
                    ' XtraGrid_KeyDown.
                    If Not m_KeyDownDelete Then
                        m_LastDataRow = current

                        Try
                            vDeleteID = CType(m_LastDataRow("col_ID"), Integer)
                        Catch ex As Exception
                            ExceptionHandler.ShowMessage(ex)
                        End Try
                    End If

                    If Not skipRemove Then
                        bs.RemoveCurrent()
                    End If

                    ' Editor validation is switched off so that the removed row's editor cannot
                    ' stop the save. bs_PositionChanged switches it back on.
                    m_ValidateActiveEditor = False
                    ' forceUpdate makes the save run even when IsDirty does not report the
                    ' removal. If the save fails, CancelEdit rejects the changes in the data set.
                    If Not Save(, True, vDeleteID) Then
                        CancelEdit()
                        m_SaveInProgress = False
                    End If

                    RaiseEvent DeleteFinished()
                    value = True
                    m_LastDataRow = GetCurrentRow()

                    ' Restore focusedrow handle
                    If focusedRow > -1 Then
                        m_XGridView.FocusedRowHandle = focusedRow
                    End If

                End If

            Catch ex As RowNotInTableException
                ExceptionHandler.ShowMessage(ex)

            Catch ex As Exception
                ExceptionHandler.ShowMessage(ex)
                value = False

            Finally
                ' m_Delete is reset even when the save or the prompt throws.
                m_Delete = False

            End Try

        End If

        Return value

    End Function



    ''' <summary>
    ''' Räknar tillbaka ändringen av raden
    ''' </summary>
    ''' <remarks>
    ''' Denna rutin kräver att endast en post är fokuserad 
    ''' för den datatabell som bindningskällan använder.
    ''' Ingen postvalidering görs i denna rutin.
    ''' </remarks>
    Public Sub CancelEdit(Optional ByVal skipValidate As Boolean = False, Optional ByVal pClearError As Boolean = False)

        ' RejectChanges rolls back every table in the data set, not only the current row,
        ' including rows removed by a failed delete.
        ds.RejectChanges()

        If m_LastDataRow IsNot Nothing Then

            If Not skipValidate Then
                ' Validation runs again on the reverted row and its errors are then cleared, so no
                ' error marks stay after a cancel.
                CType(ds.Tables(m_TableName), ITableValidate).ValidateTable(m_LastDataRow, False)
            End If

            'RiskNr. 581 Rensar bort felmarkering efter cancel
            CommonValidate.ClearError(m_LastDataRow)

            ' bs.CancelEdit runs only when no XtraGrid view is attached.
            If m_XGridView Is Nothing Then
                bs.CancelEdit()
            End If


        End If

        m_Edit = False
        m_NewInProgress = False

    End Sub

    ''' <summary>
    ''' Hämtar den aktuella datarevs som är vald av BindingSource.
    ''' </summary>
    ''' <returns>Den aktuella datarevs som är vald av BindingSource.</returns>
    ''' <remarks>
    ''' Bindningskällan returnerar endera en datarowview eller en dataview 
    ''' beroende var den är kopplad.  Denna rutin returnerar den aktuella datarad
    ''' och tar hand om dessa olika fall.
    ''' </remarks>
    Public Function GetCurrentRow() As DataRow
        Dim value As DataRow = Nothing

        ' Returns Nothing when there is no current item, or when the current item is not a
        ' DataRowView.
        If bs.Current IsNot Nothing Then
            If TypeOf bs.Current Is DataRowView Then
                value = CType(bs.Current, DataRowView).Row
            End If
        End If

        Return value

    End Function
#Region " Properties "
    ''
    Public Property ActiveBindingSource() As BindingSource
        Get
            Return bs
        End Get
        Set(ByVal Value As BindingSource)
            ' Only the reference changes. The ListChanged and PositionChanged handlers stay on the
            ' source given earlier.
            bs = Value
        End Set
    End Property

    ''
    Public Property ActiveDataSet() As DataSet
        Get
            Return ds
        End Get
        Set(ByVal value As DataSet)
            ds = value
        End Set
    End Property

    ''
    Public Property NewInProgress() As Boolean
        Get
            Return m_NewInProgress
        End Get
        Set(ByVal value As Boolean)
            m_NewInProgress = value
        End Set
    End Property

    ''
    Public Function HasError() As Boolean

        Dim value As Boolean = False

        If m_LastDataRow IsNot Nothing Then
            value = m_LastDataRow.HasErrors
        End If

        'RiskNr. 4473 Kollar även på centrala inte i USP_Logon
        If User.SmartCardLogOutInProgress OrElse User.IsAutomaticLoggedOutUser Then
            ' During a logout, errors never block the close.
            value = False
        Else
            value = value Or CommonValidate.HasError(ds)
        End If

        Return value


    End Function

    Public Property SkipValidateRecord() As Boolean
        Get
            Return m_SkipValidateRecord
        End Get
        Set(ByVal value As Boolean)
            m_SkipValidateRecord = value
        End Set
    End Property
    ' RiskNr. 584

    'RiskNr. 4030 Lade till propertys
    Public Property DeleteMainMessage() As String
        Get
            Return m_DeleteMainMessage
        End Get
        Set(ByVal value As String)
            m_DeleteMainMessage = value
        End Set
    End Property

    Public Property DeleteChildMessage() As String
        Get
            Return m_DeleteChildMessage
        End Get
        Set(ByVal value As String)
            m_DeleteChildMessage = value
        End Set
    End Property

    'RiskNr. 2161 Ny property
    Public Property SaveMessageNewRecord() As String
        Get
            Return m_SaveMsg
        End Get
        Set(ByVal value As String)
            m_SaveMsg = value
        End Set
    End Property
    'RiskNr. 2161

    'RiskNr. 1114
    Public Property GridDoubleClicked() As Boolean
        Get
            ' While True, validation and saving are skipped.
            Return m_DoubleClick
        End Get
        Set(ByVal value As Boolean)
            m_DoubleClick = value
        End Set
    End Property
    'RiskNr. 1114

    'RiskNr. 1664
    Public Property SkipAskSave() As Boolean
        Get
            Return m_SkipAskSave
        End Get
        Set(ByVal value As Boolean)
            m_SkipAskSave = value
        End Set
    End Property

    Public Property DoNotSave() As Boolean
        Get
            Return m_DoNotSave
        End Get
        Set(ByVal value As Boolean)
            m_DoNotSave = value
        End Set
    End Property
    'RiskNr. 1664

    'RiskNr 1680
    Public Property SkipPositionChanged() As Boolean
        Get
            Return m_SkipPositionChanged
        End Get
        Set(ByVal value As Boolean)
            ' While True, position changes do not update the tracked row.
            m_SkipPositionChanged = value
        End Set
    End Property
    'RiskNr 1680

#End Region

#Region " Methods "

    Public Sub Close()
        Try
            ' Close disposes everything passed in, including the data set, binding source and
            ' grids, so callers must not use them afterwards. Dispose only detaches the handlers.
            If ds IsNot Nothing Then ds.Dispose()
            If bs IsNot Nothing Then bs.Dispose()
            If dgv IsNot Nothing Then dgv.Dispose()
            If m_Table IsNot Nothing Then m_Table.Dispose()
            If m_XGrid IsNot Nothing Then m_XGrid.Dispose()
            If m_XGridView IsNot Nothing Then m_XGridView.Dispose()
            If m_VGrid IsNot Nothing Then m_VGrid.Dispose()
            If m_LastDataRow IsNot Nothing Then m_LastDataRow = Nothing
            If m_Controls IsNot Nothing Then m_Controls.Clear()

        Catch ex As Exception
            ExceptionHandler.ShowMessage(ex)

        End Try
    End Sub

    ''' <summary>
    ''' Returns the user's choice. The result of Save is not part of the return value.
    ''' </summary>
    Public Function AskSave() As DialogResult

        Dim dr As DialogResult = LanguageLib.ShowConfirm( _
                LanguageLib.GetText("AskSaveChanges", DevTypes.ResourcesType.Text), MessageBoxIcon.Question, _
                My.Application.Info.ProductName)
        If dr = Windows.Forms.DialogResult.Yes Then
            Save()
        End If

        Return dr

    End Function

    ''' <summary>
    ''' Om hela databasen inte ligger i minnet finns det en risk att ändringar i databasen (från andra sessioner) 
    ''' inte kommer att sparas. 
    ''' Denna metod frågar om ändringar ska sparas innan fönstret stängs.
    ''' </summary>
    ''' <returns>Sant om stängningen accepteras. Osant i annat fall.</returns>
    ''' <remarks>
    ''' Denna rutin är avsedd för användning vid stängning av ett fönster.
    ''' EndEdit används för att all data ska kontrolleras för eventuell ändring.
    ''' Fönstret stängs sedan endast om ingen sparning av data skall ske alternativt att sparningen 
    ''' genomförs utan problem.
    ''' </remarks>
    Public Function FormClosing(ByVal e As System.Windows.Forms.FormClosingEventArgs, Optional ByVal pSkipEndEdit As Boolean = False) As Boolean

        Dim value As Boolean = False

        If Not pSkipEndEdit Then
            bs.EndEdit()
        End If

        'RiskNr. 4473 Flyttat logout kontroll till HasError
        If User.SmartCardLogOutInProgress OrElse User.IsAutomaticLoggedOutUser Then
            ' During a smart-card or automatic logout, the data is saved without asking and the
            ' close is always allowed.
            Save()
            e.Cancel = False
            Return True
        End If

        If CommonValidate.IsDirty(m_Edit, m_LastDataRow, m_Delete) Then

            ' RiskNr. 657 Kolla modified innan errors
            If Not m_Edit AndAlso _
                m_LastDataRow IsNot Nothing AndAlso _
                    m_LastDataRow.RowState = DataRowState.Modified AndAlso _
                        Not HasError() Then
                ' A row that is only Modified, with no pending edit and no errors, closes without
                ' asking.
                Return True
            End If

            If m_LastDataRow.RowState = DataRowState.Unchanged And
               m_SkipAskSave And
               Not HasError() Then
                Return True
            End If

            If Not m_SkipAskSave Then

                ' Yes saves inside AskSave and keeps the form open only if errors remain. No
                ' closes without saving, which leaves the changes in the data set. Abort, Retry
                ' and Ignore leave e.Cancel as it was.
                Select Case AskSave()
                    Case Windows.Forms.DialogResult.Yes
                        If HasError() Then
                            e.Cancel = True
                        End If
                    Case Windows.Forms.DialogResult.Cancel
                        e.Cancel = True
                    Case Windows.Forms.DialogResult.No 'Inte spara ändring
                        e.Cancel = False
                    Case Windows.Forms.DialogResult.Abort,
                                            Windows.Forms.DialogResult.Retry,
                                            Windows.Forms.DialogResult.Ignore
                    Case Else
                End Select

            Else

                ' With SkipAskSave the save is done silently, and the form stays open only if
                ' errors remain.
                Save()

                If HasError() Then
                    e.Cancel = True
                End If
            End If
        Else
            ' RiskNr. 657

            ' RiskNr. 308 Lade till errorcontrol ely form close vid ej korrekt data
            e.Cancel = HasError()

        End If

        Return Not e.Cancel

    End Function

#End Region

    '================================================================================
    ' Private events
    '================================================================================

    'RiskNr. 1122
    Private Sub m_Table_Columnchanging(ByVal sender As Object, ByVal e As System.Data.DataColumnChangeEventArgs) Handles m_Table.ColumnChanging

        ' RiskNr. 1122
        If dgv Is Nothing And m_XGrid Is Nothing And m_VGrid Is Nothing Then
            ' RiskNr. 1122

            'RiskNr. 4577
            If Not m_SaveInProgress Then

                ' Edits are picked up here only when no grid is attached, which is when plain
                ' editor controls are used.
                m_LastDataRow = GetCurrentRow()
                m_Edit = True

            End If

        End If

    End Sub
    'RiskNr. 1122

    'RiskNr. 1700 Anpassad rutin
#Region " IDisposable Support "
    Private disposedValue As Boolean = False        ' To detect redundant calls

    ' IDisposable
    Protected Overridable Sub Dispose( _
            ByVal disposing As Boolean)

        ' Only detaches handlers; the bound objects are not disposed here.
        If Not Me.disposedValue Then
            If disposing Then

                If dgv IsNot Nothing Then
                    RemoveHandler dgv.RowValidated, AddressOf dgv_RowValidated
                    RemoveHandler dgv.RowValidating, AddressOf dgv_RowValidating
                    RemoveHandler dgv.Leave, AddressOf dgv_Leave
                    RemoveHandler dgv.CellBeginEdit, AddressOf dgv_CellBeginEdit
                    RemoveHandler dgv.LostFocus, AddressOf dgv_LostFocus
                End If

                If m_Controls IsNot Nothing AndAlso m_Controls.Count > 0 Then

                    Dim ctrl As Control
                    For Each ctrl In m_Controls
                        RemoveHandler ctrl.Validating, AddressOf ControlValidating
                        If TypeOf ctrl Is TextEdit Then
                            RemoveHandler CType(ctrl, TextEdit).InvalidValue, AddressOf ControlInvalidValue
                        ElseIf TypeOf ctrl Is DateEdit Then
                            RemoveHandler CType(ctrl, DateEdit).InvalidValue, AddressOf ControlInvalidValue
                        ElseIf TypeOf ctrl Is LookUpEdit Then
                            RemoveHandler CType(ctrl, LookUpEdit).InvalidValue, AddressOf ControlInvalidValue
                        End If
                    Next
                End If

                If m_XGridView IsNot Nothing Then
                    RemoveHandler m_XGridView.ValidateRow, AddressOf XtraGridView_ValidateRow
                    ' RiskNr. 2842
                    RemoveHandler m_XGridView.ValidatingEditor, AddressOf XtraGridView_ValidatingEditor
                    ' RiskNr. 2842
                    RemoveHandler m_XGridView.RowUpdated, AddressOf XtraGridView_RowUpdated
                    ' RiskNr. 2680
                    'Note: CellValueChanging replaces CellValueChanged. Major changes in DevEx 11!! See XtraGridView Documentation
                    '          CellValueChanged = GridEvent = CellValueChangedEventArgs
                    '          CellValueChanging = BeforeEvent = CellValueChangingEventArgs 
                    '          Examples: ValidatingEditor = BeforeEvent , CellValueChanged = Grid, CellValueChanging = BeforeEvent
                    RemoveHandler m_XGridView.CellValueChanging, AddressOf XtraGridView_CellValueChanging
                    ' RiskNr. 2680
                    RemoveHandler m_XGridView.InvalidValueException, AddressOf XtraGrid_InvalidValueException
                    RemoveHandler m_XGridView.InvalidRowException, AddressOf XtraGrid_InvalidRowException
                    RemoveHandler m_XGridView.KeyDown, AddressOf XtraGrid_KeyDown
                End If

                If m_XGrid IsNot Nothing Then
                    RemoveHandler m_XGrid.Leave, AddressOf XtraGrid_Leave
                    RemoveHandler m_XGrid.LostFocus, AddressOf XtraGrid_LostFocus
                End If


                If m_VGrid IsNot Nothing Then

                    RemoveHandler m_VGrid.ValidateRecord, AddressOf VGrid_ValidateRecord

                    RemoveHandler m_VGrid.ValidatingEditor, AddressOf XtraGridView_ValidatingEditor

                    RemoveHandler m_VGrid.Leave, AddressOf XtraGrid_Leave
                    RemoveHandler m_VGrid.LostFocus, AddressOf XtraGrid_LostFocus
                    RemoveHandler m_VGrid.RowChanged, AddressOf VGrid_RowChanged

                    ' RiskNr. 2680
                    'Note: CellValueChanging replaces CellValueChanged. Major changes in DevEx 11!! See XtraGridView Documentation
                    '          CellValueChanged = GridEvent = CellValueChangedEventArgs
                    '          CellValueChanging = BeforeEvent = CellValueChangingEventArgs 
                    '          Examples: ValidatingEditor = BeforeEvent , CellValueChanged = Grid, CellValueChanging = BeforeEvent
                    RemoveHandler m_VGrid.CellValueChanging, AddressOf VGrid_CellValueChanging
                    ' RiskNr. 2680

                    RemoveHandler m_VGrid.InvalidValueException, AddressOf XtraGrid_InvalidValueException

                End If

                If bs IsNot Nothing Then
                    ' RiskNr. 3422
                    RemoveHandler bs.ListChanged, AddressOf bs_ListChanged
                    RemoveHandler bs.PositionChanged, AddressOf bs_PositionChanged
                    ' RiskNr. 3422
                End If

                ' RiskNr. 3422
                If m_Table IsNot Nothing Then
                    RemoveHandler m_Table.ColumnChanging, AddressOf m_Table_Columnchanging
                End If
                ' RiskNr. 3422

            End If
        End If
        Me.disposedValue = True
    End Sub

    ' This code added by Visual Basic to correctly implement the disposable pattern.
    Public Sub Dispose() Implements IDisposable.Dispose
        ' Do not change this code.  Put cleanup code in Dispose(ByVal disposing As Boolean) above.
        Dispose(True)
        GC.SuppressFinalize(Me)
    End Sub
#End Region
    'RiskNr. 1700

End Class
