''' <summary>
''' One entry of a picker list: the value that is stored and the text that is shown. Lists of it
''' are bound with ValueMember "Value" and DisplayMember "DisplayText"; an owner-drawn list
''' (TaldaVo) draws DisplayText.
''' </summary>
Public Class EnumerationValue

    Private m_Value As Object
    Private m_DisplayText As String
    Private m_Description As String = ""

    Public Sub New(ByVal pValue As Object, ByVal pDisplayText As String)
        m_Value = pValue
        m_DisplayText = pDisplayText
    End Sub

    ''' <summary>
    ''' pDescription is a third text kept with the entry, such as a drive's volume label.
    ''' </summary>
    Public Sub New(ByVal pValue As Object, ByVal pDisplayText As String, ByVal pDescription As String)
        Me.New(pValue, pDisplayText)
        m_Description = pDescription
    End Sub

    Public ReadOnly Property Value() As Object
        Get
            Return m_Value
        End Get
    End Property

    Public ReadOnly Property DisplayText() As String
        Get
            Return m_DisplayText
        End Get
    End Property

    Public ReadOnly Property Description() As String
        Get
            Return m_Description
        End Get
    End Property

    Public Overrides Function ToString() As String
        Return m_DisplayText
    End Function

End Class
