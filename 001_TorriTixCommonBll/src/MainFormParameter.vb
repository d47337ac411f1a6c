''' <summary>
''' Holds start-up values for a main form: a caption, setting and department text, a user setting
''' number and an interval used for checking insurance answers. Nothing is validated or derived
''' here; the caller fills each property after construction.
''' </summary>
Public Class MainFormParameter

    Private m_Caption As String
    Private m_Setting As String
    Private m_Department As String

    Private m_UserSetting As Integer
    Private m_AgriaCheckForInsuranceAnswersInterval As Integer

    Public Property AgriaCheckForInsuranceAnswersInterval() As Integer
        Get
            Return m_AgriaCheckForInsuranceAnswersInterval
        End Get
        Set(ByVal value As Integer)
            m_AgriaCheckForInsuranceAnswersInterval = value
        End Set
    End Property

    Public Property UserSetting() As Integer
        Get
            Return m_UserSetting
        End Get
        Set(ByVal value As Integer)
            m_UserSetting = value
        End Set
    End Property

    Public Property Department() As String
        Get
            Return m_Department
        End Get
        Set(ByVal value As String)
            m_Department = value
        End Set
    End Property

    Public Property Setting() As String
        Get
            Return m_Setting
        End Get
        Set(ByVal value As String)
            m_Setting = value
        End Set
    End Property

    Public Property Caption() As String
        Get
            Return m_Caption
        End Get
        Set(ByVal value As String)
            m_Caption = value
        End Set
    End Property

    ''' <summary>
    ''' Sets no fields, so the three strings start as Nothing and both integers as 0 until assigned.
    ''' </summary>
    Public Sub New()

    End Sub
End Class
