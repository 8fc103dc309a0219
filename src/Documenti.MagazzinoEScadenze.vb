' Writes the database side effects of the document shown in this form through OleDb: stock
' movements for each article row, a copy of the document converted to another type, and payment
' instalments in the schedule. ListView1 holds the rows as code, description, unit, quantity,
' price, discount, amount and VAT code, while ListBox1 and ListBox2 hold each row's VAT rate and
' description at the same index. Each routine borrows the DocumentiTableAdapter connection, opens
' it, reuses a single command for its queries and closes it. The form's Text selects the document
' type and therefore which rows are written.
Imports System.Data.OleDb
Partial Public Class Documenti
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Rebuilds the parameter list from scratch so one command can be reused across queries. OleDb
    ''' binds "?" placeholders by position, so the values must come in the same order as the
    ''' placeholders in the SQL. A Nothing value becomes an empty string. A call with no values only
    ''' clears the list.
    ''' </summary>
    Private Sub ImpostaParametri(ByVal cmd As OleDbCommand, ByVal ParamArray valori() As String)
        cmd.Parameters.Clear()
        For Each valore As String In valori
            cmd.Parameters.AddWithValue("?", If(valore, ""))
        Next
    End Sub

    Private Sub AggiornaMagazzino()
        ' Runs at most once: an invoice whose warehouse box is unchecked leaves the method before
        ' any connection is opened. Every other document type always goes on.
        While Me.Text = "Fattura" And MagazzinoCheckBox.Checked = False
            Exit Sub
        End While

        Dim cmd As New OleDbCommand
        Dim dr0 As OleDbDataReader
        Dim fornitore As String
        Dim magazzino As String

        fornitore = Nothing

        magazzino = Nothing

        cmd.Connection = Me.DocumentiTableAdapter.Connection

        ' The Finally block closes the connection even if a query or dialog throws. The command
        ' itself is disposed only after a normal exit.
        cmd.Connection.Open()
        Try

        ' A single selection dialog is reused for every row and every question. Its combo is
        ' cleared before each new list is loaded.
        Dim SU As New SelezioniMultiple

        For k As Integer = 0 To Me.ListView1.Items.Count - 1

            ' Rows with an empty code, such as free text lines, produce no movement.
            If Me.ListView1.Items.Item(k).Text <> "" Then

                ' Confirms that the code exists in aarticoli. An unknown code is skipped at the
                ' Else branch, and its reader is closed there.
                cmd.CommandText = "select * from aarticoli where codice=?"
                ImpostaParametri(cmd, Me.ListView1.Items.Item(k).Text)

                dr0 = cmd.ExecuteReader

                If dr0.Read = True Then

                    Dim dr1 As OleDbDataReader
                    ' The GROUP BY gives one row per warehouse that already has movements for this
                    ' article, so the combo lists each warehouse once.
                    cmd.CommandText = "select magazzino,[codice articolo] from magazzino where [codice articolo]=? group by [codice articolo],magazzino"
                    ImpostaParametri(cmd, Me.ListView1.Items.Item(k).Text)
                    ' The article reader must be closed before the same command and connection run
                    ' another reader.
                    dr0.Close()
                    dr1 = cmd.ExecuteReader
                    SU.CmbSelezione.Items.Clear()
                    While dr1.Read = True
                        SU.CmbSelezione.Items.Add(dr1.Item("magazzino"))
                    End While
                    dr1.Close()
                    ' With several warehouses the user picks one. With none, the user picks from
                    ' every name in magazzini. With exactly one, it is used without asking.
                    If SU.CmbSelezione.Items.Count > 1 Then
                        SU.Label1.Text = ("L'articolo '(Cod. " & Me.ListView1.Items.Item(k).Text & ") " & Me.ListView1.Items.Item(k).SubItems(1).Text & "' è presente in più di un magazzino.")
                        SU.Label2.Text = "Magazzino:"
                        SU.CmbSelezione.SelectedIndex = 0
                        SU.ShowDialog()
                        magazzino = SU.CmbSelezione.Text

                    ElseIf SU.CmbSelezione.Items.Count = 0 Then
                        cmd.CommandText = "select nome from magazzini group by nome"
                        ImpostaParametri(cmd)
                        dr1 = cmd.ExecuteReader
                        SU.CmbSelezione.Items.Clear()
                        While dr1.Read = True
                            SU.CmbSelezione.Items.Add(dr1.Item("nome"))
                        End While
                        dr1.Close()
                        SU.Label1.Text = ("L'articolo '(Cod. " & Me.ListView1.Items.Item(k).Text & ") " & Me.ListView1.Items.Item(k).SubItems(1).Text & "' non è presente in alcun magazzino.")
                        SU.Label2.Text = "Magazzino:"
                        SU.CmbSelezione.SelectedIndex = 0
                        SU.ShowDialog()
                        magazzino = SU.CmbSelezione.Text
                    Else
                        magazzino = SU.CmbSelezione.Items.Item(0)
                    End If

                    fornitore = Nothing
                    ' Suppliers are offered as "(Cod. x) description", and that whole text is
                    ' stored as the supplier. With no linked supplier the value stays Nothing and
                    ' ImpostaParametri writes an empty string.
                    cmd.CommandText = "select codice,[descrizione] from [articoli-fornitori] where [codice articolo]=? group by codice,[descrizione]"
                    ImpostaParametri(cmd, Me.ListView1.Items.Item(k).SubItems(0).Text)
                    dr1 = cmd.ExecuteReader
                    SU.CmbSelezione.Items.Clear()
                    While dr1.Read = True
                        SU.CmbSelezione.Items.Add("(Cod. " & dr1.Item("codice") & ") " & dr1.Item("descrizione"))
                    End While
                    dr1.Close()
                    If SU.CmbSelezione.Items.Count > 1 Then
                        SU.Label1.Text = ("L'articolo '(Cod. " & Me.ListView1.Items.Item(k).Text & ") " & Me.ListView1.Items.Item(k).SubItems(1).Text & "' è associato a più di un fornitore.")
                        SU.Label2.Text = "Fornitore:"
                        SU.CmbSelezione.SelectedIndex = 0
                        SU.ShowDialog()
                        fornitore = SU.CmbSelezione.Text
                    ElseIf SU.CmbSelezione.Items.Count > 0 Then
                        fornitore = SU.CmbSelezione.Items.Item(0)

                    End If
                    ' Runs once for each article row that is found, so the delete targets the same
                    ' [codice a barre] value each time. It removes movement rows written earlier
                    ' under that key.
                    If Me.BancaTextBox.Text <> "" Then
                        cmd.CommandText = "delete * from magazzino where [codice a barre]=?"
                        ImpostaParametri(cmd, Me.BancaTextBox.Text)
                        cmd.ExecuteNonQuery()
                    End If
                    ' The movement kind follows the document type. Supplier orders load stock,
                    ' customer orders reserve it in qimpegnata, and invoices and every other type
                    ' unload it. The early return already guarantees that the box is checked in
                    ' the invoice case. The date is concatenated as text, so it follows the
                    ' current culture format.
                    Select Case Me.Text
                        Case "Fattura"
                            If Me.MagazzinoCheckBox.Checked = True Then
                                cmd.CommandText = "insert into [magazzino] (data, movimento, causale, quantita,magazzino,articolo,[codice articolo],fornitore) VALUES ('" & Today & "','" & "Scarico" & "',?,?,?,?,?,?)"
                                ImpostaParametri(cmd, "Emissione " & Me.TipoLabel1.Text, Me.ListView1.Items.Item(k).SubItems(3).Text, magazzino, Me.ListView1.Items.Item(k).SubItems(1).Text, Me.ListView1.Items.Item(k).SubItems(0).Text, fornitore)
                            End If
                        Case "Ordine a fornitore"
                            cmd.CommandText = "insert into [magazzino] (data, movimento, causale, quantita,magazzino,articolo,[codice articolo],fornitore) VALUES ('" & Today & "','" & "Carico" & "',?,?,?,?,?,?)"
                            ImpostaParametri(cmd, "Emissione " & Me.TipoLabel1.Text, Me.ListView1.Items.Item(k).SubItems(3).Text, magazzino, Me.ListView1.Items.Item(k).SubItems(1).Text, Me.ListView1.Items.Item(k).SubItems(0).Text, fornitore)
                        Case "Ordine da cliente"
                            cmd.CommandText = "insert into [magazzino] (data, movimento, causale, qimpegnata,magazzino,articolo,[codice articolo],fornitore,[codice a barre]) VALUES ('" & Today & "','" & "Impegno" & "',?,?,?,?,?,?,?)"
                            ' The reservation is tagged with the document key: number, type and
                            ' the four-digit year of the document date concatenated, for example
                            ' "0000012Ordine da cliente" followed by the year. This is the same
                            ' composition that the converted document stores in banca.
                            ImpostaParametri(cmd, "Emissione " & Me.TipoLabel1.Text, Me.ListView1.Items.Item(k).SubItems(3).Text, magazzino, Me.ListView1.Items.Item(k).SubItems(1).Text, Me.ListView1.Items.Item(k).SubItems(0).Text, fornitore, Me.NumeroTextBox.Text & Me.TipoLabel1.Text & Year(CDate(Me.DataDateTimePicker.Text)))
                        Case Else
                            cmd.CommandText = "insert into [magazzino] (data, movimento, causale, quantita,magazzino,articolo,[codice articolo],fornitore) VALUES ('" & Today & "','" & "Scarico" & "',?,?,?,?,?,?)"
                            ImpostaParametri(cmd, "Emissione " & Me.TipoLabel1.Text, Me.ListView1.Items.Item(k).SubItems(3).Text, magazzino, Me.ListView1.Items.Item(k).SubItems(1).Text, Me.ListView1.Items.Item(k).SubItems(0).Text, fornitore)
                    End Select

                    cmd.ExecuteNonQuery()
                Else
                    dr0.Close()
                End If

            End If

        Next
        Finally
            cmd.Connection.Close()
        End Try
        cmd.Dispose()


    End Sub
    Private Sub BtnCompila_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnCompila.Click
        ' The chosen target type becomes the form's Text. From this line on, every use of Me.Text
        ' below means the new document type, not the source one.
        Me.Text = CmbCompila.Text
        Dim CmdCalcola As New OleDbCommand
        CmdCalcola.Connection = Me.DocumentiTableAdapter.Connection
        CmdCalcola.Connection.Open()
        Try
        Dim numero As String

        ' The next number comes from rows already loaded in BaseDataSet.Documenti, filtered by
        ' target type and the year of the document date.
        Dim dv As New DataView(Me.BaseDataSet.Documenti)
        numero = Nothing
        Me.MagazzinoCheckBox.Checked = False
        dv.Table = BaseDataSet.Tables("documenti")
        ' Both filter values are quoted as text, so anno is compared as a string of the four-digit
        ' year.
        dv.RowFilter = "tipo = '" & Text & "' and anno='" & CStr(Year(CDate(Me.DataDateTimePicker.Text))) & "'"
        ' A target such as "Compilazione Fattura" drops its 13-character prefix ("Compilazione "
        ' with the space): Mid from position 14 yields "Fattura".
        If InStr(Me.Text, "Compilazione") = 1 Then
            dv.RowFilter = "tipo = '" & Mid(Me.Text, 14) & "' and anno='" & CStr(Year(CDate(Me.DataDateTimePicker.Text))) & "'"
        End If
        dv.Sort = "numero"

        If dv.Count = 0 Then
            ' Numbers are zero-padded to seven digits, so a text sort keeps them in numeric order.
            ' With no rows the result is "0000001". If the last sorted row has "0000041", the new
            ' number is "0000042".
            numero = Format(1, "0000000")
        Else
            numero = Format(CDbl(dv.Item(dv.Count - 1).Item("numero")) + 1, "0000000")
        End If

        If Me.TipoLabel1.Text <> "DDT" Then
            ' Copies the source header (number in NumeroTextBox, type in TipoLabel1) into a new
            ' row with the new number and type, magazzino -1 and status 'Aperto'. banca receives
            ' the source key (number, type and year) so the new document points back to its
            ' origin. The four values passed match the four placeholders in order.
            CmdCalcola.CommandText = "insert into documenti (numero,data,[ragione sociale],indirizzo,cap,citta,provincia,nazione,destinazione,[codice fiscale],[partita iva],[modalità di pagamento], banca,bancalabel,[codice bic],[codice iban],sconto,[spese bancarie],[spese di trasporto],[note],[aspetto esteriore dei beni],[peso lordo],colli,porto,[trasporto a cura di],[data inizio trasporto],[ora inizio trasporto],vettore,[causale del trasporto],tipo,totale,magazzino,anno,[stato documento]) select '" & numero & "',data,[ragione sociale],indirizzo,cap,citta,provincia,nazione,destinazione,[codice fiscale],[partita iva],[modalità di pagamento],?,bancalabel,[codice bic],[codice iban],sconto,[spese bancarie],[spese di trasporto],[note],[aspetto esteriore dei beni],[peso lordo],colli,porto,[trasporto a cura di],[data inizio trasporto],[ora inizio trasporto],vettore,[causale del trasporto],?,totale,-1,anno,'Aperto' from documenti where numero=? and tipo=?"
            ImpostaParametri(CmdCalcola, Me.NumeroTextBox.Text & Me.TipoLabel1.Text & Year(CDate(Me.DataDateTimePicker.Text)), Me.CmbCompila.Text, Me.NumeroTextBox.Text, Me.TipoLabel1.Text)
        Else
            ' A DDT source is copied the same way, but banca is the literal 'Documento' and
            ' magazzino is 0.
            CmdCalcola.CommandText = "insert into documenti (numero,data,[ragione sociale],indirizzo,cap,citta,provincia,nazione,destinazione,[codice fiscale],[partita iva],[modalità di pagamento], banca,bancalabel,[codice bic],[codice iban],sconto,[spese bancarie],[spese di trasporto],[note],[aspetto esteriore dei beni],[peso lordo],colli,porto,[trasporto a cura di],[data inizio trasporto],[ora inizio trasporto],vettore,[causale del trasporto],tipo,totale,magazzino,anno,[stato documento]) select '" & numero & "',data,[ragione sociale],indirizzo,cap,citta,provincia,nazione,destinazione,[codice fiscale],[partita iva],[modalità di pagamento],'Documento',bancalabel,[codice bic],[codice iban],sconto,[spese bancarie],[spese di trasporto],[note],[aspetto esteriore dei beni],[peso lordo],colli,porto,[trasporto a cura di],[data inizio trasporto],[ora inizio trasporto],vettore,[causale del trasporto],?,totale,0,anno,'Aperto' from documenti where numero=? and tipo=?"
            ImpostaParametri(CmdCalcola, Me.CmbCompila.Text, Me.NumeroTextBox.Text, Me.TipoLabel1.Text)
        End If
        CmdCalcola.ExecuteNonQuery()

        ' The first detail line of the new document is a reference line, "Rif. <type> n° <number>
        ' del <date>", with every other column empty. iddocumento is the new number, the new type
        ' and the year concatenated.
        CmdCalcola.CommandText = "insert into [dettagli-documenti] (descrizioneiva,iva,codiceiva,importo,sconto,prezzo,quantita,um,codicearticolo,descrizione,iddocumento) values ('','','','','','','','','',?,?)"
        ImpostaParametri(CmdCalcola, "Rif. " & Me.TipoLabel1.Text & " n° " & Me.NumeroTextBox.Text & " del " & Me.DataTextBox.Text, numero & Me.Text & Year(CDate(Me.DataDateTimePicker.Text)))
        CmdCalcola.ExecuteNonQuery()

        For i As Integer = 0 To Me.ListView1.Items.Count - 1

            CmdCalcola.CommandText = "insert into [dettagli-documenti] (codicearticolo,descrizione, um, quantita, prezzo,sconto,importo,iva,codiceiva,descrizioneiva,iddocumento) VALUES (?,?,?,?,?,?,?,?,?,?,?)"
            ' ListBox1 and ListBox2 are read at the same index as ListView1, so all three must
            ' have the same number of items. Button6 adds to all three together to keep them
            ' aligned.
            ImpostaParametri(CmdCalcola, Me.ListView1.Items.Item(i).Text, Me.ListView1.Items.Item(i).SubItems(1).Text, Me.ListView1.Items.Item(i).SubItems(2).Text, Me.ListView1.Items.Item(i).SubItems(3).Text, Me.ListView1.Items.Item(i).SubItems(4).Text, Me.ListView1.Items.Item(i).SubItems(5).Text, Me.ListView1.Items.Item(i).SubItems(6).Text, Me.ListBox1.Items(i).ToString, Me.ListView1.Items.Item(i).SubItems(7).Text, Me.ListBox2.Items(i).ToString, numero & Me.Text & Year(CDate(Me.DataDateTimePicker.Text)))
            CmdCalcola.ExecuteNonQuery()
        Next

        Finally
            CmdCalcola.Connection.Close()
        End Try
        CmdCalcola.Dispose()
        ' Selects the matching option on MDIParent1 for invoices, receipts and DDTs. Other types
        ' leave it as it was.
        Select Case Me.Text
            Case "Fattura"
                MDIParent1.RadioButton9.Checked = True
            Case "Ricevuta fiscale"
                MDIParent1.RadioButton11.Checked = True
            Case "DDT"
                MDIParent1.RadioButton12.Checked = True
        End Select


    End Sub


    Private Sub Button6_Click_1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button6.Click
        Dim d As New DettPrestazioniDocumento
        d.Owner = Me
        d.Text = "Inserisci prestazione"
        If d.ShowDialog = Windows.Forms.DialogResult.OK Then
            Me.ListView1.Items.Add(d.TxtCodice.Text)
            Me.ListView1.Items.Item(Me.ListView1.Items.Count - 1).SubItems.Add(d.TxtDescrizione.Text)
            Me.ListView1.Items.Item(Me.ListView1.Items.Count - 1).SubItems.Add("Ore")
            Me.ListView1.Items.Item(Me.ListView1.Items.Count - 1).SubItems.Add(d.TxtQuantita.Text)
            Me.ListView1.Items.Item(Me.ListView1.Items.Count - 1).SubItems.Add(d.TxtPrezzo.Text)
            Me.ListView1.Items.Item(Me.ListView1.Items.Count - 1).SubItems.Add(d.TxtSconto.Text)
            ' The discounted unit price is rounded to two decimals before it is multiplied by the
            ' quantity. For example, price 50, discount 10 and quantity 3 give 45.00 × 3 = 135.00,
            ' formatted with the culture's separators.
            Me.ListView1.Items.Item(Me.ListView1.Items.Count - 1).SubItems.Add(Format(CDbl(Format(CDbl(d.TxtPrezzo.Text) * (100 - CDbl(d.TxtSconto.Text)) / 100, "#,0.00")) * CDbl(d.TxtQuantita.Text), "#,0.00"))
            ' The VAT code is the two characters from position 7 of the VAT text.
            Me.ListView1.Items.Item(Me.ListView1.Items.Count - 1).SubItems.Add(Mid(d.TxtIva.Text, 7, 2))
            Me.Button3.Enabled = False
            Dim cmd As New OleDbCommand
            cmd.Connection = Me.DocumentiTableAdapter.Connection
            cmd.Connection.Open()
            cmd.CommandText = "select * from tabellaiva where codice=?"
            ImpostaParametri(cmd, Mid(d.TxtIva.Text, 7, 2))
            Dim dr0 As OleDbDataReader
            dr0 = cmd.ExecuteReader
            ' An unknown VAT code still adds a rate of "0" and an empty description, so the two
            ' lists stay aligned with ListView1.
            If dr0.Read = True Then
                Me.ListBox1.Items.Add(dr0.Item("aliquota"))
                Me.ListBox2.Items.Add(dr0.Item("descrizione"))
            Else
                Me.ListBox1.Items.Add("0")
                Me.ListBox2.Items.Add("")
            End If
            dr0.Close()
            cmd.Connection.Close()
            Me.Button4.Enabled = False
            CalcTotale()
        End If

    End Sub


    Private Sub ChkRitenuta_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ChkRitenuta.CheckedChanged
        ' sender.checked is resolved at run time through late binding, so it works only while the
        ' sender is a control with a Checked property.
        Me.TxtRitenuta.Visible = sender.checked
        CalcTotale()


    End Sub

    Private Sub CalcScadenze()
        Dim cmd As New OleDbCommand
        cmd.Connection = Me.DocumentiTableAdapter.Connection
        cmd.Connection.Open()
        Dim jj As Integer
        Dim importorata As Decimal
        cmd.CommandText = "select * from condizionipagamento where descrizione=?"
        ImpostaParametri(cmd, Me.Condizioni_di_pagamentoTextBox.Text)
        Dim dr0 As OleDbDataReader
        dr0 = cmd.ExecuteReader
        If dr0.Read = True Then
            ' Instalments are written only when the terms are not immediate and define a number of
            ' instalments. Otherwise nothing is inserted. A count of zero would make the division
            ' below throw.
            If dr0.Item("rimessa immediata") = 0 And IsDBNull(dr0.Item("numero rate")) = False Then
                Dim NumeroRate As Integer
                Dim distanza As Integer
                Dim dataScadenza As Date
                NumeroRate = dr0.Item("numero rate")
                ' Each instalment is the total divided by the count, rounded to the cent; the last one
                ' takes what is left. A total of 1000 over 3 instalments gives 333,33, 333,33, 333,34.
                importorata = Math.Round(CDec(Me.TotaleLabel1.Text) / NumeroRate, 2)
                ' The spacing in days is turned into whole months with the rounding of the Integer
                ' conversion: 60 becomes 2, 45 (1.5) becomes 2 and 75 (2.5) also becomes 2.
                distanza = dr0.Item("distanza") / 30

                If dr0.Item("decorrenzamese") Then
                    ' The condition reader is closed before the loop, because the same command
                    ' runs the inserts on this connection.
                    dr0.Close()
                    For jj = 1 To NumeroRate
                        If jj = NumeroRate Then importorata = CDec(Me.TotaleLabel1.Text) - importorata * (NumeroRate - 1)
                        dataScadenza = Me.DataDateTimePicker.Value.AddMonths(distanza * jj)

                        ' Moves the due date back to the last day of the month before it. A
                        ' document dated the 15th with a one-month step first gets the 15th of the
                        ' next month, and subtracting 15 days gives the last day of the document's
                        ' own month.
                        dataScadenza = dataScadenza.Date.AddDays(0 - dataScadenza.Date.Day)
                        If Me.Text = "Fattura" Or Me.Text = "Ricevuta fiscale" Then

                            ' Invoices and fiscal receipts create receivables marked "cliente".
                            ' Every other type is marked "fornitore". The amount and date are
                            ' concatenated as text in the current culture format, while number,
                            ' type and counterparty go through the placeholders.
                            cmd.CommandText = "insert into [scadenzario] (numero, documento,importo, scadenza, nrata,destinatario,clientefornitore) values (?,?,'" & importorata & "','" & dataScadenza.Date.ToShortDateString & "','" & jj.ToString & "',?,'" & "cliente" & "')"
                        Else
                            cmd.CommandText = "insert into [scadenzario] (numero, documento,importo, scadenza, nrata,destinatario,clientefornitore) values (?,?,'" & importorata & "','" & dataScadenza.Date.ToShortDateString & "','" & jj.ToString & "',?,'" & "fornitore" & "')"

                        End If
                        ImpostaParametri(cmd, Me.NumeroTextBox.Text, Me.TipoLabel1.Text, Me.Ragione_socialeTextBox.Text)
                        cmd.ExecuteNonQuery()
                    Next

                Else

                    dr0.Close()
                    For jj = 1 To NumeroRate
                        If jj = NumeroRate Then importorata = CDec(Me.TotaleLabel1.Text) - importorata * (NumeroRate - 1)
                        ' Without month-end alignment, each due date is the document date plus
                        ' whole months. For example, a two-month step gives due dates 2, 4 and 6
                        ' months later for instalments 1, 2 and 3.
                        dataScadenza = Me.DataDateTimePicker.Value
                        dataScadenza = dataScadenza.AddMonths(distanza * jj)
                        If Me.Text = "Fattura" Or Me.Text = "Ricevuta fiscale" Then

                            cmd.CommandText = "insert into [scadenzario] (numero, documento,importo, scadenza, nrata,destinatario,clientefornitore) values (?,?,'" & importorata & "','" & dataScadenza.Date.ToShortDateString & "','" & jj.ToString & "',?,'" & "cliente" & "')"
                        Else
                            cmd.CommandText = "insert into [scadenzario] (numero, documento,importo, scadenza, nrata,destinatario,clientefornitore) values (?,?,'" & importorata & "','" & dataScadenza.Date.ToShortDateString & "','" & jj.ToString & "',?,'" & "fornitore" & "')"

                        End If
                        ImpostaParametri(cmd, Me.NumeroTextBox.Text, Me.TipoLabel1.Text, Me.Ragione_socialeTextBox.Text)
                        cmd.ExecuteNonQuery()

                    Next
                End If
            End If
        End If
        cmd.Connection.Close()
    End Sub
    Private Sub Button8_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        calcScadenze()
    End Sub


    Private Sub Button7_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button7.Click
        Dim t As New TapCondizioniPagamento
        t.ShowDialog()
        ' Reloads the fields after the payment terms dialog closes, so that any changes made there
        ' are picked up.
        LoadFields(False)
    End Sub

    Private Sub BancaComboBox_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs)

    End Sub

    Private Sub Button8_Click_1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button8.Click
        ' The member list opens in a picking mode: one toolbar is hidden and the other is shown.
        Dim s As New Soci
        s.ToolStrip1.Visible = False
        s.ToolStrip2.Visible = True
        s.ShowDialog()
        If s.DialogResult = Windows.Forms.DialogResult.OK Then
            ' The company name is built as first name, a space and last name. Only the address and
            ' tax code fields are copied along with it.
            Me.Ragione_socialeTextBox.Text = s.NomeTextBox.Text & " " & s.CognomeTextBox.Text

            Me.IndirizzoTextBox.Text = s.IndirizzoTextBox.Text
            Me.CAPTextBox.Text = s.CAPTextBox.Text
            Me.ProvinciaTextBox.Text = s.ProvinciaTextBox.Text
            Me.CittaTextBox.Text = s.CittaTextBox.Text
            Me.NazioneTextBox.Text = s.NazioneTextBox.Text
            Me.Codice_fiscaleTextBox.Text = s.Codice_fiscaleTextBox.Text

        End If
    End Sub


End Class
