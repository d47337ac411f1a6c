' Stores named flags as rows of a database table that hold a text value, a date value and a
' row-version stamp, and reads and writes them over a fresh SQL Server connection per call. Reads
' return the stamp, and updates and deletes only succeed while the caller's stamp still matches
' the row, so a stale caller gets False rather than overwriting a newer value. The Set methods
' check whether the row exists and then update or insert. The Boolean and date helpers on top
' create a missing flag on first use, so callers can ask about any name without setting it up
' beforehand.
#Region " imports "
Imports TorriTix.Common.Dal

Imports System.Data.SqlClient
#End Region

Public Class FlagHandler

#Region " constants "
    ''' <summary>
    ''' Table and column names shared by every query below; the name column is the lookup key and
    ''' the timestamp column is read back as a byte array for the concurrency checks in the UPDATE
    ''' and DELETE statements.
    ''' </summary>
    Const cFlagTableName As String = "tbl_Flag"
    Const cNameColumnName As String = "col_Name"
    Const cStringValueColumnName As String = "col_StringValue"
    Const cDateValueColumnName As String = "col_DateValue"
    Const cTimestampColumnName As String = "col_Timestamp"
#End Region

#Region " SELECT, UPDATE and INSERT string values "

    ''' <summary>
    ''' Returns True and fills both ByRef arguments only when a row with this name exists; on False
    ''' they keep whatever the caller passed in.
    ''' </summary>
    Public Function GetStringValue(ByVal pFlagName As String, ByRef pStringValue As String, ByRef pTimestamp() As Byte) As Boolean

        Using _SqlConnectionclinic As New SqlConnection(My.Settings.TorriTix_ClinicConnectionString)
            _SqlConnectionclinic.Open()

            Dim mySelectQuery As String = SQL.BuildSelect(cFlagTableName, New String() {cStringValueColumnName, cTimestampColumnName}) & SQL.BuildWhere(cNameColumnName, DevTypes.ComparativeOperators.EqualTo, pFlagName, Nothing, True)
            Using mySqlCommandClinic As New SqlCommand(mySelectQuery, _SqlConnectionclinic)
                ' CloseConnection closes the connection as soon as the reader is disposed, which
                ' the Using blocks also do on the early Return.
                Using mySqlDataReader As SqlDataReader = mySqlCommandClinic.ExecuteReader(CommandBehavior.CloseConnection)
                    ' The loop body returns on the first row, so it works as a single "if found"
                    ' test and any further rows with the same name are ignored.
                    While mySqlDataReader.Read
                        pStringValue = DbNullConverter.ToTextString(mySqlDataReader.Item(0))
                        pTimestamp = mySqlDataReader.Item(1)
                        Return True
                    End While
                End Using
            End Using
        End Using

        Return False

    End Function

    Public Function SetStringValue(ByVal pFlagName As String, ByVal pStringValue As String, ByVal pTimestamp() As Byte) As Boolean
        ' The existence check passes Nothing for the ByRef outputs, so the value and stamp it
        ' reads are discarded. An existing row is then updated under the caller's stamp, and a
        ' missing one is inserted without any stamp.
        If GetStringValue(pFlagName, Nothing, Nothing) Then
            Return UpdateStringValue(pFlagName, pStringValue, pTimestamp)
        Else
            Return InsertStringValue(pFlagName, pStringValue)
        End If
    End Function

    Private Function UpdateStringValue(ByVal pFlagName As String, ByVal pStringValue As String, ByVal pTimestamp() As Byte) As Boolean

        Using _SqlConnectionclinic As New SqlConnection(My.Settings.TorriTix_ClinicConnectionString)
            _SqlConnectionclinic.Open()

            ' The WHERE clause matches both name and stamp, so the update only touches the row if
            ' nobody has changed it since the caller read that stamp.
            Dim myUpdateQuery As String = SQL.BuildUpdate(cFlagTableName, New String() {cStringValueColumnName}, New String() {"@col_StringValue"}, SQL.fWHERE() & cNameColumnName & SQL.fEQUALS() & "@col_Name" & SQL.fAND() & cTimestampColumnName & SQL.fEQUALS() & "@col_Timestamp")
            Using mySqlCommandClinic As New SqlCommand(myUpdateQuery, _SqlConnectionclinic)

                Dim col_NameSqlParameter = New SqlParameter("@col_Name", Data.SqlDbType.NVarChar, 250)
                col_NameSqlParameter.Value = pFlagName
                mySqlCommandClinic.Parameters.Add(col_NameSqlParameter)

                ' Size -1 declares an NVARCHAR(MAX) parameter, so the text value has no fixed
                ' length limit.
                Dim col_StringValueSqlParameter = New SqlParameter("@col_StringValue", Data.SqlDbType.NVarChar, -1)
                ' An empty or Nothing string is stored as database NULL, so "" and Nothing cannot
                ' be told apart once written.
                If String.IsNullOrEmpty(pStringValue) Then
                    col_StringValueSqlParameter.Value = DBNull.Value
                Else
                    col_StringValueSqlParameter.Value = pStringValue
                End If
                mySqlCommandClinic.Parameters.Add(col_StringValueSqlParameter)

                Dim col_TimestampSqlParameter As New SqlParameter("@col_Timestamp", Data.SqlDbType.Timestamp)
                col_TimestampSqlParameter.Value = pTimestamp
                mySqlCommandClinic.Parameters.Add(col_TimestampSqlParameter)

                ' Exactly one affected row means success; zero rows means the name is gone or the
                ' stamp no longer matches, and the method reports False without retrying.
                If mySqlCommandClinic.ExecuteNonQuery() = 1 Then
                    Return True
                Else
                    Return False
                End If

            End Using
        End Using

    End Function

    Private Function InsertStringValue(ByVal pFlagName As String, ByVal pStringValue As String) As Boolean

        Using _SqlConnectionclinic As New SqlConnection(My.Settings.TorriTix_ClinicConnectionString)
            _SqlConnectionclinic.Open()

            ' Only the name and text value are sent; the stamp is not supplied, so a caller
            ' needing it must read the row again afterwards.
            Dim myInsertQuery As String = SQL.BuildInsert(cFlagTableName, New String() {cNameColumnName, cStringValueColumnName}, New String() {"@col_Name", "@col_StringValue"})
            Using mySqlCommandClinic As New SqlCommand(myInsertQuery, _SqlConnectionclinic)

                Dim col_NameSqlParameter = New SqlParameter("@col_Name", Data.SqlDbType.NVarChar, 250)
                col_NameSqlParameter.Value = pFlagName
                mySqlCommandClinic.Parameters.Add(col_NameSqlParameter)

                Dim col_StringValueSqlParameter = New SqlParameter("@col_StringValue", Data.SqlDbType.NVarChar, -1)
                If String.IsNullOrEmpty(pStringValue) Then
                    col_StringValueSqlParameter.Value = DBNull.Value
                Else
                    col_StringValueSqlParameter.Value = pStringValue
                End If
                mySqlCommandClinic.Parameters.Add(col_StringValueSqlParameter)

                If mySqlCommandClinic.ExecuteNonQuery() = 1 Then
                    Return True
                Else
                    Return False
                End If

            End Using
        End Using

    End Function

#End Region

#Region " SELECT, UPDATE and INSERT date values "

    ''' <summary>
    ''' Same lookup as GetStringValue but returns the date column as a nullable DateTime, which
    ''' stays without a value when the column holds NULL.
    ''' </summary>
    Public Function GetDateValue(ByVal pFlagName As String, ByRef pDateValue As DateTime?, ByRef pTimestamp() As Byte) As Boolean

        Using _SqlConnectionclinic As New SqlConnection(My.Settings.TorriTix_ClinicConnectionString)
            _SqlConnectionclinic.Open()

            Dim mySelectQuery As String = SQL.BuildSelect(cFlagTableName, New String() {cDateValueColumnName, cTimestampColumnName}) & SQL.BuildWhere(cNameColumnName, DevTypes.ComparativeOperators.EqualTo, pFlagName, Nothing, True)
            Using mySqlCommandClinic As New SqlCommand(mySelectQuery, _SqlConnectionclinic)
                Using mySqlDataReader As SqlDataReader = mySqlCommandClinic.ExecuteReader(CommandBehavior.CloseConnection)
                    While mySqlDataReader.Read
                        pDateValue = DbNullConverter.ToNullableDateTime(mySqlDataReader.Item(0))
                        pTimestamp = mySqlDataReader.Item(1)
                        Return True
                    End While
                End Using
            End Using
        End Using

        Return False

    End Function

    Public Function SetDateValue(ByVal pFlagName As String, ByVal pDateValue As DateTime?, ByVal pTimestamp() As Byte) As Boolean
        ' Existence is tested with GetStringValue; only whether the row is found matters here,
        ' since its value and stamp are discarded.
        If GetStringValue(pFlagName, Nothing, Nothing) Then
            Return UpdateDateValue(pFlagName, pDateValue, pTimestamp)
        Else
            Return InsertDateValue(pFlagName, pDateValue)
        End If
    End Function

    ''' <summary>
    ''' Same stamp-guarded update pattern as UpdateStringValue, writing NULL when the nullable date
    ''' has no value.
    ''' </summary>
    Private Function UpdateDateValue(ByVal pFlagName As String, ByVal pDateValue As DateTime?, ByVal pTimestamp() As Byte) As Boolean

        Using _SqlConnectionclinic As New SqlConnection(My.Settings.TorriTix_ClinicConnectionString)
            _SqlConnectionclinic.Open()

            Dim myUpdateQuery As String = SQL.BuildUpdate(cFlagTableName, New String() {cDateValueColumnName}, New String() {"@col_DateValue"}, SQL.fWHERE() & cNameColumnName & SQL.fEQUALS() & "@col_Name" & SQL.fAND() & cTimestampColumnName & SQL.fEQUALS() & "@col_Timestamp")
            Using mySqlCommandClinic As New SqlCommand(myUpdateQuery, _SqlConnectionclinic)

                Dim col_NameSqlParameter = New SqlParameter("@col_Name", Data.SqlDbType.NVarChar, 250)
                col_NameSqlParameter.Value = pFlagName
                mySqlCommandClinic.Parameters.Add(col_NameSqlParameter)

                Dim col_DateValueSqlParameter = New SqlParameter("@col_DateValue", Data.SqlDbType.DateTime)
                If pDateValue.HasValue Then
                    col_DateValueSqlParameter.Value = pDateValue.Value
                Else
                    col_DateValueSqlParameter.Value = DBNull.Value
                End If
                mySqlCommandClinic.Parameters.Add(col_DateValueSqlParameter)

                Dim col_TimestampSqlParameter As New SqlParameter("@col_Timestamp", Data.SqlDbType.Timestamp)
                col_TimestampSqlParameter.Value = pTimestamp
                mySqlCommandClinic.Parameters.Add(col_TimestampSqlParameter)

                If mySqlCommandClinic.ExecuteNonQuery() = 1 Then
                    Return True
                Else
                    Return False
                End If

            End Using
        End Using

    End Function

    Private Function InsertDateValue(ByVal pFlagName As String, ByVal pDateValue As DateTime?) As Boolean

        Using _SqlConnectionclinic As New SqlConnection(My.Settings.TorriTix_ClinicConnectionString)
            _SqlConnectionclinic.Open()

            Dim myInsertQuery As String = SQL.BuildInsert(cFlagTableName, New String() {cNameColumnName, cDateValueColumnName}, New String() {"@col_Name", "@col_DateValue"})
            Using mySqlCommandClinic As New SqlCommand(myInsertQuery, _SqlConnectionclinic)

                Dim col_NameSqlParameter = New SqlParameter("@col_Name", Data.SqlDbType.NVarChar, 250)
                col_NameSqlParameter.Value = pFlagName
                mySqlCommandClinic.Parameters.Add(col_NameSqlParameter)

                Dim col_DateValueSqlParameter = New SqlParameter("@col_DateValue", Data.SqlDbType.DateTime)
                If pDateValue.HasValue Then
                    col_DateValueSqlParameter.Value = pDateValue.Value
                Else
                    col_DateValueSqlParameter.Value = DBNull.Value
                End If
                mySqlCommandClinic.Parameters.Add(col_DateValueSqlParameter)

                If mySqlCommandClinic.ExecuteNonQuery() = 1 Then
                    Return True
                Else
                    Return False
                End If

            End Using
        End Using

    End Function

#End Region

#Region " DELETE "

    ''' <summary>
    ''' Deletes only while the stamp still matches; a stale stamp deletes nothing and returns False.
    ''' </summary>
    Public Function DeleteFlag(pFlagName As String, pTimestamp() As Byte) As Boolean

        Using _SqlConnectionclinic As New SqlConnection(My.Settings.TorriTix_ClinicConnectionString)
            _SqlConnectionclinic.Open()

            Dim myDeleteQuery As String = SQL.BuildDelete(cFlagTableName, SQL.fWHERE() & cNameColumnName & SQL.fEQUALS() & "@col_Name" & SQL.fAND() & cTimestampColumnName & SQL.fEQUALS() & "@col_Timestamp")
            Using mySqlCommandClinic As New SqlCommand(myDeleteQuery, _SqlConnectionclinic)

                Dim col_NameSqlParameter = New SqlParameter("@col_Name", Data.SqlDbType.NVarChar, 250)
                col_NameSqlParameter.Value = pFlagName
                mySqlCommandClinic.Parameters.Add(col_NameSqlParameter)

                Dim col_TimestampSqlParameter As New SqlParameter("@col_Timestamp", Data.SqlDbType.Timestamp)
                col_TimestampSqlParameter.Value = pTimestamp
                mySqlCommandClinic.Parameters.Add(col_TimestampSqlParameter)

                If mySqlCommandClinic.ExecuteNonQuery() = 1 Then
                    Return True
                Else
                    Return False
                End If

            End Using
        End Using

    End Function

