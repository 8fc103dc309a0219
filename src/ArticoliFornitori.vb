Public Class ArticoliFornitori

    ''' <summary>
    ''' Opens the supplier registry as a picker; code and name are taken only on OK. AArticoli
    ''' also calls this before showing the dialog.
    ''' </summary>
    Public Sub Button3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button3.Click
        Dim Dialog As New AFornitori
        Dialog.ToolStrip1.Visible = False
        Dialog.ToolStrip2.Visible = True
        Dialog.ShowDialog()
        If Dialog.DialogResult = Windows.Forms.DialogResult.OK Then
            TxtCodice.Text = Dialog.CodiceTextBox.Text
            TxtDescrizione.Text = Dialog.Ragione_socialeTextBox.Text
        End If
    End Sub

    Private Sub ArticoliFornitori_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' AArticoli sums the prices of its list, so a new row starts at zero.
        If Not IsNumeric(TxtPrezzo.Text) Then TxtPrezzo.Text = Format(0, "#,0.00")
    End Sub

    Private Sub TxtPrezzo_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles TxtPrezzo.KeyPress
        If e.KeyChar = ControlChars.Back Then
            Exit Sub
        End If
        If Not IsNumeric(sender.text & e.KeyChar) Then
            e.KeyChar = ControlChars.NullChar
        End If
    End Sub

    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        ' Enter closes the dialog without leaving the price box, so the price is checked here too.
        TxtPrezzo_Validating(TxtPrezzo, Nothing)
    End Sub

    Private Sub TxtPrezzo_Validating(ByVal sender As Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles TxtPrezzo.Validating
        If Not IsNumeric(sender.text) Then sender.text = "0"
        sender.text = Format(CDbl(sender.text), "#,0.00")
    End Sub
End Class
