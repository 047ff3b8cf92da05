Public Class clsCommission
    'Broker commission rates are $2.95 on orders under $999, $9.95 for orders from $999 to under $4999
    'and $14.95 for orders of $4999 or more
    Public Shared Function calculateCommission(ByVal dblUSAmount As Double) As Double
        'Calculate The Commission 
        If dblUSAmount < 999 Then
            ' Any amount below 999, negatives included, pays $2.95.
            calculateCommission = 2.95
        ElseIf dblUSAmount < 4999 Then
            ' Exactly 999 pays $9.95 and exactly 4999 pays $14.95.
            calculateCommission = 9.95
        Else
            calculateCommission = 14.95
        End If
    End Function

End Class
