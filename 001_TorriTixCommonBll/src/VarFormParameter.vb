''' <summary>
''' Passes a script parameter object and several ids and flags to a form identified by VarFormId. It
''' implements IDisposable only to drop its reference to the script parameter. The constructor fills
''' all six fields, and the properties allow later changes. Dispose follows the usual two-method
''' pattern: the public Dispose calls the protected overload with True and then suppresses
''' finalization.
''' </summary>
Public Class VarFormParameter
    Implements IDisposable

#Region " IDisposable Support "

    Private disposedValue As Boolean = False        ' To detect redundant calls

    ' IDisposable
    Protected Overridable Sub Dispose(ByVal disposing As Boolean)
        If Not Me.disposedValue Then
            ' After this VarFormScriptParameter returns Nothing; the referenced object itself is
            ' not disposed here.
            Me.m_VarFormScriptParameter = Nothing
        End If
        Me.disposedValue = True
    End Sub

#Region " IDisposable Support "
    ' Do not change or add Overridable to these methods.
    ' Put cleanup code in Dispose(ByVal disposing As Boolean).
    Public Sub Dispose() Implements IDisposable.Dispose
        ' Do not change this code.  Put cleanup code in Dispose(ByVal disposing As Boolean) above.
        Dispose(True)
        ' The class declares no finalizer, so this has nothing to skip unless a derived class adds
        ' one.
        GC.SuppressFinalize(Me)
    End Sub
#End Region

#End Region

#Region "Private variables"
    Private m_VarFormScriptParameter As VarFormScriptParameter
    Private m_VarFormId As Integer
    Private m_JournalAttachmentId As Integer
    Private m_JournalId As Integer
    Private m_IsUsedForMedicalRecord As Boolean
    Private m_DisplaySaveErrorMessage As Boolean
#End Region


#Region "Public properties"
    Public Property VarFormScriptParameter() As VarFormScriptParameter
        Get
            Return m_VarFormScriptParameter
        End Get
        Set(ByVal value As VarFormScriptParameter)
            m_VarFormScriptParameter = value
        End Set
    End Property

    Public Property VarFormId() As Integer
        Get
            Return m_VarFormId
        End Get
        Set(ByVal value As Integer)
            m_VarFormId = value
        End Set
    End Property

    Public Property JournalAttachmentId() As Integer
        Get
            Return m_JournalAttachmentId
        End Get
        Set(ByVal value As Integer)
            m_JournalAttachmentId = value
        End Set
    End Property

    Public Property JournalId() As Integer
        Get
            Return m_JournalId
        End Get
        Set(ByVal value As Integer)
            m_JournalId = value
        End Set
    End Property

    Public Property IsUsedForMedicalRecord() As Boolean
        Get
            Return m_IsUsedForMedicalRecord
        End Get
        Set(ByVal value As Boolean)
            m_IsUsedForMedicalRecord = value
        End Set
    End Property

    Public Property DisplaySaveErrorMessage() As Boolean
        Get
            Return m_DisplaySaveErrorMessage
        End Get
        Set(ByVal value As Boolean)
            m_DisplaySaveErrorMessage = value
        End Set
    End Property


#End Region


    ''' <summary>
    ''' The last two arguments put save-error display before medical-record use, the reverse of the
    ''' field and property order.
    ''' </summary>
    Public Sub New(ByVal pVarFormScriptParameter As VarFormScriptParameter, ByVal pVarFormId As Integer, ByVal pJournalAttachmentId As Integer, ByVal pJournalId As Integer, ByVal pDisplaySaveErrorMessage As Boolean, ByVal pIsUsedInMedicalRecord As Boolean)
        Me.m_VarFormScriptParameter = pVarFormScriptParameter
        Me.m_VarFormId = pVarFormId
        Me.m_JournalAttachmentId = pJournalAttachmentId
        Me.m_JournalId = pJournalId
        Me.m_DisplaySaveErrorMessage = pDisplaySaveErrorMessage
        Me.m_IsUsedForMedicalRecord = pIsUsedInMedicalRecord
    End Sub
End Class