#End Region

#Region " Boolean & DateTime flags "

    Public Function IsBooleanFlagTrue(ByVal pFlagName As String) As Boolean
        ' Passes Nothing for the stamp, so any stamp read or created inside is not returned to the
        ' caller.
        Return IsBooleanFlagTrue(pFlagName, Nothing)
    End Function

    Public Function IsBooleanFlagTrue(ByVal pFlagName As String, ByRef pTimestamp() As Byte) As Boolean

        Dim myStringValue As String = Nothing
        ' When the flag exists, its stored text is parsed as a Boolean and the stamp is handed
        ' back through pTimestamp.
        If GetStringValue(pFlagName, myStringValue, pTimestamp) Then
            Return Parser.TryParseBoolean(myStringValue)
        Else
            ' Create the flag, initially set to False
            If InsertStringValue(pFlagName, Boolean.FalseString) Then
                ' After creating the row with the text "False", the method calls itself so the new
                ' row is read back through the normal path, which also returns its fresh stamp.
                Return IsBooleanFlagTrue(pFlagName, pTimestamp)
            Else
                ' If the insert reports no affected row, the flag is read once more before giving
                ' up with an exception.
                If GetStringValue(pFlagName, myStringValue, pTimestamp) Then
                    Return Parser.TryParseBoolean(myStringValue)
                Else
                    Throw New TorriTixException($"Unable to create a flag named {pFlagName}.")
                End If
            End If
        End If

    End Function

    Public Function IsDateFlagLongerAgoThan(ByVal pFlagName As String, ByVal pTimeSpan As TimeSpan) As Boolean
        Return IsDateFlagLongerAgoThan(pFlagName, pTimeSpan, Nothing)
    End Function

    ''' <summary>
    ''' A flag holding a date counts as elapsed when more than pTimeSpan has passed since that date.
    ''' A NULL date or a missing flag is set to the current local time and reported as elapsed, so
    ''' the first check after creation or reset returns True.
    ''' </summary>
    Public Function IsDateFlagLongerAgoThan(ByVal pFlagName As String, ByVal pTimeSpan As TimeSpan, ByRef pTimestamp() As Byte) As Boolean

        Dim myDateValue As DateTime? = Nothing
        If GetDateValue(pFlagName, myDateValue, pTimestamp) Then
            If myDateValue IsNot Nothing Then
                ' flag was found and has a value
                Dim myTimeSpan As TimeSpan = DateTime.Now.Subtract(myDateValue)

                ' The comparison is strict: with a stored 10:00, a current time of 10:30 and a
                ' span of 15 minutes, 30 > 15 gives True, while exactly 15 minutes gives False.
                Return myTimeSpan > pTimeSpan
            Else
                ' flag was found but date was null
                ' the date was set to null, possibly to indicate that it is time to update it
                If UpdateDateValue(pFlagName, DateTime.Now, pTimestamp) Then
                    ' Re-reads the row so pTimestamp holds the stamp produced by the update just
                    ' made, not the one used to guard it.
                    GetDateValue(pFlagName, myDateValue, pTimestamp)
                    Return True
                Else
                    ' this means that there was a concurrency exception
                    ' try again
                    Return IsDateFlagLongerAgoThan(pFlagName, pTimeSpan, pTimestamp)
                End If
            End If

        Else
            ' flag does not exist

            ' Create a flag and set it to Now so that we can measure the time down
            If InsertDateValue(pFlagName, DateTime.Now) Then
                ' a flag was created so from now on methode GetStringValue can be used
                ' next time it will work
                GetDateValue(pFlagName, myDateValue, pTimestamp)

                ' A freshly created flag is always reported as elapsed.
                Return True

            Else
                ' Raised when the insert affects no row; unlike the Boolean helper, there is no
                ' second read before giving up.
                Throw New TorriTixException($"Unable to create a flag named {pFlagName}.")

            End If
        End If

    End Function

#End Region

End Class
