''' <summary>
''' Drives the article form AArticoli and the service form APrestazioni through button clicks
''' against a freshly created archive, then checks the rows they leave in the database. Each case
''' starts with NuovoArchivio, seeds rows through Valore or the Articolo and Servizio helpers, and
''' shows the form. Every click that raises a dialog or message sits inside a Using Risposte block,
''' whose arguments answer in order what that click opens. Valore also reads values back for the
''' assertions, Report reads the report tables, and Lanciato checks that an external program was
''' started with the given arguments. Amounts are compared as text with a comma decimal separator,
''' as the forms write them.
''' </summary>
Public Class ArticoliTest
    <Fact>
    Public Sub ArticoloNuovoSiSalvaConFornitoriImmaginiEDati()
        Dim dir = NuovoArchivio()
        Valore("insert into tabellaiva (codice,aliquota,descrizione) values ('22','22','Ordinaria')")
        Valore("insert into fornitori (codice,[ragione sociale]) values ('FO00001','Carta Srl')")
        Dim img = IO.Path.Combine(dir, "foto.png")
        ' A real 4×4 PNG is written so that the form has an image file to load; PictureBox1.Image
        ' is expected to be set from it further down.
        Using b As New Bitmap(4, 4)
            b.Save(img)
        End Using
        Dim f As New AArticoli
        f.Show()
        f.BtnNuovo.PerformClick()
        Assert.Equal("AR00000", f.CodiceTextBox.Text)
        f.DescrizioneTextBox.Text = "Penna"
        f.TxtTipologia.Text = "Cancelleria"
        f.TxtMarca.Text = "Bic"
        f.TxtUM.Text = "pz"
        f.TxtReparto.Text = "Ufficio"
        ' Button3 adds a supplier. The supplier list is answered by selecting its current row,
        ' FO00001, which is the only one. The price dialog then gets 1,5, which must come back
        ' from the table as 1,50.
        Using New Risposte(Su(Of AFornitori)(Sub(d) d.BtnSeleziona.PerformClick()),
                           Su(Of ArticoliFornitori)(Sub(d)
                                                    d.TxtPrezzo.Text = "1,5"
                                                    d.Button1.PerformClick()
                                                End Sub))
            f.Button3.PerformClick()
        End Using
        f.TabControl1.SelectedTab = f.TabPage3
        ' Scegli answers the file chooser that Button8 opens with the bitmap saved above, and that
        ' exact path is expected in [articoli-immagini].
        Using New Risposte(Scegli(img))
            f.Button8.PerformClick()
        End Using
        ' The save is answered No, which declines the offer to record a first stock movement (see
        ' ArticoloNuovoOffreIlPrimoMovimento), so no Magazzino form is left open.
        Using New Risposte("No")
            f.BtnSalva.PerformClick()
        End Using
        Assert.Equal("Penna", Valore("select descrizione from aarticoli where codice='AR00000'"))
        Assert.Equal("1,50", Valore("select prezzo from [articoli-fornitori] where [codice articolo]='AR00000' and codice='FO00001'"))
        ' Expects four datiarticoli rows, one for each value typed into Tipologia, Marca, UM and
        ' Reparto, each matched by one of the OR terms.
        Assert.Equal(4L, Valore("select count(*) from datiarticoli where tipologia='Cancelleria' or marca='Bic' or um='pz' or reparto='Ufficio'"))
        Assert.Equal(img, Valore("select percorso from [articoli-immagini] where [codice articolo]='AR00000'"))
        Assert.NotNull(f.PictureBox1.Image)
        f.BtnNuovo.PerformClick()
        Assert.Equal("AR00001", f.CodiceTextBox.Text)
        f.DescrizioneTextBox.Text = "Matita"
        ' The rate chosen, then the user moves on to the minimum stock (the combo writes its row when left) and types it.
        f.TabControl1.SelectedIndex = 0
        f.Aliquota_IVAComboBox.Focus()
        f.Aliquota_IVAComboBox.SelectedIndex = 0
        f.Giacenza_minimaTextBox.Focus()
        f.Giacenza_minimaTextBox.Text = "4"
        Using New Risposte("No")
            f.BtnSalva.PerformClick()
        End Using
        Assert.Equal("AR00000 Penna,AR00001 Matita", Valore("select group_concat(codice || ' ' || descrizione) from (select * from aarticoli order by codice)"))
        ' The rate text is built from the tabellaiva row inserted at the start, with code 22 and
        ' description Ordinaria. The 4 shows that the minimum stock typed after leaving the combo
        ' was saved together with the rate.
        Assert.Equal("(Cod. 22) Ordinaria 4", Valore("select [aliquota iva] || ' ' || [giacenza minima] from aarticoli where codice='AR00001'"))
    End Sub

    ' An article as the archive holds it, with the rate text that LoadFields builds.
    Private Shared Sub Articolo(ByVal codice As String, ByVal descrizione As String, Optional ByVal prezzo As String = "10,00")
        Valore("insert into aarticoli (codice,descrizione,valore,[aliquota iva],[codice a barre]) values ('" & codice & "','" & descrizione.Replace("'", "''") & "','" & prezzo & "','(Cod. 22) Ordinaria','800" & codice & "')")
    End Sub


    <Fact>
    Public Sub ArticoloModificatoAggiornaMovimentiFornitoriEImmagini()
        Dim dir = NuovoArchivio()
        Articolo("AR00000", "Penna")
        Valore("insert into magazzino ([codice articolo],articolo,movimento) values ('AR00000','Penna','Carico')")
        Dim img = IO.Path.Combine(dir, "foto.png")
        Using b As New Bitmap(4, 4)
            b.Save(img)
        End Using
        Valore("insert into [articoli-immagini] ([codice articolo],percorso) values ('AR00000','" & img & "')")
        Valore("insert into fornitori (codice,[ragione sociale]) values ('FO00001','Carta Srl')")
        Valore("insert into [articoli-fornitori] (codice,descrizione,prezzo,[codice articolo]) values ('FO00001','Carta Srl','4,00','AR00000')")
        Valore("insert into [articoli-fornitori] (codice,descrizione,prezzo,[codice articolo]) values ('FO00002','Inchiostri','6,00','AR00000')")
        Dim f As New AArticoli
        f.Show()
        f.TabControl1.SelectedTab = f.TabPage3
        ' The code is changed from AR00000 to AR00009 while editing. The assertions below expect
        ' the new code in magazzino, [articoli-fornitori] and aarticoli, with no second article
        ' row.
        f.BtnModifica.PerformClick()
        f.CodiceTextBox.Text = "AR00009"
        f.DescrizioneTextBox.Text = "Penna rossa"
        ' Button7, on the images tab selected above, removes the article's image; the count of 0
        ' with the new code rests on it.
        f.Button7.PerformClick()
        f.TabControl1.SelectedTab = f.TabPage1
        f.ListView2.Items(0).Selected = True
        ' The first supplier row, FO00001, is selected, and Button5 reprices it to 4,5, which must
        ' be stored as 4,50.
        Using New Risposte(Su(Of ArticoliFornitori)(Sub(d)
                                                        d.TxtPrezzo.Text = "4,5"
                                                        d.Button1.PerformClick()
                                                    End Sub))
            f.Button5.PerformClick()
        End Using
        ' Button4 removes the second supplier row, FO00002, so only FO00001 is left in the
        ' group_concat below.
        f.ListView2.Items(1).Selected = True
        f.Button4.PerformClick()
        ' The same supplier a second time is refused.
        Using r As New Risposte(Su(Of AFornitori)(Sub(d) d.BtnSeleziona.PerformClick()), "OK", "OK")
            f.Button3.PerformClick()
            Assert.Contains("Fornitore già inserito.", r.Visti.Last())
        End Using
        Using New Risposte("Yes", "Yes")
            f.BtnSalva.PerformClick()
        End Using
        Assert.Equal("Penna rossa", Valore("select articolo from magazzino where [codice articolo]='AR00009'"))
        Assert.Equal(0L, Valore("select count(*) from [articoli-immagini] where [codice articolo]='AR00009'"))
        Assert.Equal("FO00001 4,50", Valore("select group_concat(codice || ' ' || prezzo) from [articoli-fornitori] where [codice articolo]='AR00009'"))
        ' Exactly one row with the new code means that the rename updated the article rather than
        ' inserting a copy.
        Assert.Equal(1L, Valore("select count(*) from aarticoli where codice='AR00009'"))
    End Sub

    <Fact>
    Public Sub ArticoloNuovoOffreIlPrimoMovimento()
        NuovoArchivio()
        Valore("insert into magazzini (nome) values ('Centrale')")
        Dim f As New AArticoli
        f.Show()
        f.BtnNuovo.PerformClick()
        f.DescrizioneTextBox.Text = "Quaderno"
        ' Answering Yes accepts the first-movement offer, which opens a Magazzino form filled in
        ' with the new code and description.
        Using New Risposte("Yes")
            f.BtnSalva.PerformClick()
        End Using
        ' Single fails if no Magazzino form is open, or if more than one is.
        Dim m = Application.OpenForms.OfType(Of Magazzino)().Single()
        Assert.Equal("AR00000", m.Codice_articoloTextBox.Text)
        Assert.Equal("Quaderno", m.ArticoloTextBox.Text)
        m.QuantitaTextBox.Text = "5"
        Using New Risposte("OK")
            m.BtnSalva.PerformClick()
        End Using
        Assert.Equal("5", Valore("select quantita from magazzino where [codice articolo]='AR00000'"))
        ' Application.OpenForms is shared by the whole process, so a Magazzino form left open here
        ' would break Single in any later case that looks for one.
        m.Close()
    End Sub

    <Fact>
    Public Sub ArticoloEliminatoConISuoiFornitori()
        NuovoArchivio()
        Articolo("AR00000", "Penna")
        Articolo("AR00001", "Matita")
        Valore("insert into [articoli-fornitori] (codice,descrizione,prezzo,[codice articolo]) values ('FO00001','Carta Srl','4,00','AR00000')")
        Valore("insert into [articoli-fornitori] (codice,descrizione,prezzo,[codice articolo]) values ('FO00001','Carta Srl','4,00','AR00001')")
        Dim f As New AArticoli
        f.Show()
        ' Elimina acts on the current row, the first one, AR00000, and Yes confirms it. Its
        ' supplier row must go too, while the same supplier's row for AR00001 stays.
        Using New Risposte("Yes")
            f.BtnElimina.PerformClick()
        End Using
        Assert.Equal("AR00001", Valore("select group_concat(codice) from aarticoli"))
        Assert.Equal("AR00001", Valore("select group_concat([codice articolo]) from [articoli-fornitori]"))
    End Sub

    <Fact>
    Public Sub CercaConFiltroArticoliEPoiTogliLoFiltro()
        NuovoArchivio()
        Articolo("AR00000", "Carta d'Italia")
        Articolo("AR00001", "Carta da pacchi")
        Articolo("AR00002", "Carta d'Egitto")
        Dim f As New AArticoli
        f.Show()
        ' The filter "carta d'" must match two of the three descriptions despite the lower case,
        ' and its apostrophe must not break the search.
        Using New Risposte(Su(Of Filtro_articoli)(Sub(d)
                                                      d.TxtDescrizione.Text = "carta d'"
                                                      d.Button6.PerformClick()
                                                  End Sub))
            f.BtnCerca.PerformClick()
        End Using
        Assert.Equal(2, f.AArticoliBindingSource.Count)
        ' A second Cerca while the filter is active removes it without opening the filter dialog
        ' (no Risposte here), bringing back all three rows.
        f.BtnCerca.PerformClick()
        Assert.Equal(3, f.AArticoliBindingSource.Count)
    End Sub

    ' Answers the VAT table that Button1 opens while editing: a new 22% rate, saved, and the table closed.
    Private Shared Function Iva22() As Action(Of Form)
        Return Su(Of TabIva)(Sub(t)
                                 t.BtnNuovo.PerformClick()
                                 t.CodiceTextBox.Text = "22"
                                 t.AliquotaTextBox.Text = "22"
                                 t.DescrizioneTextBox.Text = "Ordinaria"
                                 t.BtnSalva.PerformClick()
                                 t.Close()
                             End Sub)
    End Function

    <Fact>
    Public Sub AliquoteIvaNuoveDannoIPrezziDeiListini()
        NuovoArchivio()
        Articolo("AR00000", "Penna")
        Valore("insert into listini (nome,ricarico,sconto) values ('Dettaglio','30','10')")
        Valore("insert into listini (nome,ricarico,sconto) values ('Ingrosso','0','0')")
        Dim f As New AArticoli
        f.Show()
        f.BtnModifica.PerformClick()
        Using New Risposte(Iva22())
            f.Button1.PerformClick()
        End Using
        ' When the VAT table closes, the combo already shows the rate created in it.
        Assert.Equal("(Cod. 22) Ordinaria", f.Aliquota_IVAComboBox.Text)
        f.BtnSalva.PerformClick()
        Dim righe = f.ListView1.Items.Cast(Of ListViewItem).Select(Function(i) String.Join(" ", i.SubItems.Cast(Of ListViewItem.ListViewSubItem).Select(Function(x) x.Text)))
        ' Worked from value 10,00 with the 22% rate. Dettaglio gives 10 × 1,30 = 13,00, less 10% =
        ' 11,70, and 11,70 × 1,22 = 14,274, shown as 14,27. Ingrosso has no markup or discount, so
        ' it gives 10,00 and 12,20.
        Assert.Equal({"Dettaglio 11,70 14,27", "Ingrosso 10,00 12,20"}, righe)
    End Sub

    <Fact>
    Public Sub AiutoPrezzoDaIlValore()
        NuovoArchivio()
        Articolo("AR00000", "Penna")
        Valore("insert into [articoli-fornitori] (codice,descrizione,prezzo,[codice articolo]) values ('FO00001','Carta Srl','4,00','AR00000')")
        Valore("insert into [articoli-fornitori] (codice,descrizione,prezzo,[codice articolo]) values ('FO00002','Inchiostri','6,00','AR00000')")
        Dim f As New AArticoli
        f.Show()
        f.BtnModifica.PerformClick()
        Dim medio As String = Nothing
        Using New Risposte(Su(Of AiutoPrezzo)(Sub(a)
                                                  medio = a.TxtPrezzo.Text
                                                  a.TxtCosto.Text = "4"
                                                  a.TxtSpese.Text = "1"
                                                  a.TxtPrezzo.Text = "5"
                                                  a.TxtRicarico.Text = "20"
                                                  a.Button1.PerformClick()
                                              End Sub))
            f.Button2.PerformClick()
        End Using
        ' 5,00 is the average of the two supplier prices, 4,00 and 6,00, read before the fields
        ' are overwritten.
        Assert.Equal("5,00", medio)
        ' The expected 12,00 equals (4 + 1 + 5) × 1,20, from the cost, expenses, price and 20%
        ' markup typed into the helper.
        Assert.Equal("12,00", f.ValoreTextBox.Text)
    End Sub

    <Fact>
    Public Sub StampeEPersonalizza()
        NuovoArchivio()
        Articolo("AR00000", "Penna")
        Articolo("AR00001", "Matita")
        Valore("insert into listini (nome,ricarico,sconto) values ('Dettaglio','0','0')")
        Valore("insert into [articoli-fornitori] (codice,descrizione,prezzo,[codice articolo]) values ('FO00001','Carta Srl','4,00','AR00000')")
        Valore("insert into [articoli-fornitori] (codice,descrizione,prezzo,[codice articolo]) values ('FO00002','Inchiostri','6,00','AR00000')")
        Dim f As New AArticoli
        f.Show()
        f.ElencoToolStripMenuItem2.PerformClick()
        ' The list menu fills the report table with both articles and then starts printprw.exe
        ' with the report name.
        Assert.Equal("AR00000,AR00001", Report("select group_concat(codice) from [anagrafica articoli-dettagli]"))
        Assert.True(Lanciato("printprw.exe", "Anagrafica articoli|Anagrafica articoli"))
        f.SchedaToolStripMenuItem1.PerformClick()
        Assert.Equal("Penna", Report("select descrizione from [scheda anagrafica articoli-intestazione]"))
        ' The one price list fills the listino of the first detail row only; FO00002's listino is
        ' empty.
        Assert.Equal("FO00001 Dettaglio,FO00002 ", Report("select group_concat([codice fornitore] || ' ' || listino) from [scheda anagrafica articoli-dettagli]"))
        f.CodiciABarreToolStripMenuItem.PerformClick()
        Assert.True(Lanciato("printprw.exe", "scheda anagrafica articoli|scheda anagrafica articoli"))
        ' cbarre.exe gets the barcode 800AR00000, which Articolo builds as 800 followed by the
        ' code, then the price 10,00, each after a "!", and an empty argument.
        Assert.True(Lanciato("cbarre.exe", "!800AR00000!10,00", ""))
        f.ElencoToolStripMenuItem.PerformClick()
        f.SchedaToolStripMenuItem.PerformClick()
        ' The two customize menus start the report designer on each report.
        Assert.True(Lanciato("rptmanager.exe", "Anagrafica articoli|Anagrafica articoli"))
        Assert.True(Lanciato("rptmanager.exe", "Scheda anagrafica articoli|Scheda anagrafica articoli"))
    End Sub

    <Fact>
    Public Sub ScelteDaiDettagliDelDocumento()
        NuovoArchivio()
        Articolo("AR00000", "Penna")
        Articolo("AR00001", "Matita", "2,50")
        Dim d As New DettagliDocumenti
        d.Owner = New Form With {.Text = "Fattura"}
        ' Showing the details form opens the article list. The answer moves it to the second row,
        ' AR00001, and selects it, so the details take its code, its description and the price
        ' 2,50 given to Articolo.
        Using New Risposte(Su(Of AArticoli)(Sub(a)
                                                a.AArticoliBindingSource.Position = 1
                                                a.BtnSeleziona.PerformClick()
                                            End Sub))
            d.Show()
        End Using
        Assert.Equal("AR00001", d.TxtCodice.Text)
        Assert.Equal("Matita", d.TxtDescrizione.Text)
        Assert.Equal("2,50", d.TxtPrezzo.Text)
        d.Close()
    End Sub

    ' Nuovo proposes the code after AR09999; Salva refuses an article without a code, and one whose code
    ' another article has, without offering to put it in stock.
    <Fact>
    Public Sub SalvaSenzaCodiceOGiaPresenteRifiuta()
        NuovoArchivio()
        Articolo("AR00000", "Matita")
        Articolo("AR09999", "Gomma")
        Dim f As New AArticoli
        f.Show()
        f.BtnNuovo.PerformClick()
        ' With AR00000 and AR09999 present, Nuovo gives AR10000, one past the highest number;
        ' counting the articles would have given AR00002.
        Assert.Equal("AR10000", f.CodiceTextBox.Text)
        f.CodiceTextBox.Text = ""
        f.DescrizioneTextBox.Text = "Penna"
        Using r As New Risposte("OK")
            f.BtnSalva.PerformClick()
            Assert.Contains("Inserire un codice.", r.Visti.Single())
        End Using
        f.CodiceTextBox.Text = "AR00000"
        Using r As New Risposte("OK")
            f.BtnSalva.PerformClick()
            Assert.Contains("'AR00000' è già presente.", r.Visti.Single())
        End Using
        ' Neither refused save added or changed a row.
        Assert.Equal("AR00000 Matita,AR09999 Gomma", Valore("select group_concat(codice || ' ' || descrizione) from aarticoli"))
    End Sub

    ' Servizi (APrestazioni).
    Private Shared Sub Servizio(ByVal codice As String, ByVal descrizione As String, Optional ByVal costo As String = "100,00")
        Valore("insert into aprestazioni (codice,descrizione,[costo orario],[aliquota iva]) values ('" & codice & "','" & descrizione & "','" & costo & "','(Cod. 22) Ordinaria')")
    End Sub

    <Fact>
    Public Sub ServizioNuovoAnnullaModificaSalva()
        NuovoArchivio()
        Servizio("PR00000", "Consulenza")
        Dim f As New APrestazioni
        f.Show()
        f.BtnNuovo.PerformClick()
        ' PR00001 follows the seeded PR00000, and after it is saved the next proposal is PR00002.
        Assert.Equal("PR00001", f.CodiceTextBox.Text)
        f.DescrizioneTextBox.Text = "Corso"
        f.Costo_orarioTextBox.Text = "50,00"
        f.BtnSalva.PerformClick()
        f.BtnNuovo.PerformClick()
        Assert.Equal("PR00002", f.CodiceTextBox.Text)
        f.DescrizioneTextBox.Text = "Scartato"
        ' Annulla discards the unsaved "Scartato", so it is absent from the list checked below.
        f.BtnAnnulla.PerformClick()
        ' Position 0 is PR00000, the row whose description is then edited.
        f.APrestazioniBindingSource.Position = 0
        f.BtnModifica.PerformClick()
        f.DescrizioneTextBox.Text = "Consulenza legale"
        f.BtnSalva.PerformClick()
        Assert.Equal("Consulenza legale,Corso", Valore("select group_concat(descrizione) from (select descrizione from aprestazioni order by codice)"))
        Assert.Equal("50,00", Valore("select [costo orario] from aprestazioni where codice='PR00001'"))
    End Sub

    <Fact>
    Public Sub ServizioEliminato()
        NuovoArchivio()
        Servizio("PR00000", "Consulenza")
        Servizio("PR00001", "Corso")
        Dim f As New APrestazioni
        f.Show()
        ' Position 1 is PR00001, the row that Yes then deletes.
        f.APrestazioniBindingSource.Position = 1
        Using New Risposte("Yes")
            f.BtnElimina.PerformClick()
        End Using
        Assert.Equal("PR00000", Valore("select group_concat(codice) from aprestazioni"))
    End Sub

    <Fact>
    Public Sub CercaServiziEPoiTogliLoFiltro()
        NuovoArchivio()
        Servizio("PR00000", "Consulenza")
        Servizio("PR00001", "Corso")
        Servizio("PR00002", "Corso serale")
        Dim f As New APrestazioni
        f.Show()
        Using New Risposte(Su(Of FiltroPrestazioni)(Sub(d)
                                                        ' The filter "cors" must match Corso and Corso
                                                        ' serale, but not Consulenza.
                                                        d.TxtDescrizione.Text = "cors"
                                                        d.Button6.PerformClick()
                                                    End Sub))
            f.BtnCerca.PerformClick()
        End Using
        Assert.Equal(2, f.APrestazioniBindingSource.Count)
        f.BtnCerca.PerformClick()
        Assert.Equal(3, f.APrestazioniBindingSource.Count)
    End Sub

    <Fact>
    Public Sub AliquoteIvaNuoveDannoIPrezziDelleTariffe()
        NuovoArchivio()
        Servizio("PR00000", "Consulenza")
        Valore("insert into tariffe (nome,ricarico,sconto) values ('Soci','20','10')")
        Dim f As New APrestazioni
        f.Show()
        f.BtnModifica.PerformClick()
        Using New Risposte(Iva22())
            f.Button1.PerformClick()
        End Using
        ' The first combo entry, the 22% rate just created, is picked before saving.
        f.Aliquota_IVAComboBox.SelectedIndex = 0
        f.BtnSalva.PerformClick()
        Dim riga = f.ListView1.Items(0)
        ' Worked: cost 100,00 with a 20% markup gives 120,00, less 10% gives 108,00, and 108,00 ×
        ' 1,22 = 131,76.
        Assert.Equal("Soci 108,00 131,76", String.Join(" ", riga.SubItems.Cast(Of ListViewItem.ListViewSubItem).Select(Function(x) x.Text)))
    End Sub

    <Fact>
    Public Sub ServizioSceltoDaiDettagliDelDocumento()
        NuovoArchivio()
        Servizio("PR00000", "Consulenza")
        Servizio("PR00001", "Corso", "40,00")
        Dim d As New DettPrestazioniDocumento
        ' Showing the form opens the service list. The answer selects its second row, PR00001,
        ' whose cost of 40,00 becomes the price.
        Using New Risposte(Su(Of APrestazioni)(Sub(a)
                                                   a.APrestazioniBindingSource.Position = 1
                                                   a.BtnSeleziona.PerformClick()
                                               End Sub))
            d.Show()
        End Using
        Assert.Equal("PR00001", d.TxtCodice.Text)
        Assert.Equal("Corso", d.TxtDescrizione.Text)
        Assert.Equal("40,00", d.TxtPrezzo.Text)
        d.Close()
    End Sub

    ' Salva refuses a service without a code, and one whose code another service has.
    <Fact>
    Public Sub ServizioSenzaCodiceOGiaPresenteRifiutato()
        NuovoArchivio()
        Servizio("PR00000", "Consulenza")
        Dim f As New APrestazioni
        f.Show()
        f.BtnNuovo.PerformClick()
        f.CodiceTextBox.Text = ""
        Using r As New Risposte("OK")
            ' The same two refusals as for articles: an empty code first, then a code that is
            ' already present.
            f.BtnSalva.PerformClick()
            Assert.Contains("Inserire un codice.", r.Visti.Single())
        End Using
        f.CodiceTextBox.Text = "PR00000"
        Using r As New Risposte("OK")
            f.BtnSalva.PerformClick()
            Assert.Contains("'PR00000' è già presente.", r.Visti.Single())
        End Using
        Assert.Equal("PR00000 Consulenza", Valore("select group_concat(codice || ' ' || descrizione) from aprestazioni"))
    End Sub
End Class
