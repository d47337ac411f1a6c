Namespace Global.TorriTix.BaseGui

    ''' <summary>
    ''' Script values handed to a variable form when it is opened.
    ''' </summary>
    Public Class VarFormScriptParameter
        Inherits Dictionary(Of String, Object)
    End Class

    ''' <summary>
    ''' One page of a variable form.
    ''' </summary>
    Public Interface IVarFormPage
        ''' <summary>
        ''' The position of this page within its form.
        ''' </summary>
        ReadOnly Property PageIndex() As Integer
    End Interface

    ''' <summary>
    ''' The index is set once in the constructor and has no setter, so every handler of one event
    ''' reads the same value.
    ''' </summary>
    Public Class PageChangedEventArgs
        Inherits EventArgs

        Private m_PageIndex As Integer

        Public Sub New(ByVal pPageIndex As Integer)
            m_PageIndex = pPageIndex
        End Sub

        Public ReadOnly Property PageIndex() As Integer
            Get
                Return m_PageIndex
            End Get
        End Property
    End Class

    ''' <summary>
    ''' A handler sets HasChanges when it finds unsaved changes.
    ''' </summary>
    Public Class VarFormCheckingForChangesEventArgs
        Inherits EventArgs

        ''' <summary>
        ''' Defaults to False, so if no handler sets it the raiser reads that there are no changes.
        ''' </summary>
        Public Property HasChanges() As Boolean
    End Class

    ''' <summary>
    ''' Holds the result of a check, fixed at construction. In VarFormCheckingForChangesEventArgs,
    ''' by contrast, handlers write the flag.
    ''' </summary>
    Public Class VarFormCheckedForChangesEventArgs
        Inherits EventArgs

        Private m_HasChanges As Boolean

        Public Sub New(ByVal pHasChanges As Boolean)
            m_HasChanges = pHasChanges
        End Sub

        Public ReadOnly Property HasChanges() As Boolean
            Get
                Return m_HasChanges
            End Get
        End Property
    End Class

    ''' <summary>
    ''' These empty subclasses only give each step its own type; a handler sets the inherited Cancel
    ''' to True to ask the raiser to skip the step.
    ''' </summary>
    Public Class VarFormNewFormLoadingEventArgs
        Inherits CancelEventArgs
    End Class

    Public Class VarFormDataLoadingEventArgs
        Inherits CancelEventArgs
    End Class

    Public Class VarFormDeletingEventArgs
        Inherits CancelEventArgs
    End Class

    Public Class VarFormPrintingEventArgs
        Inherits CancelEventArgs
    End Class

    Public Class VarFormSavingEventArgs
        Inherits CancelEventArgs
    End Class

    ''' <summary>
    ''' Cancel starts False, so the step goes ahead unless a handler sets it.
    ''' </summary>
    Public Class UserDataLoadingEventArgs
        Inherits CancelEventArgs
    End Class

End Namespace
