''' <summary>
''' Logs stopwatch markers into a StopWatchDataSet using one background worker. Each public call
''' hands the worker a single argument, which the DoWork handler dispatches on by runtime type: the
''' string "all" logs every Instances value, a StopWatch is logged directly, and an Instances value
''' is first resolved through the configuration reader. Exceptions thrown during that work reach the
''' completion handler and go to ExceptionHandler.
''' </summary>
Public Class StopWatchLogger

    Private WithEvents m_Worker As System.ComponentModel.BackgroundWorker

    Public Sub New()
        m_Worker = New ComponentModel.BackgroundWorker()
        m_Worker.WorkerReportsProgress = False
        m_Worker.WorkerSupportsCancellation = False
    End Sub

    Public Sub Log(ByVal pStopWatchInstance As StopWatch.Instances)
        ' RunWorkerAsync throws InvalidOperationException while the worker is still busy, so calls
        ' on one logger must not overlap.
        m_Worker.RunWorkerAsync(pStopWatchInstance)
    End Sub

    Public Sub Log(ByVal pStopWatch As StopWatch)
        m_Worker.RunWorkerAsync(pStopWatch)
    End Sub

    Public Sub LogAll()
        m_Worker.RunWorkerAsync("all")
    End Sub

    Private Sub Worker_DoWork(ByVal sender As Object, ByVal e As System.ComponentModel.DoWorkEventArgs) Handles m_Worker.DoWork
        If TypeOf e.Argument Is String AndAlso CStr(e.Argument) = "all" Then
            Dim configurationReader = StopWatchConfigurationReader.GetInstance()
            For Each lInstance As StopWatch.Instances In [Enum].GetValues(GetType(StopWatch.Instances))
                LogStopWatch(StopWatch.GetInstance(lInstance, configurationReader))
            Next
        ElseIf TypeOf e.Argument Is StopWatch Then
            LogStopWatch(CType(e.Argument, StopWatch))
        ElseIf TypeOf e.Argument Is StopWatch.Instances Then
            LogStopWatch(StopWatch.GetInstance(CType(e.Argument, StopWatch.Instances), StopWatchConfigurationReader.GetInstance()))
        End If
    End Sub

    Private Sub LogStopWatch(ByVal pStopWatch As StopWatch)
        ' A stopwatch with nothing to log never creates the dataset.
        If pStopWatch.HasDataToLog Then
            Using ds As StopWatchDataSet = New StopWatchDataSet
                For Each lMark As StopWatch.Marker In pStopWatch.GetLog()
                    ds.LogMarker(pStopWatch.Instance, lMark)
                Next
            End Using
        End If
    End Sub

    Private Sub Worker_RunWorkerCompleted(ByVal sender As Object, ByVal e As System.ComponentModel.RunWorkerCompletedEventArgs) Handles m_Worker.RunWorkerCompleted
        If e.Error IsNot Nothing Then
            ExceptionHandler.LogError(e.Error)
        End If
    End Sub

End Class
