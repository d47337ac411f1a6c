''' <summary>
''' Holds one insurance company identifier, which stays 0 unless it is passed to the second
''' constructor or set later through the property.
''' </summary>
Public Class InsuranceCompanyFormParameter
    Private m_InsuranceCompanyId As Integer
    Public Property InsuranceCompanyId() As Integer
        Get
            Return m_InsuranceCompanyId
        End Get
        Set(ByVal Value As Integer)
            m_InsuranceCompanyId = Value
        End Set
    End Property
    ''' <summary>
    ''' Leaves InsuranceCompanyId at 0 until it is assigned.
    ''' </summary>
    Public Sub New()
    End Sub
    Public Sub New(ByVal pInsuranceCompanyId As Integer)
        Me.New()
        ' Writes the backing field directly instead of going through the InsuranceCompanyId
        ' setter.
        m_InsuranceCompanyId = pInsuranceCompanyId
    End Sub
End Class
