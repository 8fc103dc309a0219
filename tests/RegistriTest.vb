Imports System.IO

''' <summary>
''' Each test starts from NuovoArchivio(), drives one form only through PerformClick and its bound
''' controls, and then checks the outcome with Valore on the archive tables or Report on the print
''' tables. A click that brings up a message or another window is wrapped in a Risposte block built
''' from "OK", "Yes", Scegli(path) or Su(Of form) steps.
''' </summary>
Public Class RegistriTest

    ''' <summary>
    ''' Each argument is spliced in as the first three values, so it must hold exactly three SQL
    ''' literals (code, first name, surname). For example "'SO00000', 'Mario', 'Rossi'" becomes a
    ''' row that expires 2099-12-31, was last renewed 2026-01-01 and has cbarre 'X1';
    ''' SociStampaTessera relies on that 'X1'.
    ''' </summary>
    Private Shared Sub Soci(ByVal ParamArray righe() As String)
        For Each r In righe
            Valore("insert into soci (codice, nome, cognome, [fino al], [ultimo rinnovo], cbarre, autdatipers) values (" & r & ", '2099-12-31 00:00:00', '2026-01-01 00:00:00', 'X1', 0)")
        Next
    End Sub

    <Fact>
    Public Sub SociNuovoSalvaRicordaIValori()
        NuovoArchivio()
        Dim f As New Soci
        f.Show()
        f.BtnNuovo.PerformClick()
        ' On an empty table Nuovo proposes SO00000. The next code follows the highest saved one,
        ' so the second Nuovo below must show SO00001.
        Assert.Equal("SO00000", f.CodiceTextBox.Text)
        Assert.Equal(Date.Today, f.Fino_alDateTimePicker.Value.Date)
        f.CognomeTextBox.Text = "Rossi"
        f.Tipo_socioComboBox.Text = "Ordinario"
        f.BtnSalva.PerformClick()
        f.BtnNuovo.PerformClick()
        Assert.Equal("SO00001", f.CodiceTextBox.Text)
        f.CognomeTextBox.Text = "Bianchi"
        f.Iscritto_dalDateTimePicker.Value = New Date(2025, 9, 1)
        f.BtnSalva.PerformClick()
        f.Close()
        Assert.Equal("Rossi,Bianchi", Valore("select group_concat(cognome) from soci"))
        Assert.Equal(Date.Today, CDate(Valore("select [fino al] from soci where codice='SO00001'")))
        Assert.Equal(New Date(2025, 9, 1), CDate(Valore("select [iscritto dal] from soci where codice='SO00001'")))
        Assert.Equal("Ordinario", Valore("select [tipo socio] from soci where codice='SO00000'"))
        ' The filter on a non-empty tipo socio isolates the single row that the save wrote into
        ' datiarticoli.
        Assert.Equal("Ordinario", Valore("select [tipo socio] from datiarticoli where [tipo socio]<>''"))
    End Sub

    <Fact>
    Public Sub SociSenzaCodiceOGiaPresenteNonSalva()
        NuovoArchivio()
        Soci("'SO00000', 'Mario', 'Rossi'")
        Dim f As New Soci
        f.Show()
        f.BtnNuovo.PerformClick()
        ' Blanking the proposed code makes Salva refuse. Single() also fails the test if the click
        ' raises more or fewer than one message.
        f.CodiceTextBox.Text = ""
        f.CognomeTextBox.Text = "Bianchi"
        Using r As New Risposte("OK")
            f.BtnSalva.PerformClick()
            Assert.Contains("Inserire un codice.", r.Visti.Single())
        End Using
        f.CodiceTextBox.Text = "SO00000"
        Using r As New Risposte("OK")
            f.BtnSalva.PerformClick()
            Assert.Contains("Il codice inserito 'SO00000' è già presente.", r.Visti.Single())
        End Using
        f.Close()
        Assert.Equal("Rossi", Valore("select group_concat(cognome) from soci"))
    End Sub

    <Fact>
    Public Sub SociModificaAnnullaElimina()
        NuovoArchivio()
        Soci("'SO00000', 'Mario', 'Rossi'", "'SO00001', 'Anna', 'Bianchi'")
        Dim f As New Soci
        f.Show()
        ' Position 1 is the second row, SO00001 Bianchi, so the edits below must land on that code
        ' and leave SO00000 alone.
        f.SociBindingSource.Position = 1
        f.BtnModifica.PerformClick()
        f.CognomeTextBox.Text = "Verdi"
        f.BtnSalva.PerformClick()
        Assert.Equal("Verdi", Valore("select cognome from soci where codice='SO00001'"))
        f.BtnModifica.PerformClick()
        f.CognomeTextBox.Text = "Neri"
        ' Annulla after Modifica must drop the pending "Neri" and leave "Verdi", which the earlier
        ' Salva already committed.
        f.BtnAnnulla.PerformClick()
        Assert.Equal("Verdi", Valore("select cognome from soci where codice='SO00001'"))
        ' The selection moves back to SO00000 before Elimina, and "Yes" confirms the delete. Only
        ' SO00001 may remain.
        f.SociBindingSource.Position = 0
        Using New Risposte("Yes")
            f.BtnElimina.PerformClick()
        End Using
        f.Close()
        Assert.Equal("SO00001", Valore("select group_concat(codice) from soci"))
    End Sub

    <Fact>
    Public Sub SociCercaPerPrefissoEScadenza()
        NuovoArchivio()
        Soci("'SO00000', 'Mario', 'Rossi'", "'SO00001', 'Anna', 'Rossetti'", "'SO00002', 'Luca', 'Bianchi'")
        ' Uses the same "yyyy-MM-dd 00:00:00" text layout as the helper. Rossi and Bianchi now
        ' expire in 5 days, while Rossetti keeps 2099-12-31.
        Valore("update soci set [fino al]='" & Date.Today.AddDays(5).ToString("yyyy-MM-dd") & " 00:00:00' where codice<>'SO00001'")
        Dim f As New Soci
        f.Show()
        Using New Risposte(Su(Of FiltroSoci)(Sub(d)
                                                 ' "ross" in lower case matches both Rossi and
                                                 ' Rossetti, so the filter is case-insensitive on the
                                                 ' start of the surname, and Bianchi is excluded: 2
                                                 ' rows.
                                                 d.Cognome.Text = "ross"
                                                 d.Button1.PerformClick()
                                             End Sub))
            f.BtnCerca.PerformClick()
        End Using
        Assert.Equal(2, f.SociBindingSource.Count)
        ' A second Cerca with no filter dialog scripted brings all 3 members back, so Cerca
        ' toggles between filtered and full lists.
        f.BtnCerca.PerformClick()
        Assert.Equal(3, f.SociBindingSource.Count)
        Using New Risposte(Su(Of FiltroSoci)(Sub(d)
                                                 ' Expiring within 7 days keeps the two members due
                                                 ' in 5 days (5 ≤ 7) and drops Rossetti at 2099. The
                                                 ' result is "Rossi Bianchi" in binding order.
                                                 d.CheckBox1.Checked = True
                                                 d.NumericUpDown1.Value = 7
                                                 d.Button1.PerformClick()
                                             End Sub))
            f.BtnCerca.PerformClick()
        End Using
        Assert.Equal("Rossi Bianchi", String.Join(" ", f.SociBindingSource.Cast(Of DataRowView)().Select(Function(r) r("cognome"))))
        f.Close()
    End Sub

    <Fact>
    Public Sub SociSfogliaMostraLaFoto()
        NuovoArchivio()
        Soci("'SO00000', 'Mario', 'Rossi'")
        ' A real 4×4 PNG is written in the archive folder, so the picture box can load an existing
        ' image file from that path.
        Dim foto As String = Path.Combine(Common.PathArchivio, "foto.png")
        Using b As New Bitmap(4, 4)
            b.Save(foto, Imaging.ImageFormat.Png)
        End Using
        Dim f As New Soci
        f.Show()
        ' Modifica comes first so that the browse button works on a record in edit mode, and the
        ' following Salva stores the chosen path in the foto column.
        f.BtnModifica.PerformClick()
        Using New Risposte(Scegli(foto))
            f.Button1.PerformClick()
        End Using
        Assert.Equal(foto, f.PictureBox1.ImageLocation)
        Assert.True(f.PictureBox1.Visible)
        f.BtnSalva.PerformClick()
        f.Close()
        Assert.Equal(foto, Valore("select foto from soci"))
    End Sub

    <Fact>
    Public Sub SociStampeEPersonalizza()
        NuovoArchivio()
        Soci("'SO00000', 'Mario', 'Rossi'", "'SO00001', 'Anna', 'Bianchi'")
        ' Gives the company row a name and a logo. The print tables can then copy company data,
        ' and Tessera below takes the association name from ragione sociale.
        Valore("update aazienda set [ragione sociale]='Circolo', logo='logo.png'")
        ' The print tables are emptied first, so each Report assertion sees only rows written by
        ' the menu item just clicked.
        For Each t In {"[anagrafica soci-dettagli]", "[scheda anagrafica soci-intestazione]", "[tessera-intestazione]"}
            Report("delete from " & t)
        Next
        Dim f As New Soci
        f.Show()
        f.ElencoToolStripMenuItem2.PerformClick()
        Assert.Equal("Rossi,Bianchi", Report("select group_concat(cognome) from [anagrafica soci-dettagli]"))
        Assert.True(Lanciato("printprw.exe", "Anagrafica soci|Anagrafica soci"))
        ' Scheda prints the current record, which is the first member, Rossi. Elenco instead
        ' copies every member into the detail table.
        f.SchedaToolStripMenuItem1.PerformClick()
        Assert.Equal("Rossi", Report("select cognome from [scheda anagrafica soci-intestazione]"))
        Assert.True(Lanciato("printprw.exe", "Scheda anagrafica soci|Scheda anagrafica soci"))
        ' The menu items without a trailing digit are checked only for the launch of
        ' rptmanager.exe with the report name twice. Nothing asserts on their data.
        f.ElencoToolStripMenuItem.PerformClick()
        Assert.True(Lanciato("rptmanager.exe", "Anagrafica soci|Anagrafica soci"))
        f.SchedaToolStripMenuItem.PerformClick()
        Assert.True(Lanciato("rptmanager.exe", "Scheda anagrafica soci|Scheda anagrafica soci"))
        f.TesseraToolStripMenuItem1.PerformClick()
        Assert.True(Lanciato("rptmanager.exe", "Tessera|Tessera"))
        f.Close()
    End Sub

    ' Tessera starts CBarre.exe beside the program (Application.StartupPath) and waits for it.
    <Fact>
    Public Sub SociStampaTessera()
        NuovoArchivio()
        Soci("'SO00000', 'Mario', 'Rossi'")
        Valore("update aazienda set [ragione sociale]='Circolo', logo='logo.png'")
        Report("delete from [tessera-intestazione]")
        Dim f As New Soci
        f.Show()
        f.TesseraToolStripMenuItem.PerformClick()
        f.Close()
        ' The expected argument is "!X1!CB!" followed by the barcode value the form stored in
        ' tessera-intestazione. X1 is the cbarre given by the Soci helper, and the second expected
        ' argument is empty.
        Assert.True(Lanciato("CBarre.exe", "!X1!CB!" & CStr(Report("select [codice a barre] from [tessera-intestazione]")), ""))
        Assert.Equal("Circolo", Report("select associazione from [tessera-intestazione] where codice='SO00000'"))
        Assert.True(Lanciato("printprw.exe", "Tessera|Tessera"))
    End Sub
    <Fact>
    Public Sub ClientiNuovoSalvaCercaElimina()
        NuovoArchivio()
        Dim f As New AClienti
        f.Show()
        f.BtnNuovo.PerformClick()
        Assert.Equal("CL00000", f.CodiceTextBox.Text)
        ' In Nuovo the company name box must be editable. Customers are numbered CL00000, CL00001
        ' just as members are.
        Assert.False(f.Ragione_socialeTextBox.ReadOnly)
        f.Ragione_socialeTextBox.Text = "Alfa srl"
        f.BtnSalva.PerformClick()
        f.BtnNuovo.PerformClick()
        Assert.Equal("CL00001", f.CodiceTextBox.Text)
        ' The apostrophe in D'Amico exercises an embedded single quote both when saving and,
        ' below, when filtering with "d'am".
        f.Ragione_socialeTextBox.Text = "D'Amico spa"
        f.BtnSalva.PerformClick()
        Assert.Equal("CL00000 Alfa srl,CL00001 D'Amico spa", Valore("select group_concat(codice||' '||[ragione sociale]) from clienti"))
        Using New Risposte(Su(Of FiltroNC)(Sub(d)
                                               d.Nome.Text = "d'am"
                                               d.Button1.PerformClick()
                                           End Sub))
            f.BtnCerca.PerformClick()
        End Using
        Assert.Equal(1, f.ClientiBindingSource.Count)
        ' As with members, the unscripted second Cerca restores the full list of 2.
        f.BtnCerca.PerformClick()
        Assert.Equal(2, f.ClientiBindingSource.Count)
        ' After the list is restored, Elimina removes the current record, Alfa srl, leaving only
        ' D'Amico spa.
        Using New Risposte("Yes")
            f.BtnElimina.PerformClick()
        End Using
        f.Close()
        Assert.Equal("D'Amico spa", Valore("select group_concat([ragione sociale]) from clienti"))
    End Sub

    <Fact>
    Public Sub ClientiModificaAnnullaEStampe()
        NuovoArchivio()
        ' Both customers are inserted directly. Only Alfa srl has payment terms, which the scheda
        ' assertion reads back.
        Valore("insert into clienti (codice, [ragione sociale], [condizioni di pagamento], autdatipers) values ('CL00000', 'Alfa srl', 'Rimessa diretta', 0), ('CL00001', 'Beta spa', '', 0)")
        Report("delete from [anagrafica clienti-dettagli]")
        Report("delete from [scheda anagrafica clienti-intestazione]")
        Dim f As New AClienti
        f.Show()
        f.BtnModifica.PerformClick()
        f.Ragione_socialeTextBox.Text = "Gamma snc"
        ' Annulla must also restore the bound text box itself, not only the stored row.
        f.BtnAnnulla.PerformClick()
        Assert.Equal("Alfa srl", f.Ragione_socialeTextBox.Text)
        f.BtnModifica.PerformClick()
        f.CittaTextBox.Text = "Roma"
        f.BtnSalva.PerformClick()
        Assert.Equal("Roma", Valore("select citta from clienti where codice='CL00000'"))
        f.ElencoToolStripMenuItem2.PerformClick()
        Assert.Equal("Alfa srl,Beta spa", Report("select group_concat([ragione sociale]) from [anagrafica clienti-dettagli]"))
        Assert.True(Lanciato("printprw.exe", "Anagrafica clienti|Anagrafica clienti"))
        f.SchedaToolStripMenuItem1.PerformClick()
        ' The scheda table spells the city column città while clienti uses citta. The saved "Roma"
        ' must appear under the accented name next to Alfa's payment terms.
        Assert.Equal("Roma Rimessa diretta", Report("select città||' '||[condizioni di pagamento] from [scheda anagrafica clienti-intestazione]"))
        Assert.True(Lanciato("printprw.exe", "Scheda anagrafica clienti|Scheda anagrafica clienti"))
        f.ElencoToolStripMenuItem.PerformClick()
        Assert.True(Lanciato("rptmanager.exe", "Anagrafica clienti|Anagrafica clienti"))
        f.SchedaToolStripMenuItem.PerformClick()
        Assert.True(Lanciato("rptmanager.exe", "Scheda anagrafica clienti|Scheda anagrafica clienti"))
        f.Close()
    End Sub
    <Fact>
    Public Sub FornitoriNuovoSalvaStampaCerca()
        NuovoArchivio()
        Report("delete from [scheda anagrafica fornitori-intestazione]")
        Dim f As New AFornitori
        f.Show()
        f.BtnNuovo.PerformClick()
        Assert.Equal("FO00000", f.CodiceTextBox.Text)
        f.Ragione_socialeTextBox.Text = "Alfa srl"
        f.Partita_IVATextBox.Text = "0123"
        f.BtnSalva.PerformClick()
        f.BtnNuovo.PerformClick()
        Assert.Equal("FO00001", f.CodiceTextBox.Text)
        f.Ragione_socialeTextBox.Text = "Beta spa"
        f.Partita_IVATextBox.Text = "0456"
        f.BtnSalva.PerformClick()
        Assert.Equal("FO00000 Alfa srl,FO00001 Beta spa", Valore("select group_concat(codice||' '||[ragione sociale]) from fornitori"))
        ' Scheda runs right after the second save, so the current record, and the only scheda row,
        ' is FO00001 Beta spa.
        f.SchedaToolStripMenuItem1.PerformClick()
        Assert.Equal("FO00001 Beta spa", Report("select codice||' '||[ragione sociale] from [scheda anagrafica fornitori-intestazione]"))
        Assert.True(Lanciato("printprw.exe", "Scheda anagrafica fornitori|Scheda anagrafica fornitori"))
        Using New Risposte(Su(Of FiltroNC)(Sub(d)
                                               ' The value goes into the dialog's Cognome box, yet
                                               ' "045" is matched against partita IVA 0456, so only
                                               ' Beta spa is left.
                                               d.Cognome.Text = "045"
                                               d.Button1.PerformClick()
                                           End Sub))
            f.BtnCerca.PerformClick()
        End Using
        Assert.Equal("Beta spa", String.Join(" ", f.FornitoriBindingSource.Cast(Of DataRowView)().Select(Function(r) r("ragione sociale"))))
        f.Close()
    End Sub
    ' The customer picker as OperazioniCassa opens it: the chosen row fills the counterparty.
    <Fact>
    Public Sub ClientiSceltoDaOperazioniCassa()
        NuovoArchivio()
        Valore("insert into clienti (codice, [ragione sociale], autdatipers) values ('CL00000', 'Alfa srl', 0), ('CL00001', 'Beta spa', 0)")
        Dim f As New OperazioniCassa
        f.Show()
        f.BtnNuovo.PerformClick()
        ' Button1 of OperazioniCassa opens the customer list. The scripted steps select the second
        ' row and confirm with BtnSeleziona, which writes "(Cod. code) name" into the counterparty
        ' box.
        Using New Risposte(Su(Of AClienti)(Sub(d)
                                               d.ClientiBindingSource.Position = 1
                                               d.BtnSeleziona.PerformClick()
                                           End Sub))
            f.Button1.PerformClick()
        End Using
        Assert.Equal("(Cod. CL00001) Beta spa", f.ContropartitaTextBox.Text)
        ' Annulla discards the new cash operation, so the test leaves no row behind.
        f.BtnAnnulla.PerformClick()
        f.Close()
    End Sub
    <Fact>
    Public Sub AziendaSalvaEAnnullaEChiudi()
        NuovoArchivio()
        Dim f As New AAzienda
        f.Show()
        f.Ragione_socialeTextBox.Text = "Circolo"
        ' Salva on the company form saves and closes it, hence the IsDisposed check. A fresh
        ' instance must then load the saved name.
        f.BtnSalva.PerformClick()
        Assert.True(f.IsDisposed)
        f = New AAzienda
        f.Show()
        Assert.Equal("Circolo", f.Ragione_socialeTextBox.Text)
        f.Ragione_socialeTextBox.Text = "Altro"
        ' Annulla closes the form too, discarding "Altro". The table still holds a single
        ' "Circolo".
        f.BtnAnnulla.PerformClick()
        Assert.True(f.IsDisposed)
        Assert.Equal("Circolo", Valore("select group_concat([ragione sociale]) from aazienda"))
    End Sub

    ' Sfoglia... fills the logo; Banche... adds a bank that the list then offers.
    <Fact>
    Public Sub AziendaLogoEBanche()
        NuovoArchivio()
        Dim logo As String = Path.Combine(Common.PathArchivio, "logo.png")
        ' An empty file is enough here: only the path is checked, in LogoTextBox and then in the
        ' logo column.
        File.WriteAllBytes(logo, {})
        Dim f As New AAzienda
        f.Show()
        Using New Risposte(Scegli(logo))
            f.Button1.PerformClick()
        End Using
        Assert.Equal(logo, f.LogoTextBox.Text)
        ' The bank form is scripted to add "Banca Uno" and close itself. Its first code is BA00,
        ' with two digits, unlike the five used for members and customers.
        Using New Risposte(Su(Of Banche)(Sub(b)
                                             b.BtnNuovo.PerformClick()
                                             b.BancaTextBox.Text = "Banca Uno"
                                             b.BtnSalva.PerformClick()
                                             b.Close()
                                         End Sub))
            f.Button2.PerformClick()
        End Using
        Assert.Contains("(Cod. BA00) Banca Uno", f.BancaComboBox.Items.Cast(Of String)())
        f.BancaComboBox.Text = "(Cod. BA00) Banca Uno"
        ' The banca column saved below is compared with BancaTextBox's text, so the combo
        ' selection is copied into it before Salva.
        f.BancaTextBox.Text = f.BancaComboBox.Text
        f.BtnSalva.PerformClick()
        Assert.Equal("(Cod. BA00) Banca Uno " & logo, Valore("select banca||' '||logo from aazienda"))
    End Sub
    ' Nuovo numbers the goods; "Soci..." picks the member they are given to.
    <Fact>
    Public Sub BeniNuovoConSocioSalva()
        NuovoArchivio()
        Soci("'SO00000', 'Mario', 'Rossi'", "'SO00001', 'Anna', 'Bianchi'")
        Dim f As New ABeni
        f.Show()
        f.BtnNuovo.PerformClick()
        Assert.Equal("BE00000", f.CodiceTextBox.Text)
        f.DescrizioneTextBox.Text = "Canoa"
        Using New Risposte(Su(Of Soci)(Sub(d)
                                           d.SociBindingSource.Position = 1
                                           d.BtnSeleziona.PerformClick()
                                       End Sub))
            f.Button1.PerformClick()
        End Using
        ' The member picker writes "(Cod. code) first name surname". Position 1 is SO00001, Anna
        ' Bianchi.
        Assert.Equal("(Cod. SO00001) Anna Bianchi", f.Conferito_aTextBox.Text)
        f.BtnSalva.PerformClick()
        f.BtnNuovo.PerformClick()
        Assert.Equal("BE00001", f.CodiceTextBox.Text)
        f.DescrizioneTextBox.Text = "Remo"
        f.BtnSalva.PerformClick()
        f.Close()
        ' Remo has no member, so coalesce turns the null into '' and its expected part ends with a
        ' trailing space.
        Assert.Equal("BE00000 Canoa (Cod. SO00001) Anna Bianchi,BE00001 Remo ", Valore("select group_concat(codice||' '||descrizione||' '||coalesce([conferito a],'')) from beni"))
    End Sub

    <Fact>
    Public Sub BeniCercaModificaAnnullaElimina()
        NuovoArchivio()
        Valore("insert into beni (codice, descrizione, categoria) values ('BE00000', 'Canoa rossa', 'Nautica'), ('BE00001', 'Tenda', 'Campeggio'), ('BE00002', 'Canoa blu', 'Nautica')")
        Dim f As New ABeni
        f.Show()
        Using New Risposte(Su(Of FiltroBeni)(Sub(d)
                                                 ' "noa" sits inside "Canoa", so the description
                                                 ' filter matches anywhere in the text: 2 canoes, and
                                                 ' the tent is excluded.
                                                 d.TxtDescrizione.Text = "noa"
                                                 d.Button1.PerformClick()
                                             End Sub))
            f.BtnCerca.PerformClick()
        End Using
        Assert.Equal(2, f.BeniBindingSource.Count)
        f.BtnCerca.PerformClick()
        Assert.Equal(3, f.BeniBindingSource.Count)
        ' After the full list is restored, position 1 is BE00001, Tenda. Its value is saved as
        ' 120, and the later edit to 5 is cancelled.
        f.BeniBindingSource.Position = 1
        f.BtnModifica.PerformClick()
        f.ValoreTextBox.Text = "120"
        f.BtnSalva.PerformClick()
        f.BtnModifica.PerformClick()
        f.ValoreTextBox.Text = "5"
        f.BtnAnnulla.PerformClick()
        Assert.Equal("120", Valore("select valore from beni where codice='BE00001'"))
        ' Elimina at position 0 removes BE00000, leaving BE00001 and BE00002.
        f.BeniBindingSource.Position = 0
        Using New Risposte("Yes")
            f.BtnElimina.PerformClick()
        End Using
        f.Close()
        Assert.Equal("BE00001,BE00002", Valore("select group_concat(codice) from beni"))
    End Sub
End Class
