Namespace Global.TorriTix.Common.Dal

    ''' <summary>
    ''' Connection strings of one application. They are handed out encrypted (CryptHelper), as the
    ''' setup package stores them.
    ''' </summary>
    Public Class ConnectionStringHelper

        Private m_ApplicationType As DevTypes.ApplicationType

        Public Sub New(ByVal pApplicationType As DevTypes.ApplicationType)
            m_ApplicationType = pApplicationType
        End Sub

        Public ReadOnly Property ApplicationType() As DevTypes.ApplicationType
            Get
                Return m_ApplicationType
            End Get
        End Property

        Public Shared Function EncryptConnectionString(ByVal pConnectionString As String) As String
            Return CryptHelper.Encrypt(pConnectionString)
        End Function

    End Class

End Namespace
