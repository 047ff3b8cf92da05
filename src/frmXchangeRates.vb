''' <summary>
''' The designer sets this form's Name to frmApplicationBroker, not frmXchangeRates.
''' </summary>
Public Class frmXchangeRates

    Private Sub btnConvert_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnConvert.Click
        Dim dblUSAmount As Double
        ' Empty or non-numeric text fails the parse, so the prompt is shown and neither the
        ' commission nor the rate is looked up.
        If Not Double.TryParse(txtAmount.Text, dblUSAmount) Then
            lblResult.Text = "Please enter the amount in US dollars."
            Exit Sub
        End If

        Try
            Dim dblCommission As Double = clsCommission.calculateCommission(dblUSAmount)
            Dim dblRate As Double = New clsExchangeRates().getExchangeRate(cboCurrency.Text)
            ' The commission is deducted in US dollars before converting; for example, amount 100,
            ' commission 5 and rate 2 give 190.
            lblResult.Text = "Commission: " & dblCommission.ToString("N2") & " $ US" & vbCrLf &
                "You receive: " & ((dblUSAmount - dblCommission) * dblRate).ToString("N2") & " " & cboCurrency.Text
        Catch ex As ArgumentException
            ' An ArgumentException from either the commission or the rate lookup replaces the
            ' result with its message.
            lblResult.Text = ex.Message
        End Try
    End Sub
End Class
