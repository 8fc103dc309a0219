''' <summary>
''' Drives the table screens for VAT rates, price lists and tariffs, payment terms and recurring
''' article data the way a user would, then checks the database with SQL instead of trusting the
''' form. Each test starts from NuovoArchivio, fills text boxes, and clicks buttons with
''' PerformClick. Any click that raises a question runs inside a Risposte scope that supplies the
''' answer. Controls are read as members when the form type is known, and by name through C when one
''' loop drives several screens. The tests click BtnAdatta after deleting and before querying.
''' </summary>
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
        f.BtnSalva.PerformClick()
        f.Close()
        ' Reading the row back with SQL rather than from the form proves that BtnSalva actually
        ' wrote the description into tabellaiva.
        Assert.Equal("Ordinaria", Valore("select descrizione from tabellaiva where codice='22'"))
    End Sub

    ' Modifica of a rate offers to carry the new label into the articles that have the old one; Elimina removes a rate.
    <Fact>
    Public Sub AliquotaIvaModificataAggiornaGliArticoli()
        NuovoArchivio()
        Valore("insert into tabellaiva (codice, aliquota, descrizione) values ('04', '4', 'Minima')")
        Valore("insert into tabellaiva (codice, aliquota, descrizione) values ('22', '22', 'Ordinaria')")
        Valore("insert into aarticoli (codice, [aliquota iva]) values ('A1', '(Cod. 22) Ordinaria')")
        Dim f As New TabIva
        f.Show()
        ' Find returns the index of the row whose Codice is "22". Assigning it to Position makes
        ' that row current, so BtnModifica edits it.
        f.TabellaIVABindingSource.Position = f.TabellaIVABindingSource.Find("Codice", "22")
        f.BtnModifica.PerformClick()
        f.DescrizioneTextBox.Text = "Ordinaria nuova"
        Using r As New Risposte("Yes")
            f.BtnSalva.PerformClick()
            ' Single() fails on zero or several messages, so saving asks exactly one question, and
            ' it names code 22. The "Yes" answer accepts updating the articles.
            Assert.Contains("codice IVA 22?", r.Visti.Single())
        End Using
        f.TabellaIVABindingSource.Position = f.TabellaIVABindingSource.Find("Codice", "04")
        Using New Risposte("Yes")
            f.BtnElimina.PerformClick()
        End Using
        f.BtnAdatta.PerformClick()
        Assert.Equal("(Cod. 22) Ordinaria nuova", Valore("select [aliquota iva] from aarticoli"))
        Assert.Equal("22", Valore("select group_concat(codice) from tabellaiva"))
    End Sub

    ' Articoli and Servizi open the VAT table too (while editing): a rate added there is offered at once in the screen's list.
    <Fact>
    Public Sub AliquotaIvaDaArticoliEServizi()
        NuovoArchivio()
        ' Both screens run the same steps. The delete at the end of each pass means the second
        ' screen does not already find rate 10.
        For Each f As Form In {New AArticoli, New APrestazioni}
            f.Show()
            ' Whatever Su returns is stored in nuova and later handed to Risposte while Button1 is
            ' clicked.
            Dim nuova = Su(Of TabIva)(Sub(t)
                                          t.BtnNuovo.PerformClick()
                                          t.CodiceTextBox.Text = "10"
                                          t.AliquotaTextBox.Text = "10"
                                          t.DescrizioneTextBox.Text = "Ridotta"
                                          t.BtnSalva.PerformClick()
                                          t.BtnAdatta.PerformClick()
                                      End Sub)
            C(f, "BtnNuovo").PerformClick()
            Using New Risposte(nuova)
                C(f, "Button1").PerformClick()
            End Using
            ' The combo holds plain strings in the "(Cod. N) description" form, so the new rate is
            ' matched by that text.
            Assert.Contains("(Cod. 10) Ridotta", CType(C(f, "Aliquota_IVAComboBox"), ComboBox).Items.Cast(Of String)())
            C(f, "BtnAnnulla").PerformClick()
            f.Close()
            Valore("delete from tabellaiva")
        Next
    End Sub

    ' Listini and Tariffe: two new rows, one changed, one removed, and Annulla drops an unsaved one.
    <Fact>
    Public Sub ListiniETariffeNuovoModificaElimina()
        For Each nome In {"Listini", "Tariffe"}
            NuovoArchivio()
            ' The variable is declared as Object so that Show and the C lookups work late-bound on
            ' either type. Both screens use the same control names.
            Dim f As Object = If(nome = "Listini", CType(New Listini, Form), New Tariffe)
            f.Show()
            ' The BindingSource name is built from the table name, for example "Listini" &
            ' "BindingSource".
            Dim bs As BindingSource = C(f, nome & "BindingSource")
            For Each n In {"Base", "Soci"}
                C(f, "BtnNuovo").PerformClick()
                C(f, "NomeTextBox").Text = n
                C(f, "RicaricoTextBox").Text = "10"
                C(f, "BtnSalva").PerformClick()
            Next
            ' No position is set, so the current row is edited. The final "Soci 10 5" shows this
            ' was Soci, the last row saved.
            C(f, "BtnModifica").PerformClick()
            C(f, "ScontoTextBox").Text = "5"
            C(f, "BtnSalva").PerformClick()
            C(f, "BtnNuovo").PerformClick()
            C(f, "NomeTextBox").Text = "Annullato"
            ' Annulla must drop the unsaved "Annullato" row; it is absent from the final result.
            C(f, "BtnAnnulla").PerformClick()
            bs.Position = bs.Find("Nome", "Base")
            Using New Risposte("Yes")
                C(f, "BtnElimina").PerformClick()
            End Using
            C(f, "BtnAdatta").PerformClick()
            ' Base is deleted, Annullato was never saved, and Soci keeps ricarico 10 and sconto 5,
            ' giving "Soci 10 5".
            Assert.Equal("Soci 10 5", Valore("select group_concat(nome || ' ' || ricarico || ' ' || sconto) from " & nome))
        Next
    End Sub

    ' "A vista" (rimessa immediata); instalments, interval and start from month end; Elimina.
    <Fact>
    Public Sub CondizioniPagamentoRateEAVista()
        NuovoArchivio()
        Dim f As New TapCondizioniPagamento
        For Each col In {"DecorrenzaFattura", "DecorrenzaMese", "Rimessa immediata"}
            ' A DataColumn default is DBNull unless set. Setting False means new rows start with
            ' all three flags unticked.
            f.BaseDataSet.CondizioniPagamento.Columns(col).DefaultValue = False
        Next
        f.Show()
        f.BtnNuovo.PerformClick()
        f.DescrizioneTextBox.Text = "Rimessa diretta"
        f.Rimessa_immediataCheckBox.Checked = True
        f.BtnSalva.PerformClick()
        f.BtnNuovo.PerformClick()
        f.DescrizioneTextBox.Text = "RB 30-60-90 fm"
        f.NumericUpDown1.Value = 3
        f.DistanzaComboBox.SelectedItem = "30"
        f.DecorrenzaMeseRadioButton.Checked = True
        f.BtnSalva.PerformClick()
        ' The inner order by id keeps the concatenation in insertion order. In the expected text,
        ' true flags appear as -1: rimessa immediata on the first row, decorrenzamese on the
        ' second.
        Assert.Equal("Rimessa diretta 1 30 0 0 -1|RB 30-60-90 fm 3 30 0 -1 0", Valore("select group_concat(descrizione || ' ' || [numero rate] || ' ' || distanza || ' ' || decorrenzafattura || ' ' || decorrenzamese || ' ' || [rimessa immediata], '|') from (select * from condizionipagamento order by id)"))
        f.CondizioniPagamentoBindingSource.Position = 0
        Using New Risposte("Yes")
            f.BtnElimina.PerformClick()
        End Using
        f.BtnAdatta.PerformClick()
        Assert.Equal("RB 30-60-90 fm", Valore("select group_concat(descrizione) from condizionipagamento"))
    End Sub

    ' Each table refuses to save a row without its required field, and writes nothing.
    <Fact>
    Public Sub SenzaCampoObbligatorioNonSalva()
        NuovoArchivio()
        For Each t In {New Object() {New TabIva, "Inserire un codice.", "tabellaiva"},
                       New Object() {New Listini, "Inserire un nome.", "listini"},
                       New Object() {New Tariffe, "Inserire un nome.", "tariffe"},
                       New Object() {New TapCondizioniPagamento, "Inserire una descrizione.", "condizionipagamento"}}
            Dim f As Object = t(0)
            f.Show()
            C(f, "BtnNuovo").PerformClick()
            ' Only TabIva's code box is blanked explicitly. The other screens are left as BtnNuovo
            ' leaves them.
            If TypeOf f Is TabIva Then C(f, "CodiceTextBox").Text = ""
            Using r As New Risposte("OK")
                C(f, "BtnSalva").PerformClick()
                ' The single message shown, answered with OK, must end with that table's
                ' required-field text.
                Assert.EndsWith(t(1), r.Visti.Single())
            End Using
            ' Annulla discards the pending row before closing, and count(*) of 0 confirms nothing
            ' reached the table.
            C(f, "BtnAnnulla").PerformClick()
            f.Close()
            Assert.Equal(0L, Valore("select count(*) from " & t(2)))
        Next
    End Sub

    ' The lists kept in DatiArticoli: Aggiungi asks a value (InputBox) and stores it under the tab's column, Elimina removes the selected one.
    <Fact>
    Public Sub DatiRicorrentiAggiungiEdElimina()
        NuovoArchivio()
        ' Each entry holds the screen, the tab index to select, and the datiarticoli column the
        ' values are read from.
        For Each t In {New Object() {New TabTipoCarica, 1, "Carica"},
                       New Object() {New TabAbbonamento, 1, "[Tipo abbonamento]"},
                       New Object() {New TabellaDatiRicorrenti, 2, "UM"}}
            Dim f As Object = t(0)
            f.Show()
            C(f, "TabControl1").SelectedIndex = t(1)
            For Each v In {"Primo", "Secondo"}
                ' Here the answer is an action on the input dialog: it fills the dialog's only
                ' TextBox and presses its AcceptButton. Single() fails if the dialog has any other
                ' number of text boxes.
                Using New Risposte(New Action(Of Form)(Sub(d)
                                                           d.Controls.OfType(Of TextBox)().Single().Text = v
                                                           d.AcceptButton.PerformClick()
                                                       End Sub))
                    C(f, "Button1").PerformClick()
                End Using
            Next
            Dim bs As BindingSource = C(f, "DatiArticoliBindingSource")
            Assert.Equal(2, bs.Count)
            bs.Position = bs.Find("Descrizione", "Primo")
            Using New Risposte("Yes")
                C(f, "Button3").PerformClick()
            End Using
            f.Close()
            ' With Primo removed, only Secondo is left in that tab's column. The delete that
            ' follows empties datiarticoli, so the next screen starts again from two rows.
            Assert.Equal("Secondo", Valore("select group_concat(" & t(2) & ") from datiarticoli"))
            Valore("delete from datiarticoli")
        Next
    End Sub

    ' The screens' controls are Friend: reached by name when one test drives several screens.
    Private Shared Function C(ByVal f As Object, ByVal nome As String) As Object
        ' Friend controls are exposed as non-public instance properties, which is why these
        ' binding flags are needed. A wrong name makes GetProperty return Nothing, and the
        ' GetValue call then throws.
        Return f.GetType().GetProperty(nome, Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).GetValue(f)
    End Function
End Class
