''' <summary>
''' Describes a task for a task form: whom it is assigned to, as a user role and/or a user, a
''' heading and description, an optional journal link, deadline and reminder dates, and an
''' importance flag. The single constructor fills everything except Id, which stays Nothing until
''' set through its property. No rule between the fields is checked here, so for instance a reminder
''' date after the deadline, or both assignees Nothing, is stored as given.
''' </summary>
Public Class TaskFormParameter

    ''' <summary>
    ''' Only the setter can give this a value; every new instance starts with Nothing here.
    ''' </summary>
    Private m_Id As Nullable(Of Integer)
    Private m_AssignToUserRoleId As Nullable(Of Integer)
    Private m_AssignToUserId As Nullable(Of Integer)
    Private m_Deadline As Nullable(Of Date)
    Private m_ReminderDate As Nullable(Of Date)
    Private m_JournalId As Nullable(Of Integer)
    Private m_IsImportant As Boolean
    Private m_Heading As String
    Private m_Description As String

    Public Property Id() As Nullable(Of Integer)
        Get
            Return m_Id
        End Get
        Set(ByVal value As Nullable(Of Integer))
            m_Id = value
        End Set
    End Property

    Public Property AssignToUserRoleId() As Nullable(Of Integer)
        Get
            Return m_AssignToUserRoleId
        End Get
        Set(ByVal value As Nullable(Of Integer))
            m_AssignToUserRoleId = value
        End Set
    End Property

    Public Property AssignToUserId() As Nullable(Of Integer)
        Get
            Return m_AssignToUserId
        End Get
        Set(ByVal value As Nullable(Of Integer))
            m_AssignToUserId = value
        End Set
    End Property

    Public Property Deadline() As Nullable(Of Date)
        Get
            Return m_Deadline
        End Get
        Set(ByVal value As Nullable(Of Date))
            m_Deadline = value
        End Set
    End Property

    Public Property ReminderDate() As Nullable(Of Date)
        Get
            Return m_ReminderDate
        End Get
        Set(ByVal value As Nullable(Of Date))
            m_ReminderDate = value
        End Set
    End Property

    Public Property JournalId() As Nullable(Of Integer)
        Get
            Return m_JournalId
        End Get
        Set(ByVal value As Nullable(Of Integer))
            m_JournalId = value
        End Set
    End Property

    Public Property IsImportant() As Boolean
        Get
            Return m_IsImportant
        End Get
        Set(ByVal value As Boolean)
            m_IsImportant = value
        End Set
    End Property

    Public Property Heading() As String
        Get
            Return m_Heading
        End Get
        Set(ByVal value As String)
            m_Heading = value
        End Set
    End Property

    Public Property Description() As String
        Get
            Return m_Description
        End Get
        Set(ByVal value As String)
            m_Description = value
        End Set
    End Property

    ''' <summary>
    ''' The parameter order differs from the field order. It runs role, user, heading, description,
    ''' journal, deadline, reminder date, importance, so positional calls must follow this list.
    ''' </summary>
    Public Sub New(ByVal pAssignToUserRoleId As Nullable(Of Integer), ByVal pAssignToUserId As Nullable(Of Integer), ByVal pHeading As String, ByVal pDescription As String, ByVal pJournalId As Nullable(Of Integer), ByVal pDeadline As Nullable(Of Date), ByVal pReminderDate As Nullable(Of Date), ByVal pIsImportant As Boolean)
        Me.m_AssignToUserRoleId = pAssignToUserRoleId
        Me.m_AssignToUserId = pAssignToUserId
        Me.m_Heading = pHeading
        Me.m_Description = pDescription
        Me.m_JournalId = pJournalId
        Me.m_Deadline = pDeadline
        Me.m_ReminderDate = pReminderDate
        Me.m_IsImportant = pIsImportant
    End Sub

End Class
