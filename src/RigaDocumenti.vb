''' <summary>
''' Drives a document-row entry form: the CheckNote check box switches GroupBox1 and the quantity,
''' price, unit and discount boxes between editable and locked. When they are unlocked, it puts zero
''' into any of the four numeric boxes that hold non-numeric text. Each numeric box also normalizes
''' itself on Validating: text that IsNumeric rejects becomes 0, then the value is rewritten in a
''' fixed display format. The VAT code box is left-padded on Validating, and the remaining handlers
''' are empty.
''' </summary>
Public Class RigaDocumenti

    Private Sub CheckNote_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckNote.CheckedChanged
        ' Enabled is the inverse of Checked.
        GroupBox1.Enabled = Not sender.checked
        ' sender is typed Object, so .checked here and .text in the Validating handlers are
        ' resolved by late binding at run time.
        TxtQuantita.Enabled = Not sender.checked
        TxtPrezzo.Enabled = Not sender.checked
        TxtUM.Enabled = Not sender.checked
        TxtSconto.Enabled = Not sender.checked

        ' Only on unlocking, non-numeric values are set to zero so the re-enabled boxes hold
        ' numbers; TxtAliquotaIva is filled too, though it is never disabled here, and TxtUM is
        ' left as is.
        If Not sender.checked Then
            If Not IsNumeric(TxtSconto.Text) Then
                TxtSconto.Text = "0"
            End If
            If Not IsNumeric(TxtAliquotaIva.Text) Then
                TxtAliquotaIva.Text = "0"
            End If
            If Not IsNumeric(TxtQuantita.Text) Then
                TxtQuantita.Text = "0"
            End If
            If Not IsNumeric(TxtPrezzo.Text) Then
                ' Price gets the same two-decimal format its Validating handler applies, so a
                ' cleared price reads as zero with two decimals.
                TxtPrezzo.Text = Format(0, "#,0.00")
            End If
        End If


    End Sub

    Private Sub TxtAliquotaIva_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TxtAliquotaIva.TextChanged

    End Sub

    Private Sub TxtAliquotaIva_Validating(ByVal sender As System.Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles TxtAliquotaIva.Validating
        If Not (IsNumeric(sender.text)) Then
            sender.text = "0"
        End If
        ' "#,0" rounds to a whole number with the current culture's group separators; under en-US,
        ' 1234.6 becomes "1,235".
        sender.text = Format(CDbl(sender.text), "#,0")
    End Sub

    Private Sub TxtPrezzo_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TxtPrezzo.TextChanged

    End Sub

    Private Sub TxtPrezzo_Validating(ByVal sender As System.Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles TxtPrezzo.Validating
        If Not (IsNumeric(sender.text)) Then
            sender.text = "0"
        End If
        ' Keeps exactly two decimals; under en-US, 1234.5 becomes "1,234.50".
        sender.text = Format(CDbl(sender.text), "#,0.00")
    End Sub

    Private Sub TxtSconto_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TxtSconto.TextChanged

    End Sub

    Private Sub TxtSconto_Validating(ByVal sender As System.Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles TxtSconto.Validating
        If Not (IsNumeric(sender.text)) Then
            sender.text = "0"
        End If
        sender.text = Format(CDbl(sender.text), "#,0")
    End Sub

    Private Sub TxtQuantita_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TxtQuantita.TextChanged

    End Sub

    Private Sub Label16_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)

    End Sub

    Private Sub TxtCodiceIva_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TxtCodiceIva.TextChanged

    End Sub

    Private Sub TxtCodiceIva_Validating(ByVal sender As System.Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles TxtCodiceIva.Validating
        ' Pads only once: "5" becomes "05" and an empty box becomes "0"; codes of two or more
        ' characters are unchanged.
        If sender.text.length < 2 Then
            sender.text = "0" & sender.text
        End If
    End Sub

    Private Sub Button6_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button6.Click

    End Sub

    Private Sub RigaDocumenti_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load


    End Sub

    Private Sub TxtQuantita_Validating(ByVal sender As System.Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles TxtQuantita.Validating
        If Not (IsNumeric(sender.text)) Then
            sender.text = "0"
        End If
        ' "0.##" keeps up to two decimals and no group separators: 2.5 stays "2.5", 3 stays "3",
        ' and 1.234 becomes "1.23".
        sender.text = Format(CDbl(sender.text), "0.##")
    End Sub
End Class
