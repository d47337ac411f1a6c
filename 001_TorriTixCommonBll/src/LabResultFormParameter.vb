''' <summary>
''' Passes a lab order id and a lab result id to a form, each nullable so that Nothing marks an id
''' that was not supplied; the constructor requires both arguments, though either may be Nothing.
''' </summary>
Public Class LabResultFormParameter
    Private m_LabOrderId As Nullable(Of Integer)
    Public Property LabOrderId() As Nullable(Of Integer)
        Get
            Return Me.m_LabOrderId
        End Get
        Set(ByVal value As Nullable(Of Integer))
            Me.m_LabOrderId = value
        End Set
    End Property

    Private m_LabResultId As Nullable(Of Integer)
    Public Property LabResultId() As Nullable(Of Integer)
        Get
            Return Me.m_LabResultId
        End Get
        Set(ByVal value As Nullable(Of Integer))
            Me.m_LabResultId = value
        End Set
    End Property

    Public Sub New(ByVal pLabOrderId As Nullable(Of Integer), ByVal pLabResultId As Nullable(Of Integer))
        Me.m_LabOrderId = pLabOrderId
        Me.m_LabResultId = pLabResultId
    End Sub
End Class
