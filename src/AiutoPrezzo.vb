''' <summary>
''' Computes a suggested sale price from cost, expenses, supplier price and markup, recomputing on
''' every change to the four boxes and accepting only numeric input in them.
''' </summary>
Public Class AiutoPrezzo

    ''' <summary>
    ''' The sale value is cost, expenses and average supplier price together, raised by the
    ''' markup: 4,00 + 1,00 + 5,00 with 20 % gives 12,00. A box that is not a number counts as 0.
    ''' </summary>
    Sub Calcola()
        Dim Base As Double
        Dim Ricarico As Double
        If IsNumeric(TxtCosto.Text) Then Base = Base + CDbl(TxtCosto.Text)
        If IsNumeric(TxtSpese.Text) Then Base = Base + CDbl(TxtSpese.Text)
        If IsNumeric(TxtPrezzo.Text) Then Base = Base + CDbl(TxtPrezzo.Text)
        If IsNumeric(TxtRicarico.Text) Then Ricarico = CDbl(TxtRicarico.Text)
        TxtTotale.Text = Format(Base * (Ricarico + 100) / 100, "#,0.00")
    End Sub

    Private Sub Txt_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TxtCosto.TextChanged, TxtSpese.TextChanged, TxtPrezzo.TextChanged, TxtRicarico.TextChanged
        Calcola()
    End Sub

    Private Sub Txt_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles TxtCosto.KeyPress, TxtSpese.KeyPress, TxtPrezzo.KeyPress, TxtRicarico.KeyPress
        If e.KeyChar = ControlChars.Back Then
            Exit Sub
        End If
        ' A keystroke is dropped by turning it into NullChar when the text with the character
        ' appended at the end would not be numeric; Backspace always passes.
        If Not IsNumeric(sender.text & e.KeyChar) Then
            e.KeyChar = ControlChars.NullChar
        End If
    End Sub

    Private Sub Txt_Validating(ByVal sender As Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles TxtCosto.Validating, TxtSpese.Validating, TxtPrezzo.Validating
        ' On leaving a box, non-numeric text becomes 0 and the value is shown with two decimals;
        ' that change raises TextChanged, so Calcola runs again.
        If Not IsNumeric(sender.text) Then sender.text = "0"
        sender.text = Format(CDbl(sender.text), "#,0.00")
    End Sub

    Private Sub TxtRicarico_Validating(ByVal sender As Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles TxtRicarico.Validating
        If Not IsNumeric(sender.text) Then sender.text = "0"
        ' The markup keeps up to two decimals and shows none when whole, so 20 stays "20".
        sender.text = Format(CDbl(sender.text), "#,0.##")
    End Sub
End Class
