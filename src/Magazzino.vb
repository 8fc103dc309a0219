' Records and browses stock movements ('carico', 'scarico', 'Impegno') held in the Magazzino table
' of a Jet database through a bound BindingSource and a grid. On load the table adapter is pointed
' at the archive file and filled, and the form starts in read-only browse mode; SetEditMode
' switches between browsing and editing by swapping bound text boxes for combo boxes. The helper
' queries borrow the adapter's connection, opening and closing it around each reader. Picking an
' article loads its suppliers and current stock into GiacenzaArticolo, and saving writes the
' dataset back, stores the recomputed stock in aarticoli and records the reason in
' TabCausaliMagazzino.
Imports System.Data.OleDb
Public Class Magazzino

    ''' <summary>
    ''' Total stock over all warehouses, summed by FillGiacenza; BtnSalva_Click adds the entered
    ''' quantity to it or subtracts it. InserisciNuovo does not refresh it, so that path uses
    ''' whatever value was left (0 at start).
    ''' </summary>
    Private GiacenzaArticolo As Double
    ''' <summary>
    ''' Set by BtnNuovo_Click (True) and BtnModifica_Click (False); after a save it decides between
    ''' jumping to the last row and restoring the previous position.
    ''' </summary>
    Private isNuovo As Boolean

    ''' <summary>
    ''' Has no Handles clause, so it runs only if attached elsewhere; it follows the same Validate,
    ''' Convalida, EndEdit, UpdateAll order as BtnSalva_Click, without the stock update.
    ''' </summary>
    Private Sub MagazzinoBindingNavigatorSaveItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        Me.Validate()
        Convalida(Me, Me.MagazzinoBindingSource)
        Me.MagazzinoBindingSource.EndEdit()
        Me.TableAdapterManager.UpdateAll(Me.BaseDataSet)

    End Sub

    Private Sub Magazzino_FormClosed(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosedEventArgs) Handles Me.FormClosed
        ' Undoes the disabling done by InserisciNuovo, whichever way the form is closed.
        MDIParent1.Enabled = True
    End Sub

    Private Sub Magazzino_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' Must run before Fill and before any helper query, since FillGiacenza, FillFornitori and
        ' the others reuse this same connection object.
        MagazzinoTableAdapter.Connection.ConnectionString = "Provider=Microsoft.Jet.OLEDB.4.0;Data Source='" & PathArchivio & DBName & "'"
        Me.MagazzinoTableAdapter.Fill(Me.BaseDataSet.Magazzino)
        SetEditMode(False)
        ' Must follow SetEditMode(False), which enables Modifica, Elimina and Cerca
        ' unconditionally; this call disables them again when the table is empty.
        SetbuttonState()
    End Sub

    Private Sub Codice_fornitoreTextBox_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs)

    End Sub

    Private Sub Codice_fornitoreLabel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)

    End Sub

    Private Sub FornitoreLabel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)

    End Sub

    Private Sub FornitoreTextBox_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs)

    End Sub
    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        ' Opens the article list as a picker (ToolStrip2 shown instead of ToolStrip1); only an OK
        ' result copies the code and description and loads that article's suppliers and stock.
        Dim FAArticoli As New AArticoli
        FAArticoli.ToolStrip1.Visible = False
        FAArticoli.ToolStrip2.Visible = True
        FAArticoli.ShowDialog()
        If FAArticoli.DialogResult = Windows.Forms.DialogResult.OK Then
            Codice_articoloTextBox.Text = FAArticoli.CodiceTextBox.Text
            ArticoloTextBox.Text = FAArticoli.DescrizioneTextBox.Text
            FillFornitori()
            FillGiacenza()
            LblGiacenza.Visible = True
        End If
    End Sub
    ''' <summary>
    ''' Runs the stock query for the code in Codice_articoloTextBox and leaves the label and
    ''' GiacenzaArticolo set. The connection must be closed on entry, or Open throws.
    ''' </summary>
    Sub FillGiacenza()
        Dim com As New OleDbCommand
        com.Connection = Me.MagazzinoTableAdapter.Connection
        com.Connection.Open()

        ' The inner union adds quantita for 'carico' and 'Impegno' rows and negates it for
        ' 'scarico' rows; the outer query totals per warehouse. Example: carico 10 and scarico 3
        ' in one warehouse give giacenza 7. The ? is bound by position, so the parameter name is
        ' not used.
        com.CommandText = "select magazzino,[codice articolo],articolo,sum(qt)as giacenza, sum(qi) as impegnato from(select magazzino,[codice articolo],articolo,sum(quantita) as qt,movimento,sum(qimpegnata) as qi from magazzino where movimento='carico' or movimento='Impegno' group by magazzino,articolo,movimento,quantita,qimpegnata,[codice articolo] union select magazzino,[codice articolo], articolo,sum(-quantita) as qt,movimento,sum(qimpegnata) as qi from magazzino where movimento='scarico' group by magazzino,articolo,movimento,quantita,qimpegnata,[codice articolo]) where [codice articolo]=? group by magazzino,articolo,[codice articolo]"
        com.Parameters.AddWithValue("@codice", Me.Codice_articoloTextBox.Text)
        Dim r As OleDbDataReader = com.ExecuteReader
        ' Reset first so an article with no movements shows 0.
        LblGiacenza.Text = "(Giacenza: 0)"
        GiacenzaArticolo = 0

        While r.Read
            ' The label keeps only the last warehouse row read, while the field sums every row:
            ' rows of 7 and 5 show "(Giacenza: 5)" but store 12.
            LblGiacenza.Text = "(Giacenza: " & r("giacenza") & ")"
            GiacenzaArticolo += r("giacenza")
        End While
        com.Connection.Close()
        r.Close()
    End Sub
    ''' <summary>
    ''' Lists the suppliers linked to the selected article as "(Cod. code) description", grouped to
    ''' drop duplicate pairs.
    ''' </summary>
    Sub FillFornitori()
        Dim com As New OleDbCommand
        com.Connection = Me.MagazzinoTableAdapter.Connection
        com.Connection.Open()

        com.CommandText = "select codice,[descrizione] from [articoli-fornitori] where [codice articolo]=? group by codice,[descrizione]"
        com.Parameters.AddWithValue("@codice", Me.Codice_articoloTextBox.Text)
        Dim r As OleDbDataReader = com.ExecuteReader
        FornitoreComboBox.Items.Clear()
        While r.Read
            FornitoreComboBox.Items.Add("(Cod. " & r("codice") & ") " & r("descrizione"))
        End While
        com.Connection.Close()
        r.Close()
        ' An article with no linked suppliers leaves the combo disabled; this is what re-enables
        ' the combo after SetEditMode(True) turned it off.
        If FornitoreComboBox.Items.Count <> 0 Then
            FornitoreComboBox.Enabled = True
        Else
            FornitoreComboBox.Enabled = False
        End If
    End Sub

    ''' <summary>
    ''' Entry point used when this form is opened with an AArticoli form as Owner. It starts a new
    ''' record for that article, and the assignment fails at run time if Owner is anything else.
    ''' </summary>
    Sub InserisciNuovo()
        ' ControlBox = True marks this mode; BtnSalva_Click checks it to dispose the form and
        ' re-enable MDIParent1 instead of refilling.
        ControlBox = True
        MinimizeBox = False
        MaximizeBox = False
        BtnNuovo_Click(BtnNuovo, EventArgs.Empty)
        Dim FAArticoli As AArticoli
        FAArticoli = Owner
        Codice_articoloTextBox.Text = FAArticoli.CodiceTextBox.Text
        ArticoloTextBox.Text = FAArticoli.DescrizioneTextBox.Text
        FillFornitori()
        MDIParent1.Enabled = False
    End Sub

    Private Sub BtnNuovo_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnNuovo.Click
        ' AddNew appends the row at the end, so Count - 1 selects it.
        MagazzinoBindingSource.AddNew()
        MagazzinoBindingSource.Position = MagazzinoBindingSource.Count - 1
        ' SetEditMode(True) fills MagazzinoComboBox through FillMagazzini, which is why
        ' SelectedIndex = 0 below has items to select; with an empty magazzini table that
        ' assignment throws.
        SetEditMode(True)
        DataDateTimePicker.Text = Nothing
        DataDateTimePicker.Focus()
        MovimentoComboBox.Text = Nothing
        ' Changing the index raises MovimentoComboBox_SelectedIndexChanged, which loads the
        ' causali for the default movement.
        MovimentoComboBox.SelectedIndex = 0
        MagazzinoComboBox.Text = Nothing
        MagazzinoComboBox.SelectedIndex = 0
        QuantitaTextBox.Text = "0"
        QImpegnataLabel1.Text = "0"
        isNuovo = True
    End Sub
    ''' <summary>
    ''' Enabled = True means editing. Walks the controls in tab order from the first control of
    ''' SplitContainer1.Panel2 to the end of the form, making each TextBox read-only or editable,
    ''' then swaps the display text boxes for their editing combos and picker.
    ''' </summary>
    Private Sub SetEditMode(ByVal Enabled As Boolean)
        Dim c As Control = SplitContainer1.Panel2.GetNextControl(Me, True)
        Do While c IsNot Nothing
            If TypeOf c Is TextBox Then
                CType(c, TextBox).ReadOnly = Not (Enabled)
                CType(c, TextBox).BackColor = DataTextBox.BackColor
            End If
            c = GetNextControl(c, True)
        Loop
        NoteTextBox.ReadOnly = Not (Enabled)
        NoteTextBox.BackColor = DataTextBox.BackColor
        ' The parent's tab strip is locked only when this form is maximized; BtnSalva_Click and
        ' BtnAnnulla_Click re-enable it unconditionally.
        If Me.WindowState = FormWindowState.Maximized Then MDIParent1.TabControl1.Enabled = Not (Enabled)
        BtnNuovo.Enabled = Not (Enabled)
        BtnModifica.Enabled = Not (Enabled)
        BtnElimina.Enabled = Not (Enabled)
        BtnCerca.Enabled = Not (Enabled)
        BtnSalva.Enabled = Enabled
        BtnAnnulla.Enabled = Enabled
        Button2.Visible = Enabled
        DataTextBox.Visible = Not (Enabled)
        DataDateTimePicker.Visible = Enabled
        MovimentoTextBox.Visible = Not (Enabled)
        MovimentoComboBox.Visible = Enabled
        CausaleTextBox.Visible = Not (Enabled)
        CausaleComboBox.Visible = Enabled
        MagazzinoTextBox.Visible = Not (Enabled)
        MagazzinoComboBox.Visible = Enabled
        FornitoreTextBox.Visible = Not (Enabled)
        FornitoreComboBox.Visible = Enabled

        ' Disabling the grid while editing stops the current row from being changed under an open
        ' edit.
        ClientiDataGridView.Enabled = Not (Enabled)
        If Enabled Then
            Codice_articoloTextBox.BackColor = BackColor
            ArticoloTextBox.BackColor = BackColor
            FornitoreTextBox.BackColor = BackColor

        Else
            Codice_articoloTextBox.BackColor = NoteTextBox.BackColor
            ArticoloTextBox.BackColor = NoteTextBox.BackColor
            FornitoreTextBox.BackColor = NoteTextBox.BackColor

        End If
        ' Turned off on entering edit mode until FillFornitori finds suppliers for a chosen
        ' article.
        FornitoreComboBox.Enabled = Not (Enabled)
        Button1.Enabled = Enabled
        If Enabled Then FillMagazzini()
        LblGiacenza.Visible = False
    End Sub
    Sub FillMagazzini()
        Dim com As New OleDbCommand
        com.Connection = Me.MagazzinoTableAdapter.Connection
        com.Connection.Open()

        com.CommandText = "select nome from magazzini group by nome"
        Dim r As OleDbDataReader = com.ExecuteReader
        MagazzinoComboBox.Items.Clear()
        While r.Read
            MagazzinoComboBox.Items.Add(r("nome"))
        End While
        com.Connection.Close()
        r.Close()
    End Sub

    ''' <summary>
    ''' Refilling discards every pending change, including a row added by BtnNuovo_Click.
    ''' </summary>
    Private Sub BtnAnnulla_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnAnnulla.Click
        MDIParent1.TabControl1.Enabled = True
        Me.MagazzinoTableAdapter.Fill(Me.BaseDataSet.Magazzino)
        SetEditMode(False)
        SetbuttonState()
    End Sub
    Private Sub SetbuttonState()
        ' With no rows only Nuovo is left usable.
        If MagazzinoBindingSource.Count = 0 Then
            BtnModifica.Enabled = False
            BtnCerca.Enabled = False
            BtnAnnulla.Enabled = False
            BtnElimina.Enabled = False
            BtnSalva.Enabled = False
            BtnCerca.Enabled = False
        Else
            BtnSalva.Enabled = False
            BtnAnnulla.Enabled = False
            BtnModifica.Enabled = True
            BtnCerca.Enabled = True
            BtnElimina.Enabled = True
            BtnCerca.Enabled = True
        End If
    End Sub

    Private Sub BtnSalva_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnSalva.Click

        ' A movement without an article is refused before anything is written.
        If Codice_articoloTextBox.Text = Nothing Then
            MsgBox("Nessun articolo selezionato.", MsgBoxStyle.Critical, Application.ProductName)
            Return
        End If
        ' Saved because the refill after the update resets the BindingSource position.
        Dim pos As Integer = MagazzinoBindingSource.Position
        Try
            Validate()
            Convalida(Me, MagazzinoBindingSource)
            MagazzinoBindingSource.EndEdit()
            TableAdapterManager.UpdateAll(Me.BaseDataSet)
            'aggiorno la giacenza di magazzino
            Dim com As New OleDbCommand
            com.Connection = Me.MagazzinoTableAdapter.Connection
            ' QuantitaTextBox.Text is converted to Double for the sum: stock 12 and a 'Carico' of
            ' 5 write '17'; any other movement writes 7. The result is written as a quoted string.
            If MovimentoComboBox.Text = "Carico" Then
                com.CommandText = "update aarticoli set [giacenza magazzino]='" & GiacenzaArticolo + QuantitaTextBox.Text & "'where codice =?"
            Else
                com.CommandText = "update aarticoli set [giacenza magazzino]='" & GiacenzaArticolo - QuantitaTextBox.Text & "'where codice =?"
            End If
            com.Parameters.AddWithValue("@codice", Codice_articoloTextBox.Text)
            com.Connection.Open()
            com.ExecuteNonQuery()
            ' The movement/reason pair is inserted on every save; any failure here is swallowed so
            ' it cannot abort a save that has already been committed.
            Try
                com.Parameters.Clear()
                com.CommandText = "insert into TabCausaliMagazzino (movimento,descrizione) values (?,?)"
                com.Parameters.AddWithValue("@movimento", MovimentoTextBox.Text)
                com.Parameters.AddWithValue("@descrizione", CausaleTextBox.Text)
                com.ExecuteNonQuery()
            Catch

            End Try
            com.Connection.Close()
            com.Dispose()
            ' ControlBox is False in normal use: refill and reselect the row. In InserisciNuovo
            ' mode the form is disposed instead.
            If Not ControlBox Then
                Me.MagazzinoTableAdapter.Fill(Me.BaseDataSet.Magazzino)
                If isNuovo Then MagazzinoBindingSource.MoveLast() Else MagazzinoBindingSource.Position = pos
            End If

            MDIParent1.TabControl1.Enabled = True
            SetEditMode(False)

            If ControlBox Then
                MDIParent1.Enabled = True
                Me.Dispose()
            End If

        Catch exDBC As DBConcurrencyException
            MessageBox.Show( _
                "Il record che si vuole aggiornare è stato nel frattempo modificato o eliminato da un altro utente.", _
                "Accesso simultaneo", _
                MessageBoxButtons.OK, MessageBoxIcon.Error)
            ' Reloads so the user sees the other user's current data.
            Me.MagazzinoTableAdapter.Fill(Me.BaseDataSet.Magazzino)
        Catch ex As Exception
            ' Errors with Err.Number 5 are not shown.
            If Err.Number <> 5 Then MsgBox(ex.Message, MsgBoxStyle.Critical)
        Finally
        End Try
    End Sub

    ''' <summary>
    ''' Has no Handles clause. Non-numeric text is reset to "0" and selected.
    ''' </summary>
    Private Sub QuantitaTextBox_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs)
        If Not IsNumeric(sender.text) Then
            sender.text = "0"
            sender.SelectionLength = 1
        End If
        ' The comparison with "0" is a string comparison, so for example "5" > "0" is true and the
        ' box is forced to the committed quantity while not editing.
        If Not BtnSalva.Enabled AndAlso QImpegnataLabel1.Text > "0" Then sender.text = QImpegnataLabel1.Text
    End Sub
    Private Sub BtnElimina_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnElimina.Click
        If MsgBox("Eliminare il record selezionato?", MsgBoxStyle.Question + MsgBoxStyle.YesNo, Application.ProductName) = MsgBoxResult.No Then Return
        Try
            ' RemoveCurrent marks the row deleted; UpdateAll sends the delete, and on failure the
            ' refill brings the row back.
            MagazzinoBindingSource.RemoveCurrent()
            TableAdapterManager.UpdateAll(BaseDataSet)
        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.Critical)
            MagazzinoTableAdapter.Fill(BaseDataSet.Magazzino)
        End Try
        SetbuttonState()
    End Sub
    Private Sub BtnAdatta_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
    End Sub

    Private Sub BtnModifica_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnModifica.Click
        TabPage1.Focus()
        SetEditMode(True)
        DataDateTimePicker.Focus()
        ' Makes BtnSalva_Click restore the current position rather than jump to the last row.
        isNuovo = False
    End Sub

    Private Sub Button2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button2.Click
        Dim m As New Magazzini
        m.ShowDialog()
        ' Reloads the warehouse names in case the Magazzini dialog changed them.
        FillMagazzini()
    End Sub

    Private Sub MovimentoComboBox_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MovimentoComboBox.SelectedIndexChanged
        Dim com As New OleDbCommand
        com.Connection = Me.MagazzinoTableAdapter.Connection
        ' Skips the load when the shared connection is already open, so it is never opened twice.
        If com.Connection.State = ConnectionState.Open Then Exit Sub
        com.Connection.Open()

        ' Only non-empty reasons already used for the selected movement are offered, one per
        ' distinct text.
        com.CommandText = "select descrizione from TabCausaliMagazzino where descrizione <>'' and movimento=? group by descrizione"
        com.Parameters.AddWithValue("@movimento", sender.text)
        Dim r As OleDbDataReader = com.ExecuteReader()
        CausaleComboBox.Items.Clear()

        While r.Read
            CausaleComboBox.Items.Add(r(0))

        End While
        com.Connection.Close()
        com.Dispose()
    End Sub

    Private Sub BtnAdatta_Click_1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnAdatta.Click
        Me.Close()
    End Sub

    Private Sub QuantitaTextBox_Validating(ByVal sender As Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles QuantitaTextBox.Validating
        If Not IsNumeric(QuantitaTextBox.Text) Then
            QuantitaTextBox.Text = "0"
        End If
        ' Keeps at most two decimals using the current culture: 3.456 becomes 3.46 and 4 stays 4.
        QuantitaTextBox.Text = Format(CDbl(QuantitaTextBox.Text), "0.##")
    End Sub

    Private Sub Magazzino_Shown(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Shown
    End Sub
    Private Sub ClientiDataGridView_CellContentClick(ByVal sender As System.Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs)
    End Sub

    Private Sub BtnCerca_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnCerca.Click
        ' Checked means a filter is active, and a click clears it and reloads; otherwise a new
        ' filter is built from FiltroInventario.
        If BtnCerca.Checked Then
            MagazzinoBindingSource.Filter = Nothing
            Me.MagazzinoTableAdapter.Fill(Me.BaseDataSet.Magazzino)
            BtnCerca.Checked = False
        Else
            Dim F As New FiltroInventario
            F.Owner = Me
            If F.ShowDialog = DialogResult.OK Then
                Dim f1 As String
                f1 = Nothing

                If F.TxtNumero.Text <> "" Then
                    ' Code and description match as prefixes; EscapeLike is applied to the user's
                    ' text before it goes into the pattern.
                    f1 = "[codice articolo] like '" & EscapeLike(F.TxtNumero.Text) & "%'"
                End If

                If F.TxtDestinatario.Text <> "" Then
                    ' Comparing a String with Nothing treats "" the same, so " and " is added only
                    ' after an earlier condition.
                    If f1 <> Nothing Then f1 = f1 & " and "
                    f1 = f1 & "articolo like '" & EscapeLike(F.TxtDestinatario.Text) & "%'"
                End If

                If F.RadioButton1.Checked = True Then
                    If f1 <> Nothing Then f1 = f1 & " and "
                    ' Dates go in #MM/dd/yyyy# form, the literal form DataColumn filter
                    ' expressions read regardless of culture.
                    f1 = f1 & "[data] <= #" & Format(F.TxtData.Value, "MM/dd/yyyy") & "#"
                End If
                If F.RadioButton2.Checked = True Then
                    If f1 <> Nothing Then f1 = f1 & " and "
                    f1 = f1 & "[data] >= #" & Format(F.TxtDal.Value, "MM/dd/yyyy") & "# and data <=#" & Format(F.TxtAl.Value, "MM/dd/yyyy") & "#"

                End If
                ' If no criterion was set, f1 is Nothing and the filter is cleared even though the
                ' button is shown checked.
                MagazzinoBindingSource.Filter = f1
                BtnCerca.Enabled = True
                BtnCerca.Checked = True
            End If

        End If
    End Sub

    Private Sub ClientiDataGridView_DataError(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewDataErrorEventArgs) Handles ClientiDataGridView.DataError
        ' Bad cell values are swallowed instead of raising the grid's default error dialog.
        e.ThrowException = False
    End Sub

End Class
