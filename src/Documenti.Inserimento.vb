' Manages one kind of business document, chosen by the form's caption, over a Jet database table
' that DocumentiTableAdapter fills into BaseDataSet. On load the form points the adapter at the
' archive, fills it, shows the last row, offers the conversion targets that suit the caption, and
' enters browse mode. BtnNuovo adds a row numbered after the year's highest, and SetEditMode
' switches the form into edit mode; BtnAnnulla reloads from the database and returns to browse
' mode. Line items live in ListView1, with ListBox1 holding the VAT rate and ListBox2 its
' description at the same index, so every add, edit and delete must keep the three lists aligned
' before calling CalcTotale.
Imports System.Data
Imports System.Data.OleDb

Partial Public Class Documenti
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Validate commits the focused control's pending value, and Convalida then runs on the form
    ''' and binding source. EndEdit pushes the current row into the dataset before UpdateAll writes
    ''' the changes, so edits to the row on screen are not left out of the save.
    ''' </summary>
    Private Sub DocumentiBindingNavigatorSaveItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        Me.Validate()
        Convalida(Me, Me.DocumentiBindingSource)
        Me.DocumentiBindingSource.EndEdit()
        Me.TableAdapterManager.UpdateAll(Me.BaseDataSet)

    End Sub

    Private Sub Documenti_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load

        ' The path is wrapped in single quotes so a folder with spaces still parses; the string
        ' must be set before Fill below opens the connection.
        Me.DocumentiTableAdapter.Connection.ConnectionString = "Provider=Microsoft.Jet.OLEDB.4.0;Data Source='" & PathArchivio & DBName & "'"

        CmbCompila.Enabled = False
        BtnCompila.Enabled = False
        ' The handler is attached before Fill, so the first row shown already passes through
        ' OraSenzaValore.
        AddHandler Ora_inizio_trasportoDateTimePicker.DataBindings(0).Format, AddressOf OraSenzaValore
        ' Mono's Binding constructor drops its formattingEnabled argument, and with it the format string.
        Ora_inizio_trasportoTextBox.DataBindings(0).FormattingEnabled = True

        Me.DocumentiTableAdapter.Fill(Me.BaseDataSet.Documenti)


        ' Selecting tab 1 and then restoring the previous index makes that page show once, so its
        ' controls exist before the first row is displayed; the user still sees the original tab.
        Dim i As Integer
        i = TabControl1.SelectedIndex
        TabControl1.SelectedIndex = 1
        TabControl1.SelectedIndex = i
        ' Mono's picker gives an empty Text until its handle exists, and this one stays hidden while browsing.
        DataDateTimePicker.Handle.ToString()

        ' The form opens on the last row the adapter loaded.
        Me.DocumentiBindingSource.MoveLast()

        MagazzinoCheckBox.Visible = False
        ChkRitenuta.Visible = False

        ' The caption sets the document kind. Each case lists the kinds this one can be turned
        ' into and preselects the first; for example "Preventivo" offers Fattura, Ricevuta fiscale
        ' and DDT, with Fattura selected. Only the two invoice captions show MagazzinoCheckBox.
        Select Case Me.Text
            Case "Fattura"
                MagazzinoCheckBox.Visible = True
                CmbCompila.Items.Add("DDT")
                CmbCompila.SelectedIndex = 0
                CmbCompila.Visible = True
                BtnCompila.Visible = True
                ChkRitenuta.Visible = True
            Case "Compilazione Fattura"
                MagazzinoCheckBox.Visible = True
                CmbCompila.Items.Add("DDT")
                CmbCompila.SelectedIndex = 0
                CmbCompila.Visible = True
                BtnCompila.Visible = True
                ChkRitenuta.Visible = True

            Case "Ordine da cliente"
                CmbCompila.Items.Add("Fattura")
                CmbCompila.Items.Add("Ricevuta fiscale")
                CmbCompila.Items.Add("DDT")
                CmbCompila.SelectedIndex = 0
                CmbCompila.Visible = True
                BtnCompila.Visible = True
                ChkRitenuta.Visible = True
            Case "Preventivo"
                CmbCompila.Items.Add("Fattura")
                CmbCompila.Items.Add("Ricevuta fiscale")
                CmbCompila.Items.Add("DDT")
                CmbCompila.SelectedIndex = 0
                CmbCompila.Visible = True
                BtnCompila.Visible = True
                ChkRitenuta.Visible = True
            Case "DDT"
                CmbCompila.Items.Add("Fattura")
                CmbCompila.SelectedIndex = 0
                CmbCompila.Visible = True
                BtnCompila.Visible = True
                ChkRitenuta.Visible = True
            Case "Fattura proforma"
                ChkRitenuta.Visible = True
                CmbCompila.Visible = False
                BtnCompila.Visible = False
            Case "Ricevuta fiscale"
                ChkRitenuta.Visible = True
                CmbCompila.Visible = False
                BtnCompila.Visible = False
            Case "Nota di credito"
                ChkRitenuta.Visible = True
                CmbCompila.Visible = False
                BtnCompila.Visible = False
            Case Else
                MagazzinoCheckBox.Visible = False
                CmbCompila.Visible = False
                BtnCompila.Visible = False
        End Select

        ' Captions containing "Compilazione" skip browse-mode setup and keep whatever edit state
        ' the form was opened with.
        If InStr(Me.Text, "Compilazione") = 0 Then
            Me.SetEditMode(False)
            Me.SetbuttonState()
        End If

        ' This runs after SetbuttonState and overrides its BtnModifica choice, so only a row whose
        ' state reads "Aperto" can be modified.
        If Stato_documentoLabel1.Text = "Aperto" Then
            BtnModifica.Enabled = True
        Else
            BtnModifica.Enabled = False
        End If

        ' Button1_Click_1 reads this caption to choose the supplier dialog over the customer
        ' dialog.
        If Text = "Ordine a fornitore" Then
            Button1.Text = "Seleziona un fornitore..."
            Button8.Visible = False
        End If
        ' With a single row, MoveLast leaves the position at 0, so PositionChanged would not fire;
        ' it is called directly to refresh the dependent fields.
        If DocumentiBindingSource.Count = 1 Then
            DocumentiBindingSource_PositionChanged(sender, e)
        End If

    End Sub

    ' A row without a transport time leaves the picker as it was, as .NET's binding does (Mono's throws).
    Private Sub OraSenzaValore(ByVal sender As Object, ByVal e As ConvertEventArgs)
        ' Returning the picker's own value makes the binding push back what is already shown, so
        ' the picker keeps its previous time.
        If e.Value Is DBNull.Value Then e.Value = Ora_inizio_trasportoDateTimePicker.Value
    End Sub

    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)

    End Sub

    Private Sub Button2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button2.Click
        ' On OK, one ListView row is built from the dialog fields; the VAT code is characters 7–8
        ' of TxtIVA.
        Dim Dial As New DettagliDocumenti

        Dial.Owner = Me
        Dial.Text = "Inserisci articolo da anagrafica"

        If Dial.ShowDialog = Windows.Forms.DialogResult.OK Then

            ListView1.Items.Add(Dial.TxtCodice.Text)
            ListView1.Items(ListView1.Items.Count - 1).SubItems.Add(Dial.TxtDescrizione.Text)
            ListView1.Items(ListView1.Items.Count - 1).SubItems.Add(Dial.TxtUM.Text)
            ListView1.Items(ListView1.Items.Count - 1).SubItems.Add(Dial.TxtQuantita.Text)
            ListView1.Items(ListView1.Items.Count - 1).SubItems.Add(Dial.TxtPrezzo.Text)
            ListView1.Items(ListView1.Items.Count - 1).SubItems.Add(Dial.TxtSconto.Text)
            ' The discounted unit price is rounded to two decimals before it is multiplied by
            ' quantity: price 10,00, discount 15, quantity 3 gives 8,50 and then 25,50.
            ListView1.Items(ListView1.Items.Count - 1).SubItems.Add(Format(Format(CDbl(Dial.TxtPrezzo.Text) * (100 - CDbl(Dial.TxtSconto.Text)) / 100, "#,0.00") * CDbl(Dial.TxtQuantita.Text), "#,0.00"))
            ListView1.Items(ListView1.Items.Count - 1).SubItems.Add(Mid(Dial.TxtIVA.Text, 7, 2))
            Button3.Enabled = False
            ' The VAT rate and description are looked up and appended to ListBox1 and ListBox2, so
            ' they sit at the new row's index. An unknown code gets rate "0" and an empty
            ' description so the alignment holds. The adapter's connection is opened here and
            ' closed again before the method ends.
            Dim t As New OleDb.OleDbCommand
            t.Connection = DocumentiTableAdapter.Connection
            t.Connection.Open()
            t.CommandText = "select * from tabellaiva where codice=?"
            t.Parameters.AddWithValue("codice", Mid(Dial.TxtIVA.Text, 7, 2))
            Dim rdr As OleDbDataReader
            rdr = t.ExecuteReader
            If rdr.Read = True Then
                ListBox1.Items.Add(rdr("aliquota"))
                ListBox2.Items.Add(rdr("descrizione"))
            Else
                ListBox1.Items.Add("0")
                ListBox2.Items.Add("")
            End If
            rdr.Close()
            t.Connection.Close()
            Button4.Enabled = False

            CalcTotale()
        End If
    End Sub

    Private Sub Button1_Click_1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        ' The button's caption decides between customer and supplier; only the supplier branch
        ' also copies bank, BIC and IBAN.
        If Button1.Text <> "Seleziona un fornitore..." Then

            Dim Dialog As New AClienti

            Dialog.ToolStrip1.Visible = False
            Dialog.ToolStrip2.Visible = True
            Dialog.ShowDialog()
            If Dialog.DialogResult = Windows.Forms.DialogResult.OK Then

                Ragione_socialeTextBox.Text = Dialog.Ragione_socialeTextBox.Text
                IndirizzoTextBox.Text = Dialog.IndirizzoTextBox.Text
                CAPTextBox.Text = Dialog.CAPTextBox.Text
                ProvinciaTextBox.Text = Dialog.ProvinciaTextBox.Text
                CittaTextBox.Text = Dialog.CittaTextBox.Text
                NazioneTextBox.Text = Dialog.NazioneTextBox.Text
                Codice_fiscaleTextBox.Text = Dialog.Codice_fiscaleTextBox.Text
                Partita_IVATextBox.Text = Dialog.Partita_IVATextBox.Text

            End If

        Else

            Dim Dialog As New AFornitori


            Dialog.ToolStrip1.Visible = False
            Dialog.ToolStrip2.Visible = True
            Dialog.ShowDialog()
            If Dialog.DialogResult = Windows.Forms.DialogResult.OK Then

                Ragione_socialeTextBox.Text = Dialog.Ragione_socialeTextBox.Text
                IndirizzoTextBox.Text = Dialog.IndirizzoTextBox.Text
                CAPTextBox.Text = Dialog.CAPTextBox.Text
                ProvinciaTextBox.Text = Dialog.ProvinciaTextBox.Text
                CittaTextBox.Text = Dialog.CittaTextBox.Text
                NazioneTextBox.Text = Dialog.NazioneTextBox.Text
                Codice_fiscaleTextBox.Text = Dialog.Codice_fiscaleTextBox.Text
                Partita_IVATextBox.Text = Dialog.Partita_IVATextBox.Text
                BancaLabelTextBox.Text = Dialog.BancaTextBox.Text
                Codice_BICTextBox.Text = Dialog.Codice_BICTextBox.Text
                Codice_IBANTextBox.Text = Dialog.Codice_IBANTextBox.Text
            End If
        End If
    End Sub

    ''' <summary>
    ''' A row must be selected, since SelectedItems(0) is read directly. A non-numeric discount,
    ''' rate, quantity or price is replaced by 0 and the row opens as a note. For example, a note
    ''' row has an empty quantity, so IsNumeric fails and CheckNote comes up checked again.
    ''' </summary>
    Private Sub Button3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button3.Click
        Dim Dial As New RigaDocumenti
        Dim Errore As Boolean
        Dial.Owner = Me
        If ListView1.SelectedItems(0).SubItems.Count > 1 Then
            Dial.TxtDescrizione.Text = ListView1.SelectedItems(0).SubItems(1).Text
            Dial.TxtUM.Text = ListView1.SelectedItems(0).SubItems(2).Text
            Dial.TxtQuantita.Text = ListView1.SelectedItems(0).SubItems(3).Text
            Dial.TxtPrezzo.Text = ListView1.SelectedItems(0).SubItems(4).Text
            Dial.TxtSconto.Text = ListView1.SelectedItems(0).SubItems(5).Text
            Dial.TxtCodiceIva.Text = ListView1.SelectedItems(0).SubItems(7).Text
            Dial.TxtAliquotaIva.Text = ListBox1.Items(ListView1.SelectedItems(0).Index)
            Dial.TxtDescrizioneIva.Text = ListBox2.Items(ListView1.SelectedItems(0).Index)
            If Not IsNumeric(Dial.TxtSconto.Text) Then Dial.TxtSconto.Text = "0" : Errore = True
            If Not IsNumeric(Dial.TxtAliquotaIva.Text) Then
                Dial.TxtAliquotaIva.Text = "0" : Errore = True
            End If

            If Not IsNumeric(Dial.TxtQuantita.Text) Then Dial.TxtQuantita.Text = "0" : Errore = True
            If Not IsNumeric(Dial.TxtPrezzo.Text) Then Dial.TxtPrezzo.Text = Format(0, "#,0.00") : Errore = True
            If Errore Then
                Dial.CheckNote.Checked = True
            End If
        End If

        ' An empty VAT code is shown as "00" in the dialog.
        If Dial.TxtCodiceIva.Text = "" Then
            Dial.TxtCodiceIva.Text = "00"
        End If
        Dial.Text = "Modifica riga"
        If Dial.ShowDialog() = Windows.Forms.DialogResult.OK Then


            ' An unchecked note rewrites the full row with the same rounding as Button2_Click. A
            ' checked note keeps only the description and blanks every other column and both
            ' ListBox entries, so the indices stay aligned.
            If Dial.CheckNote.Checked = False Then
                ListView1.SelectedItems(0).SubItems(1).Text = Dial.TxtDescrizione.Text
                ListView1.SelectedItems(0).SubItems(2).Text = Dial.TxtUM.Text
                ListView1.SelectedItems(0).SubItems(3).Text = Dial.TxtQuantita.Text
                ListView1.SelectedItems(0).SubItems(4).Text = Dial.TxtPrezzo.Text
                ListView1.SelectedItems(0).SubItems(5).Text = Dial.TxtSconto.Text
                ListView1.SelectedItems(0).SubItems(6).Text = Format(Format(CDbl(Dial.TxtPrezzo.Text) * (100 - CDbl(Dial.TxtSconto.Text)) / 100, "#,0.00") * CDbl(Dial.TxtQuantita.Text), "#,0.00")
                ListView1.SelectedItems(0).SubItems(7).Text = Dial.TxtCodiceIva.Text
                ListBox1.Items(ListView1.SelectedItems(0).Index) = Dial.TxtAliquotaIva.Text
                ListBox2.Items(ListView1.SelectedItems(0).Index) = Dial.TxtDescrizioneIva.Text
            Else
                ListView1.SelectedItems(0).SubItems(0).Text = ""
                ListView1.SelectedItems(0).SubItems(1).Text = Dial.TxtDescrizione.Text
                ListView1.SelectedItems(0).SubItems(2).Text = ""
                ListView1.SelectedItems(0).SubItems(3).Text = ""
                ListView1.SelectedItems(0).SubItems(4).Text = ""
                ListView1.SelectedItems(0).SubItems(5).Text = ""
                ListView1.SelectedItems(0).SubItems(6).Text = ""
                ListView1.SelectedItems(0).SubItems(7).Text = ""
                ListBox1.Items(ListView1.SelectedItems(0).Index) = ""
                ListBox2.Items(ListView1.SelectedItems(0).Index) = ""
            End If

        End If
        ' Totals are recalculated even when the dialog is cancelled.
        CalcTotale()
    End Sub

    Private Sub Button4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button4.Click
        ' Both ListBox entries are removed by the selected row's index before the ListView item
        ' goes; removing the item first would empty SelectedItems.
        ListBox1.Items.RemoveAt(ListView1.SelectedItems(0).Index)
        ListBox2.Items.RemoveAt(ListView1.SelectedItems(0).Index)
        ListView1.SelectedItems(0).Remove()
        Button3.Enabled = False
        Button4.Enabled = False
        CalcTotale()
    End Sub

    Private Sub ListView1_ItemActivate(ByVal sender As Object, ByVal e As System.EventArgs)

    End Sub

    ''' <summary>
    ''' The view holds this type's documents for the current year, sorted by numero, and the new
    ''' number is the last one plus 1, zero-padded to seven digits: 0000041 becomes 0000042. For
    ''' "Compilazione Fattura", Mid from character 14 yields "Fattura".
    ''' </summary>
    Public Sub BtnNuovo_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnNuovo.Click
        Dim DV As New DataView(BaseDataSet.Documenti)
        DV.Table = BaseDataSet.Tables("documenti")

        DV.RowFilter = "tipo = '" & Me.Text & "' and anno='" & Year(Now) & "'"
        If InStr(Me.Text, "Compilazione") = 1 Then
            DV.RowFilter = "tipo = '" & Mid(Me.Text, 14) & "' and anno='" & Year(Now) & "'"
        End If
        DV.Sort = "numero"

        ' The new row becomes current before the fields below are set, so their values land in it.
        Me.DocumentiBindingSource.AddNew()
        Me.DocumentiBindingSource.Position = Me.DocumentiBindingSource.Count - 1
        MagazzinoCheckBox.Checked = False

        If DV.Count = 0 Then
            NumeroTextBox.Text = Format(1, "0000000")
        Else
            NumeroTextBox.Text = Format(CDbl(DV(DV.Count - 1).Item("numero")) + 1, "0000000")
        End If

        TabPage1.Focus()
        Me.SetEditMode(True)
        Me.Spese_bancarieTextBox.Text = Format(0, "#,0.00")
        Me.Spese_di_trasportoTextBox.Text = Format(0, "#,0.00")
        Me.DataDateTimePicker.Text = Nothing
        Me.Data_inizio_trasportoDateTimePicker.Text = Nothing
        Me.Ora_inizio_trasportoDateTimePicker.Text = Nothing
        Me.LoadFields(True)
        NumeroTextBox.Focus()
        ChkRitenuta.Checked = False
    End Sub

    ''' <summary>
    ''' Walks controls in tab order from the first one Panel2 returns until GetNextControl gives
    ''' Nothing. Each TextBox becomes read-only outside edit mode and takes NumeroTextBox's back
    ''' colour.
    ''' </summary>
    Private Sub SetEditMode(ByVal Enabled As Boolean)

        Dim ctrl As Control

        ctrl = Me.SplitContainer1.Panel2.GetNextControl(Me, True)
        Do While Not ctrl Is Nothing
            If TypeOf ctrl Is TextBox Then
                CType(ctrl, TextBox).ReadOnly = (Enabled = False)
                CType(ctrl, TextBox).BackColor = NumeroTextBox.BackColor

            End If
            ctrl = GetNextControl(ctrl, True)

        Loop
        ' MagazzinoCheckBox can be changed only while BancaTextBox is empty.
        If BancaTextBox.Text = "" Then

            MagazzinoCheckBox.Enabled = Enabled
        Else
            MagazzinoCheckBox.Enabled = False
        End If

        ChkRitenuta.Enabled = Enabled
        ' Each field has a read-only text box for browsing and a picker or combo for editing;
        ' exactly one of each pair is visible.
        DataTextBox.Visible = Not Enabled
        DataDateTimePicker.Visible = Enabled
        Data_inizio_trasportoTextBox.Visible = Not Enabled
        Data_inizio_trasportoDateTimePicker.Visible = Enabled
        Ora_inizio_trasportoTextBox.Visible = Not Enabled
        Ora_inizio_trasportoDateTimePicker.Visible = Enabled
        Condizioni_di_pagamentoTextBox.Visible = Not Enabled
        Condizioni_di_pagamentoComboBox.Visible = Enabled
        Button7.Visible = Enabled

        ' While editing, the parent's tabs and the browse buttons are locked so the user can only
        ' save or cancel.
        MDIParent1.TabControl1.Enabled = Not Enabled
        BtnNuovo.Enabled = Not Enabled
        BtnModifica.Enabled = Not Enabled
        BtnElimina.Enabled = Not Enabled
        BtnCerca.Enabled = Not Enabled
        BtnStampa.Enabled = Not Enabled
        BtnPersonalizza.Enabled = Not Enabled

        BtnSalva.Enabled = Enabled
        BtnAnnulla.Enabled = Enabled


        ClientiDataGridView.Enabled = Not Enabled
        If Enabled Then
            ' NumeroIniziale keeps the document number at the start of editing. CInt throws if
            ' NumeroTextBox is not numeric.
            NumeroIniziale = CInt(NumeroTextBox.Text)
        End If
        Button2.Enabled = Enabled
        Button5.Enabled = Enabled
        Button6.Enabled = Enabled
        Button1.Enabled = Enabled
        Button8.Enabled = Enabled
        ' Edit and delete need both edit mode and a selected line.
        If Enabled And ListView1.SelectedItems.Count > 0 Then
            Button3.Enabled = True
            Button4.Enabled = True
        Else

            Button3.Enabled = False
            Button4.Enabled = False
        End If


    End Sub

    ''' <summary>
    ''' Refilling the table discards unsaved changes, including a row added by BtnNuovo. The
    ''' handlers are then re-run to refresh the display, and a compilation form closes itself on
    ''' cancel.
    ''' </summary>
    Private Sub BtnAnnulla_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnAnnulla.Click

        MDIParent1.TabControl1.Enabled = True
        Me.DocumentiTableAdapter.Fill(Me.BaseDataSet.Documenti)
        SetEditMode(False)
        NumeroTextBox_TextChanged(NumeroTextBox, e)
        SetbuttonState()
        DocumentiBindingSource_PositionChanged(NumeroTextBox, e)
        If InStr(Me.Text, "Compilazione") > 0 Then Me.Dispose()
    End Sub

    ''' <summary>
    ''' With no rows, every command here is disabled. Otherwise the browse commands are enabled and
    ''' save and cancel are off. BtnNuovo is not touched here.
    ''' </summary>
    Private Sub SetbuttonState()
        If DocumentiBindingSource.Count() = 0 Then

            BtnModifica.Enabled = False
            BtnCerca.Enabled = False
            BtnAnnulla.Enabled = False
            BtnElimina.Enabled = False
            BtnSalva.Enabled = False
            BtnCerca.Enabled = False
            BtnStampa.Enabled = False
            BtnPersonalizza.Enabled = False
        Else
            BtnSalva.Enabled = False
            BtnAnnulla.Enabled = False
            BtnModifica.Enabled = True
            BtnCerca.Enabled = True
            BtnElimina.Enabled = True
            BtnCerca.Enabled = True
            BtnStampa.Enabled = True
            BtnPersonalizza.Enabled = True

        End If
    End Sub

End Class
