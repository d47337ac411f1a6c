' Reads stopwatch configuration values from the database and saves stopwatch timing markers
' through the typed dataset's table adapters. Configuration lookups use the stopwatch instance's
' enum name plus a configuration name, and the boolean lookup builds on the string one. Each
' marker becomes a row in the in-memory log table and is saved on its own.
Partial Class StopWatchDataSet

    Partial Class tbl_StopWatchConfigurationDataTable

    End Class

    Public Function GetStopWatchConfiguration(ByVal pStopWatchInstance As StopWatch.Instances, ByVal pConfiguration As String) As String
        Using configurationTa As New StopWatchDataSetTableAdapters.tbl_StopWatchConfigurationTableAdapter
            Dim dt As tbl_StopWatchConfigurationDataTable = configurationTa.GetDataByStopWatchAndConfigurationName(pStopWatchInstance.ToString, pConfiguration)
            If dt.Rows.Count > 0 Then
                ' Only the first matching row is used if several rows match.
                Return dt.Item(0).col_ConfigurationValue
            End If
        End Using
        ' Returning Nothing when no row matched leaves callers to handle the missing value.
        Return Nothing
    End Function

    Public Function GetStopWatchConfigurationAsBoolean(ByVal pStopWatchInstance As StopWatch.Instances, ByVal pConfiguration As String) As Boolean
        Dim sValue As String = GetStopWatchConfiguration(pStopWatchInstance, pConfiguration)
        If Not String.IsNullOrEmpty(sValue) Then
            ' A missing or empty value gives False without parsing.
            Return Parser.TryParseBoolean(sValue)
        End If
        Return False
    End Function

    Partial Class tbl_StopWatchLogDataTable

    End Class

    Public Sub LogMarker(ByVal pStopWatch As StopWatch.Instances, ByVal pMarker As StopWatch.Marker)
        Using logTa As New StopWatchDataSetTableAdapters.tbl_StopWatchLogTableAdapter()
            Dim logRow As tbl_StopWatchLogRow = Me.tbl_StopWatchLog.Newtbl_StopWatchLogRow
            logRow.col_StopWatch = pStopWatch.ToString
            logRow.col_TimeMark = pMarker.Timestamp
            logRow.col_Description = IIf(String.IsNullOrEmpty(pMarker.Description), String.Empty, pMarker.Description)
            Dim duration As System.TimeSpan = pMarker.Duration
            ' Zero durations, and those of ten minutes or more, leave col_Duration unset; 2.5
            ' seconds is stored as 2500.
            If duration <> TimeSpan.Zero AndAlso duration < TimeSpan.FromMinutes(10) Then
                logRow.col_Duration = CInt(duration.TotalMilliseconds)
            End If
            Me.tbl_StopWatchLog.Addtbl_StopWatchLogRow(logRow)
            ' Saves only this row, and AcceptChanges then marks it unchanged so later updates do
            ' not insert it again.
            logTa.Update(logRow)
            logRow.AcceptChanges()
        End Using
    End Sub

End Class
