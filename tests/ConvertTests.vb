Imports Xunit

Public Class ConvertTests

    ' Shows the program's form, enters the amount and the code, presses Convert and reads the result.
    Private Shared Function Convert(ByVal strAmount As String, ByVal strCurrencyType As String) As String
        ' Using disposes the form when the helper returns, so each call starts from a fresh form
        ' with no text or result left over from an earlier test.
        Using frm As New XchangeRates.frmXchangeRates()
            ' Show is needed because PerformClick raises Click only when the button can be
            ' selected, and that requires a visible form.
            frm.Show()
            frm.txtAmount.Text = strAmount
            frm.cboCurrency.Text = strCurrencyType
            frm.btnConvert.PerformClick()
            ' The first result is saved here because the second click below overwrites the label.
            Dim strResult As String = frm.lblResult.Text
            ' An empty amount then replaces whatever the label showed with its message.
            frm.txtAmount.Text = ""
            frm.btnConvert.PerformClick()
            Assert.Equal("Please enter the amount in US dollars.", frm.lblResult.Text)
            Return strResult
        End Using
    End Function

    <Theory>
    <InlineData(1000, "EUR", 9.95, 910.85)>
    <InlineData(5000, "YEN", 14.95, 604038.51)>
    Public Sub ConvertShowsCommissionAndAmountReceived(ByVal dblAmount As Double, ByVal strCurrencyType As String, ByVal dblCommission As Double, ByVal dblReceived As Double)
        ' ToString and N2 both use the current culture, so the amount entered and the expected
        ' strings are formatted alike.
        Dim strResult As String = Convert(dblAmount.ToString(), strCurrencyType)
        Assert.Contains("Commission: " & dblCommission.ToString("N2") & " $ US", strResult)
        Assert.Contains("You receive: " & dblReceived.ToString("N2") & " " & strCurrencyType, strResult)
    End Sub

    <Fact>
    Public Sub ConvertShowsE0005ForARefusedCode()
        Assert.Equal("ERROR E0005: We apologize. We have not updated the exchange rates for JPY. Please try again later.", Convert("1000", "JPY"))
    End Sub

    ''' <summary>
    ''' The amounts sit on each side of two thresholds: the commission rises from 2.95 to 9.95
    ''' between 998.6 and 999, and from 9.95 to 14.95 between 4998.7 and 4999.
    ''' </summary>
    <Theory>
    <InlineData(998.6, 2.95)>
    <InlineData(999, 9.95)>
    <InlineData(4998.7, 9.95)>
    <InlineData(4999, 14.95)>
    Public Sub CommissionFollowsTheBrokerRule(ByVal dblUSAmount As Double, ByVal dblCommission As Double)
        ' Assert.Equal compares these Doubles exactly, so calculateCommission must return exactly
        ' 2.95, 9.95 or 14.95.
        Assert.Equal(dblCommission, XchangeRates.clsCommission.calculateCommission(dblUSAmount))
    End Sub
End Class
