Module RoundingModule

    ''' <summary>
    ''' Rounds to two decimal places, halves away from zero.
    ''' </summary>
    Public Function Roundto2Dec(ByVal Value As Decimal) As Decimal
        Return Math.Round(Value, 2, MidpointRounding.AwayFromZero)
    End Function

    ''' <summary>
    ''' Rounds a feed rate: two decimals below 10, one below 100, none from 100 up.
    ''' </summary>
    Public Function VarRounding2(ByVal Value As Decimal) As Decimal
        If Value < 10 Then
            Return Math.Round(Value, 2, MidpointRounding.AwayFromZero)
        ElseIf Value < 100 Then
            Return Math.Round(Value, 1, MidpointRounding.AwayFromZero)
        End If
        Return Math.Round(Value, 0, MidpointRounding.AwayFromZero)
    End Function

    ''' <summary>
    ''' Rounds to the nearest 0.05.
    ''' </summary>
    Public Function RoundtoNearest05(ByVal Value As Decimal) As Decimal
        Return Math.Round(Value * 20, MidpointRounding.AwayFromZero) / 20
    End Function

End Module
