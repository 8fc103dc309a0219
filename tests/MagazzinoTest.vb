Public Class MagazzinoTest
    <Fact>
    Public Sub CaricoEScaricoAggiornanoLaGiacenza()
        NuovoArchivio()
        Valore("insert into aarticoli (codice,descrizione,[giacenza magazzino]) values ('A1','Penna','0')")
        Valore("insert into magazzini (nome) values ('Centrale')")
        Valore("insert into magazzini (nome) values ('Retro')")
        Dim f As New Magazzino
        f.Show()
        SuNuovo(f.MagazzinoBindingSource)
        Movimento(f, 0, "Centrale", "5", "Acquisto")
        Movimento(f, 0, "Retro", "3", "Acquisto")
        Movimento(f, 1, "Centrale", "2", "Vendita")
        Assert.Equal("6", Valore("select [giacenza magazzino] from aarticoli where codice='A1'"))
        Assert.Equal(-2.0, Valore("select sum(-quantita) from magazzino where movimento='Scarico' and magazzino='Centrale'"))
        Assert.Equal(1L, Valore("select count(*) from tabcausalimagazzino where movimento='Scarico' and descrizione='Vendita'"))
        Assert.Equal(3, f.MagazzinoBindingSource.Count)
        f.BtnNuovo.PerformClick()
        Assert.Contains("Acquisto", f.CausaleComboBox.Items.Cast(Of Object).Select(Function(x) x.ToString))
        f.Close()
    End Sub

    ' Chooses the article (the only one) in the AArticoli picker, then the movement, and saves.
    Private Shared Sub Movimento(ByVal f As Magazzino, ByVal tipo As Integer, ByVal mag As String, ByVal q As String, ByVal causale As String)
        f.BtnNuovo.PerformClick()
        Using New Risposte(New Action(Of Form)(Sub(d) CType(d, AArticoli).BtnSeleziona.PerformClick()))
            f.Button1.PerformClick()
        End Using
        f.MovimentoComboBox.SelectedIndex = tipo
        f.MagazzinoComboBox.Text = mag
        f.QuantitaTextBox.Text = q
        f.CausaleComboBox.Text = causale
        Scrivi(f)
        f.BtnSalva.PerformClick()
    End Sub

    ' Mono's BindingSource.AddNew leaves the position where it was; .NET moves it to the new row.
    Private Shared Sub SuNuovo(ByVal bs As BindingSource)
        Dim nuovo As Boolean
        AddHandler bs.AddingNew, Sub() nuovo = True
        AddHandler bs.ListChanged, Sub(s, e)
                                       If nuovo AndAlso e.ListChangedType = ComponentModel.ListChangedType.ItemAdded Then nuovo = False : bs.Position = e.NewIndex
                                   End Sub
    End Sub
End Class
