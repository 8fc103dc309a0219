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

    <Fact>
    Public Sub CercaFiltraPerCodiceEDataEUnSecondoClicAzzera()
        NuovoArchivio()
        Valore("insert into magazzino (data,movimento,quantita,magazzino,articolo,[codice articolo]) values (#03/01/2026#,'Carico','5','Centrale','Penna','A1')")
        Valore("insert into magazzino (data,movimento,quantita,magazzino,articolo,[codice articolo]) values (#03/10/2026#,'Carico','2','Centrale','Matita','B2')")
        Dim f As New Magazzino
        f.Show()
        Using New Risposte(New Action(Of Form)(Sub(d)
                                                   CType(d, FiltroInventario).TxtNumero.Text = "A"
                                                   CType(d, FiltroInventario).Button6.PerformClick()
                                               End Sub))
            f.BtnCerca.PerformClick()
        End Using
        Assert.Equal("Penna", CType(f.MagazzinoBindingSource.Current, DataRowView)("articolo"))
        Assert.Equal(1, f.MagazzinoBindingSource.Count)
        f.BtnCerca.PerformClick()
        Assert.Equal(2, f.MagazzinoBindingSource.Count)
        Using New Risposte(New Action(Of Form)(Sub(d)
                                                   Dim fi = CType(d, FiltroInventario)
                                                   fi.RadioButton2.Checked = True
                                                   fi.TxtDal.Value = New Date(2026, 3, 9)
                                                   fi.TxtAl.Value = New Date(2026, 3, 11)
                                                   fi.Button6.PerformClick()
                                               End Sub))
            f.BtnCerca.PerformClick()
        End Using
        Assert.Equal("Matita", CType(f.MagazzinoBindingSource.Current, DataRowView)("articolo"))
        Assert.Equal(1, f.MagazzinoBindingSource.Count)
        f.Close()
    End Sub

    <Fact>
    Public Sub ModificaAnnullaEliminaEMagazzini()
        NuovoArchivio()
        Valore("insert into magazzini (nome) values ('Centrale')")
        Valore("insert into magazzino (data,movimento,quantita,magazzino,articolo,[codice articolo]) values (#03/01/2026#,'Carico','5','Centrale','Penna','A1')")
        Dim f As New Magazzino
        f.Show()
        SuNuovo(f.MagazzinoBindingSource)
        f.BtnModifica.PerformClick()
        Using New Risposte(New Action(Of Form)(Sub(d)
                                                   Dim m = CType(d, Magazzini)
                                                   SuNuovo(m.MagazziniBindingSource)
                                                   m.BtnNuovo.PerformClick()
                                                   m.NomeTextBox.Text = "Retro"
                                                   Scrivi(m)
                                                   m.BtnSalva.PerformClick()
                                                   m.BtnAdatta.PerformClick()
                                               End Sub))
            f.Button2.PerformClick()
        End Using
        Assert.Equal({"Centrale", "Retro"}, f.MagazzinoComboBox.Items.Cast(Of Object).Select(Function(x) x.ToString))
        f.MagazzinoComboBox.Text = "Retro"
        f.QuantitaTextBox.Text = "7"
        Scrivi(f.MagazzinoComboBox)
        Scrivi(f.QuantitaTextBox)
        f.BtnSalva.PerformClick()
        Assert.Equal("7", Valore("select quantita from magazzino where magazzino='Retro'"))
        f.BtnNuovo.PerformClick()
        f.BtnAnnulla.PerformClick()
        Assert.Equal(1, f.MagazzinoBindingSource.Count)
        Using New Risposte("Yes")
            f.BtnElimina.PerformClick()
        End Using
        Assert.Equal(0L, Valore("select count(*) from magazzino"))
        f.Close()
    End Sub

    <Fact>
    Public Sub PrimoMovimentoDiUnNuovoArticolo()
        NuovoArchivio()
        Valore("insert into magazzini (nome) values ('Centrale')")
        Dim a As New AArticoli
        a.Show()
        a.BtnNuovo.PerformClick()
        a.DescrizioneTextBox.Text = "Gomma"
        Scrivi(a)
        Using New Risposte("Yes")
            a.BtnSalva.PerformClick()
        End Using
        Dim f As Magazzino = Application.OpenForms.OfType(Of Magazzino).Single()
        Assert.Equal("Gomma", f.ArticoloTextBox.Text)
        f.QuantitaTextBox.Text = "4"
        Scrivi(f)
        f.BtnSalva.PerformClick()
        Assert.True(f.IsDisposed)
        Assert.Equal("4", Valore("select [giacenza magazzino] from aarticoli where codice='AR00000'"))
        Assert.Equal("Gomma", Valore("select articolo from magazzino where [codice articolo]='AR00000' and movimento='Carico' and magazzino='Centrale'"))
        a.Close()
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
