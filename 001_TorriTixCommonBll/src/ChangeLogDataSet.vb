Imports System.Data.SqlClient
Imports TorriTix.Common.Dal
Imports TorriTix.Common.Dal.DAL
Imports TorriTix.Common.Bll.ChangeLogDataSetTableAdapters
Imports TorriTix.Common.Dal.ChangeLoggDataSetTableAdapters
Imports System.Text

Partial Public Class ChangeLogDataSet


    Private m_UserDs As New UserDataSet
    Private m_StrBuilder As New System.Text.StringBuilder

    Public Event ChangeLogMsg(ByVal sender As Object, ByVal e As ValueUpdatedEventArgs)

    ''' <summary>
    ''' Convenience overload that records the change outside any transaction by passing Nothing on
    ''' to the full overload.
    ''' </summary>
    Public Sub InsertChangeLogHelp(ByVal pID As Integer, ByVal pTableName As String, ByVal pUserID As Integer, ByVal pTime As Date)
        Me.InsertChangeLogHelp(pID, pTableName, pUserID, pTime, Nothing)
    End Sub

    ''' <summary>
    ''' Writes one help row through its own short-lived adapter. When a transaction is given, the
    ''' adapter joins it, so the insert commits or rolls back with the caller's other work. Note
    ''' that the adapter's Insert takes the table name first and the row id second, which is the
    ''' reverse of this method's parameters.
    ''' </summary>
    Public Sub InsertChangeLogHelp(ByVal pID As Integer, ByVal pTableName As String, ByVal pUserID As Integer, ByVal pTime As Date, ByVal pTransaction As SqlTransaction)

        Using tbl_ChangeLogHelpTableAdapter As New tbl_ChangeLogHelpTableAdapter
            If pTransaction IsNot Nothing Then
                tbl_ChangeLogHelpTableAdapter.JoinTransaction(pTransaction)
            End If
            tbl_ChangeLogHelpTableAdapter.Insert(pTableName, pID, pUserID, pTime)
        End Using
    End Sub

    ''' <summary>
    ''' Removes help rows that match both the row id and the table name. No overload accepts a
    ''' transaction, so this delete always runs on the adapter's own connection.
    ''' </summary>
    Public Sub DeleteChangeLog(ByVal pId As Integer, ByVal pTableName As String)
        Using tbl_ChangeLogHelpTableAdapter As New tbl_ChangeLogHelpTableAdapter
            tbl_ChangeLogHelpTableAdapter.DeleteChangeLogHelp(pId, pTableName)
        End Using


    End Sub

    ''' <summary>
    ''' Loads the form's configured tables and then builds the display list for the record pCol_ID.
    ''' If the form has no configured tables, ChangeLogMsg is raised with a localized message and
    ''' the list is not cleared, so any earlier content stays.
    ''' </summary>
    Public Sub GenerateChangeLogList(ByVal pFormName As String, ByVal pCol_ID As Integer)
        Using FormNameChangeLogTableAdapter As New tbl_FormNameChangeLogTableAdapter
            Dim sw As New System.Diagnostics.Stopwatch
            sw.Start()

            FormNameChangeLogTableAdapter.FillByFormName(Me.tbl_FormNameChangeLog, pFormName)

            If tbl_FormNameChangeLog.Rows.Count = 0 Then
                RaiseEvent ChangeLogMsg(Me, New ValueUpdatedEventArgs(LanguageLib.GetText("ChangelogMsg", DevTypes.ResourcesType.Common)))
                Exit Sub
            End If

            SetupChangeLogList(pCol_ID)
        End Using
    End Sub



    ''' <summary>
    ''' Empties the display table and switches off constraint checking for the whole data set. Rows
    ''' added afterwards are therefore not rejected by key or relation constraints.
    ''' </summary>
    Public Sub ClearChangeLog()
        Me.tbl_ChangeLogListUB.Clear()
        EnforceConstraints = False
    End Sub

    ''' <summary>
    ''' Clears the list once and then handles each configured table in turn. Rows with
    ''' col_IsChildTable = 0 are looked up by their own row id. Any other row is treated as a child
    ''' table and is reached through its link column to the parent id.
    ''' </summary>
    Private Sub SetupChangeLogList(ByVal pCol_ID As Integer)
        Dim strSql As String = ""

        ClearChangeLog()

        For Each cl_formNameChangeLogRow As tbl_FormNameChangeLogRow In Me.tbl_FormNameChangeLog.Rows
            If cl_formNameChangeLogRow.col_IsChildTable = 0 Then
                AddParentTableRows(pCol_ID, cl_formNameChangeLogRow.col_TableName)
            Else
                AddChildRows(pCol_ID, cl_formNameChangeLogRow.col_TableName, cl_formNameChangeLogRow.col_LinkColumnName)
            End If
        Next
    End Sub



    ''' <summary>
    ''' Empty arguments skip their filter, so three empty strings list every entry, while Nothing
    ''' for any argument throws on .Length. The "1=1" term lets each optional filter start with AND
    ''' whether or not an earlier filter was added.
    ''' </summary>
    Public Sub SearchChangeLog(ByVal pTable As String, ByVal pUser As String, ByVal pDate As String)

        ClearChangeLog()

        Dim strSql As String = ""
        strSql = SelectChangeLogSql()
        strSql += SQL.fWHERE & "1=1 "

        If pTable.Length > 0 Then
            strSql += SQL.fAND() & Me.tbl_ChangeLog.TableName & "." & Me.tbl_ChangeLog.col_TableNameColumn.ColumnName & SQL.fEQUALS & StdLib.SetApostrof(pTable)
        End If

        If pUser.Length > 0 Then
            Dim lUserDataSet As New UserDataSet
            ' Filters on the user table's col_UserName column, whereas the SELECT displays the
            ' user's name column aliased as col_UserName.
            strSql += " " & SQL.fAND() & lUserDataSet.tbl_User.TableName & SQL.DOT & lUserDataSet.tbl_User.col_UserNameColumn.ColumnName & SQL.fEQUALS & StdLib.SetApostrof(pUser)
        End If

        If pDate.Length > 0 Then
            ' Compares only the date part of the timestamp, so a change made at any time on that
            ' day matches. pDate is appended unquoted, so the caller must pass it already
            ' formatted as a SQL literal.
            strSql += " " & SQL.fAND() & SQL.fGETDATEPARTOFDATE(tbl_ChangeLog.TableName & "." & tbl_ChangeLog.col_DateColumn.ColumnName) & SQL.fEQUALS & pDate
        End If

        Using tbl_ChangeLogTableAdapter As New tbl_ChangeLogTableAdapter
            tbl_ChangeLogTableAdapter.Fill(Me.tbl_ChangeLog, strSql)
            AddToListTable()
        End Using

    End Sub

    ''' <summary>
    ''' Loads the entries logged for one row of a parent table and appends them without a table
    ''' prefix in the heading.
    ''' </summary>
    Private Sub AddParentTableRows(ByVal pCol_ID As Integer, ByVal pTableName As String)
        Dim sw As New System.Diagnostics.Stopwatch
        sw.Start()
        Dim lChangeLogAdapter As New tbl_ChangeLogTableAdapter
        Try
            lChangeLogAdapter.FillByRowID(Me.tbl_ChangeLog, pCol_ID, pTableName)
            AddToListTable()
        Finally
            If lChangeLogAdapter IsNot Nothing Then
                lChangeLogAdapter.Dispose()
            End If
        End Try
    End Sub

    ''' <summary>
    ''' Turns every row currently in tbl_ChangeLog into a list row. pIsChildTable decides whether
    ''' each heading is prefixed with the table text.
    ''' </summary>
    Private Sub AddToListTable(Optional ByVal pIsChildTable As Boolean = False)
        For Each row As tbl_ChangeLogRow In Me.tbl_ChangeLog
            AddListRow(row, pIsChildTable)
        Next
    End Sub

    ''' <summary>
    ''' Adds two sets of entries for a child table. The first set covers changes to child rows that
    ''' still exist and link to the parent, found by joining the child table. The second set covers
    ''' entries logged as "Deleted", which the join cannot find once the child row is gone because
    ''' the link-column condition then fails.
    ''' </summary>
    Private Sub AddChildRows(ByVal pParentCol_ID As Integer, ByVal pChildTable As String, ByVal pLinkColumn As String)
        Dim strSql As String = ""
        Dim sw As New System.Diagnostics.Stopwatch
        sw.Start()

        Using ChildChangeLogTableAdapter = New tbl_ChangeLogTableAdapter
            strSql = GenerateChildTableChangeSQL(pChildTable, pLinkColumn, pParentCol_ID.ToString)
            ChildChangeLogTableAdapter.Fill(Me.tbl_ChangeLog, strSql)

            AddToListTable(True)
        End Using

        sw = New System.Diagnostics.Stopwatch
        sw.Start()

        Dim sw2 As New System.Diagnostics.Stopwatch
        Using TableNameChangeLogTableAdapter = New tbl_ChangeLogTableAdapter
            TableNameChangeLogTableAdapter.FillByRowsDeleted(Me.tbl_ChangeLog, "Deleted", pChildTable, pLinkColumn, CStr(pParentCol_ID))

            sw2.Start()
            AddToListTable(True)
        End Using


    End Sub

    ''' <summary>
    ''' For example, table "tbl_Child", link "col_ParentID" and id "7" produce the base select
    ''' followed by "left join tbl_Child on tbl_changelog.col_RowID= tbl_Child.col_id where
    ''' col_tablename='tbl_Child' AND tbl_Child.col_ParentID=7".
    ''' </summary>
    Private Function GenerateChildTableChangeSQL(ByVal pTableName As String, ByVal pLinkColumn As String, ByVal pID As String) As String
        Dim SQLstr As StringBuilder = New StringBuilder

        With SQLstr
            .Append(SelectChangeLogSql)
            .Append("left join " & pTableName & " on " & "tbl_changelog.col_RowID= " & pTableName & ".col_id ")
            .Append("where col_tablename='" & pTableName & "' AND " & pTableName & "." & pLinkColumn & "=" & pID)
        End With


        Return SQLstr.ToString

    End Function

    ''' <summary>
    ''' Builds a SELECT of all change-log columns plus the user's name aliased as col_UserName, left
    ''' joined on the user id. Entries with no matching user are kept and get a null name. The
    ''' trailing space lets callers append a WHERE clause or another join directly.
    ''' </summary>
    Private Function SelectChangeLogSql() As String
        m_StrBuilder = New StringBuilder
        With m_StrBuilder
            .Append(SQL.fSELECT & tbl_ChangeLog.TableName & ".*" & SQL.COMMA())
            .Append(m_UserDs.tbl_User.TableName & "." & m_UserDs.tbl_User.col_NameColumn.ColumnName & " as col_UserName ")
            .Append(" from " & tbl_ChangeLog.TableName & SQL.fLEFTJOIN & m_UserDs.tbl_User.TableName & SQL.JoinON & tbl_ChangeLog.TableName & ".col_userid = " & m_UserDs.tbl_User.TableName & ".col_id ")
        End With
        Return m_StrBuilder.ToString
    End Function

    ''' <summary>
    ''' Maps one log row to a display row and skips hidden columns. A null old value, new value, row
    ''' id or user becomes an empty string, so the list never holds nulls in these fields.
    ''' </summary>
    Private Sub AddListRow(ByVal pRow As tbl_ChangeLogRow, Optional ByVal pIsChildTable As Boolean = False)
        Dim sw As New System.Diagnostics.Stopwatch
        sw.Start()
        If DontShowThisColumn(pRow.col_ColumnName) Then
            Exit Sub
        End If


        Dim clRow As tbl_ChangeLogListUBRow
        clRow = Me.tbl_ChangeLogListUB.Newtbl_ChangeLogListUBRow


        clRow.col_ColumnName = pRow.col_ColumnName
        clRow.col_Date = pRow.col_Date
        clRow.col_FieldChanged = GetColumnText(pRow.col_TableName, pRow.col_ColumnName, pIsChildTable)

        If Not pRow.Iscol_OldValueNull Then
            clRow.col_OldValue = pRow.col_OldValue
        Else
            clRow.col_OldValue = ""
        End If

        If Not pRow.Iscol_NewValueNull Then
            ' A new value of "Deleted", in any letter case, marks a deletion entry and is shown as
            ' localized text instead.
            If StringHelper.IsEqualIgnoreCase("Deleted", pRow.col_NewValue) Then
                clRow.col_NewValue = LanguageLib.GetText("ChangeLogDeleted", DevTypes.ResourcesType.Common)
            Else
                clRow.col_NewValue = pRow.col_NewValue
            End If
        Else
            clRow.col_NewValue = ""
        End If


        If Not pRow.IsNull(Me.tbl_ChangeLog.col_RowIDColumn.ColumnName) Then
            clRow.col_RowID = CStr(pRow.col_RowID)
        Else
            clRow.col_RowID = ""
        End If

        clRow.col_TableName = pRow.col_TableName

        If Not pRow.Iscol_UserNameNull Then
            clRow.col_User = pRow.col_UserName
        Else
            clRow.col_User = ""
        End If

        clRow.col_ChangeLogID = CStr(pRow.col_ID)

        Me.tbl_ChangeLogListUB.Addtbl_ChangeLogListUBRow(clRow)


    End Sub

    ''' <summary>
    ''' Entries for these column names are never shown in the list. Names are compared ignoring
    ''' case.
    ''' </summary>
    Private Function DontShowThisColumn(ByVal pColumnName As String) As Boolean

        If StringHelper.IsEqualIgnoreCase(pColumnName, "col_UserID") Then
            Return True
        End If

        If StringHelper.IsEqualIgnoreCase(pColumnName, "col_JournalNo") Then
            Return True
        End If

        If StringHelper.IsEqualIgnoreCase(pColumnName, "col_JournalYear") Then
            Return True
        End If

        If StringHelper.IsEqualIgnoreCase(pColumnName, "col_BillNo") Then
            Return True
        End If

        If StringHelper.IsEqualIgnoreCase(pColumnName, "col_BillYear") Then
            Return True
        End If

        If StringHelper.IsEqualIgnoreCase(pColumnName, "col_SaleNo") Then
            Return True
        End If

        If StringHelper.IsEqualIgnoreCase(pColumnName, "col_SaleYear") Then
            Return True
        End If

        If StringHelper.IsEqualIgnoreCase(pColumnName, "col_UDate") Then
            Return True
        End If

        If StringHelper.IsEqualIgnoreCase(pColumnName, "col_AmountUnpaid") Then
            Return True
        End If

        Return False
    End Function

    ''' <summary>
    ''' Parent entries show only the column text. Child entries show "table text, column text": for
    ''' example, tbl_Order with col_Price gives "Order, Price" when neither name has a translation.
    ''' </summary>
    Private Function GetColumnText(ByVal pTable As String, ByVal pColumn As String, Optional ByVal pIsChildTable As Boolean = False) As String
        If pIsChildTable = False Then
            Return GetTranslatedText(pColumn)
        End If


        Return GetTranslatedText(pTable) & ", " & GetTranslatedText(pColumn)
    End Function

    ''' <summary>
    ''' Keeps the part after the first "col_", or after the first "tbl_" if there is no "col_", and
    ''' looks up the matching ChangeLogColumnHeader or ChangeLogTableHeader key. An empty
    ''' translation falls back to the stripped name, so "col_Price" becomes "Price". A name
    ''' containing neither prefix returns "".
    ''' </summary>
    Private Function GetTranslatedText(ByVal pIN As String) As String
        Dim t As String
        Dim lResult As String = ""

        If pIN.IndexOf("col_") >= 0 Then
            t = pIN.Substring(pIN.IndexOf("col_") + 4)
            lResult = t
            t = LookupText("ChangeLogColumnHeader" & t)
            If t.Length > 0 Then
                lResult = t
            End If

        ElseIf pIN.IndexOf("tbl_") >= 0 Then
            t = pIN.Substring(pIN.IndexOf("tbl_") + 4)
            lResult = t
            t = LookupText("ChangeLogTableHeader" & t)
            If t.Length > 0 Then
                lResult = t
            End If
        End If

        Return lResult

    End Function

    ''' <summary>
    ''' Callers treat an empty result as meaning no translation exists.
    ''' </summary>
    Private Function LookupText(ByVal pLookupText As String) As String
        Return StdLib.pvCStr(LanguageLib.GetText(pLookupText, DevTypes.ResourcesType.Common), "")
    End Function

End Class
