''' <summary>
''' Abstract base for work that a splash screen runs: Start calls the derived DoTask directly on the
''' calling thread, and DoTask reports back through three events. SetTaskDescription raises
''' TaskDescriptionChanged only when the text changes, with progress defaulting to 0. The text is
''' stored before the event, so handlers that read TaskDescription see the new value. Setting the
''' same text the constructor gave raises nothing. StartOrTerminateApplication and OnCustomTaskEvent
''' forward a start result or a payload. Every event passes Nothing as sender, and the
''' synchronization context is only stored, for derived classes.
''' </summary>
Public MustInherit Class Task

    Public Event TaskDescriptionChanged As TaskDescriptionChangedEventHandler
    Public Event ApplicationStartMessage As ApplicationStartMessageEventHandler
    Public Event CustomTaskEvent As CustomTaskEventEventHandler

    Protected m_SplashScreenSyncContext As System.Threading.SynchronizationContext
    Protected m_TaskDescription As String = String.Empty

    Protected MustOverride Sub DoTask()

    Public ReadOnly Property TaskDescription() As String
        Get
            Return m_TaskDescription
        End Get
    End Property

    Protected Sub SetTaskDescription(ByVal pDescription As String)
        SetTaskDescription(pDescription, 0)
    End Sub

    Protected Sub SetTaskDescription(ByVal pDescription As String, ByVal pRelativeProgress As Double)
        If m_TaskDescription <> pDescription Then
            m_TaskDescription = pDescription
            RaiseEvent TaskDescriptionChanged(Nothing, New TaskDescriptionChangedEventArgs(pDescription, pRelativeProgress))
        End If
    End Sub

    Protected Overridable Sub OnCustomTaskEvent(e As CustomTaskEventEventArgs)
        RaiseEvent CustomTaskEvent(Nothing, e)
    End Sub

    Protected Sub StartOrTerminateApplication(ByVal pApplicationStartResult As DevTypes.ApplicationStartResult)
        RaiseEvent ApplicationStartMessage(Nothing, New ApplicationStartMessageEventArgs(pApplicationStartResult))
    End Sub

    Public Sub New(ByVal pSplashScreenSyncContext As System.Threading.SynchronizationContext, ByVal pTaskDescription As String)
        Me.m_SplashScreenSyncContext = pSplashScreenSyncContext
        Me.m_TaskDescription = pTaskDescription
    End Sub

    Public Sub Start()
        Me.DoTask()
    End Sub


End Class
