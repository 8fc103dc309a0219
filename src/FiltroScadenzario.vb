''' <summary>
''' Form handlers that keep DateTimePicker1 disabled while RadioButton1 is checked and enabled
''' otherwise.
''' </summary>
Public Class FiltroScadenzario

    Private Sub RadioButton2_CheckedChanged(sender As Object, e As EventArgs) Handles RadioButton2.CheckedChanged

    End Sub

    Private Sub RadioButton1_CheckedChanged(sender As Object, e As EventArgs) Handles RadioButton1.CheckedChanged

        ' CheckedChanged fires on both checking and unchecking, so the Else branch re-enables the
        ' picker; sender.checked is read late-bound from the sending radio button.
        If sender.checked Then
            DateTimePicker1.Enabled = False
        Else
            DateTimePicker1.Enabled = True
        End If

    End Sub

    Private Sub Button1_Click(sender As Object, e As EventArgs) Handles Button1.Click

    End Sub

End Class
