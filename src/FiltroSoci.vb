''' <summary>
''' Enables NumericUpDown1 only while CheckBox1 is checked, updating it each time the check state
''' changes.
''' </summary>
Public Class FiltroSoci

    Private Sub Button1_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles Button1.Click
    End Sub

    Private Sub CheckBox1_CheckedChanged(ByVal sender As Object, ByVal e As EventArgs) Handles CheckBox1.CheckedChanged
        NumericUpDown1.Enabled = CheckBox1.Checked
    End Sub


End Class
