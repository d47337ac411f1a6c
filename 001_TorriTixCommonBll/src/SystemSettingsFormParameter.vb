''' <summary>
''' Tells a system settings form which tab to open. TabToShow is Nothing when the parameterless
''' constructor is used or Nothing is passed, and it cannot be changed after construction.
''' </summary>
Public Class SystemSettingsFormParameter

    Public Enum SystemSettingsTabs
        Various
        Journal
        Invoice
        Reminder
        Upgrade
        Sms
    End Enum

    Private m_TabToShow As Nullable(Of SystemSettingsTabs)

    Public ReadOnly Property TabToShow() As Nullable(Of SystemSettingsTabs)
        Get
            Return m_TabToShow
        End Get
    End Property

    Public Sub New()
        MyBase.New()
        m_TabToShow = Nothing
    End Sub

    Public Sub New(ByVal pTabToShow As Nullable(Of SystemSettingsTabs))
        Me.New()
        m_TabToShow = pTabToShow
    End Sub

End Class
