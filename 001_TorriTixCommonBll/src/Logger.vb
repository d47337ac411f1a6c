''' <summary>
''' Writes an exception to the error log (tbl_ErrLog) with the time, the signed-in user and the
''' computer. A log that cannot be written is reported to the trace listeners only, so the
''' original error is not hidden by the failing log.
''' </summary>
Public Class Logger

    Public Shared Sub WriteErrLog(ByVal ex As Exception)
        If ex Is Nothing Then Return
        Try
            Using lErrLog As New ErrLogDataSet
                lErrLog.InsertErrLog(Date.Now, ex.Source, ex.ToString, TorriTix.Security.User.UserName, CommonSystem.GetComputerName)
            End Using
        Catch logEx As Exception
            Trace.WriteLine("Error log not written: " & logEx.Message & Environment.NewLine & ex.ToString)
        End Try
    End Sub

End Class
