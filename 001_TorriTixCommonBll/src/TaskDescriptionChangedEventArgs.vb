''' <summary>
''' Immutable payload holding a new task description and a relative progress value. The one-argument
''' constructor leaves progress at 0, while Task's SetTaskDescription uses the two-argument form.
''' </summary>
Public Class TaskDescriptionChangedEventArgs
    Inherits System.EventArgs

    Private m_TaskDescription As String
    Private m_RelativeProgress As Double

    Public ReadOnly Property RelativeProgress() As Double
        Get
            Return m_RelativeProgress
        End Get
    End Property


    Public ReadOnly Property TaskDescription() As String
        Get
            Return m_TaskDescription
        End Get
    End Property

    Public Sub New(ByVal pTaskDescription As String)
        MyBase.New()
        Me.m_TaskDescription = pTaskDescription
    End Sub

    Public Sub New(ByVal pTaskDescription As String, ByVal pRelativeProgress As Double)
        Me.New(pTaskDescription)
        Me.m_RelativeProgress = pRelativeProgress
    End Sub
End Class
