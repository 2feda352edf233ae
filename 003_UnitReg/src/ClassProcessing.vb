''' <summary>
''' Fills in a zero from-units, to-units or value from the other two and the two prices passed in.
''' When to-units are set but from-units are zero, from-units copy the to-units and the value is
''' recomputed at the from-price; the reverse case copies from-units into to-units.
''' </summary>
Public Class ClassProcessing

    Private Sub GetTrnValue(ByRef v_dUnitFrom As Double, ByRef v_dUnitTo As Double, ByRef v_dValue As Double, v_dFundToPrice As Double, v_dFundFromPrice As Double)
        ' When both unit counts are zero, each is derived from the value. For example, a value of
        ' 100 at from-price 2 and to-price 4 gives 50 from-units and 25 to-units, and a zero price
        ' gives an infinite or NaN result.
        If v_dUnitFrom = 0 Then
            If v_dUnitTo = 0 Then
                v_dUnitFrom = v_dValue / v_dFundFromPrice
                v_dUnitTo = v_dValue / v_dFundToPrice
            Else
                v_dUnitFrom = v_dUnitTo
                v_dValue = v_dUnitFrom * v_dFundFromPrice
            End If
        Else
            If v_dUnitTo = 0 Then
                If v_dUnitFrom = 0 Then
                    v_dUnitFrom = v_dValue / v_dFundFromPrice
                    v_dUnitTo = v_dUnitFrom
                Else
                    v_dUnitTo = v_dUnitFrom
                    v_dValue = v_dUnitFrom * v_dFundFromPrice
                End If
            Else
                ' When both unit counts are set, only a zero value causes a change: the from-units
                ' take the to-units and the value is recomputed.
                If v_dValue = 0 Then
                    If v_dUnitTo = 0 Then
                        v_dUnitFrom = v_dUnitTo
                        v_dValue = v_dUnitFrom * v_dFundFromPrice
                    Else
                        v_dUnitFrom = v_dUnitTo
                        v_dValue = v_dUnitFrom * v_dFundFromPrice
                    End If
                End If
            End If
        End If
    End Sub

End Class
