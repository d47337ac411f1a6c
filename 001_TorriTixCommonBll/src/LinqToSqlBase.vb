' Base class for LINQ to SQL entities that adds edit snapshots, change detection and per-column
' validation messages. BeginEdit copies the value of each public property that has a setter into a
' hashtable. IsDirty compares mapped columns and foreign-key associations against that copy;
' CancelEdit writes the copy back, while EndEdit discards it. Derived classes add validation
' messages per column through the AddValidationError helpers, and callers read them through
' IDataErrorInfo. HasErrors counts errors only while the object is dirty, so a snapshot or the
' IsDirty setter must be in place for stored messages to block anything.
Imports System.ComponentModel
Imports System.Reflection
Imports System.Data.Linq
Imports System.Data.Linq.Mapping

Public Class LinqToSqlBase
	Implements IDataErrorInfo
	Implements IEditableObject

#Region "Constants"
#Region "Database"
	Private Const c_TableColumnPrefix As String = "col_"
#End Region
#End Region

	'
	' ############################## Private Variables #####################################
	'
	Dim m_OriginalProperties As Hashtable = Nothing
	''' <summary>
	''' True from BeginEdit until CancelEdit or EndEdit; while it is set, further BeginEdit calls
	''' keep the first snapshot instead of overwriting it.
	''' </summary>
	Dim m_IsChanged As Boolean
	''' <summary>
	''' Maps a column name to its message; only the first message added for a column is kept until
	''' it is removed or cleared.
	''' </summary>
	Dim m_ValidationErrorList As New Dictionary(Of String, String)

	''' <summary>
	''' Forces IsDirty to report True whatever the values are; CancelEdit and EndEdit reset it.
	''' </summary>
	Dim m_IsDirty As Boolean
	'
	' ############################## Properties ############################################
	'
	Property IsDirty As Boolean
		Get
			' A forced dirty flag skips the reflection comparison entirely.
			If m_IsDirty Then Return m_IsDirty

			Dim t As Type = Me.GetType()
			Dim properties() As PropertyInfo = t.GetProperties(BindingFlags.Instance Or BindingFlags.Public)

			' Without a BeginEdit snapshot there is nothing to compare, so the object counts as
			' clean.
			If m_OriginalProperties Is Nothing Then
				Return False
			End If

			For i As Integer = 0 To properties.Length - 1
				If Not (properties(i).GetSetMethod Is Nothing) Then
					' Only properties with a ColumnAttribute, or with an AssociationAttribute
					' marked as a foreign key, are compared; other settable properties are in the
					' snapshot but ignored here.
					Dim objColumn As ColumnAttribute = TryCast(Attribute.GetCustomAttribute(properties(i), GetType(ColumnAttribute)), ColumnAttribute)
					Dim AssociationAttr As AssociationAttribute = TryCast(Attribute.GetCustomAttribute(properties(i), GetType(AssociationAttribute)), AssociationAttribute)
					'only dealing with direct columns
					If objColumn IsNot Nothing OrElse (AssociationAttr IsNot Nothing AndAlso AssociationAttr.IsForeignKey) Then
						' Snapshot keys are property names, and BeginEdit stored every property
						' that has a setter, so this lookup finds the value captured at the start
						' of the edit.
						Dim objOriginalValue As Object = m_OriginalProperties.Item(properties(i).Name)

						If objOriginalValue Is Nothing Then
							'
							' Original value was null. Is the current value null?
							'
							If properties(i).GetValue(Me, Nothing) IsNot Nothing Then Return True
						Else
							'
							' Original value was not null. Is the new value null?
							'
							If properties(i).GetValue(Me, Nothing) Is Nothing Then
								If objOriginalValue IsNot Nothing Then Return True
							Else
								'
								' Original value was not null, and neither is the new one
								' Do the values differ?
								'
								If Not properties(i).GetValue(Me, Nothing).Equals(objOriginalValue) Then Return True
							End If
						End If
					End If
				End If
			Next

			' Nothing converts to False for a Boolean, so reaching this line means no compared
			' property changed.
			Return Nothing
		End Get
	Set(value As Boolean)
		m_IsDirty = value
	End Set
	End Property
	''' <summary>
	''' Unlike IsDirty, this check works on any public settable property, mapped or not, and ignores
	''' the forced dirty flag.
	''' </summary>
	ReadOnly Property IsDirty(pPropertyName As String) As Boolean
		Get
			' Nothing converts to False here too, so no snapshot means not dirty.
			If m_OriginalProperties Is Nothing Then Return Nothing

			Dim type As Type = Me.GetType
			Dim pMyPropertyInfo As PropertyInfo = type.GetProperty(pPropertyName, BindingFlags.Instance Or BindingFlags.Public)

			If pMyPropertyInfo Is Nothing Then
				Throw New ArgumentException(String.Format("No public instance property named {0} on type {1}.", pPropertyName, Me.GetType.Name), pPropertyName)
			End If

			' Get original value
			If m_OriginalProperties.ContainsKey(pPropertyName) = False Then
				' With a snapshot present, this is reached for a property without a setter, since
				' BeginEdit stores only settable ones.
				Throw New Exception(String.Format("BeginEdit() has not been called on object, or propery {0} has no set accessor.", pPropertyName))
			End If
			Dim pOriginalValue As Object = m_OriginalProperties.Item(pPropertyName)

			' Get new value
			Dim pCurrentValue As Object = pMyPropertyInfo.GetValue(Me, BindingFlags.Instance Or BindingFlags.GetProperty, Nothing, Nothing, Nothing)

			' Compare
			If pCurrentValue Is Nothing AndAlso pOriginalValue Is Nothing Then
				Return False
			ElseIf pCurrentValue Is Nothing AndAlso pOriginalValue IsNot Nothing Then
				' New value reset to Nothing so is always dirty
				Return True
			ElseIf pCurrentValue IsNot Nothing AndAlso pOriginalValue Is Nothing Then
				' Original value was nothing, so now is always dirty
				Return True
			ElseIf pCurrentValue.GetType IsNot pOriginalValue.GetType Then
				' Type changed
				Return True
			Else
				' Both values are non-null and of the same type, e.g. Integer 5 against Integer 5
				' gives False; Integer 5 against Long 5 was already reported dirty by the type
				' check above.
				Return Not pCurrentValue.Equals(pOriginalValue)
			End If
		End Get
	End Property

	'
	' ############################## Functions #############################################
	'

#Region "Validation"
	''' <summary>
	''' Each listed column gets this message unless it already has one, so an earlier message wins:
	''' adding "A" and then "B" for the same column leaves "A".
	''' </summary>
	Protected Sub AddValidationError(pErrorMessage As String, ParamArray pColumnNames As String())
		For Each pColumnName As String In pColumnNames
			If Not m_ValidationErrorList.ContainsKey(pColumnName) Then
				m_ValidationErrorList.Add(pColumnName, pErrorMessage)
			End If
		Next
	End Sub

	''' <summary>
	''' Same rule as the overload above, but the text is looked up through GetErrorResText with the
	''' given key.
	''' </summary>
	Protected Sub AddValidationError(pErrorResKey As Integer, ParamArray pColumnNames As String())
		For Each pColumnName As String In pColumnNames
			If Not m_ValidationErrorList.ContainsKey(pColumnName) Then
				m_ValidationErrorList.Add(pColumnName, GetErrorResText(pErrorResKey))
			End If
		Next
	End Sub

	''' <summary>
	''' Columns without an entry are skipped, so removing a column twice does no harm.
	''' </summary>
	Protected Sub RemoveValidationError(ParamArray pColumnNames As String())
		For Each pColumnName As String In pColumnNames
			If m_ValidationErrorList.ContainsKey(pColumnName) Then
				m_ValidationErrorList.Remove(pColumnName)
			End If
		Next
	End Sub

	Protected Sub ClearAllErrors()
		m_ValidationErrorList.Clear()
	End Sub

	''' <summary>
	''' An object that is not dirty reports no errors even when messages are stored, so unchanged
	''' records pass.
	''' </summary>
	Public Overridable ReadOnly Property HasErrors() As Boolean
		Get
			If IsDirty = False Then Return False
			Return m_ValidationErrorList.Count > 0
		End Get
	End Property

	Public Sub AddRequiredField(pFieldName As String)
		AddValidationError(ErrorsResKeys.RequiredValue, pFieldName)
	End Sub

	Public Sub AddNumericFieldValidationError(pFieldName As String)
		AddValidationError(ErrorsResKeys.RequiredValue, pFieldName)
	End Sub

	Public Sub AddMaxLengthValidationError(pFieldName As String, pMaxLength As Integer,
														ByVal pUserFriendlyFieldName As String)
		AddValidationError(String.Format(GetErrorResText(ErrorsResKeys.ValueTooLongWithFieldNameAndMaxLengthParameters),
												 pUserFriendlyFieldName, pMaxLength), pFieldName)
	End Sub

	Public Sub AddMaxLengthValidationError(pFieldName As String, pMaxLength As Integer)
		AddValidationError(String.Format(GetErrorResText(ErrorsResKeys.ValueTooLongWithMaxLengthParameter),
										 pMaxLength), pFieldName)
	End Sub

	Public Sub AddMaxLengthValidationError(pFieldName As String)
		AddValidationError(GetErrorResText(ErrorsResKeys.ValueTooLong), pFieldName)
	End Sub

	''' <summary>
	''' Goes through HasErrors, so nothing is thrown for a clean object; the exception carries the
	''' combined Error text.
	''' </summary>
	Protected Sub ThrowExceptionOnValidationError()
		If HasErrors() Then
			Throw New ValidationException(Me.Error)
		End If
	End Sub
