Friend Module Helper
    ''' <summary>
    ''' Rounds to iDigits decimals, halves away from zero.
    ''' </summary>
    Friend Function RMe(dValue As Double, iDigits As Integer) As Double
        Return Math.Round(dValue, iDigits, MidpointRounding.AwayFromZero)
    End Function
End Module
