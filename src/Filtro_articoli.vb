Public Class Filtro_articoli
    Private Sub Filtro_articoli_Load(sender As Object, e As EventArgs) Handles MyBase.Load

    End Sub

    Private Sub Button6_Click(sender As Object, e As EventArgs) Handles Button6.Click
        ' Each box is rewritten in place, so the caller reads the escaped text once DialogResult
        ' OK closes the dialog. Enter does the same.
        TxtCodice.Text = Common.ToSql(TxtCodice.Text)
        TxtCodiceABarre.Text = Common.ToSql(TxtCodiceABarre.Text)
        TxtDescrizione.Text = Common.ToSql(TxtDescrizione.Text)
        TxtTipologia.Text = Common.ToSql(TxtTipologia.Text)
        TxtMarca.Text = Common.ToSql(TxtMarca.Text)
        TxtFornitorePrincipale.Text = Common.ToSql(TxtFornitorePrincipale.Text)
        TxtMagazzinoPrincipale.Text = Common.ToSql(TxtMagazzinoPrincipale.Text)

    End Sub
End Class