#End Region

#Region "Save"
	''' <summary>
	''' The save hooks do nothing here; derived entities override the ones they need.
	''' </summary>
	Public Overridable Sub OnSaving(changeAction As ChangeAction)
		'implement in subclasses
	End Sub

	Public Overridable Sub ContextOnSubmit(ByRef pContext As DataContext, changeAction As ChangeAction)
		'implement in subclasses
	End Sub

	Public Overridable Sub OnSaved()
		'implement in subclasses
	End Sub

	Public Overridable Sub ContextSubmitted(ByRef pContext As DataContext, changeAction As ChangeAction)
		'implement in subclasses
	End Sub
#End Region
	'
	' ############################## IDataErrorInfo ########################################
	'
#Region "IDataErrorInfo"
	ReadOnly Property [Error]() As String Implements IDataErrorInfo.[Error]
		Get
			' Returns Nothing rather than an empty string when no column has an error.
			If m_ValidationErrorList.Count > 0 Then
				Dim sErrorMessage As String = String.Empty
				For Each kvp As KeyValuePair(Of String, String) In m_ValidationErrorList
					' The Contains test runs on the text built so far: two columns holding the
					' same message add it once, and a message that appears inside an earlier one
					' is dropped as well.
					If Not String.IsNullOrEmpty(kvp.Value) AndAlso Not sErrorMessage.Contains(kvp.Value) Then _
												sErrorMessage &= kvp.Value & vbNewLine
				Next
				Return sErrorMessage
			Else
				Return Nothing
			End If
		End Get
	End Property

	''' <summary>
	''' Overridable so that derived classes can recompute a column's error before it is read.
	''' </summary>
	Public Overridable ReadOnly Property Item(pColumnName As String) As String _
						Implements IDataErrorInfo.Item
		Get
			If m_ValidationErrorList.ContainsKey(pColumnName) Then
				Return m_ValidationErrorList.Item(pColumnName)
			Else
				Return Nothing
			End If
		End Get
	End Property
