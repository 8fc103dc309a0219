Public Class TabelleTest
    <Fact>
    Public Sub AliquotaIvaNuovaSiSalva()
        NuovoArchivio()
        Dim f As New TabIva
        f.Show()
        f.BtnNuovo.PerformClick()
        f.CodiceTextBox.Text = "22"
        f.AliquotaTextBox.Text = "22"
        f.DescrizioneTextBox.Text = "Ordinaria"
        Scrivi(f)
        f.BtnSalva.PerformClick()
        f.Close()
        Assert.Equal("Ordinaria", Valore("select descrizione from tabellaiva where codice='22'"))
    End Sub
End Class
