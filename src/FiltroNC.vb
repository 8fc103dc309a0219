Public Class FiltroNC

    ''' <summary>
    ''' Each box is overwritten with its escaped text, because Button1 returns OK and the dialog
    ''' closes right after this handler.
    ''' </summary>
    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        Codice.Text = Common.ToSql(Codice.Text)
        CodiceFiscale.Text = Common.ToSql(CodiceFiscale.Text)
        Cognome.Text = Common.ToSql(Cognome.Text)
        Nome.Text = Common.ToSql(Nome.Text)
        Telefono.Text = Common.ToSql(Telefono.Text)
        Cellulare.Text = Common.ToSql(Cellulare.Text)
        EMail.Text = Common.ToSql(EMail.Text)
    End Sub

    Private Sub Filtro_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
    End Sub

    ''' <summary>
    ''' Button2's Cancel result closes the dialog without escaping anything.
    ''' </summary>
    Private Sub Button2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button2.Click
    End Sub

End Class