#End Region

	'
	' ############################## IEditableObject #######################################
	'
#Region "IEditableObject"
	Public Sub BeginEdit() Implements IEditableObject.BeginEdit
		'
		' Copy all publish gettable properties and their values into the hashtable
		'
		If m_IsChanged Then Exit Sub

		' Set before the snapshot is taken, so repeated BeginEdit calls keep the values captured
		' at the start of the edit.
		m_IsChanged = True

		Dim t As Type = Me.GetType()
		Dim properties() As PropertyInfo = t.GetProperties(BindingFlags.Instance Or BindingFlags.Public)

		m_OriginalProperties = New Hashtable(properties.Length - 1)

		For i As Integer = 0 To properties.Length - 1
			If Not (properties(i).GetSetMethod Is Nothing) Then
				Dim objOriginalValue As Object = properties(i).GetValue(Me, Nothing)
				m_OriginalProperties.Add(properties(i).Name, objOriginalValue)
			End If
		Next
	End Sub

	''' <summary>
	''' Restores the snapshot, then drops all validation messages and ends the edit; without a
	''' pending edit it does nothing.
	''' </summary>
	Public Sub CancelEdit() Implements IEditableObject.CancelEdit
		If Not m_IsChanged Then Exit Sub

		If m_OriginalProperties Is Nothing Then Exit Sub

		Dim t As Type = Me.GetType()
		Dim properties() As PropertyInfo = t.GetProperties(BindingFlags.Instance Or BindingFlags.Public)

		For i As Integer = 0 To properties.Length - 1
			' Only properties with a public setter are restored, and associations that are not
			' foreign keys are skipped.
			If properties(i).CanWrite Then
				If Not (properties(i).GetSetMethod Is Nothing) Then
					Dim AssociationAttr As AssociationAttribute = TryCast(Attribute.GetCustomAttribute(properties(i), GetType(AssociationAttribute)), AssociationAttribute)
					'only deal with direct properties, not associations
					If AssociationAttr Is Nothing OrElse AssociationAttr.IsForeignKey Then
						' Get original value
						Dim objOriginalValue As Object = m_OriginalProperties.Item(properties(i).Name)
						' If a setter fails with TargetInvocationException, that property keeps
						' its current value and restoring continues with the next one.
						Try
							properties(i).SetValue(Me, objOriginalValue, Nothing)
						Catch ex As System.Reflection.TargetInvocationException
							'Occurs on entities with recursive FK's (Hierarchy)
						End Try
					End If
				End If
			End If
		Next

		' Errors from the discarded edit are dropped along with it.
		ClearAllErrors()
		m_OriginalProperties = Nothing

		m_IsChanged = False
		m_IsDirty = False
	End Sub

	''' <summary>
	''' Accepts the edit by discarding the snapshot. Validation messages are kept, but HasErrors
	''' then reports False unless the IsDirty setter is used, because IsDirty has nothing to
	''' compare.
	''' </summary>
	Public Sub EndEdit() Implements IEditableObject.EndEdit
		If Not m_IsChanged Then Exit Sub

		m_OriginalProperties = Nothing

		m_IsChanged = False
		m_IsDirty = False
	End Sub
#End Region

End Class
