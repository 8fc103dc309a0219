''' <summary>
''' Enables only the date inputs that match the chosen date option: a single date, a from/to range,
''' or none. Each handler acts only when its button becomes checked, because the button being
''' unchecked also raises CheckedChanged.
''' </summary>
Public Class FiltroInventario

    Private Sub RadioButton2_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RadioButton2.CheckedChanged

        If sender.checked Then
            ' The range needs both ends, so TxtDal and TxtAl are enabled together while the single
            ' date is turned off.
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

    ' With "Tutto l'archivio" neither date option is checked, so the callers apply no date.
    Private Sub RadioButton3_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RadioButton3.CheckedChanged

        If sender.checked Then
            TxtDal.Enabled = False
            TxtAl.Enabled = False
            TxtData.Enabled = False
        End If

    End Sub
End Class
