''' <summary>
''' Disables DateTimePicker1 while RadioButton1 is checked and re-enables it when unchecked, reading
''' Checked late-bound from sender.
''' </summary>
Public Class FiltroCassa


    Private Sub RadioButton1_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RadioButton1.CheckedChanged
        If sender.checked Then
            DateTimePicker1.Enabled = False
        Else
            DateTimePicker1.Enabled = True
        End If
    End Sub
End Class
