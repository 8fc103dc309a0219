' Accounts: Operazioni cassa, Libro cassa, Bilancio, Voci di bilancio, Banche.
Public Class ContabilitaTest
    Private Shared Sub Operazione(ByVal data As String, ByVal descrizione As String, ByVal operazione As String, ByVal voce As String, ByVal importo As String)
        Valore("insert into operazionicassa (data,descrizione,operazione,vocebilancio,cb1,cb2,contropartita) values ('" & data & "','" & descrizione & "','" & operazione & "','" & voce & "','" & importo & "','Cassa','(Cod. SO001) Anna Neri')")
    End Sub

    <Fact>
    Public Sub OperazioneCassaNuovaEModificataConContropartita()
        NuovoArchivio()
        ' The voices store entrata and uscita as -1/0 flags, so Quote is an income voice and
        ' Affitto an expense voice. The bank, supplier and member rows are the ones the pickers
        ' select further on.
        Valore("insert into vocibilancio (denominazione,entrata,uscita) values ('Quote',-1,0)")
        Valore("insert into vocibilancio (denominazione,entrata,uscita) values ('Affitto',0,-1)")
        Valore("insert into banche (codice,banca) values ('BA00','Banca Uno')")
        Valore("insert into fornitori (codice,[ragione sociale]) values ('FO00001','Immobiliare Srl')")
        Valore("insert into soci (codice,nome,cognome) values ('SO001','Anna','Neri')")
        Dim f As New OperazioniCassa
        f.Show()
        f.BtnNuovo.PerformClick()
        ' A new operation starts on the first operation type. Its voice list holds a blank entry
        ' plus only the voices flagged for that type, so Affitto is absent.
        Assert.Equal({"", "Quote"}, f.VoceBilancioComboBox.Items.Cast(Of String)())
        Using r As New Risposte("OK")
            f.BtnSalva.PerformClick()
            ' Saving without a description shows exactly one message, and the count that follows
            ' confirms nothing was written.
            Assert.Contains("Inserire una descrizione.", r.Visti.Single())
        End Using
        Assert.Equal(0L, Valore("select count(*) from operazionicassa"))
        ' Index 1 selects Uscita, and the voice list is rebuilt with the expense voices, so Quote
        ' drops out.
        f.OperazioneComboBox.SelectedIndex = 1
        Assert.Equal({"", "Affitto"}, f.VoceBilancioComboBox.Items.Cast(Of String)())
        f.DataDateTimePicker.Value = New Date(2026, 3, 5)
        f.DescrizioneTextBox.Text = "Affitto marzo"
        f.VoceBilancioComboBox.SelectedItem = "Affitto"
        ' Choosing Banca and the first bank sets the moved account to "(Cod. BA00) Banca Uno". The
        ' query below expects banca and cassa1 both stored as -1 and cb2 as 'Banca'.
        f.BancaRadioButton.Checked = True
        f.Conto_movimentatoComboBox.SelectedIndex = 0
        f.Cb1TextBox.Text = "400,00"
        ' Button2 opens the supplier picker, whose lambda selects the only supplier, so the
        ' counterparty reads "(Cod. FO00001) Immobiliare Srl".
        Using New Risposte(Su(Of AFornitori)(Sub(d) d.BtnSeleziona.PerformClick()))
            f.Button2.PerformClick()
        End Using
        f.BtnSalva.PerformClick()
        ' The fields are joined with '|'. The amount is stored as typed ("400,00"), and the date
        ' is read back through SQLite's strftime as day/month/year.
        Assert.Equal("Uscita|Affitto|(Cod. BA00) Banca Uno|Banca|(Cod. FO00001) Immobiliare Srl|400,00|05/03/2026",
                     Valore("select operazione||'|'||vocebilancio||'|'||[conto movimentato]||'|'||cb2||'|'||contropartita||'|'||cb1||'|'||strftime('%d/%m/%Y',data) from operazionicassa where banca=-1 and cassa1=-1"))
        f.BtnModifica.PerformClick()
        ' In edit mode, Button4 opens the member picker, which replaces the supplier counterparty
        ' with the member.
        Using New Risposte(Su(Of Soci)(Sub(d)
                                           d.BtnSeleziona.PerformClick()
                                       End Sub))
            f.Button4.PerformClick()
        End Using
        ' The amount typed last is formatted when Salva validates it.
        f.Cb1TextBox.Focus()
        f.Cb1TextBox.Text = "450"
        f.BtnSalva.PerformClick()
        f.Close()
        Assert.Equal("(Cod. SO001) Anna Neri 450,00", Valore("select contropartita || ' ' || cb1 from operazionicassa"))
        ' The edit rewrote the same row rather than adding one.
        Assert.Equal(1L, Valore("select count(*) from operazionicassa"))
    End Sub

    <Fact>
    Public Sub OperazioniCassaCercaAnnullaElimina()
        NuovoArchivio()
        Operazione("05/03/2026", "Quota marzo", "Entrata", "Quote", "50,00")
        Operazione("06/03/2026", "Affitto", "Uscita", "Affitto", "400,00")
        Dim f As New OperazioniCassa
        f.Show()
        ' In the cash filter, RadioButton2 with a date keeps the operations of that one day, so
        ' only Affitto (the 6th) survives and becomes the current record.
        Using New Risposte(Su(Of FiltroCassa)(Sub(c)
                                                  c.RadioButton2.Checked = True
                                                  c.DateTimePicker1.Value = New Date(2026, 3, 6)
                                                  c.Button1.PerformClick()
                                              End Sub))
            f.BtnCerca.PerformClick()
        End Using
        Assert.Equal(1, f.OperazioniCassaBindingSource.Count)
        Assert.Equal("Affitto", f.DescrizioneTextBox.Text)
        ' A second Cerca, with no filter dialog answered, restores the full list of two.
        f.BtnCerca.PerformClick()
        Assert.Equal(2, f.OperazioniCassaBindingSource.Count)
        f.BtnModifica.PerformClick()
        f.DescrizioneTextBox.Text = "Affitto aprile"
        ' Annulla discards the edited description without saving, and the record count is
        ' unchanged.
        f.BtnAnnulla.PerformClick()
        Assert.Equal(2, f.OperazioniCassaBindingSource.Count)
        f.OperazioniCassaBindingSource.Position = f.OperazioniCassaBindingSource.Find("Descrizione", "Affitto")
        ' Answering No to the delete confirmation keeps the row. The Yes that follows deletes
        ' Affitto, leaving only Quota marzo.
        Using New Risposte("No")
            f.BtnElimina.PerformClick()
        End Using
        Using New Risposte("Yes")
            f.BtnElimina.PerformClick()
        End Using
        f.Close()
        Assert.Equal("Quota marzo", Valore("select group_concat(descrizione) from operazionicassa"))
    End Sub

    <Fact>
    Public Sub VociDiBilancioDalleOperazioniCassa()
        NuovoArchivio()
        Valore("insert into vocibilancio (denominazione,entrata,uscita) values ('Quote',-1,0)")
        Dim f As New OperazioniCassa
        f.Show()
        f.BtnNuovo.PerformClick()
        ' Switching to Uscita before opening the voices screen matters: the list is refilled with
        ' expense voices only, so the new Cancelleria appears and the income voice Quote does not.
        f.OperazioneComboBox.SelectedIndex = 1
        Using New Risposte(Su(Of VociBilancio)(Sub(v)
                                                   v.BtnNuovo.PerformClick()
                                                   v.DenominazioneTextBox.Text = "Cancelleria"
                                                   v.UscitaRadioButton.Checked = True
                                                   v.BtnSalva.PerformClick()
                                                   v.BtnAdatta.PerformClick()
                                               End Sub))
            ' Button3 opens the balance voices screen, where the lambda adds Cancelleria as an
            ' expense voice.
            f.Button3.PerformClick()
        End Using
        Assert.Equal({"", "Cancelleria"}, f.VoceBilancioComboBox.Items.Cast(Of String)())
        f.BtnAnnulla.PerformClick()
        f.Close()
        Assert.Equal(0L, Valore("select count(*) from operazionicassa"))
    End Sub

    <Fact>
    Public Sub VociDiBilancioModificaElimina()
        NuovoArchivio()
        Valore("insert into vocibilancio (denominazione,entrata,uscita) values ('Quote',-1,0)")
        Valore("insert into vocibilancio (denominazione,entrata,uscita) values ('Affitto',0,-1)")
        Dim f As New VociBilancio
        f.Show()
        f.VociBilancioBindingSource.Position = f.VociBilancioBindingSource.Find("Denominazione", "Quote")
        f.BtnModifica.PerformClick()
        ' An emptied denomination is refused with a single message; the corrected name is then
        ' saved over Quote.
        f.DenominazioneTextBox.Text = ""
        Using r As New Risposte("OK")
            f.BtnSalva.PerformClick()
            Assert.Contains("Inserire una denominazione.", r.Visti.Single())
        End Using
        f.DenominazioneTextBox.Text = "Quote sociali"
        f.BtnSalva.PerformClick()
        f.VociBilancioBindingSource.Position = f.VociBilancioBindingSource.Find("Denominazione", "Affitto")
        Using New Risposte("Yes")
            f.BtnElimina.PerformClick()
        End Using
        f.BtnAdatta.PerformClick()
        Assert.Equal("Quote sociali", Valore("select group_concat(denominazione) from vocibilancio"))
    End Sub

    <Fact>
    Public Sub BancheNuoveColCodiceSeguente()
        NuovoArchivio()
        Dim f As New Banche
        f.Show()
        ' Each new bank gets the next code, BA00 and then BA01, and the third new record proposes
        ' BA02 before it is cancelled.
        For Each nome In {"Banca Uno", "Banca Due"}
            f.BtnNuovo.PerformClick()
            f.BancaTextBox.Text = nome
            f.BtnSalva.PerformClick()
        Next
        f.BtnNuovo.PerformClick()
        Assert.Equal("BA02", f.CodiceTextBox.Text)
        f.BtnAnnulla.PerformClick()
        ' Find by code positions on BA00 to add the agency. BA01 is then deleted, leaving one row
        ' with code, name and agency set.
        f.BancheBindingSource.Position = f.BancheBindingSource.Find("Codice", "BA00")
        f.BtnModifica.PerformClick()
        f.AgenziaTextBox.Text = "Centro"
        f.BtnSalva.PerformClick()
        f.BancheBindingSource.Position = f.BancheBindingSource.Find("Codice", "BA01")
        Using New Risposte("Yes")
            f.BtnElimina.PerformClick()
        End Using
        f.BtnAdatta.PerformClick()
        Assert.Equal("BA00 Banca Uno Centro", Valore("select group_concat(codice||' '||banca||' '||agenzia) from banche"))
    End Sub

    <Fact>
    Public Sub LibroCassaTraDueDateEStampa()
        NuovoArchivio()
        Operazione("05/03/2026", "Quota marzo", "Entrata", "Quote", "1.250,00")
        Operazione("06/03/2026", "Quota Bianchi", "Entrata", "Quote", "50,50")
        Operazione("10/03/2026", "Affitto", "Uscita", "Affitto", "400,00")
        Operazione("10/04/2026", "Luce", "Uscita", "Utenze", "80,00")
        Dim f As New LibroCassa
        f.Show()
        ' Setting both pickers recomputes the book over the three March operations. Income is
        ' 1.250,00 + 50,50 = 1.300,50, expense is 400,00, and the balance is 900,50; April's 80,00
        ' falls outside.
        f.DateTimePicker1.Value = New Date(2026, 3, 1)
        f.DateTimePicker2.Value = New Date(2026, 3, 31)
        Assert.Equal(3, f.ClientiDataGridView.Rows.Count)
        Assert.Equal({"1.300,50", "400,00", "900,50"}, {f.TextBox1.Text, f.TextBox2.Text, f.TextBox4.Text})
        ' Printed first up to April, then again for March: the report holds only the second print.
        f.DateTimePicker2.Value = New Date(2026, 4, 30)
        f.BtnStampa.PerformClick()
        f.DateTimePicker2.Value = New Date(2026, 3, 31)
        f.BtnStampa.PerformClick()
        ' Printing launches printprw.exe on the Libro cassa report, and BtnPersonalizza launches
        ' rptmanager.exe on the same report.
        Assert.True(Lanciato("printprw.exe", "Libro cassa"))
        f.BtnPersonalizza.PerformClick()
        f.Close()
        Assert.Equal("900,50", Report("select [totale a pareggio] from [libro cassa-intestazione]"))
        ' The detail rows list the three March operations only.
        Assert.Equal("Quota marzo 1.250,00,Quota Bianchi 50,50,Affitto 400,00", Report("select group_concat(descrizione||' '||importo) from [libro cassa-dettagli]"))
        Assert.True(Lanciato("rptmanager.exe", "Libro cassa"))
    End Sub

    <Fact>
    Public Sub BilancioPerVoceEStampa()
        NuovoArchivio()
        Operazione("05/03/2026", "Quota marzo", "Entrata", "Quote", "1.250,00")
        Operazione("06/03/2026", "Quota Bianchi", "Entrata", "Quote", "50,50")
        Operazione("10/03/2026", "Affitto", "Uscita", "Affitto", "400,00")
        Operazione("10/04/2026", "Luce", "Uscita", "Utenze", "80,00")
        Operazione("10/05/2026", "Gas", "Uscita", "Utenze", "70,00")
        Dim f As New Bilancio
        f.Show()
        f.DateTimePicker1.Value = New Date(2026, 3, 1)
        ' Over March and April, expenses are 400,00 + 80,00 = 480,00 and the balance is 1.300,50 −
        ' 480,00 = 820,50; May's 70,00 is excluded.
        f.DateTimePicker2.Value = New Date(2026, 4, 30)
        Assert.Equal({"1.300,50", "480,00", "820,50"}, {f.TextBox1.Text, f.TextBox2.Text, f.TextBox4.Text})
        f.BtnStampa.PerformClick()
        Assert.True(Lanciato("printprw.exe", "Bilancio"))
        f.BtnPersonalizza.PerformClick()
        f.Close()
        ' Each report row pairs an income voice with an expense voice, totalled per voice. Quote
        ' sums both quotas, and the second row has empty income fields before Utenze.
        Assert.Equal("Quote 1.300,50 Affitto 400,00,  Utenze 80,00", Report("select group_concat([descrizione (entrate)]||' '||[importo (entrate)]||' '||[descrizione (uscite)]||' '||[importo (uscite)]) from [bilancio-dettagli]"))
        Assert.Equal("820,50", Report("select [totale a pareggio] from [bilancio-intestazione]"))
        Assert.True(Lanciato("rptmanager.exe", "Bilancio"))
    End Sub
End Class
