''' <summary>
''' Lazily created single instance that answers IsActive. Each read opens a fresh StopWatchDataSet,
''' returns its boolean IsActive setting for the given instance and disposes the data set, so
''' nothing is cached between calls.
''' </summary>
Public Class StopWatchConfigurationReader
    Implements IStopWatchConfigurationReader

    Private Shared _Instance As StopWatchConfigurationReader

    Private Sub New()
    End Sub

    Public Shared Function GetInstance() As StopWatchConfigurationReader
        If _Instance Is Nothing Then
            _Instance = New StopWatchConfigurationReader
        End If
        Return _Instance
    End Function

    Public ReadOnly Property IsActive(ByVal pInstance As StopWatch.Instances) As Boolean Implements IStopWatchConfigurationReader.IsActive
        Get
            Using dataSet As New StopWatchDataSet
                Return dataSet.GetStopWatchConfigurationAsBoolean(pInstance, "IsActive")
            End Using
        End Get
    End Property

End Class
