' Prints the document open in this form and then offers to close it. The print handler works in a
' fixed order. It recalculates the totals and builds the company block from the first row of
' aazienda. It then empties and refills the two tables of a separate Access report database and
' runs the external print program, waiting for it to exit. Only then does it ask to make the
' document final, saving it through TableAdapterManager and, depending on the form caption,
' updating stock and due dates. The other handlers load payment terms and default bank data, add
' free or note rows to ListView1 (keeping ListBox1 and ListBox2 one entry per row), mark stock as
' updated from the grid and filter the bound documents.
Imports System.Data.OleDb
Partial Public Class Documenti
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' The totals must be current before anything is copied, so CalcTotale runs first. An exception
    ''' while writing the report tables stops the handler before the print program starts and before
    ''' the closing prompt.
    ''' </summary>
    Private Sub BtnStampa_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnStampa.Click
        'MODIFICA PER INSERIMENTO VETTORE E ACCOMPAGNATORIA
        Dim ConnessioneReport As String = "Provider=Microsoft.Jet.OLEDB.4.0;Data Source=" & Application.StartupPath & "\ComponenteStampa\Rptdata.mdb"
        Dim AziendaConnection As OleDbConnection = New OleDbConnection()
        Dim Azienda As String
        ' Starts as Nothing; with no tax rows the value concatenated into the insert is therefore
        ' an empty string.
        Dim Imposte As String = Nothing
        Dim Dettaglio As String = ""
        Dim cmd As OleDbCommand
        Dim Imponibile As String
        Dim Logo As String

        ' Showing tab 1 and then returning to the current tab leaves the visible tab unchanged,
        ' but tab 1 has been displayed once before CalcTotale reads the form.
        Dim tmp As Integer = TabControl1.SelectedIndex
        TabControl1.SelectTab(1)
        TabControl1.SelectTab(tmp)
        CalcTotale()
        ' Uses the current culture's separators, e.g. 1234.5 becomes "1.234,50" under Italian
        ' settings.
        Imponibile = Format(ImposteList.TotaleImponibile, "#,0.00")
        ' Dettaglio starts empty, so a document with no tax rows still gets an empty detail in the
        ' insert.
        For i = 0 To ImposteList.Count - 1
            ' Each tax row adds one line of code, rate and description. Imposte gets exactly one
            ' amount line per row, so the two texts line up when printed side by side.
            Dettaglio = Dettaglio + (ImposteList.CodAliquota.Items.Item(i) & "   " & Format(ImposteList.ValAliquota.Items.Item(i), "#,0.00") & "   " & ImposteList.DescAliquota.Items.Item(i) & vbNewLine)
            Imposte = Imposte + Format(ImposteList.Imposta.Items.Item(i), "#,0.00") + vbNewLine
        Next


        ' Recipient block: company name, address, then postcode, city, province and country on one
        ' line.
        Dim DatiCliente As String = Ragione_socialeTextBox.Text & vbNewLine
        DatiCliente = DatiCliente & IndirizzoTextBox.Text & vbNewLine
        DatiCliente = DatiCliente & CAPTextBox.Text & " " & CittaTextBox.Text & " " & ProvinciaTextBox.Text & " " & NazioneTextBox.Text

        With AziendaConnection
            ' A separate connection object to the main database, so the adapter's own connection
            ' is left as it is.
            .ConnectionString = DocumentiTableAdapter.Connection.ConnectionString
            .Open()
        End With
        cmd = New OleDbCommand()
        cmd.Connection = AziendaConnection
        cmd.CommandText = "select * from [aazienda]"
        Dim DrAzienda As OleDbDataReader
        DrAzienda = cmd.ExecuteReader()
        ' Only the first company row is read.
        DrAzienda.Read()
        Azienda = DrAzienda("ragione sociale") & vbNewLine
        If DrAzienda("indirizzo") <> "" Then Azienda = Azienda & DrAzienda("indirizzo") & vbNewLine
        ' The postcode/city line is always added; the lines that follow are added only when their
        ' field is not empty.
        Azienda = Azienda & DrAzienda("cap") & " " & DrAzienda("citta") & " " & DrAzienda("provincia") & " " & DrAzienda("nazione") & vbNewLine
        If DrAzienda("codice fiscale") <> "" Then Azienda = Azienda & "Codice fiscale: " & DrAzienda("codice fiscale") & vbNewLine
        If DrAzienda("partita iva") <> "" Then Azienda = Azienda & "Partita IVA: " & DrAzienda("partita iva") & vbNewLine
        If DrAzienda("N iscrizione cciaa") <> "" Then Azienda = Azienda & "C.C.I.A.A.: " & DrAzienda("N iscrizione cciaa") & vbNewLine
        If DrAzienda("capitale sociale") <> "" Then Azienda = Azienda & "Capitale sociale: " & DrAzienda("capitale sociale") & vbNewLine
        If DrAzienda("tribunale di") <> "" Then Azienda = Azienda & "Tribunale di: " & DrAzienda("tribunale di") & vbNewLine
        If DrAzienda("N istrizione al tribunale") <> "" Then Azienda = Azienda & "N° iscrizione: " & DrAzienda("N istrizione al tribunale") & vbNewLine
        If DrAzienda("telefono") <> "" Then Azienda = Azienda & "Telefono: " & DrAzienda("telefono") & vbNewLine
        If DrAzienda("fax") <> "" Then Azienda = Azienda & "Fax: " & DrAzienda("fax") & vbNewLine
        If DrAzienda("web") <> "" Then Azienda = Azienda & "Web: " & DrAzienda("web") & vbNewLine
        If DrAzienda("email") <> "" Then Azienda = Azienda & "Email: " & DrAzienda("email") & vbNewLine

        Logo = DrAzienda("logo")

        ' Closing the connection also ends the reader. cmd keeps this connection object, which is
        ' reopened on the report database below.
        AziendaConnection.Close()
        Dim TotNettDaPagare As String
        If ChkRitenuta.Checked = False Then
            TotNettDaPagare = TotaleLabel1.Text.Replace("'", "''")
        Else
            ' The "4%" text is fixed; the amount comes from TxtRitenuta. E.g. total 1.000,00 with
            ' withholding 40,00 gives "R.D.A. 4%: -40,00", a rule line, a blank line and "A
            ' pagare: 960,00".
            TotNettDaPagare = "R.D.A. 4%: -" & TxtRitenuta.Text.Replace("'", "''") & vbNewLine & "_______________" & vbNewLine & vbNewLine & "A pagare: " & Format(CDbl(TotaleLabel1.Text) - CDbl(TxtRitenuta.Text), "#,0.00")
        End If

        If MagazzinoCheckBox.Checked = True Then
            ' The caption is changed only for the report header text. It is set back once the
            ' insert text has been built.
            TipoLabel1.Text = "Fattura accompagnatoria"
        End If
        ' From here on, cmd targets the report database.
        AziendaConnection.ConnectionString = ConnessioneReport
        AziendaConnection.Open()
        Try
        ' Both report tables are emptied so the report only ever sees the current document.
        cmd.CommandText = "delete from [documenti-intestazione]"
        cmd.ExecuteNonQuery()
        cmd.CommandText = "delete from [documenti-dettagli]"
        cmd.ExecuteNonQuery()

        ' Builds the single header row by concatenation, doubling single quotes. Total expenses
        ' are summed from the two text boxes, e.g. 5,00 and 10,00 give "15,00". Empty or
        ' non-numeric expense text makes CDbl throw here, so nothing is printed.
        cmd.CommandText = "insert into [documenti-intestazione] (logo,[dati azienda],[tipo di documento],[numero documento],[data documento],[condizioni di pagamento]," _
        & "destinatario,destinazione,[codice fiscale],[partita iva],[spese bancarie],[spese di trasporto],[totale spese], imponibile,[iva %],[imposta],[totale imposta],totale,[note],[aspetto esteriore dei beni], [peso lordo],colli,porto," _
        & "[trasporto a cura di],[data inizio trasporto],[ora inizio trasporto],vettore,[causale del trasporto],banca,[iban],[bic]) values('" _
        & Logo.Replace("'", "''") & "','" & Azienda.Replace("'", "''") & "','" & TipoLabel1.Text.Replace("'", "''") & "','" & NumeroTextBox.Text.Replace("'", "''") & "','" & DataTextBox.Text.Replace("'", "''") & "','" _
        & Condizioni_di_pagamentoTextBox.Text.Replace("'", "''") & "','" & DatiCliente.Replace("'", "''") & "','" & DestinazioneTextBox.Text.Replace("'", "''") & "','" _
        & Codice_fiscaleTextBox.Text.Replace("'", "''") & "','" & Partita_IVATextBox.Text.Replace("'", "''") & "','" & Spese_bancarieTextBox.Text.Replace("'", "''") & "','" & Spese_di_trasportoTextBox.Text.Replace("'", "''") & "','" _
        & Format(CDbl(Spese_bancarieTextBox.Text) + CDbl(Spese_di_trasportoTextBox.Text), "#,0.00").Replace("'", "''") & "','" & Imponibile & "','" & Dettaglio.Replace("'", "''") & "','" & Imposte & "','" & Format(ImposteList.TotaleImposte, "#,0.00") & "','" & TotNettDaPagare & "','" & NoteTextBox1.Text.Replace("'", "''") & "','" & Aspetto_esteriore_dei_beniTextBox.Text.Replace("'", "''") & "','" & Peso_lordoTextBox.Text.Replace("'", "''") & "','" & ColliTextBox.Text.Replace("'", "''") & "','" _
        & PortoTextBox.Text.Replace("'", "''") & "','" & Trasporto_a_cura_diTextBox.Text.Replace("'", "''") & "','" & Data_inizio_trasportoTextBox.Text.Replace("'", "''") & "','" & Ora_inizio_trasportoTextBox.Text.Replace("'", "''") & "','" & VettoreTextBox.Text.Replace("'", "''") & "','" & Causale_del_trasportoTextBox.Text.Replace("'", "''") & "','" & Common.ToSql(BancaLabelTextBox.Text) & "','" & Common.ToSql(Codice_IBANTextBox.Text) & "','" & Common.ToSql(Codice_BICTextBox.Text) & "')"

        ' Restored after the text was captured in CommandText, so the form shows "Fattura" again
        ' while the report still gets the longer caption.
        If TipoLabel1.Text = "Fattura accompagnatoria" Then
            TipoLabel1.Text = "Fattura"
        End If

        cmd.ExecuteNonQuery()


        ' One detail row per list item, mapping sub-items 0 to 7 to the eight report columns. Each
        ' row therefore needs eight sub-items, as Button5_Click always adds.
        For i = 0 To ListView1.Items.Count - 1
            cmd.CommandText = "insert into [documenti-dettagli] (codice,descrizione,[um],[quantità],[prezzo unitario],sconto,[importo],iva) values('" _
           & ListView1.Items.Item(i).SubItems(0).Text.Replace("'", "''") & "','" & ListView1.Items.Item(i).SubItems(1).Text.Replace("'", "''") & "','" & ListView1.Items.Item(i).SubItems(2).Text.Replace("'", "''") & "','" & ListView1.Items.Item(i).SubItems(3).Text.Replace("'", "''") & "','" & ListView1.Items.Item(i).SubItems(4).Text.Replace("'", "''") & "','" & ListView1.Items.Item(i).SubItems(5).Text.Replace("'", "''") & "','" & ListView1.Items.Item(i).SubItems(6).Text.Replace("'", "''") & "','" & ListView1.Items.Item(i).SubItems(7).Text.Replace("'", "''") & "')"
            cmd.ExecuteNonQuery()
        Next
        Finally
            ' Runs even when an insert fails. The exception still propagates, so printing and
            ' closing are skipped.
            AziendaConnection.Close()
        End Try
        Dim stampa As New System.Diagnostics.Process
        stampa.StartInfo.FileName = Application.StartupPath & "\ComponenteStampa\printprw.exe"
        ' Pipe-separated arguments: a literal 0, the report folder and the report name.
        stampa.StartInfo.Arguments = "|" & CStr(0) & " |" & Application.StartupPath & "\ComponenteStampa\Report\Documenti\|Documenti"
        stampa.Start()
        ' Blocks the form until the print program exits, so the closing prompt appears only after
        ' printing.
        stampa.WaitForExit()

        ' Only open documents are offered closing. The caption picks the stock rule: "Fattura"
        ' only when Magazzino is checked; "DDT" and both order types always; "Ricevuta fiscale"
        ' unless the bank text is "VBanco"; anything else never.
        If Stato_documentoLabel1.Text = "Aperto" Then
            Dim AggiornaMag As Boolean
            Dim Messaggio As String
            Select Case Me.Text
                Case "Fattura"
                    If MagazzinoCheckBox.Checked = True Then
                        AggiornaMag = True
                    Else
                        AggiornaMag = False
                    End If
                Case "DDT"
                    AggiornaMag = True

                Case "Ricevuta fiscale"
                    If BancaTextBox.Text <> "VBanco" Then
                        AggiornaMag = True
                    Else
                        AggiornaMag = False
                    End If
                Case "Ordine a fornitore"
                    AggiornaMag = True
                Case "Ordine da cliente"
                    AggiornaMag = True
                Case Else
                    AggiornaMag = False
            End Select
            If AggiornaMag = True Then
                Messaggio = "Rendere il documento definitivo e aggiornare lo stato del magazzino?"
            Else
                Messaggio = "Rendere il documento definitivo?"
            End If
            If MsgBox(Messaggio, MsgBoxStyle.Question + MsgBoxStyle.YesNo, Application.ProductName) = MsgBoxResult.Yes Then
                Try
                    ' Set before validation and saving so the stored row carries the closed state.
                    Stato_documentoLabel1.Text = "Chiuso"
                    Me.Validate()
                    Convalida(Me, Me.DocumentiBindingSource)
                    Me.DocumentiBindingSource.EndEdit()
                    ' Stock update, compile buttons and due dates are reached only if this save
                    ' succeeds; a concurrency failure jumps to the Catch.
                    Me.TableAdapterManager.UpdateAll(Me.BaseDataSet)
                    BtnModifica.Enabled = False
                    If AggiornaMag = True Then
                        AggiornaMagazzino()
                    End If
                    If Me.Text = "Fattura" Then
                        ' The compile controls stay disabled only for invoices that already moved
                        ' stock.
                        If MagazzinoCheckBox.Checked = True Then
                            CmbCompila.Enabled = False
                            BtnCompila.Enabled = False
                        Else
                            CmbCompila.Enabled = True
                            BtnCompila.Enabled = True
                        End If
                    Else
                        CmbCompila.Enabled = True
                        BtnCompila.Enabled = True
                    End If

                    If Me.Text = "Fattura" Or Me.Text = "Ricevuta fiscale" Or Me.Text = "Ordine a fornitore" Then
                        ' Due dates are calculated only for these three document types.
                        CalcScadenze()
                    End If

                Catch ex As System.Data.DBConcurrencyException
                    MessageBox.Show("Il record che si vuole aggiornare è stato nel frattempo modificato o eliminato da un altro utente.",
                                                  "Accesso simultaneo",
                                                  MessageBoxButtons.OK,
                                                  MessageBoxIcon.Error)
                    ' Reloads the documents from the database after the concurrency error.
                    Me.DocumentiTableAdapter.Fill(Me.BaseDataSet.Documenti)
                End Try
            End If
        End If
    End Sub
 

    ''' <summary>
    ''' Fills the payment-terms list with distinct non-empty descriptions. For a new document with
    ''' no customer chosen, it also copies the company's default bank, IBAN and BIC into the form.
    ''' It opens and closes the adapter's own connection, so that connection must be closed when
    ''' this is called.
    ''' </summary>
    Private Sub LoadFields(ByVal Nuovo As Boolean)
        Dim cmd As New OleDbCommand
        cmd.Connection = DocumentiTableAdapter.Connection
        cmd.Connection.Open()
        cmd.CommandText = "select [descrizione] from condizionipagamento where [descrizione] <>'' group by [descrizione]"
        Dim dr As OleDbDataReader = cmd.ExecuteReader()
        Condizioni_di_pagamentoComboBox.Items.Clear()
        While dr.Read
            Condizioni_di_pagamentoComboBox.Items.Add(dr(0))
        End While

        ' The button still showing its placeholder text means no customer has been chosen yet.
        If Nuovo = True And Button1.Text = "Seleziona un cliente..." Then
            dr.Close()
            cmd.CommandText = "select banca from aazienda"
            dr = cmd.ExecuteReader()
            If dr.Read AndAlso Not IsDBNull(dr(0)) Then
                If dr(0) <> "" Then
                    ' The bank code is taken from character 7 up to just before the first ")".
                    ' E.g. with ")" at position 12, Mid returns characters 7 to 11. With no ")",
                    ' pos is 0 and the negative length makes Mid throw.
                    Dim pos As Integer = InStr(dr(0), ")")
                    cmd.CommandText = "select * from banche where codice='" & Mid(dr(0), 7, pos - 7).Replace("'", "''") & "'"
                    dr.Close()
                    dr = cmd.ExecuteReader
                    If dr.Read Then
                        ' Only non-null bank fields overwrite the text boxes.
                        If Not (IsDBNull(dr("banca"))) Then BancaLabelTextBox.Text = dr("banca")
                        If Not (IsDBNull(dr("iban"))) Then Codice_IBANTextBox.Text = dr("iban")
                        If Not (IsDBNull(dr("bic"))) Then Codice_BICTextBox.Text = dr("bic")
                    End If
                End If
            End If
            dr.Close()
        End If
        cmd.Connection.Close()
        cmd.Dispose()
    End Sub
 
    ''' <summary>
    ''' Opens the report designer on the same report folder and name used for printing, without
    ''' waiting for it.
    ''' </summary>
    Private Sub BtnPersonalizza_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnPersonalizza.Click
        Dim ReportManager As New System.Diagnostics.Process
        ReportManager.StartInfo.FileName = Application.StartupPath & "\ComponenteStampa\rptmanager.exe"
        ReportManager.StartInfo.Arguments = " |" & Application.StartupPath & "\ComponenteStampa\Report\Documenti|Documenti"
        ReportManager.Start()
    End Sub

    ''' <summary>
    ''' Adds a free row through RigaDocumenti, pre-filled with quantity 1, price 0, discount 0, VAT
    ''' code "00" and rate 0.
    ''' </summary>
    Private Sub Button5_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button5.Click
        Dim riga As New RigaDocumenti
        riga.Owner = Me
        riga.Text = "Inserisci riga libera"
        riga.TxtQuantita.Text = "1"
        riga.TxtPrezzo.Text = Format(0, "#,0.00")
        riga.TxtSconto.Text = "0"
        riga.TxtCodiceIva.Text = "00"
        riga.TxtAliquotaIva.Text = "0"
        If riga.ShowDialog() = Windows.Forms.DialogResult.OK Then
            ' Free rows have no product code, so sub-item 0 stays empty.
            ListView1.Items.Add("")
            ListView1.Items.Item(ListView1.Items.Count - 1).SubItems.Add(riga.TxtDescrizione.Text)
            If riga.CheckNote.Checked = False Then
                ListView1.Items.Item(ListView1.Items.Count - 1).SubItems.Add(riga.TxtUM.Text)
                ListView1.Items.Item(ListView1.Items.Count - 1).SubItems.Add(riga.TxtQuantita.Text)
                ListView1.Items.Item(ListView1.Items.Count - 1).SubItems.Add(riga.TxtPrezzo.Text)
                ListView1.Items.Item(ListView1.Items.Count - 1).SubItems.Add(riga.TxtSconto.Text)
                ' The discounted unit price is rounded to two decimals first, then multiplied by
                ' the quantity. E.g. price 10,00 with discount 15 gives 8,50, and quantity 3 gives
                ' 25,50. The formatted value is parsed back with CDbl under the same culture.
                ListView1.Items.Item(ListView1.Items.Count - 1).SubItems.Add(Format(CDbl(Format(CDbl(riga.TxtPrezzo.Text) * (100 - CDbl(riga.TxtSconto.Text)) / 100, "#,0.00")) * CDbl(riga.TxtQuantita.Text), "#,0.00"))
                ListView1.Items.Item(ListView1.Items.Count - 1).SubItems.Add(riga.TxtCodiceIva.Text)
                ' ListBox1 and ListBox2 hold the rate and VAT description at the same index as the
                ' list row.
                ListBox1.Items.Add(riga.TxtAliquotaIva.Text)
                ListBox2.Items.Add(riga.TxtDescrizioneIva.Text)
            Else
                ' A note row keeps only its description. Blank sub-items and blank list entries
                ' keep the eight columns and the parallel lists aligned.
                ListView1.Items.Item(ListView1.Items.Count - 1).SubItems.Add("")
                ListView1.Items.Item(ListView1.Items.Count - 1).SubItems.Add("")
                ListView1.Items.Item(ListView1.Items.Count - 1).SubItems.Add("")
                ListView1.Items.Item(ListView1.Items.Count - 1).SubItems.Add("")
                ListView1.Items.Item(ListView1.Items.Count - 1).SubItems.Add("")
                ListView1.Items.Item(ListView1.Items.Count - 1).SubItems.Add("")
                ListView1.Items.Item(ListView1.Items.Count - 1).SubItems.Add("")
                ListBox1.Items.Add("")
                ListBox2.Items.Add("")
            End If
            ' The edit and delete row buttons are turned off until a row is selected again.
            Button3.Enabled = False
            Button4.Enabled = False
            CalcTotale()
        End If
    End Sub

    Private Sub ClientiDataGridView_CellContentClick(ByVal sender As System.Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles ClientiDataGridView.CellContentClick
        ' Only the Magazzino yes/no column of a data row is handled; RowIndex -1 is the header.
        If e.ColumnIndex = -1 OrElse Me.ClientiDataGridView.Columns(e.ColumnIndex).DataPropertyName <> "Magazzino" Then Exit Sub
        If e.RowIndex = -1 Then Exit Sub
        ' An already checked cell is ignored, so a stock update cannot be undone from the grid.
        If Me.ClientiDataGridView(e.ColumnIndex, e.RowIndex).Value = True Then Exit Sub

        If MsgBox("Aggiornare il magazzino?", MsgBoxStyle.Question + MsgBoxStyle.YesNo, Application.ProductName) = MsgBoxResult.No Then
            Exit Sub
        End If
        ' The grid is made writable only for the moment the value is set and saved; the property
        ' is reached late-bound through sender.
        sender.readonly = False
        Me.ClientiDataGridView(e.ColumnIndex, e.RowIndex).Value = True
        Convalida(Me, Me.DocumentiBindingSource)
        Me.DocumentiBindingSource.EndEdit()
        Me.TableAdapterManager.UpdateAll(Me.BaseDataSet)
        sender.readonly = True
    End Sub


    ''' <summary>
    ''' BtnCerca works as a toggle. When checked, a filter is active, and clicking resets to all
    ''' documents of the caption's type and reloads them. Otherwise it opens the filter dialog and
    ''' applies the conditions chosen there.
    ''' </summary>
    Private Sub BtnCerca_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnCerca.Click
        If BtnCerca.Checked = True Then
            DocumentiBindingSource.Filter = "tipo='" & Me.Text & "'"
            DocumentiTableAdapter.Fill(Me.BaseDataSet.Documenti)
            SetbuttonState()
            BtnCerca.Checked = False
        Else
            Dim filtro As New FiltroDocumenti
            filtro.Owner = Me
            If filtro.ShowDialog() = Windows.Forms.DialogResult.OK Then
                Dim Stringafiltro As String = Nothing
                If Not (filtro.TxtNumero.Text = "") Then
                    ' The number is padded to seven digits, e.g. "42" becomes "0000042".
                    ' Non-numeric input makes CDbl throw.
                    Stringafiltro = "numero = '" & Format(CDbl(filtro.TxtNumero.Text), "0000000") & "'"
                End If
                If Not (filtro.TxtDestinatario.Text = "") Then
                    If Not (Stringafiltro = Nothing) Then Stringafiltro = Stringafiltro & " and "
                    Stringafiltro = Stringafiltro & "[ragione sociale] like '%" & EscapeLike(filtro.TxtDestinatario.Text) & "%'"
                End If
                If filtro.RadioButton1.Checked = True Then
                    If Not (Stringafiltro = Nothing) Then Stringafiltro = Stringafiltro & " and "
                    ' Dates are written month/day/year between # signs, the literal format of the
                    ' filter expression. The range below includes both ends.
                    Stringafiltro = Stringafiltro & "[data] = #" & Format(filtro.TxtData.Value, "MM/dd/yyyy") & "#"
                End If
                If filtro.RadioButton2.Checked = True Then
                    If Not (Stringafiltro = Nothing) Then Stringafiltro = Stringafiltro & " and "
                    Stringafiltro = Stringafiltro & "[data] >= #" & Format(filtro.TxtDal.Value, "MM/dd/yyyy") & "# and data <=#" & Format(filtro.TxtAl.Value, "MM/dd/yyyy") & "#"
                End If
                If Not (Stringafiltro = Nothing) Then Stringafiltro = Stringafiltro & " and "
                ' The type condition is always added. Here it comes from TipoLabel1, whereas the
                ' reset branch uses the form caption.
                Stringafiltro = Stringafiltro & "tipo='" & TipoLabel1.Text & "'"

                DocumentiBindingSource.Filter = Stringafiltro

                SetbuttonState()
                BtnCerca.Enabled = True
                BtnCerca.Checked = True
            End If
        End If
        ' Runs for both branches so the controls match the record now current under the new
        ' filter.
        DocumentiBindingSource_PositionChanged(sender, e)
    End Sub

    Private Sub ListView1_ItemSelectionChanged(ByVal sender As System.Object, ByVal e As System.Windows.Forms.ListViewItemSelectionChangedEventArgs) Handles ListView1.ItemSelectionChanged
        ' While saving is disabled the document is not being edited, so the row buttons are left
        ' as they are.
        If BtnSalva.Enabled = False Then Exit Sub
        If ListView1.SelectedItems.Count > 0 Then
            Button3.Enabled = True
            Button4.Enabled = True
        Else
            Button3.Enabled = False
            Button4.Enabled = False
        End If
    End Sub


    Private Sub ListView1_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ListView1.SelectedIndexChanged

    End Sub
End Class
