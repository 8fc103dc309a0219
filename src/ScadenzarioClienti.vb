' Edits the Scadenzario due-date table for either customers or suppliers, and the form's caption
' decides which. On load it points the table adapter at a Jet database file, fills BaseDataSet and
' filters rows on the clientefornitore column. The Nuovo, Modifica, Salva, Annulla and Elimina
' buttons switch between browse and edit mode through SetEditMode and SetbuttonState, which
' together decide which controls can be used. Saves follow a fixed order: Validate, then
' Convalida, then EndEdit, then TableAdapterManager.UpdateAll. BtnCerca builds a BindingSource
' filter from a FiltroScadenzario dialog, and the next click on it returns to the plain customer
' or supplier view.
Imports System.Data
Imports System.Data.OleDb

Public Class ScadenzarioClienti

    ''' <summary>
    ''' Commits in the same order as BtnSalva: Validate flushes the focused control, Convalida runs
    ''' over the form and binding source, EndEdit pushes the current row into BaseDataSet, and
    ''' UpdateAll writes every pending change.
    ''' </summary>
    Private Sub ScadenzarioBindingNavigatorSaveItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        Me.Validate()
        Convalida(Me, Me.ScadenzarioBindingSource)
        Me.ScadenzarioBindingSource.EndEdit()
        Me.TableAdapterManager.UpdateAll(Me.BaseDataSet)

    End Sub

    Private Sub ScadenzarioClienti_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' The connection string must be set before Fill so the adapter reads the file named by
        ' PathArchivio & DBName; the single quotes keep a path containing spaces intact.
        Me.ScadenzarioTableAdapter.Connection.ConnectionString = "Provider=Microsoft.Jet.OLEDB.4.0;" & _
            "Data Source='" & PathArchivio & DBName & "'"
        Me.ScadenzarioTableAdapter.Fill(Me.BaseDataSet.Scadenzario)
        ' The caption is the only switch between customer and supplier mode, and later branches
        ' repeat this exact comparison; any caption other than "Scadenze clienti" gives supplier
        ' mode.
        If Me.Text = "Scadenze clienti" Then
            ScadenzarioBindingSource.Filter = "clientefornitore='cliente'"
            Button1.Text = "Seleziona cliente..."
            LblDst.Text = "Cliente:"
        Else
            ScadenzarioBindingSource.Filter = "clientefornitore='fornitore'"
            Button1.text = "Seleziona fornitore..."
            LblDst.text = "Fornitore:"
            ' Grid column index 4 is relabelled for suppliers, so reordering the grid's columns
            ' would rename a different one.
            ClientiDataGridView.Columns(4).HeaderText = "Fornitore"
        End If
        ' SetEditMode(False) enables Modifica and Elimina unconditionally, and SetbuttonState then
        ' disables them again when the filtered list is empty.
        SetEditMode(False)
        SetbuttonState()
    End Sub

    Private Sub NRataTextBox_TextChanged(sender As Object, e As EventArgs) Handles NRataTextBox.TextChanged

    End Sub

    Private Sub NRataLabel_Click(sender As Object, e As EventArgs)

    End Sub

    Private Sub BtnAdatta_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles BtnAdatta.Click
        Me.Close()
    End Sub

    Private Sub BtnNuovo_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles BtnNuovo.Click
        ScadenzarioBindingSource.AddNew()
        ' AddNew appends the row at the end, so moving Position to Count - 1 shows the new row in
        ' the bound controls.
        ScadenzarioBindingSource.Position = ScadenzarioBindingSource.Count - 1
        SetEditMode(True)
        ' The new row is tagged with the current mode so that it passes the active
        ' clientefornitore filter and stays visible after saving.
        If Me.Text = "Scadenze clienti" Then
            Me.ClienteFornitoreTextBox.Text = "cliente"
        Else
            Me.ClienteFornitoreTextBox.Text = "fornitore"
        End If
        Me.ScadenzaDateTimePicker.Text = vbNullString
    End Sub

    Private Sub SetEditMode(ByVal Enabled As Boolean)
        ' Walks the form's tab order until GetNextControl returns Nothing. It makes every TextBox
        ' read-only outside edit mode and copies DocumentoTextBox's background onto each one, so
        ' locked boxes keep the same colour.
        Dim ctl As Control = SplitContainer1.Panel2.GetNextControl(Me, True)
        While Not ctl Is Nothing
            If TypeOf ctl Is TextBox Then
                CType(ctl, TextBox).ReadOnly = Not Enabled
                CType(ctl, TextBox).BackColor = Me.DocumentoTextBox.BackColor
            End If
            ctl = Me.GetNextControl(ctl, True)
        End While
        Me.NoteTextBox.ReadOnly = Not Enabled
        ' Browse and edit mode exclude each other: while editing, the grid, search, close box and
        ' BtnAdatta are disabled, so the user has to leave through Salva or Annulla.
        BtnNuovo.Enabled = Not Enabled
        BtnModifica.Enabled = Not Enabled
        BtnElimina.Enabled = Not Enabled
        BtnSalva.Enabled = Enabled
        BtnAnnulla.Enabled = Enabled
        BtnCerca.Enabled = Not Enabled
        ClientiDataGridView.Enabled = Not Enabled
        Me.ControlBox = Not Enabled
        BtnAdatta.Enabled = Not Enabled
        ' The selection button and the date picker exist only while editing; outside it the date
        ' is shown by ScadenzaTextBox instead.
        Button1.Visible = Enabled
        ScadenzaDateTimePicker.Visible = Enabled
        ScadenzaTextBox.Visible = Not Enabled
    End Sub

    Private Sub BtnSalva_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles BtnSalva.Click
        ' The position is saved because the Fill after the update reloads the table; it is
        ' restored afterwards so the same record stays selected.
        Dim x As Integer = ScadenzarioBindingSource.Position
        Try
            ' An empty document number stops the save before anything is committed, and the form
            ' stays in edit mode.
            If Me.NumeroTextBox.Text = "" Then
                MsgBox("Inserire un numero di documento.", MsgBoxStyle.Critical)
                Exit Sub
            End If
            Me.Validate()
            Convalida(Me, Me.ScadenzarioBindingSource)
            Me.ScadenzarioBindingSource.EndEdit()
            Me.TableAdapterManager.UpdateAll(Me.BaseDataSet)
            ' Reloading after UpdateAll makes the table match what the database now holds.
            Me.ScadenzarioTableAdapter.Fill(Me.BaseDataSet.Scadenzario)
            My.Forms.MDIParent1.TabControl1.Enabled = True
            ScadenzarioBindingSource.Position = x
            SetEditMode(False)
        Catch ex As System.Data.DBConcurrencyException
            System.Windows.Forms.MessageBox.Show _
                    ("Il record che si vuole aggiornare è stato nel frattempo modificato o eliminato da un altro utente.", _
                    "Accesso simultaneo", System.Windows.Forms.MessageBoxButtons.OK, _
                    System.Windows.Forms.MessageBoxIcon.Error)
            ' After a concurrency conflict the reload discards local edits. SetEditMode is not
            ' called, so the form remains in edit mode.
            Me.ScadenzarioTableAdapter.Fill(Me.BaseDataSet.Scadenzario)
        Catch ex As Exception
            ' An error with Err.Number 5 is reported as a duplicate code, and any other error
            ' shows its own message; in both cases the row stays unsaved and editing continues.
            If Err.Number = 5 Then
                MsgBox("Il codice inserito è già presente.", MsgBoxStyle.Critical)
            Else
                MsgBox(ex.Message, MsgBoxStyle.Critical)
            End If
        Finally

        End Try
    End Sub

    Private Sub BtnAnnulla_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles BtnAnnulla.Click
        ' Cancels by reloading the whole table instead of cancelling the edit, which also drops a
        ' row added by BtnNuovo and any other uncommitted change.
        Me.ScadenzarioTableAdapter.Fill(Me.BaseDataSet.Scadenzario)
        SetEditMode(False)
        SetbuttonState()
    End Sub

    Private Sub SetbuttonState()
        ' Salva and Annulla are always disabled here. Only Modifica and Elimina depend on whether
        ' the filtered view contains rows.
        If ScadenzarioBindingSource.Count = 0 Then
            BtnModifica.Enabled = False
            BtnAnnulla.Enabled = False
            BtnElimina.Enabled = False
            BtnSalva.Enabled = False
        Else
            BtnSalva.Enabled = False
            BtnAnnulla.Enabled = False
            BtnModifica.Enabled = True
            BtnElimina.Enabled = True
        End If
    End Sub

    ''' <summary>
    ''' Commits any pending edit each time a grid cell's content is clicked; on a concurrency
    ''' conflict the table is reloaded from the database.
    ''' </summary>
    Private Sub ClientiDataGridView_CellContentClick(ByVal sender As System.Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles ClientiDataGridView.CellContentClick
        Try
            'Esegue la sincronizzazione avanti e indietro dei dati se è stata apportata una 
            'modifica alla cella in modifica.
            Me.Validate()
            Convalida(Me, Me.ScadenzarioBindingSource)
            Me.ScadenzarioBindingSource.EndEdit()
            Me.TableAdapterManager.UpdateAll(Me.BaseDataSet)
        Catch ex As System.Data.DBConcurrencyException
            System.Windows.Forms.MessageBox.Show _
                    ("Il record che si vuole aggiornare è stato nel frattempo modificato o eliminato da un altro utente.", _
                    "Accesso simultaneo", System.Windows.Forms.MessageBoxButtons.OK, _
                    System.Windows.Forms.MessageBoxIcon.Error)
            Me.ScadenzarioTableAdapter.Fill(Me.BaseDataSet.Scadenzario)
        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.Critical)
        Finally
        End Try
    End Sub

    Private Sub BtnElimina_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles BtnElimina.Click
        ' Only the No answer aborts; Yes continues with the deletion.
        If MsgBox("Eliminare il record selezionato?", MsgBoxStyle.Question + MsgBoxStyle.YesNo, Application.ProductName) = MsgBoxResult.No Then
            Exit Sub
        End If
        Try
            ' RemoveCurrent marks the row deleted and UpdateAll sends the delete; if either fails,
            ' RejectChanges brings the row back, and after a concurrency conflict the table is
            ' also reloaded.
            ScadenzarioBindingSource.RemoveCurrent()
            TableAdapterManager.UpdateAll(Me.BaseDataSet)
        Catch ex As System.Data.DBConcurrencyException
            System.Windows.Forms.MessageBox.Show _
                    ("Il record che si vuole aggiornare è stato nel frattempo modificato o eliminato da un altro utente.", _
                    "Accesso simultaneo", System.Windows.Forms.MessageBoxButtons.OK, _
                    System.Windows.Forms.MessageBoxIcon.Error)
            Me.BaseDataSet.Scadenzario.RejectChanges()
            Me.ScadenzarioTableAdapter.Fill(Me.BaseDataSet.Scadenzario)
        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.Critical)
            Me.BaseDataSet.Scadenzario.RejectChanges()
        End Try
        ' Refreshing button state means that deleting the last visible row disables Modifica and
        ' Elimina.
        SetbuttonState()
    End Sub

    Private Sub Button1_Click(sender As Object, e As EventArgs) Handles Button1.Click
        ' Branches on the caption set at load, which must match "Seleziona cliente..." exactly;
        ' any other text opens the supplier picker.
        If sender.text = "Seleziona cliente..." Then
            Dim cli As New AClienti
            ' The lookup form is reused as a modal chooser by hiding ToolStrip1, showing
            ' ToolStrip2 and removing minimize and maximize.
            cli.ToolStrip1.Visible = False
            cli.ToolStrip2.Visible = True
            cli.ControlBox = True
            cli.MinimizeBox = False
            cli.MaximizeBox = False
            cli.ShowDialog()
            If cli.DialogResult = Windows.Forms.DialogResult.OK Then
                ' Writes only when the dialog returns OK; for example, code 15 gives "(Cod. 15) "
                ' followed by the company name.
                DestinatarioTextBox.Text = "(Cod. " & cli.CodiceTextBox.Text & ") " & cli.Ragione_socialeTextBox.Text
            End If
        Else
            Dim forn As New AFornitori
            forn.ToolStrip1.Visible = False
            forn.ToolStrip2.Visible = True
            forn.ControlBox = True
            forn.MinimizeBox = False
            forn.MaximizeBox = False
            forn.ShowDialog()
            If forn.DialogResult = Windows.Forms.DialogResult.OK Then
                DestinatarioTextBox.Text = "(Cod. " & forn.CodiceTextBox.Text & ") " & forn.Ragione_socialeTextBox.Text
            End If
        End If
    End Sub

    Private Sub BtnModifica_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles BtnModifica.Click
        SetEditMode(True)
        TabPage1.Focus()
        DocumentoTextBox.Focus()
    End Sub

    Private Sub BtnCerca_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles BtnCerca.Click
        ' BtnCerca acts as a toggle. When Checked, a search filter is active, so this click drops
        ' it, reloads the data and reapplies only the mode filter.
        If BtnCerca.Checked Then
            ScadenzarioBindingSource.Filter = Nothing
            ScadenzarioTableAdapter.Fill(BaseDataSet.Scadenzario)
            If Me.Text = "Scadenze clienti" Then
                ScadenzarioBindingSource.Filter = "clientefornitore='cliente'"
            Else
                ScadenzarioBindingSource.Filter = "clientefornitore='fornitore'"
            End If
            SetbuttonState()
            BtnCerca.Checked = False
        Else
            Dim Cerca As New FiltroScadenzario
            If Me.Text = "Scadenze clienti" Then
                Cerca.LblDestinatario.Text = "Cliente"
            Else
                Cerca.LblDestinatario.Text = "Fornitore"
            End If

            Cerca.Owner = Me
            If Cerca.ShowDialog = Windows.Forms.DialogResult.OK Then
                ' Campofiltro always begins with the mode condition, so each later <> Nothing test
                ' is true and every extra term is joined with " and ".
                Dim Campofiltro As String = Nothing
                If Me.Text = "Scadenze clienti" Then
                    Campofiltro = "clientefornitore='cliente'"
                Else
                    Campofiltro = "clientefornitore='fornitore'"
                End If

                If Cerca.Documento.Text <> "" Then
                    ' User text goes through EscapeLike before being placed in quotes. Documento
                    ' has no added wildcard, Numero gets a trailing % for a prefix match, and
                    ' Destinatario is wrapped in % to match anywhere.
                    Campofiltro = Campofiltro & " and documento like '" & EscapeLike(Cerca.Documento.Text) & "'"
                End If

                If Cerca.Numero.Text <> "" Then
                    If Campofiltro <> Nothing Then Campofiltro = Campofiltro + " and "
                    Campofiltro = Campofiltro + "[numero] like '" & EscapeLike(Cerca.Numero.Text) & "%'"
                End If

                If Cerca.Destinatario.Text <> "" Then
                    If Campofiltro <> Nothing Then Campofiltro += " and "

                    ' For plain input in customer mode, Numero "12" and Destinatario "Bi" give
                    ' clientefornitore='cliente' and [numero] like '12%' and [destinatario] like
                    ' '%Bi%'.
                    Campofiltro += "[destinatario] like '%" & EscapeLike(Cerca.Destinatario.Text) & "%'"
                End If

                If Cerca.RadioButton2.Checked Then
                    If Campofiltro <> Nothing Then Campofiltro += " and "
                    ' The date filter applies only when RadioButton2 is checked. DataColumn
                    ' expressions read dates between # marks in month/day/year order, so the date
                    ' is formatted as MM/dd/yyyy regardless of culture.
                    Campofiltro += "[scadenza] = #" & Format(Cerca.DateTimePicker1.Value, "MM/dd/yyyy") & "#"
                End If
                ScadenzarioBindingSource.Filter = Campofiltro
                SetbuttonState()
                BtnCerca.Enabled = True
                ' Setting Checked makes the next click take the clearing branch above.
                BtnCerca.Checked = True
            End If
        End If
    End Sub

End Class
