' Abstract entity base that re-runs a property's validation rules, supplied by the derived class's
' RunValidationRules, each time that property's error is read. Both IDataErrorInfo and the
' DevExpress error provider interface therefore see freshly computed messages.
Option Strict On
Imports System.Reflection

Public MustInherit Class LinqToSqlBaseSupportsDxErrorProvider
	Inherits LinqToSqlBase
	Implements DevExpress.XtraEditors.DXErrorProvider.IDXDataErrorInfo
	Implements ILinqToSqlValidate

	''' <summary>
	''' Removing the old message first matters, because AddValidationError keeps any existing
	''' message and would otherwise ignore the new one.
	''' </summary>
	Public Sub Validate(pPropertyToValidate As String)
		RemoveValidationError(pPropertyToValidate)

		RunValidationRules(pPropertyToValidate)
	End Sub

	Protected MustOverride Sub RunValidationRules(pPropertyToValidate As String)

	''' <summary>
	''' Every read validates that property again before returning the stored message.
	''' </summary>
	Public Default Overrides ReadOnly Property Item(pPropertyName As String) As String
		Get
			Validate(pPropertyName)
			Return MyBase.Item(pPropertyName)
		End Get
	End Property

	Public Sub GetError(info As DevExpress.XtraEditors.DXErrorProvider.ErrorInfo) Implements DevExpress.XtraEditors.DXErrorProvider.IDXDataErrorInfo.GetError
		info.ErrorText = Me.Error
	End Sub

	Public Sub GetPropertyError(propertyName As String, info As DevExpress.XtraEditors.DXErrorProvider.ErrorInfo) Implements DevExpress.XtraEditors.DXErrorProvider.IDXDataErrorInfo.GetPropertyError
		info.ErrorText = Me.Item(propertyName)
	End Sub

	''' <summary>
	''' Clears all errors, then validates every public instance property by name, including
	''' properties that have no rules.
	''' </summary>
	Public Sub Validate() Implements ILinqToSqlValidate.Validate
		'
		' Get properties on that entity
		'

		Me.ClearAllErrors()

		Dim objectType = Me.GetType

		Dim properties() As PropertyInfo = objectType.GetProperties(BindingFlags.Instance Or BindingFlags.Public)
		If properties IsNot Nothing Then
			'
			' Validate every single property of the current entitiy.
			'
			For Each p As PropertyInfo In properties
				Me.Validate(p.Name)
			Next
		End If
	End Sub

End Class
