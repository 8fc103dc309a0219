''' <summary>
''' Switches the document filter between modes: each radio handler, once its button becomes checked,
''' enables either the single date box, the from/to pair, or neither. The number box accepts only
''' keystrokes that keep its text numeric, and when validated it is rewritten as a seven-digit
''' zero-padded value.
''' </summary>
Public Class FiltroDocumenti

    Private Sub RadioButton2_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RadioButton2.CheckedChanged

        ' CheckedChanged also fires when a button is unchecked, so only the newly checked button
        ' changes the boxes.
        If sender.checked Then
            TxtDal.Enabled = True
            TxtAl.Enabled = True
            TxtData.Enabled = False
        End If

    End Sub

    Private Sub RadioButton1_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RadioButton1.CheckedChanged

        If sender.checked Then
            TxtDal.Enabled = False
            TxtAl.Enabled = False
            TxtData.Enabled = True
        End If

    End Sub

    Private Sub RadioButton3_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RadioButton3.CheckedChanged

        If sender.checked Then
            TxtDal.Enabled = False
            TxtAl.Enabled = False
            TxtData.Enabled = False
        End If

    End Sub

    Private Sub Button6_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles Button6.Click


    End Sub

    Private Sub TxtNumero_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles TxtNumero.KeyPress

        ' Backspace passes through unchecked so digits can always be deleted.
        If e.KeyChar = ControlChars.Back Then Return

        ' The check appends the key to the end of the text, whatever the caret position.
        If Not (IsNumeric(sender.text & e.KeyChar)) Then
            e.KeyChar = Nothing
        End If

    End Sub

    Private Sub TxtNumero_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles TxtNumero.TextChanged

    End Sub

    Private Sub TxtNumero_Validating(ByVal sender As Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles TxtNumero.Validating
        If sender.text = "" Then Return

        If Not IsNumeric(sender.text) Then sender.text = "0"
        ' For example, "42" becomes "0000042".
        sender.text = Format(CDbl(sender.text), "0000000")


    End Sub

    Private Sub FiltroDocumenti_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

    End Sub
End Class
