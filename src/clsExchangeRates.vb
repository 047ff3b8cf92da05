''' <summary>
''' Returns a fixed, shared exchange rate for the codes "EUR" or "YEN" and throws for any other
''' code.
''' </summary>
Public Class clsExchangeRates
    'Declare the class level variables
    Private Shared ReadOnly dblEuroExchangeRate As Double = 0.92
    Private Shared ReadOnly dblYenExchangeRate As Double = 121.17
    Private ReadOnly strEURO_CURRENCY_TYPE As String = "EUR"
    Private ReadOnly strYEN_CURRENCY_TYPE As String = "YEN"

    Public Function getExchangeRate(ByVal strCurrencyType As String) As Double
        ' Codes must match exactly; any other value reaches the exception below.
        If strCurrencyType = strEURO_CURRENCY_TYPE Then
            Return dblEuroExchangeRate
        ElseIf strCurrencyType = strYEN_CURRENCY_TYPE Then
            Return dblYenExchangeRate
        Else
            ' The message includes the rejected code, and callers must catch ArgumentException to
            ' handle unsupported currencies.
            Throw New System.ArgumentException("ERROR E0005: We apologize. We have not updated the exchange rates for " & strCurrencyType & ". Please try again later.")
        End If
    End Function

End Class
