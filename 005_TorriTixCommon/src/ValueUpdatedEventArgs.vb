''' <summary>
''' Event data for a changed value, used by the ValueUpdatedEventHandler delegate, which has the
''' usual sender-and-args signature. NewValue can only be given through the one-argument
''' constructor. The parameterless constructor leaves it Nothing. Every other property is a plain
''' read/write wrapper over its field: ValidateStatus starts False, and the rest start Nothing.
''' Because they are settable on the shared args object, they can carry results, such as a return
''' value, a validation flag or error text, from a handler back to the code that raised the event.
''' </summary>
Public Class ValueUpdatedEventArgs
    Inherits EventArgs

    Private _newValue As String
    Private _callBackValue() As Object
    Private _returnValue As Object
    Private _row As System.Data.DataRow
    Private _validate As Boolean
    Private _errorText As String
    Private _columnName As String

    Public Sub New(ByVal newValue As String)
        Me._newValue = newValue
    End Sub


    Public Sub New()
    End Sub

    Public ReadOnly Property NewValue() As String
        Get
            Return _newValue
        End Get
    End Property

    Public Property CallBackValue() As Object()
        Get
            Return _callBackValue
        End Get
        Set(ByVal value As Object())
            _callBackValue = value
        End Set
    End Property

    Public Property ReturnValue() As Object
        Get
            Return _returnValue
        End Get
        Set(ByVal value As Object)
            _returnValue = value
        End Set
    End Property

    Public Property Row() As DataRow
        Get
            Return _row
        End Get
        Set(ByVal value As DataRow)
            _row = value
        End Set
    End Property

    Public Property ColumnName() As String
        Get
            Return _columnName
        End Get
        Set(ByVal value As String)
            _columnName = value
        End Set
    End Property

    Public Property ValidateStatus() As Boolean
        Get
            Return _validate
        End Get
        Set(ByVal value As Boolean)
            _validate = value
        End Set
    End Property

    Public Property ErrorText() As String
        Get
            Return _errorText
        End Get
        Set(ByVal value As String)
            _errorText = value
        End Set
    End Property
End Class

Public Delegate Sub ValueUpdatedEventHandler(ByVal sender As Object, ByVal e As ValueUpdatedEventArgs)
