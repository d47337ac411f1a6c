' Gives the business layer access to stored binary media rows. It supports lookups by id, or by
' title and reference id, plus inserts, deletes and updates, each through a new tbl_Media table
' adapter that is disposed at the end of its Using block. Lookups return the first matching row or
' Nothing; the temp-file writers fetch a row and pass its content type and bytes to the path-based
' writer, which uses the content type as the file extension. Inserts and deletes stage the row in
' the dataset's own tbl_Media table, save it through the adapter, then accept changes so nothing
' stays pending. Update lets generic ITableUpdate callers save a media row and ignores every other
' row type.
Partial Class BinariesMediaDataSet
    Implements ITableUpdate

    Public Function GetMediaRowById(ByVal pId As Integer) As tbl_MediaRow
        Using mediaTa As New TorriTix.Common.Bll.BinariesMediaDataSetTableAdapters.tbl_MediaTableAdapter
            Dim dt As BinariesMediaDataSet.tbl_MediaDataTable = mediaTa.GetDataById((pId))
            ' Only the first row is returned when several match; a missing or empty table falls
            ' through to Nothing.
            If (Not dt Is Nothing) AndAlso (dt.Rows.Count > 0) Then
                Return dt(0)
            End If
        End Using
        Return Nothing
    End Function

    ''' <summary>
    ''' This overload filters by title and reference id only; no media reference enum value is
    ''' passed to the query.
    ''' </summary>
    Public Function GetMediaRowByTitleAndrefIDAndEnumId(ByVal pRefId As Integer, ByVal pTitle As String) As tbl_MediaRow
        Using mediaTa As New TorriTix.Common.Bll.BinariesMediaDataSetTableAdapters.tbl_MediaTableAdapter
            Dim dt As BinariesMediaDataSet.tbl_MediaDataTable = mediaTa.GetDataByTitleAndRefID(pTitle, pRefId)
            If (Not dt Is Nothing) AndAlso (dt.Rows.Count > 0) Then
                Return dt(0)
            End If
        End Using
        Return Nothing
    End Function

    Public Function GetMediaRowByTitleAndrefIDAndEnumId(ByVal pRefId As Integer, ByVal pTitle As String, ByVal pEnumId As DevTypes.MediaReference) As tbl_MediaRow
        Using mediaTa As New TorriTix.Common.Bll.BinariesMediaDataSetTableAdapters.tbl_MediaTableAdapter
            ' The query takes the reference id and enum before the title, unlike the two-argument
            ' query above.
            Dim dt As BinariesMediaDataSet.tbl_MediaDataTable = mediaTa.GetDataByTitleRefIdAndEnumId(pRefId, pEnumId, pTitle)
            If (Not dt Is Nothing) AndAlso (dt.Rows.Count > 0) Then
                Return dt(0)
            End If
        End Using
        Return Nothing
    End Function

    Public Sub DeleteMediaRowById(ByVal pId As Integer)
        Using mediaTa As New TorriTix.Common.Bll.BinariesMediaDataSetTableAdapters.tbl_MediaTableAdapter
            ' Fills the dataset's shared tbl_Media rather than a separate table, so the row to
            ' delete is taken from, and removed through, that shared table.
            mediaTa.FillById(tbl_Media, (pId))
            If tbl_Media.Rows.Count > 0 Then
                Dim lRow As BinariesMediaDataSet.tbl_MediaRow = tbl_Media(0)
                lRow.Delete()
                ' Delete only marks the row as Deleted; Update sends the delete to the database,
                ' and AcceptChanges then drops the row from the table so it is not sent again.
                mediaTa.Update(lRow)
                tbl_Media.AcceptChanges()
            End If
        End Using
    End Sub

    Public Function WriteMediaToTempFile(ByVal pId As Integer) As System.IO.FileInfo
        Dim lRow As BinariesMediaDataSet.tbl_MediaRow = GetMediaRowById(pId)
        If Not lRow Is Nothing Then
            Return WriteMediaToTempFile(pId, lRow.col_ContentType, lRow.col_Content)
        End If
        Return Nothing
    End Function

    Public Function WriteCashRegReconcilTofile(ByVal pTitle As String, ByVal pRefID As Integer) As System.IO.FileInfo
        ' Only a row tagged as a cash register reconciliation day qualifies; pRefID both selects
        ' the row and is passed on to the writer.
        Dim lRow As BinariesMediaDataSet.tbl_MediaRow = GetMediaRowByTitleAndrefIDAndEnumId(pRefID, pTitle, DevTypes.MediaReference.CashRegisterReconcilationDay)
        If Not lRow Is Nothing Then
            Return WriteMediaToTempFile(pRefID, lRow.col_ContentType, lRow.col_Content)
        End If
        Return Nothing
    End Function

    Public Function WriteZreportTofile(ByVal pTitle As String, ByVal pRefID As Integer) As System.IO.FileInfo
        ' Same lookup as the reconciliation writer above, but for rows tagged as the Z report of
        ' that day.
        Dim lRow As BinariesMediaDataSet.tbl_MediaRow = GetMediaRowByTitleAndrefIDAndEnumId(pRefID, pTitle, DevTypes.MediaReference.CashRegisterReconcilationDayZReport)
        If Not lRow Is Nothing Then
            Return WriteMediaToTempFile(pRefID, lRow.col_ContentType, lRow.col_Content)
        End If
        Return Nothing
    End Function

    ''' <summary>Write the media content to a temporary file</summary>
    ''' <param name="pId">Id of the media row to fetch</param>
    ''' <param name="pContentType">Content type (mime type like img/xxx)</param>
    ''' <param name="pBinaryContent">Content to write to the file</param>
    ''' <returns>Fileinfo object for the temp file which contains ths media</returns>
    Public Function WriteMediaToTempFile(ByVal pId As Integer, ByVal pContentType As String, ByVal pBinaryContent As Byte()) As System.IO.FileInfo
        ' GetTempFileName creates an empty file to reserve a unique name; the content is then
        ' written to that name plus an extension, for example X.tmp becomes X.tmp.png for content
        ' type "png".
        Dim lFileName As String = My.Computer.FileSystem.GetTempFileName
        Dim lFi As System.IO.FileInfo = WriteMediaToTempFile(pId, pContentType, pBinaryContent, lFileName)
        ' The empty file that reserved the name is not needed once the content has its own path.
        If Not String.Equals(lFi.FullName, System.IO.Path.GetFullPath(lFileName), StringComparison.OrdinalIgnoreCase) Then
            System.IO.File.Delete(lFileName)
        End If
        Return lFi
    End Function

    ''' <summary>Write the media content to a temporary file</summary>
    ''' <param name="pId">Id of the media row to fetch</param>
    ''' <param name="pContentType">Content type (mime type like img/xxx)</param>
    ''' <param name="pBinaryContent">Content to write to the file</param>
    ''' <param name="pFileName">Name to the file to create</param>
    ''' <returns>Fileinfo object for the temp file which contains ths media</returns>
    Public Function WriteMediaToTempFile(ByVal pId As Integer, ByVal pContentType As String, ByVal pBinaryContent As Byte(), ByVal pFileName As String) As System.IO.FileInfo
        ' The content type is treated as a file extension: both "pdf" and ".pdf" produce name.pdf,
        ' without a doubled dot.
        If StringHelper.StartsWith(pContentType, ".") Then
            pFileName &= pContentType
        Else
            pFileName &= "." & pContentType
        End If

        Dim lFi As New System.IO.FileInfo(pFileName)
        ' False makes the write replace any existing file instead of appending to it.
        My.Computer.FileSystem.WriteAllBytes(pFileName, pBinaryContent, False)
        Return lFi
    End Function

    Public Function GetFileContentForPDFReport(ByVal pReport As DevExpress.XtraReports.UI.XtraReport) As Byte()
        Dim lTempName As String = My.Computer.FileSystem.GetTempFileName
        Dim lFileName As String = lTempName
        ' Temp names normally end in .tmp, so ".pdf" gets appended and the export goes to a
        ' separate file next to the reserved one.
        If Not lFileName.EndsWith(".pdf") Then
            lFileName &= ".pdf"
        End If

        Dim lFi As New System.IO.FileInfo(lFileName)
        ' Clears any leftover file with the same name before the export writes it.
        If lFi.Exists Then
            lFi.Delete()
        End If
        Try
            pReport.ExportToPdf(lFi.FullName)

            ' Assigning to the function name sets the return value while still letting the Finally
            ' block run.
            GetFileContentForPDFReport = My.Computer.FileSystem.ReadAllBytes(lFi.FullName)
        Finally
            ' Both the exported PDF and the reserved temp file are removed, even when the export
            ' or the read throws.
            lFi.Delete()
            System.IO.File.Delete(lTempName)
        End Try

    End Function

    Public Sub InsertNewMediaRow(ByVal pContent As Byte(), ByVal pContentType As String, ByVal pDate As Date, ByVal pMediarefEnumID As DevTypes.MediaReference, _
                                 ByVal pTitle As String, Optional ByVal pRefID As Integer = 0)
        Dim lRow As BinariesMediaDataSet.tbl_MediaRow
        ' The new row is added to the shared tbl_Media table and stays there after saving; pRefID
        ' defaults to 0 when omitted.
        lRow = tbl_Media.Newtbl_MediaRow()
        lRow.col_Content = pContent
        lRow.col_ContentType = pContentType
        lRow.col_Date = pDate
        lRow.col_MediaReferenceEnumID = pMediarefEnumID
        lRow.col_RefID = pRefID
        lRow.col_Title = pTitle
        tbl_Media.Addtbl_MediaRow(lRow)

        Using lMediaTa As New BinariesMediaDataSetTableAdapters.tbl_MediaTableAdapter
            lMediaTa.Update(lRow)
            ' AcceptChanges marks the row Unchanged, so a later Update on the same table does not
            ' insert it a second time.
            lRow.AcceptChanges()
        End Using
    End Sub

    ' For the history display in billing
    Public Sub InsertNewReceipt(ByVal pContent As Byte(), ByVal pContentType As String, ByVal pDate As Date, ByVal pBillId As Integer)
        ' Never update Receipt history
        Dim lRow As BinariesMediaDataSet.tbl_MediaRow
        lRow = tbl_Media.Newtbl_MediaRow()
        lRow.col_Content = pContent
        lRow.col_ContentType = pContentType
        lRow.col_Date = pDate
        ' Receipts are always tagged as bill history and keyed by the bill id, with an empty
        ' title.
        lRow.col_MediaReferenceEnumID = DevTypes.MediaReference.BillHistory
        lRow.col_RefID = pBillId
        lRow.col_Title = String.Empty  ' Do not display any
        tbl_Media.Addtbl_MediaRow(lRow)

        Using lMediaTa As New BinariesMediaDataSetTableAdapters.tbl_MediaTableAdapter
            lMediaTa.Update(lRow)
            lRow.AcceptChanges()
        End Using
    End Sub

    Public Sub FillListOfReceiptHistoryByBillId(ByVal pBillId As Integer)
        Using lMediaTa As New BinariesMediaDataSetTableAdapters.tbl_MediaTableAdapter
            ' Loads the results into the shared tbl_Media table, whereas
            ' GetListOfReceiptHistoryByBillId returns a new table and leaves the dataset
            ' untouched.
            lMediaTa.FillReceiptHistoryByBillIdWithoutContent(tbl_Media, pBillId)
        End Using
    End Sub

    Public Function GetListOfReceiptHistoryByBillId(ByVal pBillId As Integer) As tbl_MediaDataTable
        Using lMediaTa As New BinariesMediaDataSetTableAdapters.tbl_MediaTableAdapter
            ' Returning from inside Using still disposes the adapter; the returned table is
            ' detached from it and remains usable.
            Return lMediaTa.GetReceiptHistoryByBillIdWithoutContent(pBillId)
        End Using
    End Function

    ''' <summary>Update a certain media row</summary>
    ''' <param name="pRow">the mediarow to update</param>
    Private Sub UpdateMediaRow(ByVal pRow As BinariesMediaDataSet.tbl_MediaRow)
        Using lMediaTa As New BinariesMediaDataSetTableAdapters.tbl_MediaTableAdapter
            ' Update sends whatever pending change the row carries (insert, modify or delete);
            ' AcceptChanges then clears that state.
            lMediaTa.Update(pRow)
            pRow.AcceptChanges()
        End Using
    End Sub

    Public Sub Update(ByVal pRow As System.Data.DataRow) Implements ITableUpdate.Update
        ' Rows of any other type, and Nothing, are silently ignored because TypeOf yields False
        ' for them.
        If TypeOf pRow Is BinariesMediaDataSet.tbl_MediaRow Then
            UpdateMediaRow(CType(pRow, BinariesMediaDataSet.tbl_MediaRow))
        End If
    End Sub


End Class
