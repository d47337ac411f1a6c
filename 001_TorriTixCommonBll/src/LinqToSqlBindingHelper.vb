' Connects a form, a BindingSource, a LINQ to SQL DataContext and an optional DevExpress GridView
' so that edits are validated and submitted, and deletes are confirmed and submitted. Grid row
' validation and Save both validate the binding source's current entity through ILinqToSqlValidate
' and stop on LinqToSqlBase.HasErrors; a committed row edit triggers Save. Deletes remove entities
' from the binding source or the grid and submit at once. When the database refuses, the pending
' deletes are taken back. When a form is supplied, closing it runs Save first, and Escape cancels
' the current edit.
Imports DevExpress.XtraGrid.Views.Base
Imports DevExpress.XtraGrid.Views.Grid
Imports System.Windows.Forms
Imports DevExpress.XtraEditors.Controls
Imports System.Data.SqlClient
Imports System.Data.Linq

Public Class LinqToSqlBindingHelper
	''' <summary>
	''' Declared WithEvents, so the Handles clauses below follow whatever form and grid are
	''' assigned; the second constructor leaves the form unset, so the form handlers never run in
	''' that case.
	''' </summary>
	Private WithEvents m_Form As Form
	Private WithEvents m_BindingSource As BindingSource
	Private WithEvents m_DataContext As DataContext
	Private WithEvents m_GridView As GridView

	Public Event SaveFinished()
	''' <summary>
	''' When True, Save skips validation and submitting but still raises SaveFinished and returns
	''' True.
	''' </summary>
	Dim m_IgnoreSave As Boolean

	Dim m_DeleteInGridAllowed As Boolean = True
	''' <summary>
	''' Chooses between removing BindingSource.Current and deleting the grid's selected rows.
	''' </summary>
	Dim m_DeleteFromBindingSourceInsteadOfGridView As Boolean

	Dim m_ShowMessageBoxOnGridViewInvalidRowException As Boolean = True

	''' <summary>
	''' Called with each entity that is about to be deleted, before it leaves the binding source or
	''' the grid.
	''' </summary>
	Dim m_RemoveEntityOnDeleteCallback As Action(Of LinqToSqlBase)

	Public Property IgnoreSave() As Boolean
		Get
			Return m_IgnoreSave
		End Get
		Set(ByVal value As Boolean)
			m_IgnoreSave = value
		End Set
	End Property

	Public Property DeleteInGridAllowed() As Boolean
		Get
			Return m_DeleteInGridAllowed
		End Get
		Set(ByVal value As Boolean)
			m_DeleteInGridAllowed = value
		End Set
	End Property
	Public Property DeleteFromBindingSourceInsteadOfGridView() As Boolean
		Get
			Return m_DeleteFromBindingSourceInsteadOfGridView
		End Get
		Set(ByVal value As Boolean)
			m_DeleteFromBindingSourceInsteadOfGridView = value
		End Set
	End Property

	''' <summary>
	''' Whether or not a message box should pop up when a grid row looses focus and has a validation error.
	''' </summary>
	<System.ComponentModel.Category("Misc")>
	<System.ComponentModel.DefaultValue(GetType([Boolean]), "True")>
	<System.ComponentModel.Description("Whether or not a message box should pop up when a grid row looses focus and has a validation error.")>
	<System.ComponentModel.Browsable(True)>
	Public Property ShowMessageBoxOnGridViewInvalidRowException() As Boolean
		Get
			Return m_ShowMessageBoxOnGridViewInvalidRowException
		End Get
		Set(ByVal value As Boolean)
			m_ShowMessageBoxOnGridViewInvalidRowException = value
		End Set
	End Property

	Public Property Context As DataContext
		Get
			Return m_DataContext
		End Get
		Set(value As DataContext)
			m_DataContext = value
		End Set
	End Property

	Public WriteOnly Property RemoveEntityOnDeleteCallback As Action(Of LinqToSqlBase)
		Set(value As Action(Of LinqToSqlBase))
			m_RemoveEntityOnDeleteCallback = value
		End Set
	End Property

	Public Sub New(ByVal pForm As Form, ByVal pBindingSource As BindingSource, ByVal pDataContext As DataContext,
								 ByVal pGridView As GridView, Optional pDeleteInGridAllowed As Boolean = True,
								 Optional ByVal pDeleteFromBidingSourceInsteadOfGridView As Boolean = False,
								 Optional pRemoveEntityOnDeleteCallback As Action(Of LinqToSqlBase) = Nothing)
		m_Form = pForm
		m_BindingSource = pBindingSource
		m_DataContext = pDataContext
		m_GridView = pGridView

		m_DeleteInGridAllowed = pDeleteInGridAllowed
		m_DeleteFromBindingSourceInsteadOfGridView = pDeleteFromBidingSourceInsteadOfGridView
		m_RemoveEntityOnDeleteCallback = pRemoveEntityOnDeleteCallback

		' Focus cannot leave a control whose validation fails.
		m_Form.AutoValidate = Windows.Forms.AutoValidate.EnablePreventFocusChange

		' Without a grid, KeyPreview lets the form's KeyDown handler see Escape before the focused
		' control does.
		If m_GridView Is Nothing Then
			pForm.KeyPreview = True
		End If
	End Sub

	Public Sub New(ByVal pBindingSource As BindingSource, ByVal pDataContext As DataContext,
								 ByVal pGridView As GridView, Optional pDeleteInGridAllowed As Boolean = True,
								 Optional ByVal pDeleteFromBidingSourceInsteadOfGridView As Boolean = False,
								 Optional pRemoveEntityOnDeleteCallback As Action(Of LinqToSqlBase) = Nothing)
		m_BindingSource = pBindingSource
		m_DataContext = pDataContext
		m_GridView = pGridView

		m_DeleteInGridAllowed = pDeleteInGridAllowed
		m_DeleteFromBindingSourceInsteadOfGridView = pDeleteFromBidingSourceInsteadOfGridView
		m_RemoveEntityOnDeleteCallback = pRemoveEntityOnDeleteCallback
	End Sub

	''' <summary>
	''' Both branches set NoAction, so the grid itself shows nothing; the property only decides
	''' whether this helper shows its own message.
	''' </summary>
	Private Sub GridView_InvalidRowException(sender As Object, e As InvalidRowExceptionEventArgs) Handles m_GridView.InvalidRowException
		If m_ShowMessageBoxOnGridViewInvalidRowException Then
			e.ExceptionMode = ExceptionMode.NoAction
			ShowMsg(e.ErrorText & vbNewLine & GetStringsResText(StringsResKeys.CorrectChangesOrCancelWithEscape),
							AppName, MessageBoxIcon.Error)
		Else
			'Do not show an error message. Just mark the error.
			e.ExceptionMode = ExceptionMode.NoAction
		End If
	End Sub

	Private Sub GridView_ValidateRow(sender As Object, e As ValidateRowEventArgs) Handles m_GridView.ValidateRow
		' The binding source's current item is taken to be the row being validated.
		Dim pCurrent As Object = m_BindingSource.Current

		If pCurrent Is Nothing Then Return

		Dim pLinqToSqlValidate As ILinqToSqlValidate = TryCast(pCurrent, ILinqToSqlValidate)
		pLinqToSqlValidate.Validate()

		Dim pObj As LinqToSqlBase = CType(pCurrent, LinqToSqlBase)
		' HasErrors is False for an unchanged entity, so only edited rows can be rejected; setting
		' e.Valid to False stops the grid from committing the row.
		If pObj.HasErrors Then
			If m_Form IsNot Nothing Then
				m_Form.Focus()
			End If
			e.ErrorText = pObj.Error
			e.Valid = False
		End If
	End Sub

	Private Sub GridView_KeyDown(sender As Object, e As KeyEventArgs) Handles m_GridView.KeyDown
		If e.KeyCode = Keys.Delete AndAlso DeleteInGridAllowed Then
			If ShowConfirm(GetStringsResText(StringsResKeys.AskDelete), MessageBoxIcon.Question, AppName) = Windows.Forms.DialogResult.Yes Then
				' Binding-source mode removes only the current item, while grid mode deletes every
				' selected row.
				If DeleteFromBindingSourceInsteadOfGridView Then
					If m_RemoveEntityOnDeleteCallback IsNot Nothing Then
						m_RemoveEntityOnDeleteCallback(CType(m_BindingSource.Current, LinqToSqlBase))
					End If
					m_BindingSource.EndEdit()
					m_BindingSource.RemoveCurrent()
				Else
					Dim pGridView As GridView = CType(sender, GridView)
					If m_RemoveEntityOnDeleteCallback IsNot Nothing Then
						For Each pRowHandle As Integer In pGridView.GetSelectedRows
							Dim pItem As LinqToSqlBase = CType(pGridView.GetRow(pRowHandle), LinqToSqlBase)
							m_RemoveEntityOnDeleteCallback(pItem)
						Next
					End If

					' Only the current entity is marked with DeleteOnSubmit, and only when the
					' context holds an original state for it.
					If m_BindingSource.Current IsNot Nothing AndAlso m_DataContext.GetTable(m_BindingSource.Current.GetType).GetOriginalEntityState(m_BindingSource.Current) IsNot Nothing Then
						m_DataContext.GetTable(m_BindingSource.Current.GetType).DeleteOnSubmit(m_BindingSource.Current)
					End If
					pGridView.DeleteSelectedRows()
				End If
				' Deletes are submitted right away, and SaveFinished is raised only if the submit
				' succeeds; a SqlException is reported as a related-records conflict.
				Try
					m_DataContext.SubmitChanges()
					RaiseEvent SaveFinished()
				Catch ex As System.Data.SqlClient.SqlException
					ShowMsg(GetErrorResText(ErrorsResKeys.CannotDeleteBecauseOfRelatedRecords), AppName, MessageBoxIcon.Error)
					TakeBackFailedDelete()
				End Try
			End If
		End If
	End Sub

	''' <summary>
	''' Each committed grid row edit is saved at once; the Boolean result is not used.
	''' </summary>
	Private Sub GridView_RowUpdated(sender As Object, e As RowObjectEventArgs) Handles m_GridView.RowUpdated
		Save()
	End Sub

	''' <summary>
	''' Returns True only when the user confirms and the submit succeeds. No current item, a
	''' declined prompt or a SqlException give False, and any other exception propagates.
	''' </summary>
	Public Function Delete() As Boolean
		If m_BindingSource.Current IsNot Nothing Then
			If ShowConfirm(GetStringsResText(StringsResKeys.AskDelete), MessageBoxIcon.Question, AppName) = Windows.Forms.DialogResult.Yes Then
				' Commits pending field edits before the item is removed.
				m_BindingSource.EndEdit()

				' Remove the object from the binding source
				m_BindingSource.RemoveCurrent()

				Try
					m_DataContext.SubmitChanges()
					Return True
				Catch ex As System.Data.SqlClient.SqlException
					ShowMsg(GetErrorResText(ErrorsResKeys.CannotDeleteBecauseOfRelatedRecords), AppName, MessageBoxIcon.Error)
					TakeBackFailedDelete()
				End Try
			End If
		End If

		Return False
	End Function

	''' <summary>
	''' The deletes that the database refused are taken back, so later saves submit only the
	''' other edits.
	''' </summary>
	Private Sub TakeBackFailedDelete()
		' GetChangeSet lists every pending delete, so deletes queued elsewhere are taken back too,
		' not just the one that was attempted.
		For Each pDeleted As Object In m_DataContext.GetChangeSet().Deletes
			m_DataContext.GetTable(pDeleted.GetType).InsertOnSubmit(pDeleted)
		Next
	End Sub

	''' <summary>
	''' For use with a bindingsource. Put it as the handler for deleting
	''' </summary>
	Public Sub DeleteWithBindindgsource(sender As Object)
		' Same flow as the grid's Delete key, except that DeleteInGridAllowed is not checked,
		' DeleteOnSubmit is not called, SaveFinished is not raised, and in grid mode sender must
		' be the GridView.
		If ShowConfirm(GetStringsResText(StringsResKeys.AskDelete), MessageBoxIcon.Question, AppName) = Windows.Forms.DialogResult.Yes Then
			If DeleteFromBindingSourceInsteadOfGridView Then
				If m_RemoveEntityOnDeleteCallback IsNot Nothing Then
					m_RemoveEntityOnDeleteCallback(CType(m_BindingSource.Current, LinqToSqlBase))
				End If
				m_BindingSource.EndEdit()
				m_BindingSource.RemoveCurrent()
			Else
				Dim pGridView As GridView = CType(sender, GridView)

				If m_RemoveEntityOnDeleteCallback IsNot Nothing Then
					For Each pRowHandle As Integer In pGridView.GetSelectedRows
						Dim pItem As LinqToSqlBase = CType(pGridView.GetRow(pRowHandle), LinqToSqlBase)
						m_RemoveEntityOnDeleteCallback(pItem)
					Next
				End If

				pGridView.DeleteSelectedRows()
			End If
			Try
				m_DataContext.SubmitChanges()
			Catch ex As System.Data.SqlClient.SqlException
				ShowMsg(GetErrorResText(ErrorsResKeys.CannotDeleteBecauseOfRelatedRecords), AppName, MessageBoxIcon.Error)
				TakeBackFailedDelete()
			End Try
		End If
	End Sub

	Public Sub AddNew()
		' The new row is added only after the current one has validated and saved.
		If Save() Then m_BindingSource.AddNew()
	End Sub

	''' <summary>
	''' Returns False when the current entity has errors or committing throws. Otherwise it raises
	''' SaveFinished and returns True, including when there is no current item.
	''' </summary>
	Public Function Save() As Boolean
		If Not IgnoreSave Then
			If m_Form IsNot Nothing Then
				' Validates the form's active control first, so a value still being edited there
				' is checked before the entity is.
				m_Form.Validate()
			End If

			Dim pCurrentBindingItem As Object = m_BindingSource.Current
			If pCurrentBindingItem IsNot Nothing Then

				Dim pLinqToSqlValidate As ILinqToSqlValidate = TryCast(pCurrentBindingItem, ILinqToSqlValidate)
				pLinqToSqlValidate.Validate()

				Dim pLinqToSqlBase As LinqToSqlBase = CType(pCurrentBindingItem, LinqToSqlBase)
				If pLinqToSqlBase.HasErrors Then
					Return False
				Else
					Try
						' With a grid, the edit is always committed and submitted; without one, an
						' unchanged entity has its edit cancelled instead, so nothing is submitted
						' for it.
						If m_GridView IsNot Nothing OrElse pLinqToSqlBase.IsDirty Then
							m_BindingSource.EndEdit()
							m_DataContext.SubmitChanges()
						Else
							m_BindingSource.CancelEdit()
						End If
					Catch ex As Exception
						' Any exception from committing or submitting is shown to the user and
						' treated as a failed save.
						ShowMsg(ex.Message, AppName, MessageBoxIcon.Error)
						Return False
					End Try
				End If
			End If
		End If

		RaiseEvent SaveFinished()

		Return True
	End Function

	''' <summary>
	''' A failed save asks whether to close anyway: Yes cancels the current edit and lets the form
	''' close, No keeps the form open.
	''' </summary>
	Private Sub m_Form_FormClosing(sender As Object, e As FormClosingEventArgs) Handles m_Form.FormClosing
		' Save value
		If Not Save() Then
			If ShowConfirm(GetStringsResText(StringsResKeys.CannotSaveRecordConfirmCloseFormAnyway),
										 MessageBoxIcon.Warning, AppName) = Windows.Forms.DialogResult.Yes Then
				m_BindingSource.CancelEdit()
				e.Cancel = False
			Else
				e.Cancel = True
			End If
		End If
	End Sub

	Private Sub m_Form_KeyDown(sender As Object, e As KeyEventArgs) Handles m_Form.KeyDown
		If e.KeyCode = Keys.Escape Then
			' Escape drops the current item's pending edit through the binding source.
			m_BindingSource.CancelEdit()
		End If
	End Sub

End Class
