''' <summary>
''' Abstract base that turns loosely typed date filter inputs into typed values. The operator may be
''' a DevTypes.ComparativeOperators value or an Int32 database code; the code is mapped to the
''' matching enum member, and any other type gives Nothing. A date is kept only if it is already a
''' Date. ValidateDateCriteria throws when Between has no second date. Any exception, an unknown
''' operator or a missing first date resets all three outputs to Nothing. For example, GreaterThan
''' with only the first date keeps the operator and that date, while Between with one date yields
''' three Nothing values.
''' </summary>
Public MustInherit Class SearchCriteria
    Protected Sub New()

    End Sub

    Protected Sub ConvertDateCriteriaValuesIfValid(ByVal pOperator As Object, ByVal pDate1 As Object, ByVal pDate2 As Object, ByRef pConvertedOperator As DevTypes.ComparativeOperators?, ByRef pConvertedDate1 As Date?, ByRef pConvertedDate2 As Date?)
        If TypeOf pOperator Is DevTypes.ComparativeOperators Then
            pConvertedOperator = CType(pOperator, DevTypes.ComparativeOperators)
        ElseIf TypeOf pOperator Is Int32 Then
            Select Case CInt(pOperator)
                Case LookupSystem.ComparativeOperatorsInDatabaseIntValues.GreaterThan
                    pConvertedOperator = DevTypes.ComparativeOperators.GreaterThan
                Case LookupSystem.ComparativeOperatorsInDatabaseIntValues.LowerThan
                    pConvertedOperator = DevTypes.ComparativeOperators.LessThan
                Case LookupSystem.ComparativeOperatorsInDatabaseIntValues.Equal
                    pConvertedOperator = DevTypes.ComparativeOperators.EqualTo
                Case LookupSystem.ComparativeOperatorsInDatabaseIntValues.Between
                    pConvertedOperator = DevTypes.ComparativeOperators.Between
                Case Else
                    pConvertedOperator = Nothing
            End Select
        Else
            pConvertedOperator = Nothing
        End If

        If TypeOf pDate1 Is Date Then
            pConvertedDate1 = CDate(pDate1)
        Else
            pConvertedDate1 = Nothing
        End If

        If TypeOf pDate2 Is Date Then
            pConvertedDate2 = CDate(pDate2)
        Else
            pConvertedDate2 = Nothing
        End If

        If pConvertedOperator IsNot Nothing AndAlso pConvertedDate1 IsNot Nothing Then
            Try
                Me.ValidateDateCriteria(pConvertedOperator.Value, pConvertedDate1.Value, pConvertedDate2, String.Empty)
            Catch
                pConvertedOperator = Nothing
                pConvertedDate1 = Nothing
                pConvertedDate2 = Nothing
            End Try
        Else
            pConvertedOperator = Nothing
            pConvertedDate1 = Nothing
            pConvertedDate2 = Nothing
        End If
    End Sub

    Protected Sub ValidateDateCriteria(ByVal pOperator As DevTypes.ComparativeOperators, ByVal pDate1 As Date, ByVal pDate2 As Date?, ByVal pDate2ParameterNameAtClient As String)
        Select Case pOperator
            Case DevTypes.ComparativeOperators.Between
                If pDate2 Is Nothing Then
                    Throw New ArgumentNullException(pDate2ParameterNameAtClient, "Second value in range must be set.")
                End If
        End Select
    End Sub
End Class
