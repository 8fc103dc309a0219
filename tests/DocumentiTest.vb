''' <summary>
''' Drives the documents screen across invoices, quotes, transport notes, orders and credit notes,
''' then checks what lands in the documenti, dettagli-documenti, magazzino, scadenzario and
''' condizionipagamento tables and in the report tables. Each test starts an archive with one VAT
''' rate, one article and one customer, and opens the screen for one type through Apri. The handlers
''' passed to Risposte are listed in the order the button's pickers and dialogs appear. Documento
''' builds a saved one-line document that later tests print, search, delete, edit or compile from.
''' </summary>
Public Class DocumentiTest
    ' Opens the documents screen for a type as MDIParent1's radio buttons do.
    Private Shared Function Apri(ByVal tipo As String) As Documenti
        Dim f As New Documenti
        ' The binding source filter limits the screen to one document type, so searches, deletes
        ' and numbering below act within that type. The caption carries the type name, which the
        ' compiled form is later checked against.
        f.DocumentiBindingSource.Filter = "tipo='" & tipo & "'"
        f.Text = tipo
        f.Show()
        Return f
    End Function

    Private Shared Sub Archivio()
        NuovoArchivio()
        Valore("insert into tabellaiva (codice,aliquota,descrizione) values ('22','22','Ordinaria')")
        ' The article's VAT field holds "(Cod. 22) Ordinaria", the code-plus-description text the
        ' pickers write. Its value 10,00 is the unit price the line totals start from.
        Valore("insert into aarticoli (codice,descrizione,[aliquota iva],[unita di misura],valore,[giacenza minima]) values ('AR00001','Vite','(Cod. 22) Ordinaria','pz','10,00','0')")
        Valore("insert into clienti (codice,[ragione sociale],citta) values ('CL001','Rossi srl','Roma')")
    End Sub

    ' The article picker, then the line dialog with the quantity.
    Private Shared Function Articolo(ByVal quantita As String) As Object()
        ' The two handlers follow the order the dialogs open: the article picker selects its only
        ' article, then the line dialog takes the quantity and confirms with Button6.
        Return {Su(Of AArticoli)(Sub(d) d.BtnSeleziona.PerformClick()),
                Su(Of DettagliDocumenti)(Sub(d)
                                             d.TxtQuantita.Text = quantita
                                             d.Button6.PerformClick()
                                         End Sub)}
    End Function

    <Fact>
    Public Sub FatturaNuovaConRigaSiSalva()
        Archivio()
        ' The company bank is stored as "(Cod. B01) Banca Uno" and matches the banche row with
        ' code B01. The invoice copies that row's IBAN and BIC.
        Valore("update aazienda set banca='(Cod. B01) Banca Uno'")
        Valore("insert into banche (codice,banca,iban,bic) values ('B01','Banca Uno','IT60X0542811101000000123456','BPPIITRR')")
        Dim f = Apri("Fattura")
        f.BtnNuovo.PerformClick()
        Using New Risposte(Su(Of AClienti)(Sub(d) d.BtnSeleziona.PerformClick()))
            ' Button1 opens the customer picker and Button2 adds an article line.
            f.Button1.PerformClick()
        End Using
        Using New Risposte(Articolo("3"))
            f.Button2.PerformClick()
        End Using
        Using New Risposte()
            f.BtnSalva.PerformClick()
        End Using
        f.Close()
        Assert.Equal("Rossi srl", Valore("select [ragione sociale] from documenti where numero='0000001' and tipo='Fattura'"))
        ' 3 × 10,00 = 30,00 taxable plus 22% VAT of 6,60 gives 36,60.
        Assert.Equal("36,60", Valore("select totale from documenti"))
        Assert.Equal("IT60X0542811101000000123456", Valore("select [codice iban] from documenti"))
        Assert.Equal("BPPIITRR", Valore("select [codice bic] from documenti"))
        ' Detail rows are keyed by number, type and current year joined together, here
        ' "0000001Fattura" followed by the year.
        Assert.Equal("30,00", Valore("select importo from [dettagli-documenti] where iddocumento='0000001Fattura" & Now.Year & "'"))
    End Sub

    ' A new document with one article line, saved and closed.
    Private Shared Sub Documento(ByVal tipo As String, ByVal nome As String, Optional ByVal condizioni As String = "")
        Dim f = Apri(tipo)
        f.BtnNuovo.PerformClick()
        f.Ragione_socialeTextBox.Text = nome
        f.Condizioni_di_pagamentoComboBox.Text = condizioni
        ' The stock box is ticked only on types that show it.
        f.MagazzinoCheckBox.Checked = f.MagazzinoCheckBox.Visible
        Using New Risposte(Articolo("3"))
            f.Button2.PerformClick()
        End Using
        f.BtnSalva.PerformClick()
        f.Close()
    End Sub

    <Fact>
    Public Sub StampaChiudeScaricaEScadenze()
        Archivio()
        Valore("insert into magazzino (movimento,quantita,magazzino,articolo,[codice articolo]) values ('Carico','10','Centrale','Vite','AR00001')")
        Valore("insert into magazzino (movimento,quantita,magazzino,articolo,[codice articolo]) values ('Carico','5','Negozio','Vite','AR00001')")
        ' The article sits in two warehouses, and the term '30-60 gg' asks for two instalments 30
        ' days apart.
        Valore("insert into condizionipagamento (descrizione,[numero rate],distanza,[rimessa immediata],decorrenzafattura) values ('30-60 gg','2','30',0,0)")
        Documento("Fattura", "Bianchi", "30-60 gg")
        Dim f = Apri("Fattura")
        ' Printing first gets a Yes, then the multiple-selection dialog, where the second entry is
        ' chosen; the report header then reads "Fattura accompagnatoria".
        Using New Risposte("Yes", Su(Of SelezioniMultiple)(Sub(d)
                                                                    d.CmbSelezione.SelectedIndex = 1
                                                                    d.Button1.PerformClick()
                                                                End Sub))
            f.BtnStampa.PerformClick()
        End Using
        f.Close()
        Assert.Equal("Fattura accompagnatoria", Report("select [tipo di documento] from [documenti-intestazione]"))
        Assert.Equal("30,00", Report("select importo from [documenti-dettagli] where codice='AR00001'"))
        Assert.True(Lanciato("printprw.exe", "|Documenti"))
        ' After printing, the invoice is Chiuso, 3 pieces are unloaded from Negozio, and the 36,60
        ' total is split into two instalments of 18,30 for Bianchi.
        Assert.Equal("Chiuso", Valore("select [stato documento] from documenti"))
        Assert.Equal("Negozio", Valore("select magazzino from magazzino where movimento='Scarico' and quantita='3'"))
        Assert.Equal(2, CInt(Valore("select count(*) from scadenzario where numero='0000001' and documento='Fattura' and importo='18,30' and destinatario='Bianchi'")))
    End Sub

    <Fact>
    Public Sub EliminaTogliePureLeRighe()
        Archivio()
        Documento("Preventivo", "Bianchi")
        Documento("Preventivo", "Verdi")
        Dim f = Apri("Preventivo")
        ' Position 0 is Bianchi's quote. No leaves both documents; Yes deletes Bianchi's together
        ' with its detail rows, so only the line of number 0000002 remains.
        f.DocumentiBindingSource.Position = 0
        Using New Risposte("No")
            f.BtnElimina.PerformClick()
        End Using
        Assert.Equal(2, CInt(Valore("select count(*) from documenti")))
        Using New Risposte("Yes")
            f.BtnElimina.PerformClick()
        End Using
        f.Close()
        Assert.Equal("Verdi", Valore("select [ragione sociale] from documenti"))
        Assert.Equal("0000002Preventivo" & Now.Year, Valore("select group_concat(iddocumento) from [dettagli-documenti]"))
    End Sub

    <Fact>
    Public Sub CercaPerNumeroNomeEPeriodo()
        Archivio()
        Documento("DDT", "Bianchi")
        Documento("DDT", "Verdi")
        ' The invoice is outside the DDT filter, so each search below sees at most the two DDTs.
        Documento("Fattura", "Verdi")
        Dim f = Apri("DDT")
        ' Runs one filtered search: the action fills the filter dialog, and Button6 confirms it
        ' while Cerca is clicked.
        Dim cerca = Sub(azione As Action(Of FiltroDocumenti))
                        Using New Risposte(Su(Of FiltroDocumenti)(Sub(d)
                                                                      azione(d)
                                                                      d.Button6.PerformClick()
                                                                  End Sub))
                            f.BtnCerca.PerformClick()
                        End Using
                    End Sub
        ' Number "2" finds Verdi's DDT alone. The plain Cerca that follows clears the filter back
        ' to both DDTs.
        cerca(Sub(d) d.TxtNumero.Text = "2")
        Assert.Equal("Verdi", f.Ragione_socialeTextBox.Text)
        Assert.Equal(1, f.DocumentiBindingSource.Count)
        f.BtnCerca.PerformClick()
        Assert.Equal(2, f.DocumentiBindingSource.Count)
        ' The recipient text "bianc" matches Bianchi despite the lower case and the missing
        ' letters.
        cerca(Sub(d) d.TxtDestinatario.Text = "bianc")
        Assert.Equal("0000001", f.NumeroTextBox.Text)
        Assert.Equal(1, f.DocumentiBindingSource.Count)
        f.BtnCerca.PerformClick()
        cerca(Sub(d)
                  ' RadioButton2 switches to a date range. From tomorrow to nine days ahead, the
                  ' documents created today are excluded, so nothing is found.
                  d.RadioButton2.Checked = True
                  d.TxtDal.Value = Today.AddDays(1)
                  d.TxtAl.Value = Today.AddDays(9)
              End Sub)
        Assert.Equal(0, f.DocumentiBindingSource.Count)
        f.Close()
    End Sub

    <Fact>
    Public Sub CompilaFatturaDaDDT()
        Archivio()
        Documento("DDT", "Bianchi")
        ' The DDT is set to Chiuso directly in the table before an invoice is compiled from it.
        Valore("update documenti set [stato documento]='Chiuso'")
        Dim f = Apri("DDT")
        f.CmbCompila.Text = "Fattura"
        f.BtnCompila.PerformClick()
        ' The compiled invoice opens as a further Documenti form, the last one open, captioned
        ' "Fattura" and prefilled with the DDT's recipient.
        Dim g = Application.OpenForms.OfType(Of Documenti)().Last()
        Assert.Equal("Fattura", g.Text)
        Assert.Equal("Bianchi", g.Ragione_socialeTextBox.Text)
        g.Close()
        f.Close()
        Global.WindowApplication1.My.MyProject.Forms.MDIParent1.RadioButton9.Checked = False
        ' The new invoice starts Aperto and holds two detail rows, one of them the article line
        ' Vite.
        Assert.Equal("Aperto", Valore("select [stato documento] from documenti where tipo='Fattura' and numero='0000001'"))
        Assert.Equal("Vite", Valore("select descrizione from [dettagli-documenti] where iddocumento='0000001Fattura" & Now.Year & "' and codicearticolo='AR00001'"))
        Assert.Equal(2, CInt(Valore("select count(*) from [dettagli-documenti] where iddocumento='0000001Fattura" & Now.Year & "'")))
    End Sub

    ' A service, a free line, a note; the free line edited, the article line removed; costs and withholding.
    <Fact>
    Public Sub RigheTotaliERitenuta()
        Archivio()
        Valore("insert into tabellaiva (codice,aliquota,descrizione) values ('10','10','Ridotta')")
        Valore("insert into aprestazioni (codice,descrizione,[aliquota iva],[costo orario]) values ('PR001','Consulenza','(Cod. 22) Ordinaria','50,00')")
        Dim f = Apri("Ricevuta fiscale")
        f.BtnNuovo.PerformClick()
        f.Ragione_socialeTextBox.Text = "Rossi"
        ' Line order after the inserts is 0 article, 1 service, 2 Trasferta, 3 note. Item 2 is
        ' then edited to 2 × 20,00 less 10% = 36,00, and item 0 is removed by Button4.
        Using New Risposte(Articolo("3"))
            f.Button2.PerformClick()
        End Using
        ' In the service picker and its line dialog, 2 hours at 50,00 give 100,00 at the 22% rate.
        Using New Risposte(Su(Of APrestazioni)(Sub(d) d.BtnSeleziona.PerformClick()),
                           Su(Of DettPrestazioniDocumento)(Sub(d)
                                                               d.TxtQuantita.Text = "2"
                                                               d.Button6.PerformClick()
                                                           End Sub))
            f.Button6.PerformClick()
        End Using
        ' Builds the free-line dialog handler with price 20,00, a 10% discount and VAT code 10.
        ' CheckNote turns the line into a note, which is saved with an empty amount.
        Dim riga = Function(descrizione As String, nota As Boolean, quantita As String) Su(Of RigaDocumenti)(Sub(d)
                                                                                                             d.TxtDescrizione.Text = descrizione
                                                                                                             d.CheckNote.Checked = nota
                                                                                                             d.TxtQuantita.Text = quantita
                                                                                                             d.TxtPrezzo.Text = "20,00"
                                                                                                             d.TxtSconto.Text = "10"
                                                                                                             d.TxtCodiceIva.Text = "10"
                                                                                                             d.TxtAliquotaIva.Text = "10"
                                                                                                             d.TxtDescrizioneIva.Text = "Ridotta"
                                                                                                             d.Button6.PerformClick()
                                                                                                         End Sub)
        Using New Risposte(riga("Trasferta", False, "1"), riga("Consegna a mano", True, ""))
            f.Button5.PerformClick()
            f.Button5.PerformClick()
        End Using
        f.ListView1.Items(2).Selected = True
        Using New Risposte(riga("Trasferte", False, "2"))
            f.Button3.PerformClick()
        End Using
        f.ListView1.Items(0).Selected = True
        f.Button4.PerformClick()
        f.Spese_di_trasportoTextBox.Text = "5,00"
        f.ChkRitenuta.Checked = True
        ' 100,00 at 22% + 36,00 at 10% + 5,00 of costs: 141,00 taxable, 25,60 tax; withholding 4% of 141,00.
        Assert.Equal("166,60", f.TotaleLabel1.Text)
        Assert.Equal("5,64", f.TxtRitenuta.Text)
        f.BtnSalva.PerformClick()
        f.Close()
        Assert.Equal("5,64", Valore("select ritenuta from documenti"))
        Dim righe = "select group_concat(descrizione || ':' || importo, ';') from [dettagli-documenti]"
        ' The removed article line is gone, and the note keeps an empty amount.
        Assert.Equal("Consulenza:100,00;Trasferte:36,00;Consegna a mano:", Valore(righe))
    End Sub

    <Fact>
    Public Sub ModificaAnnullaESalva()
        Archivio()
        Documento("Nota di credito", "Bianchi", "Contanti")
        Dim f = Apri("Nota di credito")
        f.BtnModifica.PerformClick()
        f.Ragione_socialeTextBox.Text = "Neri"
        f.BtnAnnulla.PerformClick()
        ' Annulla restores the saved name, and the second edit then saves Neri.
        Assert.Equal("Bianchi", f.Ragione_socialeTextBox.Text)
        f.BtnModifica.PerformClick()
        f.Ragione_socialeTextBox.Text = "Neri"
        f.BtnSalva.PerformClick()
        f.Close()
        Assert.Equal("Neri", Valore("select [ragione sociale] from documenti"))
        ' The payment term typed for the document is remembered once.
        Assert.Equal(1, CInt(Valore("select count(*) from condizionipagamento where descrizione='Contanti'")))
    End Sub

    <Fact>
    Public Sub NumeroGiaPresenteNonSiSalva()
        Archivio()
        Documento("Fattura proforma", "Bianchi")
        Dim f = Apri("Fattura proforma")
        f.BtnNuovo.PerformClick()
        ' Typing a number already used by this type makes Salva refuse with one message naming it,
        ' so only Bianchi's document remains.
        f.NumeroTextBox.Text = "0000001"
        f.Ragione_socialeTextBox.Text = "Verdi"
        Using r As New Risposte("OK")
            f.BtnSalva.PerformClick()
            Assert.Contains("'0000001' è già presente", r.Visti.Single())
        End Using
        f.Close()
        Assert.Equal("Bianchi", Valore("select group_concat([ragione sociale]) from documenti"))
    End Sub

    <Fact>
    Public Sub PersonalizzaECondizioniDiPagamento()
        Archivio()
        Documento("Ordine da cliente", "Bianchi")
        Dim f = Apri("Ordine da cliente")
        f.BtnPersonalizza.PerformClick()
        ' Personalizza launches rptmanager.exe on the documents report.
        Assert.True(Lanciato("rptmanager.exe", "|Documenti"))
        f.BtnModifica.PerformClick()
        Using New Risposte(Su(Of TapCondizioniPagamento)(Sub(d)
                                                             d.BtnNuovo.PerformClick()
                                                             d.DescrizioneTextBox.Text = "Bonifico 60 gg"
                                                             d.DistanzaComboBox.SelectedIndex = 1
                                                             d.BtnSalva.PerformClick()
                                                             d.Close()
                                                         End Sub))
            ' Button7 opens the payment terms table. The term added there appears in this screen's
            ' list at once, and Annulla then drops the edit.
            f.Button7.PerformClick()
        End Using
        Assert.Contains("Bonifico 60 gg", f.Condizioni_di_pagamentoComboBox.Items.Cast(Of Object).Select(Function(x) CStr(x)))
        f.BtnAnnulla.PerformClick()
        f.Close()
    End Sub

    ' An order to a supplier: the supplier and its bank from the picker, the article at the supplier's price with the
    ' low-stock warning; printed and closed, the stock is loaded and the two due dates fall at the ends of months two months apart.
    <Fact>
    Public Sub OrdineAFornitoreCaricaIlMagazzino()
        Archivio()
        ' A minimum stock of 20 against 10 loaded raises the low-stock warning when the article is
        ' added. The supplier's price list gives the article a price of 7,51.
        Valore("update aarticoli set [giacenza minima]='20'")
        Valore("insert into magazzino (movimento,quantita,magazzino,articolo,[codice articolo]) values ('Carico','10','Centrale','Vite','AR00001')")
        Valore("insert into fornitori (codice,[ragione sociale],banca,[codice iban],[codice bic]) values ('F01','Ferramenta Spa','Banca Due','IT02L1234512345123456789012','BDUEITMM')")
        Valore("insert into [articoli-fornitori] (codice,descrizione,prezzo,[codice articolo]) values ('F01','Ferramenta Spa','7,51','AR00001')")
        Valore("insert into condizionipagamento (descrizione,[numero rate],distanza,[rimessa immediata],decorrenzamese) values ('60 gg fm','2','60',0,-1)")
        Dim f = Apri("Ordine a fornitore")
        f.BtnNuovo.PerformClick()
        Using New Risposte(Su(Of AFornitori)(Sub(d) d.BtnSeleziona.PerformClick()))
            f.Button1.PerformClick()
        End Using
        Dim avviso As String = Nothing
        Dim risposte = Articolo("4")
        ' Three answers in order: the article picker; then a handler that takes the last open
        ' form, reads its private msgbox_text field through reflection and closes it; then the
        ' quantity dialog.
        Using New Risposte(risposte(0), CType(Sub(d)
                                                  Dim m = Application.OpenForms.Cast(Of Form)().Last()
                                                  avviso = CStr(m.GetType().GetField("msgbox_text", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).GetValue(m))
                                                  m.Close()
                                              End Sub, Action(Of Form)), risposte(1))
            f.Button2.PerformClick()
        End Using
        Assert.StartsWith("Avviso di giacenza minima raggiunta", avviso)
        f.Condizioni_di_pagamentoComboBox.Text = "60 gg fm"
        f.BtnSalva.PerformClick()
        f.Close()
        f = Apri("Ordine a fornitore")
        Using New Risposte("Yes")
            f.BtnStampa.PerformClick()
        End Using
        f.Close()
        Assert.Equal("IT02L1234512345123456789012", Valore("select [codice iban] from documenti"))
        Assert.Equal("Banca Due", Report("select banca from [documenti-intestazione]"))
        Assert.Equal("7,51", Report("select [prezzo unitario] from [documenti-dettagli]"))
        ' Printing the order closes it and loads the 4 pieces into Centrale, with the supplier as
        ' counterparty.
        Assert.Equal("(Cod. F01) Ferramenta Spa", Valore("select fornitore from magazzino where movimento='Carico' and quantita='4' and magazzino='Centrale'"))
        Dim fineMese = New Date(Today.Year, Today.Month, 1).AddMonths(2).AddDays(-1)
        ' 4 × 7,51 = 30,04 plus 22% VAT rounded to 6,61 gives 36,65, split into instalments of
        ' 18,32 and 18,33. With '60 gg fm', an order placed in March falls due on 30 April and 30
        ' June.
        Assert.Equal(fineMese, CDate(Valore("select scadenza from scadenzario where clientefornitore='fornitore' and importo='18,32' and nrata='1' and destinatario='Ferramenta Spa'")))
        Assert.Equal(fineMese.AddDays(1).AddMonths(2).AddDays(-1), CDate(Valore("select scadenza from scadenzario where importo='18,33' and nrata='2'")))
        Assert.Equal("36,65", Valore("select totale from documenti"))
    End Sub

    ' The list's column 4 is the document's state, not a yes/no: a click on it asks nothing.
    <Fact>
    Public Sub ClicSulloStatoNonChiedeNulla()
        Archivio()
        Documento("DDT", "Bianchi")
        Dim f = Apri("DDT")
        Using r As New Risposte()
            ' ClicCella clicks column 4 of row 0, and r.Visti must stay empty.
            ClicCella(f.ClientiDataGridView, 4, 0)
            Assert.Empty(r.Visti)
        End Using
        f.Close()
    End Sub
End Class
