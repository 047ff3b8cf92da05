''' <summary>
''' The designer sets this form's Name to frmApplicationBroker, not frmXchangeRates.
''' </summary>
Public Class frmXchangeRates

    Private Sub btnConvert_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnConvert.Click

        'Intentionally left blank

    End Sub
End Class
