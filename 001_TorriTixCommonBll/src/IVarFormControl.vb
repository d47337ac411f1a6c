' Declares the event and property surface of a form controller. Paired before and after events
' cover loading, saving, deleting, printing and opening another form. Properties expose journal
' and form identifiers, title, paper layout and pages. The interface fixes no order in which these
' events are raised, so each implementation decides that order. Name-based lookups and a single
' status message complete the contract.
Imports System
Imports System.ComponentModel
Imports System.Windows.Forms
Imports TorriTix.Common.DevTypes
Imports TorriTix.BaseGui

''' <summary>
''' Handler signature for PageChanged, following the standard sender and event-arguments pattern.
''' </summary>
Public Delegate Sub PageChangedEventHandler(ByVal sender As Object,
                                            ByVal e As PageChangedEventArgs)

Public Interface IVarFormControl

#Region " Events "

#Region " Title, Name "

  Event VarFormTitleChanged As EventHandler
  Event VarFormNameChanged As EventHandler

#End Region

#Region " Load/Setup "

  Event VarFormLoaded()
  ''' <summary>
  ''' Raised before form data loads, giving handlers the key-to-value dictionary for the load and a
  ''' string array parameter.
  ''' </summary>
  Event VarFormDataLoading(ByVal pKeysLoad As Dictionary(Of String, Object),
                           ByVal pFormDepExcludeTable() As String)

  Event VarFormDataLoaded()

  Event UserDataLoading()
  Event UserDataLoaded()

  Event PageChanged As PageChangedEventHandler

#End Region

#Region " Save "

  ''' <summary>
  ''' Paired events around a check for unsaved changes, each with its own argument type.
  ''' </summary>
  Event VarFormCheckingForChanges(ByVal sender As Object, ByVal e As VarFormCheckingForChangesEventArgs)
  Event VarFormCheckedForChanges(ByVal sender As Object, ByVal e As VarFormCheckedForChangesEventArgs)

  Event VarFormSaving()
  Event VarFormSaved()

#End Region

#Region " Delete "

  ''' <summary>
  ''' CancelEventArgs lets a handler request cancellation of the delete through its Cancel flag.
  ''' </summary>
  Event VarFormDeleting(ByVal sender As Object, ByVal e As CancelEventArgs)
  Event VarFormDeleted()

#End Region

#Region " Print "

  Event VarFormPrinting()
  Event VarFormPrinted()

#End Region

#Region " Execute "

  Event ScriptExecuted As EventHandler

#End Region

#Region " Form loaded "

  Event VarFormNewFormLoading(sender As Object, e As VarFormNewFormLoadingEventArgs)
  Event VarFormNewFormLoaded()

#End Region


#End Region

#Region " Properties "

  Property VarFormParameter() As VarFormParameter
  Property JournalId() As Int32
  ReadOnly Property VarFormId() As Int32
  ReadOnly Property JournalAttachmentId() As Int32
  ReadOnly Property VarFormName() As String
  ReadOnly Property VarFormTitle() As String
  Property VarForm() As IVarForm

  ReadOnly Property Landscape() As Boolean
  ReadOnly Property PaperKind() As String
  ReadOnly Property NumberOfPages() As Int32
  Property CurrentPageNumber() As Int32
  ''' <summary>
  ''' Pages are keyed by Int32 values, while NumberOfPages and CurrentPageNumber are exposed
  ''' separately from this dictionary.
  ''' </summary>
  ReadOnly Property Pages() As Dictionary(Of Int32, IVarFormPage)

  ReadOnly Property ProgramFolder() As String

#End Region

#Region " Status "

  ''' <summary>
  ''' Controls and components are looked up by name, and one status message can be read, set or
  ''' removed.
  ''' </summary>
  Function GetControl(ByVal pControlName As String) As Control
  Function GetComponent(ByVal pComponentName As String) As ComponentModel.Component
  Function GetStatusMessage() As String
  Sub SetStatusMessage(ByVal pMessage As String)
  Sub RemoveStatusMessage()

#End Region

End Interface
