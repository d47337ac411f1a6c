''' <summary>
''' Provides small numeric helpers used in money calculations: rounding, comparing doubles within a
''' tolerance, taking an absolute value and splitting off a whole part. The percentage group forms a
''' matched set, so GetAmountAfterDiscount and GetOrdinaryAmount invert each other and GetDiscount
''' gives the difference between the two amounts. For example, with 20%, 100 becomes 80 and 80 goes
''' back to 100. No state is kept, and every member is Shared.
''' </summary>
Public Class NumberHelper
    ''' <summary>
    ''' Uses banker's rounding, so an exact midpoint goes to the even neighbour. For example, 0.125
    ''' rounds to 0.12 and 0.135 to 0.14 at two places.
    ''' </summary>
    Public Shared Function RoundOff(value As Double, Optional precision As Integer = 2) As Double
        Return Math.Round(value, precision, MidpointRounding.ToEven)
    End Function

    ''' <summary>
    ''' The tolerance is 10 to the power of minus precision, which is 0.01 for the default of 2. The
    ''' comparison is strict, so values exactly one tolerance apart count as different.
    ''' </summary>
    Public Shared Function IsDecimalEqual(value1 As Double, value2 As Double, Optional precision As Integer = 2) As Boolean
        Dim tolerance As Double = (1 / (Math.Pow(10, precision)))
        IsDecimalEqual = (Math.Abs(value1 - value2) < tolerance)
    End Function

    Public Shared Function DecimalPositive(pDecimal As Decimal) As Decimal
        Return Math.Abs(pDecimal)
    End Function

#Region "Percentage Calculations"
    ''' <summary>
    ''' Example: 250 at 10% gives 250 * 90 / 100 = 225. A percent above 100 gives a negative result.
    ''' </summary>
    Public Shared Function GetAmountAfterDiscount(ByVal pOrdinaryAmount As Decimal, ByVal pDiscountPercent As Decimal) As Decimal
        Return ((pOrdinaryAmount * (100 - pDiscountPercent)) / 100)
    End Function


    Public Shared Function GetDiscount(ByVal pOrdinaryAmount As Decimal, ByVal pDiscountPercent As Decimal) As Decimal
        Return ((pOrdinaryAmount * pDiscountPercent) / 100)
    End Function


    ''' <summary>
    ''' Reverses GetAmountAfterDiscount. At 100% the divisor would be zero, so that case is rejected
    ''' with the application's own exception. Example: 225 at 10% gives 22500 / 90 = 250.
    ''' </summary>
    Public Shared Function GetOrdinaryAmount(ByVal pAmountAfterDiscount As Decimal, ByVal pDiscountPercent As Decimal) As Decimal
        If pDiscountPercent = 100 Then
            Throw New TorriTix.Common.TorriTixException("Impossible to find ordinary amount when discount is 100%.")
        Else
            Return ((pAmountAfterDiscount * 100) / (100 - pDiscountPercent))
        End If
    End Function
#End Region

    ''' <summary>
    ''' Floors rather than truncates, so pDigits is always in [0, 1). For example, 12.75 returns 12
    ''' with 0.75, and -2.3 returns -3 with 0.7. Convert.ToInt32 throws OverflowException when the
    ''' floor falls outside the Int32 range.
    ''' </summary>
    Public Shared Function GetWholeNumber(pAmount As Decimal, ByRef pDigits As Decimal) As Int32
        Dim WholeNumberValue As Int32 = Convert.ToInt32(Math.Floor(pAmount))
        pDigits = pAmount - WholeNumberValue
        Return WholeNumberValue
    End Function
End Class
