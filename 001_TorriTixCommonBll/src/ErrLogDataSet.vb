' Each method creates its own adapter for the error log table, uses it for one fill or insert,
' then disposes it.
Partial Class ErrLogDataSet

    Public Sub FillErrLog()
        Dim Adp As New ErrLogDataSetTableAdapters.tbl_ErrLogTableAdapter
        Adp.Fill(tbl_ErrLog)
        Adp.Dispose()
    End Sub

    Public Sub InsertErrLog(ByVal errtime As Date, ByVal errsource As String, ByVal message As String, ByVal user As String, ByVal computername As String)
        Dim Adp As New ErrLogDataSetTableAdapters.tbl_ErrLogTableAdapter
        ' The row goes straight to the database, so tbl_ErrLog in this dataset shows it only after
        ' FillErrLog runs again.
        Adp.Insert(errtime, errsource, message, user, computername)
        Adp.Dispose()
    End Sub

End Class
