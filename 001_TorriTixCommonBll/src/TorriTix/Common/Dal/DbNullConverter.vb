Namespace Global.TorriTix.Common.Dal

    ''' <summary>
    ''' Turns a value read from the database into a .NET value: DBNull and Nothing become Nothing,
    ''' anything else is converted to the asked type.
    ''' </summary>
    Public NotInheritable Class DbNullConverter

        ''' <summary>
        ''' The class has only shared members, and the private constructor stops anyone from
        ''' creating an instance.
        ''' </summary>
        Private Sub New()
        End Sub

        ''' <summary>
        ''' Treats Nothing and DBNull.Value alike, so each converter returns Nothing for both.
        ''' </summary>
        Private Shared Function IsNull(ByVal pValue As Object) As Boolean
            Return pValue Is Nothing OrElse IsDBNull(pValue)
        End Function

        Public Shared Function ToTextString(ByVal pValue As Object) As String
            If IsNull(pValue) Then Return Nothing
            Return pValue.ToString
        End Function

        ''' <summary>
        ''' CInt rounds to even, so 2.5 gives 2. It also parses text such as "12", and throws
        ''' InvalidCastException for a value it cannot convert.
        ''' </summary>
        Public Shared Function ToNullableInteger(ByVal pValue As Object) As Integer?
            If IsNull(pValue) Then Return Nothing
            Return CInt(pValue)
        End Function

        Public Shared Function ToNullableBoolean(ByVal pValue As Object) As Boolean?
            If IsNull(pValue) Then Return Nothing
            Return CBool(pValue)
        End Function

        Public Shared Function ToNullableDecimal(ByVal pValue As Object) As Decimal?
            If IsNull(pValue) Then Return Nothing
            Return CDec(pValue)
        End Function

        ''' <summary>
        ''' CDate parses text with the current culture, so the same string can give different dates
        ''' on differently set up machines.
        ''' </summary>
        Public Shared Function ToNullableDateTime(ByVal pValue As Object) As Date?
            If IsNull(pValue) Then Return Nothing
            Return CDate(pValue)
        End Function

    End Class

End Namespace
