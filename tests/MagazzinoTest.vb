''' <summary>
''' Exercises the warehouse screens: movements in Magazzino, the warehouse list Magazzini, the stock
''' reasons table, and the Inventario, Sottoscorta and Valorizzazione views with their prints.
''' Movement tests enter data through the forms, with Movimento picking the article and saving a
''' load or unload, then read stock back from aarticoli. The three views share the Movimenti data
''' set, whose expected figures are traced where they are asserted. Righe turns a grid into
''' pipe-joined formatted rows so that a whole grid is compared in one assertion.
''' </summary>
Public Class MagazzinoTest
    <Fact>
    Public Sub CaricoEScaricoAggiornanoLaGiacenza()
        NuovoArchivio()
        Valore("insert into aarticoli (codice,descrizione,[giacenza magazzino]) values ('A1','Penna','0')")
        Valore("insert into magazzini (nome) values ('Centrale')")
        Valore("insert into magazzini (nome) values ('Retro')")
        Valore("insert into [articoli-fornitori] (codice,descrizione,[codice articolo]) values ('F1','Carta Srl','A1')")
        Dim f As New Magazzino
        f.Show()
        f.BtnNuovo.PerformClick()
        ' A new movement with no article selected is refused with a single message.
        Using r As New Risposte("OK")
            f.BtnSalva.PerformClick()
            Assert.Contains("Nessun articolo selezionato.", r.Visti.Single())
        End Using
        f.BtnAnnulla.PerformClick()
        ' Index 0 is Carico and 1 is Scarico. Loading 5 in Centrale and 3 in Retro, then unloading
        ' 2 from Centrale, leaves 5 + 3 − 2 = 6 in the article's stock.
        Movimento(f, 0, "Centrale", "5", "Acquisto")
        Movimento(f, 0, "Retro", "3", "Acquisto")
        Movimento(f, 1, "Centrale", "2", "Vendita")
        Assert.Equal("6", Valore("select [giacenza magazzino] from aarticoli where codice='A1'"))
        ' The typed reason Vendita is stored in the reasons table together with its movement,
        ' Scarico.
        Assert.Equal(1L, Valore("select count(*) from tabcausalimagazzino where movimento='Scarico' and descrizione='Vendita'"))
        Assert.Equal(3, f.MagazzinoBindingSource.Count)
        f.BtnNuovo.PerformClick()
        Assert.Contains("Acquisto", f.CausaleComboBox.Items.Cast(Of Object).Select(Function(x) x.ToString))
        ' Picking the article fills the supplier list from articoli-fornitori in the "(Cod. F1)
        ' Carta Srl" form.
        Using New Risposte(Su(Of AArticoli)(Sub(d) d.BtnSeleziona.PerformClick()))
            f.Button1.PerformClick()
        End Using
        Assert.Equal("(Cod. F1) Carta Srl", f.FornitoreComboBox.Items(0))
        f.Close()
    End Sub

    <Fact>
    Public Sub CercaFiltraPerCodiceEDataEUnSecondoClicAzzera()
        NuovoArchivio()
        ' The date literals are month/day, so the two rows fall on 1 and 10 March.
        Valore("insert into magazzino (data,movimento,quantita,magazzino,articolo,[codice articolo]) values (#03/01/2026#,'Carico','5','Centrale','Penna','A1')")
        Valore("insert into magazzino (data,movimento,quantita,magazzino,articolo,[codice articolo]) values (#03/10/2026#,'Carico','2','Centrale','Matita','B2')")
        Dim f As New Magazzino
        f.Show()
        Using New Risposte(Su(Of FiltroInventario)(Sub(d)
                                                       ' The code text "A" keeps A1 only, and the plain
                                                       ' Cerca that follows clears the filter back to both
                                                       ' rows.
                                                       d.TxtNumero.Text = "A"
                                                       d.Button6.PerformClick()
                                                   End Sub))
            f.BtnCerca.PerformClick()
        End Using
        Assert.Equal("Penna", CType(f.MagazzinoBindingSource.Current, DataRowView)("articolo"))
        Assert.Equal(1, f.MagazzinoBindingSource.Count)
        f.BtnCerca.PerformClick()
        Assert.Equal(2, f.MagazzinoBindingSource.Count)
        Using New Risposte(Su(Of FiltroInventario)(Sub(fi)
                                                        ' RadioButton2 selects a range; 9 to 11 March takes
                                                        ' only the Matita row of the 10th.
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
        f.BtnModifica.PerformClick()
        Using New Risposte(Su(Of Magazzini)(Sub(m)
                                                m.BtnNuovo.PerformClick()
                                                m.NomeTextBox.Text = "Retro"
                                                m.BtnSalva.PerformClick()
                                                m.BtnAdatta.PerformClick()
                                            End Sub))
            ' Button2 opens the warehouses screen during the edit, and the warehouse added there
            ' appears in the combo.
            f.Button2.PerformClick()
        End Using
        Assert.Equal({"Centrale", "Retro"}, f.MagazzinoComboBox.Items.Cast(Of Object).Select(Function(x) x.ToString))
        f.MagazzinoComboBox.Text = "Retro"
        f.QuantitaTextBox.Text = "7"
        f.BtnSalva.PerformClick()
        Assert.Equal("7", Valore("select quantita from magazzino where magazzino='Retro'"))
        f.BtnNuovo.PerformClick()
        ' Nuovo followed by Annulla adds nothing.
        f.BtnAnnulla.PerformClick()
        Assert.Equal(1, f.MagazzinoBindingSource.Count)
        Using New Risposte("Yes")
            ' Deleting the only movement empties the table.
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
        Using New Risposte("Yes")
            ' Answering Yes on saving a new article opens Magazzino on it, under the first
            ' generated code AR00000. Saving the movement closes that form and sets the stock to
            ' 4.
            a.BtnSalva.PerformClick()
        End Using
        Dim f As Magazzino = Application.OpenForms.OfType(Of Magazzino).Single()
        Assert.Equal("Gomma", f.ArticoloTextBox.Text)
        f.QuantitaTextBox.Text = "4"
        f.BtnSalva.PerformClick()
        Assert.True(f.IsDisposed)
        Assert.Equal("4", Valore("select [giacenza magazzino] from aarticoli where codice='AR00000'"))
        Assert.Equal("Gomma", Valore("select articolo from magazzino where [codice articolo]='AR00000' and movimento='Carico' and magazzino='Centrale'"))
        a.Close()
    End Sub

    <Fact>
    Public Sub MagazziniRinominaEliminaMaiLUltimo()
        NuovoArchivio()
        Valore("insert into magazzino (movimento,quantita,magazzino,[codice articolo]) values ('Carico','5','Centrale','A1')")
        Dim m As New Magazzini
        m.Show()
        For Each nome In {"Centrale", "Retro"}
            m.BtnNuovo.PerformClick()
            m.NomeTextBox.Text = nome
            m.BtnSalva.PerformClick()
        Next
        m.MagazziniBindingSource.Position = m.MagazziniBindingSource.Find("Nome", "Centrale")
        ' Renaming Centrale to Sede also rewrites the warehouse name stored in its movement.
        m.BtnModifica.PerformClick()
        m.NomeTextBox.Text = "Sede"
        m.BtnSalva.PerformClick()
        Assert.Equal("Sede", Valore("select magazzino from magazzino"))
        Using New Risposte("Yes", "Yes")
            ' Two Yes answers delete the current warehouse, Sede, together with its movement.
            ' Retro is then the last one left, and its delete is refused with one message.
            m.BtnElimina.PerformClick()
        End Using
        Assert.Equal(0L, Valore("select count(*) from magazzino"))
        Using r As New Risposte("OK")
            m.BtnElimina.PerformClick()
            Assert.Contains("unico magazzino", r.Visti.Single())
        End Using
        Assert.Equal("Retro", Valore("select nome from magazzini"))
        m.Close()
    End Sub

    <Fact>
    Public Sub InventarioPerMagazzinoEArticoloCercaStampa()
        Movimenti()
        Dim f As New Inventario
        f.Show()
        ' Centrale holds 5 + 4 − 6 = 3 with 1 committed, and Retro holds 4 with none.
        Assert.Equal({"Centrale|A1|Penna|3|1", "Retro|A1|Penna|4|0"}, Righe(f.MagazzinoDataGridView))
        Using New Risposte(Su(Of FiltroInventario)(Sub(fi)
                                                        ' RadioButton1 with one date gives stock as of that
                                                        ' day. On 5 March only the two Centrale loads count
                                                        ' (5 + 4 = 9), and Retro's load of the 10th is not
                                                        ' in yet.
                                                        fi.RadioButton1.Checked = True
                                                        fi.TxtData.Value = New Date(2026, 3, 5)
                                                        fi.Button6.PerformClick()
                                                    End Sub))
            f.BtnCerca.PerformClick()
        End Using
        Assert.Equal({"Centrale|A1|Penna|9|1"}, Righe(f.MagazzinoDataGridView))
        f.BtnCerca.PerformClick()
        Assert.Equal(2, f.MagazzinoBindingSource.Count)
        ' The print writes the now unfiltered rows to inventario-dettagli.
        f.BtnStampa.PerformClick()
        Assert.Equal("Centrale/A1 Penna/3/1,Retro/A1 Penna/4/0", Report("select group_concat(magazzino||'/'||articolo||'/'||giacenza||'/'||impegnato) from [inventario-dettagli]"))
        Assert.True(Lanciato("printprw.exe", "Inventario"))
        f.BtnPersonalizza.PerformClick()
        Assert.True(Lanciato("rptmanager.exe", "Inventario"))
        f.Close()
    End Sub

    <Fact>
    Public Sub SottoscortaSoloArticoliAlMinimo()
        Movimenti()
        Dim f As New Sottoscorta
        f.Show()
        ' Only Centrale is listed, because its 3 pieces equal the minimum of 3 while Retro's 4
        ' exceed it.
        Assert.Equal({"Centrale|Penna|3|1|3"}, Righe(f.MagazzinoDataGridView))
        f.BtnStampa.PerformClick()
        Assert.Equal("Centrale/Penna/3/1/3", Report("select group_concat(magazzino||'/'||articolo||'/'||giacenza||'/'||impegnato||'/'||[scorta minima]) from [sottoscorta-dettagli]"))
        Assert.True(Lanciato("printprw.exe", "Sottoscorta"))
        f.Close()
    End Sub

    <Fact>
    Public Sub ValorizzazionePerArticoloETotaliStampa()
        Movimenti()
        Dim f As New Valorizzazione
        f.Show()
        ' The value column is stock times the article value 2,5: 3 × 2,5 = 7,5 and 4 × 2,5 = 10.
        ' The second grid totals these per warehouse.
        Assert.Equal({"Centrale|A1|Penna|3|7,5", "Retro|A1|Penna|4|10"}, Righe(f.MagazzinoDataGridView))
        Assert.Equal({"Centrale|7,5", "Retro|10"}, Righe(f.DataGridView1))
        f.BtnStampa.PerformClick()
        f.BtnStampa.PerformClick()
        ' Printed twice, the report still holds one copy: detail rows, a blank row, a dash
        ' separator, another blank row and the per-warehouse totals.
        Assert.Equal("Centrale/7,5,Retro/10,/,-----/,/,Totale Centrale/7,5,Totale Retro/10", Report("select group_concat(magazzino||'/'||[valore medio]) from [valorizzazione-dettagli]"))
        f.Close()
    End Sub

    <Fact>
    Public Sub CausaliDiMagazzino()
        NuovoArchivio()
        Dim f As New TabCausaliMagazzino
        f.Show()
        For Each c In {"Acquisto", "Reso"}
            f.BtnNuovo.PerformClick()
            f.DescrizioneTextBox.Text = c
            f.BtnSalva.PerformClick()
        Next
        f.TabCausaliMagazzinoBindingSource.Position = f.TabCausaliMagazzinoBindingSource.Find("Descrizione", "Reso")
        f.BtnModifica.PerformClick()
        ' New reasons start on the first movement type. Editing Reso to index 1 and renaming it
        ' stores Scarico/Vendita.
        f.MovimentoComboBox.SelectedIndex = 1
        f.DescrizioneTextBox.Text = "Vendita"
        f.BtnSalva.PerformClick()
        Assert.Equal("Scarico", Valore("select movimento from tabcausalimagazzino where descrizione='Vendita'"))
        f.BtnModifica.PerformClick()
        ' An empty description is refused, Annulla abandons the edit, and Acquisto is then
        ' deleted.
        f.DescrizioneTextBox.Text = ""
        Using r As New Risposte("OK")
            f.BtnSalva.PerformClick()
            Assert.Contains("Inserire una descrizione.", r.Visti.Single())
        End Using
        f.BtnAnnulla.PerformClick()
        f.TabCausaliMagazzinoBindingSource.Position = f.TabCausaliMagazzinoBindingSource.Find("Descrizione", "Acquisto")
        Using New Risposte("Yes")
            f.BtnElimina.PerformClick()
        End Using
        Assert.Equal("Scarico/Vendita", Valore("select group_concat(movimento||'/'||descrizione) from tabcausalimagazzino"))
        f.Close()
    End Sub

    ' Penna (A1, minimum 3, value 2,50): in Centrale 5 and 4 loaded on 1 and 2 March, 6 unloaded on 10 March, 1 committed;
    ' in Retro 4 loaded on 10 March.
    Private Shared Sub Movimenti()
        NuovoArchivio()
        Valore("insert into aarticoli (codice,descrizione,[giacenza minima],valore) values ('A1','Penna','3','2,5')")
        ' Each string gives the date, movement, quantity, warehouse and committed quantity in
        ' column order; only the second Centrale load commits a piece.
        For Each m In {"#03/01/2026#,'Carico','5','Centrale',0", "#03/02/2026#,'Carico','4','Centrale',1", "#03/10/2026#,'Scarico','6','Centrale',0", "#03/10/2026#,'Carico','4','Retro',0"}
            Valore("insert into magazzino (data,movimento,quantita,magazzino,qimpegnata,articolo,[codice articolo]) values (" & m & ",'Penna','A1')")
        Next
    End Sub

    Private Shared Function Righe(ByVal g As DataGridView) As String()
        ' FormattedValue is used, so numbers compare as the grid shows them, e.g. 7,5 with a
        ' comma.
        Return g.Rows.Cast(Of DataGridViewRow).Select(Function(r) String.Join("|", r.Cells.Cast(Of DataGridViewCell).Select(Function(c) Convert.ToString(c.FormattedValue)))).ToArray()
    End Function



    ' Chooses the article (the only one) in the AArticoli picker, then the movement, and saves.
    Private Shared Sub Movimento(ByVal f As Magazzino, ByVal tipo As Integer, ByVal mag As String, ByVal q As String, ByVal causale As String)
        f.BtnNuovo.PerformClick()
        Using New Risposte(Su(Of AArticoli)(Sub(d) d.BtnSeleziona.PerformClick()))
            f.Button1.PerformClick()
        End Using
        ' Index 0 saves a load and 1 an unload, and a reason typed here that is new is stored by
        ' the save.
        f.MovimentoComboBox.SelectedIndex = tipo
        f.MagazzinoComboBox.Text = mag
        f.QuantitaTextBox.Text = q
        f.CausaleComboBox.Text = causale
        f.BtnSalva.PerformClick()
    End Sub
End Class
