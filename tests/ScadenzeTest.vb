''' <summary>
''' Exercises the deadline, statistics and agenda screens, each opened as a menu button would open
''' it, sometimes by setting the form's title before Show to pick the mode. Data is seeded with
''' Valore or with Documento, which writes a document header plus one line tied by an id built from
''' number, type and year. Grids are compared through Righe, which flattens every row into
''' space-separated cells joined by "|", so expectations read as plain strings. Scripted replies
''' drive the customer, supplier and member pickers and the filter dialogs opened by the forms'
''' buttons.
''' </summary>
Public Class ScadenzeTest

    ' Scadenze clienti as MDIParent1's Button9 opens it: Nuovo with the customer picked from Clienti, Salva,
    ' Salva refused without a number, Modifica, the Pagato check saved at once, Cerca and its second click, Elimina.
    <Fact>
    Public Sub ScadenzeClienti()
        NuovoArchivio()
        Valore("insert into clienti (codice, [ragione sociale]) values ('C1', 'Rossi')")
        ' A supplier deadline is seeded first. The customer view must hide it (0 rows) while it
        ' still counts in the table total checked later.
        Valore("insert into scadenzario (numero, documento, clientefornitore) values ('9', 'Fattura', 'fornitore')")
        Dim f As New ScadenzarioClienti
        f.Text = "Scadenze clienti"
        f.Show()
        Assert.Equal(0, f.ScadenzarioBindingSource.Count)
        For Each n In {"1", "2"}
            f.BtnNuovo.PerformClick()
            f.NumeroTextBox.Text = n
            f.DocumentoTextBox.Text = "Fattura"
            ' The amount is typed as Italian text, for example "100,00" for n = "1". The due date
            ' is March n, so numbers 1 and 2 fall on March 1 and 2.
            f.ImportoTextBox.Text = n & "00,00"
            f.ScadenzaDateTimePicker.Value = New Date(2026, 3, CInt(n))
            ' BtnSeleziona is clicked without moving the picker, so the only customer, C1 Rossi,
            ' becomes the recipient of both deadlines.
            Using New Risposte(Su(Of AClienti)(Sub(c) c.BtnSeleziona.PerformClick()))
                f.Button1.PerformClick()
            End Using
            f.BtnSalva.PerformClick()
        Next
        Assert.Equal("(Cod. C1) Rossi", Valore("select destinatario from scadenzario where numero='2' and clientefornitore='cliente'"))
        Assert.Equal(2, f.ScadenzarioBindingSource.Count)

        f.BtnNuovo.PerformClick()
        ' Risposte is kept in r so that, after the block, the refusal message can be read from
        ' Visti(0).
        Dim r As New Risposte()
        Using r
            f.BtnSalva.PerformClick()
        End Using
        Assert.Contains("Inserire un numero di documento.", r.Visti(0))
        f.BtnAnnulla.PerformClick()
        ' 3 = the two new customer deadlines plus the seeded supplier row. The refused blank
        ' record was discarded by Annulla.
        Assert.Equal(3L, Valore("select count(*) from scadenzario"))

        f.ScadenzarioBindingSource.Position = 0
        f.BtnModifica.PerformClick()
        f.ImportoTextBox.Text = "150,00"
        f.BtnSalva.PerformClick()
        ' The amount is stored as the typed text "150,00", not as a number.
        Assert.Equal("150,00", Valore("select importo from scadenzario where numero='1'"))

        Using New Risposte(Su(Of FiltroScadenzario)(Sub(c)
                                                        c.Numero.Text = "2"
                                                        c.Button1.PerformClick()
                                                    End Sub))
            f.BtnCerca.PerformClick()
        End Using
        Assert.Equal(1, f.ScadenzarioBindingSource.Count)
        ' Clicking column 6 of the only filtered row stores pagato = True for number 2 at once,
        ' with no Salva.
        ClicCella(f.ClientiDataGridView, 6, 0)
        Assert.Equal(True, Valore("select pagato from scadenzario where numero='2'"))
        f.BtnCerca.PerformClick()
        Assert.Equal(2, f.ScadenzarioBindingSource.Count)

        ' After the second Cerca restores both rows, Elimina at position 0 removes number 1.
        Using New Risposte("Yes")
            f.BtnElimina.PerformClick()
        End Using
        Assert.Equal(0L, Valore("select count(*) from scadenzario where numero='1'"))
        ' BtnAdatta closes the form, as the IsDisposed check shows.
        f.BtnAdatta.PerformClick()
        Assert.True(f.IsDisposed)
    End Sub

    ' Scadenze fornitori as Button12 opens it: only suppliers' rows, the supplier picked from Fornitori, Cerca by date.
    <Fact>
    Public Sub ScadenzeFornitori()
        NuovoArchivio()
        Valore("insert into fornitori (codice, [ragione sociale]) values ('F1', 'Bianchi')")
        Valore("insert into scadenzario (numero, clientefornitore, scadenza) values ('9', 'cliente', #03/05/2026#)")
        Valore("insert into scadenzario (numero, clientefornitore, scadenza) values ('8', 'fornitore', #03/06/2026#)")
        Dim f As New ScadenzarioClienti
        f.Text = "Scadenze fornitori"
        f.Show()
        ' With the supplier title, column 4's header reads Fornitore, and Nuovo and Button1 work
        ' on suppliers.
        Assert.Equal("Fornitore", f.ClientiDataGridView.Columns(4).HeaderText)
        f.BtnNuovo.PerformClick()
        f.NumeroTextBox.Text = "7"
        f.ScadenzaDateTimePicker.Value = New Date(2026, 3, 5)
        Using New Risposte(Su(Of AFornitori)(Sub(c) c.BtnSeleziona.PerformClick()))
            f.Button1.PerformClick()
        End Using
        f.BtnSalva.PerformClick()
        Assert.Equal("(Cod. F1) Bianchi", Valore("select destinatario from scadenzario where numero='7' and clientefornitore='fornitore'"))
        ' 2 = the seeded supplier row 8 plus the new row 7. The seeded customer row 9 is hidden.
        Assert.Equal(2, f.ScadenzarioBindingSource.Count)
        Using New Risposte(Su(Of FiltroScadenzario)(Sub(c)
                                                        ' RadioButton2 switches the filter to the due date.
                                                        ' Only number 7 falls on 5 March 2026.
                                                        c.RadioButton2.Checked = True
                                                        c.DateTimePicker1.Value = New Date(2026, 3, 5)
                                                        c.Button1.PerformClick()
                                                    End Sub))
            f.BtnCerca.PerformClick()
        End Using
        Assert.Equal("7", f.ScadenzarioBindingSource(0)("Numero"))
        Assert.Equal(1, f.ScadenzarioBindingSource.Count)
        f.BtnAdatta.PerformClick()
    End Sub

    ' Vendite per cliente (Button14) over closed invoices and receipts of the chosen year, grid and chart; the year
    ' combo and the chart type combo. Open documents, other years and supplier orders don't count.
    <Fact>
    Public Sub VenditePerCliente()
        NuovoArchivio()
        Dim anno As Integer = Year(Today())
        ' Rossi has two closed invoices: quantities 2 + 1 = 3 and amounts 10,50 + 5,25 = 15,75.
        ' Verdi's closed receipt gives 3 and 7,50.
        Documento("1", "Fattura", anno, "Rossi", "chiuso", "A1", "Penna", "2", "10,50")
        Documento("2", "Fattura", anno, "Rossi", "chiuso", "A2", "Matita", "1", "5,25")
        Documento("1", "Ricevuta fiscale", anno, "Verdi", "chiuso", "A1", "Penna", "3", "7,50")
        ' The open invoice, the supplier order and last year's invoice must all be left out of
        ' this year's sales.
        Documento("3", "Fattura", anno, "Bianchi", "aperto", "A1", "Penna", "1", "3,50")
        Documento("1", "Ordine a fornitore", anno, "Neri", "chiuso", "A1", "Penna", "9", "20,00")
        Documento("1", "Fattura", anno - 1, "Gialli", "chiuso", "A1", "Penna", "4", "14,00")
        Dim f As New StatisticheClienti
        f.Show()
        Assert.Equal("Rossi 3 15,75|Verdi 3 7,50", Righe(f.DataGridView2))
        Assert.Equal({15.75, 7.5}, f.Chart1.Series("Totale").Points.Y.Take(2).Cast(Of Double)())
        ' Index 4 of the year combo shows the previous year, where only Gialli's invoice falls.
        f.ComboBox1.SelectedIndex = 4
        Assert.Equal("Gialli 4 14,00", Righe(f.DataGridView2))
        f.ComboBox2.SelectedItem = "Linee"
        Assert.Equal(DataVisualization.Charting.SeriesChartType.Line, f.Chart1.Series(1).ChartType)
        f.Close()

        ' Acquisti per fornitore (Button16): the same screen on closed supplier orders.
        f = New StatisticheClienti
        ' The purchases title switches the same form to closed supplier orders, so only Neri's 9
        ' pieces for 20,00 remain.
        f.Text = "Statistiche acquisti per fornitore"
        f.Show()
        Assert.Equal("Neri 9 20,00", Righe(f.DataGridView2))
        f.Close()
    End Sub

    ' Fatturato (Button8): month by month turnover of closed invoices and receipts.
    <Fact>
    Public Sub Fatturato()
        NuovoArchivio()
        Dim anno As Integer = Year(Today())
        ' The last argument is the month. February gets 10,50 + 4,00 = 14,50, November gets the
        ' closed 1.000,00, and the open 9,00 is ignored.
        Documento("1", "Fattura", anno, "Rossi", "chiuso", "A1", "Penna", "2", "10,50", 2)
        Documento("2", "Ricevuta fiscale", anno, "Verdi", "chiuso", "A1", "Penna", "1", "4,00", 2)
        Documento("3", "Fattura", anno, "Rossi", "chiuso", "A1", "Penna", "1", "1.000,00", 11)
        Documento("4", "Fattura", anno, "Rossi", "aperto", "A1", "Penna", "1", "9,00", 11)
        Dim f As New Statistiche
        f.Show()
        ' Rows 0 to 11 are January to December, so January shows 0,00 and November is row 10. Row
        ' 12 is the yearly total: 14,50 + 1.000,00 = 1.014,50.
        Assert.Equal("0,00", f.DataGridView2.Rows(0).Cells(1).Value)
        Assert.Equal("14,50", f.DataGridView2.Rows(1).Cells(1).Value)
        Assert.Equal("1.000,00", f.DataGridView2.Rows(10).Cells(1).Value)
        Assert.Equal("Totale anno 1.014,50", String.Join(" ", f.DataGridView2.Rows(12).Cells.Cast(Of DataGridViewCell).Select(Function(c) c.Value)))
        Assert.Equal(14.5, f.Chart1.Series("Fatturato").Points.Y(1))
        f.Close()
    End Sub

    ' Vendite per articolo (Button10) and per tipologia (Button18, by the title it sets).
    <Fact>
    Public Sub VenditePerArticolo()
        NuovoArchivio()
        Dim anno As Integer = Year(Today())
        Valore("insert into aarticoli (codice, descrizione, tipologia) values ('A1', 'Penna', 'Scrittura')")
        Valore("insert into aarticoli (codice, descrizione, tipologia) values ('A2', 'Matita', 'Scrittura')")
        Valore("insert into aarticoli (codice, descrizione, tipologia) values ('A3', 'Colla', 'Ufficio')")
        Documento("1", "Fattura", anno, "Rossi", "chiuso", "A1", "Penna", "2", "10,50")
        Documento("2", "Fattura", anno, "Rossi", "chiuso", "A2", "Matita", "1", "5,25")
        Documento("3", "Ricevuta fiscale", anno, "Verdi", "chiuso", "A3", "Colla", "3", "7,50")
        ' The open invoice for 5 Colla must not count, leaving Colla at 3 and 7,50.
        Documento("4", "Fattura", anno, "Verdi", "aperto", "A3", "Colla", "5", "9,00")
        Dim f As New StatisticheArticoli
        f.Show()
        ' Rows are grouped by description in alphabetical order: Colla, Matita, Penna.
        Assert.Equal("Colla 3 7,50|Matita 1 5,25|Penna 2 10,50", Righe(f.DataGridView2))
        f.Close()
        f = New StatisticheArticoli
        f.Text = "Statistiche vendite per tipologia articoli"
        f.Show()
        ' The tipologia title renames Column1 and groups by article type. Scrittura is Penna +
        ' Matita: 2 + 1 = 3 and 10,50 + 5,25 = 15,75.
        Assert.Equal("Tipologia", f.Column1.HeaderText)
        Assert.Equal("Scrittura 3 15,75|Ufficio 3 7,50", Righe(f.DataGridView2))
        f.Close()
    End Sub

    ' Agenda appuntamenti (Button15): the week from the chosen day, an appointment shown when its slot is entered, Nuovo at
    ' the clicked day and time with the free times offered, customer and member from their pickers, Salva (refused with
    ' neither), Modifica, Annulla, Elimina, Chiudi.
    <Fact>
    Public Sub Agenda()
        NuovoArchivio()
        Valore("insert into clienti (codice, [ragione sociale]) values ('C1', 'Rossi')")
        Valore("insert into soci (codice, nome, cognome) values ('S1', 'Mario', 'Verdi')")
        Valore("insert into appuntamenti (data, ora, fino, cliente) values (#03/03/2026#, #03/03/2026 09:00:00#, #03/03/2026 10:00:00#, 'Bianchi')")
        Dim f As New AgendaGrafica
        f.Show()
        ' The week starts on the chosen Monday, 2 March 2026, so column 1 is Tuesday the 3rd.
        f.DateTimePicker1.Value = New Date(2026, 3, 2)
        Assert.Equal("martedì 3", f.DataGridView1.Columns(1).HeaderText)
        ' Rows are quarter-hour slots: row 2 is 8:30 and row 4 is 9:00, where the seeded
        ' 9:00–10:00 appointment shows.
        Assert.Equal("Bianchi", f.DataGridView1.Rows(4).Cells(1).Value)
        ' Clicking a busy slot loads that appointment and hides Panel1. Clicking a free one (row
        ' 2) shows it.
        ClicCella(f.DataGridView1, 1, 4)
        Assert.False(f.Panel1.Visible)
        Assert.Equal("Bianchi", f.ClienteTextBox.Text)

        ClicCella(f.DataGridView1, 1, 2)
        Assert.True(f.Panel1.Visible)
        f.BtnNuovo.PerformClick()
        ' Nuovo starts at the clicked slot, 8:30. The start list leaves out times taken by
        ' Bianchi, and the end list stops at 9:00, when that appointment begins.
        Assert.Equal("8:30", f.OraComboBox.Text)
        Assert.DoesNotContain("9:30", f.OraComboBox.Items.Cast(Of String))
        Assert.Equal({"8:45", "9:00"}, f.FinoComboBox.Items.Cast(Of String))
        Dim r As New Risposte()
        Using r
            f.BtnSalva.PerformClick()
        End Using
        Assert.Contains("Selezionare un socio o un cliente.", r.Visti(0))
        f.FinoComboBox.SelectedIndex = 1
        ' The two scripted pickers are given in the order in which the clicks open them: customers
        ' by Button1, then members by Button2.
        Using New Risposte(Su(Of AClienti)(Sub(c) c.BtnSeleziona.PerformClick()),
                           Su(Of Soci)(Sub(c)
                                           c.BtnSeleziona.PerformClick()
                                       End Sub))
            f.Button1.PerformClick()
            f.Button2.PerformClick()
        End Using
        f.BtnSalva.PerformClick()
        ' End index 1 is 9:00. Customer and member are stored as the pickers' "(Cod. …)" texts.
        Assert.Equal("(Cod. C1) Rossi|(Cod. S1) Mario Verdi|09:00", Valore("select cliente || '|' || collaboratore || '|' || strftime('%H:%M', fino) from appuntamenti where strftime('%H:%M', ora) = '08:30'"))
        Assert.Equal("(Cod. C1) Rossi", f.DataGridView1.Rows(2).Cells(1).Value)

        ' Selecting Bianchi's slot again makes Modifica, Annulla and Elimina act on that
        ' appointment. Its times must survive the edit unchanged.
        ClicCella(f.DataGridView1, 1, 4)
        f.BtnModifica.PerformClick()
        f.AnnotazioniTextBox.Text = "Prima visita"
        f.BtnSalva.PerformClick()
        Dim bianchi = "select annotazioni || strftime(' %H:%M', ora) || strftime(' %H:%M', fino) from appuntamenti where cliente = 'Bianchi'"
        Assert.Equal("Prima visita 09:00 10:00", Valore(bianchi))
        f.BtnModifica.PerformClick()
        f.AnnotazioniTextBox.Text = "Annullata"
        f.BtnAnnulla.PerformClick()
        Assert.Equal("Prima visita 09:00 10:00", Valore(bianchi))
        Using New Risposte("Yes")
            f.BtnElimina.PerformClick()
        End Using
        Assert.Equal("(Cod. C1) Rossi", Valore("select group_concat(cliente) from appuntamenti"))
        ' Once Bianchi is deleted, the 9:00 cell is empty and only Rossi's appointment is left in
        ' the table.
        Assert.Null(f.DataGridView1.Rows(4).Cells(1).Value)
        f.BtnAdatta.PerformClick()
        Assert.True(f.IsDisposed)
    End Sub

    ' A document of the archive with one line, as Documenti leaves it.
    Private Shared Sub Documento(ByVal numero As String, ByVal tipo As String, ByVal anno As Integer, ByVal nome As String, ByVal stato As String,
                                 ByVal articolo As String, ByVal descrizione As String, ByVal quantita As String, ByVal importo As String,
                                 Optional ByVal mese As Integer = 1)
        ' The date is the first day of the month, with a two-digit month: mese 2 and anno 2026
        ' give #02/01/2026#. Quantities and amounts stay Italian-formatted text.
        Valore(String.Format("insert into documenti (numero, tipo, anno, data, [ragione sociale], [stato documento]) values ('{0}', '{1}', '{2}', #{3:00}/01/{2}#, '{4}', '{5}')", numero, tipo, anno, mese, nome, stato))
        ' The line's iddocumento is number, type and year run together, for example
        ' "1Fattura2026". Documents are distinct only while that triple is unique.
        Valore(String.Format("insert into [dettagli-documenti] (codicearticolo, descrizione, quantita, importo, iddocumento) values ('{0}', '{1}', '{2}', '{3}', '{4}')", articolo, descrizione, quantita, importo, numero & tipo & anno))
    End Sub

    Private Shared Function Righe(ByVal g As DataGridView) As String
        ' Cells of a row are joined with spaces and rows with "|". An empty (Nothing) cell becomes
        ' an empty string, so it shows as an extra space.
        Return String.Join("|", g.Rows.Cast(Of DataGridViewRow).Select(Function(r) String.Join(" ", r.Cells.Cast(Of DataGridViewCell).Select(Function(c) c.Value))))
    End Function

End Class
