' Edits the item catalogue in a Jet database: a grid bound to AArticoliBindingSource lists the
' items, and a detail panel shows the current one with its supplier list (ListView2), image paths
' (ListView3) and computed price lists (ListView1). SetEditMode switches the panel between
' browsing and editing, and the New and Edit buttons open editing. BtnSalva commits the main row
' through TableAdapterManager and then rewrites the child tables with plain OleDb commands.
' Whenever the panel is read-only, CodiceTextBox_TextChanged reloads the child lists for the
' current code, so save, cancel and delete call SetEditMode(False) first and then invoke that
' handler by hand. The print menus copy data into a separate report database and then start
' external programs.
Imports System.Data.OleDb

Public Class AArticoli
    ''' <summary>
    ''' True only between BtnNuovo_Click and the end of a save or cancel. BtnSalva reads it to skip
    ''' the stock-movement rename prompts and to offer the warehouse form for a new item.
    ''' </summary>
    Dim NuovoArticolo As Boolean = False
    ''' <summary>
    ''' Code of the row that was current at the last PositionChanged. A header click reads it to
    ''' return to the same item after the grid re-sorts.
    ''' </summary>
    Dim CodiceCorrente As String
    ''' <summary>
    ''' Code and description as they were when Edit was pressed. BtnSalva compares them with the
    ''' edited values to decide whether to update the magazzino rows, which it finds by the old
    ''' code.
    ''' </summary>
    Dim CodiceOLD, DescrizioneOLD As String

    Private Sub AArticoli_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        GroupBox1.Visible = False
        GroupBox2.Visible = False

        ' The database path comes from Common, so the adapter and every OleDbCommand that borrows
        ' its Connection below all hit the same file.
        AArticoliTableAdapter.Connection.ConnectionString = "Provider=Microsoft.Jet.OLEDB.4.0;Data Source='" & Common.PathArchivio & Common.DBName & "'"
        Me.AArticoliTableAdapter.Fill(Me.BaseDataSet.AArticoli)
        SetEditMode(False)
        SetbuttonState()
        ' Button states depend on whether the current filter leaves any rows. Choosing an item
        ' makes no sense on an empty list.
        If Me.AArticoliBindingSource.Count = 0 Then
            BtnSeleziona.Enabled = False
        Else
            BtnSeleziona.Enabled = True
        End If

        ' Any column that sizes itself to the displayed cells is switched to None, so its width
        ' stays fixed at what it has now and is not recomputed while scrolling.
        For Ind As Integer = 0 To AArticoliDataGridView.ColumnCount - 1
            If AArticoliDataGridView.Columns(Ind).AutoSizeMode = DataGridViewAutoSizeColumnMode.DisplayedCells Then AArticoliDataGridView.Columns(Ind).AutoSizeMode = DataGridViewAutoSizeColumnMode.None
        Next

    End Sub


    Private Sub BtnNuovo_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnNuovo.Click
        SetEditMode(True)
        Dim Zeri As String
        Dim Ind As Integer
        ' The view is built on Clienti but is repointed to the aarticoli table on the next line,
        ' and only that table is filtered and sorted.
        Dim dv As New DataView(Me.BaseDataSet.Clienti)
        dv.Table = Me.BaseDataSet.Tables("aarticoli")
        dv.RowFilter = "codice like 'ar%'"
        dv.Sort = "codice"
        Zeri = Nothing
        ' Walks the AR codes from the highest sorted one downward. It looks only at 7-character
        ' codes and proposes the next number after the first one whose part from character 3 on
        ' parses. For example, "AR00041" gives 41 + 1 = 42, and "42" has 2 digits, so Zeri is
        ' three zeros and the new code is "AR00042".
        For Ind = 1 To dv.Count
            If Len(Trim(dv(dv.Count - Ind)("codice"))) = 7 Then
                Try
                    ' A non-numeric suffix makes CDbl throw. A suffix of 99999 gives 100000, whose
                    ' six digits make the zero count negative, so the constructor throws. In both
                    ' cases the Catch moves on to the next lower code.
                    Zeri = New String("0"c, (5) - Len(CStr(CDbl(Mid(dv(dv.Count - Ind)("codice"), 3)) + 1)))
                Catch
                    Continue For
                End Try
                Exit For
            End If
        Next
        GroupBox1.Visible = False
        GroupBox2.Visible = False
        Me.AArticoliBindingSource.AddNew()
        ' The new row is appended at the end, so moving to Count - 1 makes the detail fields edit
        ' it.
        Me.AArticoliBindingSource.Position = Me.AArticoliBindingSource.Count - 1
        If Zeri IsNot Nothing Then
            ' Ind still points at the row where the loop exited, so this rebuilds the same next
            ' number that produced Zeri.
            Me.CodiceTextBox.Text = "AR" & Zeri & (CDbl(Mid((dv(dv.Count - Ind)("codice")), 3))) + 1
        Else
            ' Used when no 7-character AR code with a numeric suffix exists, including on an empty
            ' table.
            Me.CodiceTextBox.Text = "AR00000"
        End If
        Me.TabPage1.Focus()
        Me.CodiceTextBox.Focus()
        dv.Dispose()
        ' Runs after the code is set so the combo boxes get fresh lists. LoadFields also
        ' preselects the first VAT entry, which becomes the new item's default rate.
        LoadFields()
        ValoreTextBox.Text = Format(0, "#,0.00")
        ListView2.Items.Clear()
        ListView3.Items.Clear()
        PictureBox1.Image = Nothing
        NuovoArticolo = True
        TabControl1.SelectTab(0)
        Giacenza_minimaTextBox.Text = "0"
    End Sub
    ''' <summary>
    ''' Refills the edit-mode combo boxes with the distinct non-empty values already stored in
    ''' datiarticoli, and the VAT combo with every tabellaiva row. It opens and closes the adapter's
    ''' shared connection, so the connection must be closed when it is called.
    ''' </summary>
    Private Sub LoadFields()
        Dim Cmd As New OleDbCommand
        Dim Rs As OleDbDataReader
        Cmd.Connection = Me.AArticoliTableAdapter.Connection
        Cmd.Connection.Open()

        ' GROUP BY on the single column returns each stored value once, which makes the list
        ' distinct.
        Cmd.CommandText = "select tipologia from datiarticoli where tipologia <>'' group by tipologia"
        Rs = Cmd.ExecuteReader
        TxtTipologia.Items.Clear()
        Do While Rs.Read = True
            TxtTipologia.Items.Add(Rs(0))
        Loop
        Cmd.CommandText = "select marca from datiarticoli where marca <>'' group by marca"
        ' Each reader is closed before the next ExecuteReader, because the connection serves one
        ' open reader at a time.
        Rs.Close()
        Rs = Cmd.ExecuteReader
        TxtMarca.Items.Clear()
        Do While Rs.Read = True
            TxtMarca.Items.Add(Rs(0))
        Loop

        Cmd.CommandText = "select um from datiarticoli where um <>'' group by um"
        Rs.Close()
        Rs = Cmd.ExecuteReader
        TxtUM.Items.Clear()
        Do While Rs.Read = True
            TxtUM.Items.Add(Rs(0))
        Loop

        Cmd.CommandText = "select reparto from datiarticoli where reparto <>'' group by reparto"
        Rs.Close()
        Rs = Cmd.ExecuteReader
        TxtReparto.Items.Clear()
        Do While Rs.Read = True
            TxtReparto.Items.Add(Rs(0))
        Loop

        Cmd.CommandText = "select codice,aliquota,descrizione from tabellaiva group by codice,aliquota,descrizione"
        Rs.Close()
        Rs = Cmd.ExecuteReader
        Aliquota_IVAComboBox.Items.Clear()
        Do While Rs.Read = True
            ' Entries read "(Cod. " followed by the code, so the code starts at character 7.
            ' CalcListini relies on this layout when it extracts the code with Mid(…, 7, 2).
            Aliquota_IVAComboBox.Items.Add("(Cod. " & Rs("codice") & ") " & Rs("descrizione"))
        Loop

        If Aliquota_IVAComboBox.Items.Count <> 0 Then Aliquota_IVAComboBox.SelectedIndex = 0

        Cmd.Connection.Close()
        Cmd.Dispose()
    End Sub
    ''' <summary>
    ''' Sets the browse-mode buttons: with no rows, every record action is off. In both branches
    ''' Save and Cancel are off, because this runs only outside editing.
    ''' </summary>
    Private Sub SetbuttonState()
        If AArticoliBindingSource.Count = 0 Then
            BtnModifica.Enabled = False
            BtnCerca.Enabled = False
            BtnAnnulla.Enabled = False
            BtnElimina.Enabled = False
            BtnSeleziona.Enabled = False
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
            BtnSeleziona.Enabled = True
            BtnCerca.Enabled = True
            BtnStampa.Enabled = True
            BtnPersonalizza.Enabled = True
        End If
    End Sub
    ''' <summary>
    ''' Enabled = True puts the detail panel in edit mode: text boxes become writable, the read-only
    ''' text boxes are swapped for their combo boxes, and navigation and record buttons are locked.
    ''' False reverses this. Buttons for supplier rows and images also depend on whether a row is
    ''' selected in ListView2 and ListView3.
    ''' </summary>
    Private Sub SetEditMode(ByVal Enabled As Boolean)

        ' Walks the form's tab order from the first control found through Panel2 until
        ' GetNextControl returns Nothing, touching only TextBox controls.
        Dim current As System.Windows.Forms.Control = SplitContainer1.Panel2.GetNextControl(Me, True)
        Do While Not current Is Nothing
            If TypeOf current Is TextBox Then
                DirectCast(current, TextBox).ReadOnly = (Not Enabled)
                ' Copies CodiceTextBox's background so read-only boxes keep the same colour
                ' instead of turning grey.
                DirectCast(current, TextBox).BackColor = CodiceTextBox.BackColor
            End If
            current = Me.GetNextControl(current, True)
        Loop
        NoteTextBox.ReadOnly = (Not Enabled)
        NoteTextBox.BackColor = CodiceTextBox.BackColor
        ' The MDI parent's tabs are locked while editing only when ToolStrip1 is visible, and they
        ' are unlocked again after a save or cancel.
        If ToolStrip1.Visible Then MDIParent1.TabControl1.Enabled = Not Enabled
        BtnNuovo.Enabled = Not Enabled
        BtnModifica.Enabled = Not Enabled
        BtnElimina.Enabled = Not Enabled
        BtnCerca.Enabled = Not Enabled
        BtnStampa.Enabled = Not Enabled
        BtnPersonalizza.Enabled = Not Enabled
        BtnSalva.Enabled = Enabled
        BtnAnnulla.Enabled = Enabled

        ' Disabling the grid keeps the position fixed, so the row being edited cannot change under
        ' the open edit.
        AArticoliDataGridView.Enabled = Not Enabled

        TipologiaTextBox.Visible = Not Enabled
        TxtTipologia.Visible = Enabled
        MarcaTextBox.Visible = Not Enabled
        TxtMarca.Visible = Enabled
        Unita_di_misuraTextBox.Visible = Not Enabled
        TxtUM.Visible = Enabled
        TxtReparto.Visible = Enabled
        RepartoTextBox.Visible = Not Enabled
        Aliquota_IVATextBox.Visible = Not Enabled
        Aliquota_IVAComboBox.Visible = Enabled
        Button1.Visible = Enabled
        Button2.Visible = Enabled
        Button3.Enabled = Enabled
        ' Edit and remove for suppliers start enabled only when a supplier is already selected.
        ' ListView2_ItemSelectionChanged keeps them in step afterwards.
        If Enabled And ListView2.SelectedItems.Count > 0 Then
            Button4.Enabled = True
            Button5.Enabled = True
        Else
            Button4.Enabled = False
            Button5.Enabled = False
        End If
        Button8.Enabled = Enabled
        If Enabled And ListView3.SelectedItems.Count > 0 Then
            Button7.Enabled = True
        Else
            Button7.Enabled = False
        End If
    End Sub
    ''' <summary>
    ''' Saves the item in a fixed order. It commits the main row first, then replaces the image and
    ''' supplier rows with the current list contents, adds the lookup values, and, when editing,
    ''' offers to carry renamed description or code into the stock movements. Any failure leaves the
    ''' form in edit mode.
    ''' </summary>
    Private Sub BtnSalva_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnSalva.Click
        If CodiceTextBox.Text = Nothing Then
            MsgBox("Inserire un codice.", MsgBoxStyle.Critical, System.Windows.Forms.Application.ProductName)
            Exit Sub
        End If
        Try
            ' Keeps the code as typed, because the refill further down rebinds the text box before
            ' the code is used to find the saved row again.
            Dim CodArt As String = CodiceTextBox.Text
            Aliquota_IVAComboBox.Visible = False
            Me.Validate()
            Convalida(Me, Me.AArticoliBindingSource)
            Me.AArticoliBindingSource.EndEdit()
            ' The main row is written before the child tables so that a failing update, such as a
            ' duplicate code, stops the save before any child rows are deleted.
            Me.TableAdapterManager.UpdateAll(Me.BaseDataSet)
            Dim Cmd As New OleDbCommand
            Cmd.Connection = Me.AArticoliTableAdapter.Connection
            Cmd.Connection.Open()
            ' Image rows are replaced, not merged: every row for the code is deleted, and the
            ' contents of ListView3 are inserted again.
            Cmd.CommandText = "delete * from [articoli-immagini] where [codice articolo]='" & CodiceTextBox.Text.Replace("'", "''") & "'"
            Cmd.ExecuteNonQuery()
            For Ind As Integer = 0 To ListView3.Items.Count - 1
                Cmd.CommandText = "insert into [articoli-immagini] ([codice articolo],percorso) VALUES ('" & Common.ToSql(CodiceTextBox.Text) & "','" & ListView3.Items.Item(Ind).Text.Replace("'", "''") & "')"
                Cmd.ExecuteNonQuery()
            Next
            Cmd.CommandText = "delete * from [articoli-fornitori] where [codice articolo]='" & CodArt.Replace("'", "''") & "'"
            Cmd.ExecuteNonQuery()
            For Ind As Integer = 0 To ListView2.Items.Count - 1
                ' Columns 0, 1 and 2 of each ListView2 row are stored as supplier code,
                ' description and price, in the order Button3_Click builds them.
                Cmd.CommandText = "insert into [articoli-fornitori] (codice, descrizione, prezzo,[codice articolo]) VALUES ('" & ListView2.Items.Item(Ind).Text.Replace("'", "''") & "','" & ListView2.Items.Item(Ind).SubItems(1).Text.Replace("'", "''") & "','" & ListView2.Items.Item(Ind).SubItems(2).Text.Replace("'", "''") & "','" & CodArt.Replace("'", "''") & "')"
                Cmd.ExecuteNonQuery()
            Next
            ' Each lookup value is inserted in its own Try, so an insert that fails is ignored and
            ' does not stop the save or the lookups after it.
            Try
                Cmd.CommandText = "insert into datiarticoli (tipologia) values ('" & TipologiaTextBox.Text.Replace("'", "''") & "')"
                Cmd.ExecuteNonQuery()
            Catch
            End Try
            Try
                Cmd.CommandText = "insert into datiarticoli (marca) values ('" & MarcaTextBox.Text.Replace("'", "''") & "')"
                Cmd.ExecuteNonQuery()
            Catch
            End Try
            Try
                Cmd.CommandText = "insert into datiarticoli (um) values ('" & Unita_di_misuraTextBox.Text.Replace("'", "''") & "')"
                Cmd.ExecuteNonQuery()
            Catch
            End Try
            Try
                Cmd.CommandText = "insert into datiarticoli (reparto) values ('" & RepartoTextBox.Text.Replace("'", "''") & "')"
                Cmd.ExecuteNonQuery()
            Catch
            End Try
            ' Both updates find the movements by CodiceOLD, so the description update still
            ' matches rows when the code is changed in the same edit.
            If Not NuovoArticolo Then
                If DescrizioneOLD <> DescrizioneTextBox.Text Then
                    If MsgBox("Modificare la descrizione all'interno dei movimenti di magazzino?", MsgBoxStyle.Question + MsgBoxStyle.YesNo, System.Windows.Forms.Application.ProductName) = MsgBoxResult.Yes Then Cmd.CommandText = "update magazzino set articolo='" & DescrizioneTextBox.Text.Replace("'", "''") & "' where [codice articolo]='" & Replace(CodiceOLD, "'", "''") & "'" : Cmd.ExecuteNonQuery()
                End If
                If CodiceOLD <> CodiceTextBox.Text Then
                    If MsgBox("Modificare il codice dell'articolo all'interno dei movimenti di magazzino?", MsgBoxStyle.Question + MsgBoxStyle.YesNo, System.Windows.Forms.Application.ProductName) = MsgBoxResult.Yes Then Cmd.CommandText = "update magazzino set [codice articolo]='" & CodiceTextBox.Text.Replace("'", "''") & "' where [codice articolo]='" & Replace(CodiceOLD, "'", "''") & "'" : Cmd.ExecuteNonQuery()
                End If
            End If
            Cmd.Connection.Close()
            Cmd.Dispose()
            ' The refill discards the cached rows and rebinds the grid. Find on the code kept in
            ' CodArt then makes the saved item current again.
            Me.AArticoliTableAdapter.Fill(Me.BaseDataSet.AArticoli)
            MDIParent1.TabControl1.Enabled = True
            Me.AArticoliBindingSource.Position = Me.AArticoliBindingSource.Find("Codice", CodArt)
            SetEditMode(False)
            ' Called only after SetEditMode(False), because the handler acts only when the code
            ' box is read-only. It rebuilds the supplier, image and price lists from the database.
            CodiceTextBox_TextChanged(CodiceTextBox, e)
        Catch ex As System.Data.DBConcurrencyException
            ' The DataSet is reloaded from the database, but the form stays in edit mode on the
            ' reloaded data.
            MessageBox.Show("Il record che si vuole aggiornare è stato nel frattempo modificato o eliminato da un altro utente.", "Accesso simultaneo", MessageBoxButtons.OK, MessageBoxIcon.Error)
            Me.AArticoliTableAdapter.Fill(Me.BaseDataSet.AArticoli)
            Exit Sub
        Catch ex As Exception
            ' Error number 5 is reported as a duplicate item code when another item has it.
            If Err.Number = 5 AndAlso GiaPresente(BaseDataSet.AArticoli, "codice", CodiceTextBox.Text) Then
                MsgBox("Il codice inserito '" & CodiceTextBox.Text & "' è già presente.", MsgBoxStyle.Critical)
            Else
                MsgBox(ex.Message, MsgBoxStyle.Critical, System.Windows.Forms.Application.ProductName)
            End If
            Exit Sub
        Finally
        End Try
        ' Runs only after a successful save, because every Catch exits first. The warehouse form
        ' is opened non-modally so it can start inserting a new movement at once.
        If NuovoArticolo Then
            If MsgBox("Inserire l'articolo in magazzino?", MsgBoxStyle.Question + MsgBoxStyle.YesNo, System.Windows.Forms.Application.ProductName) = MsgBoxResult.Yes Then
                Dim fMagazzino As New Magazzino
                fMagazzino.Owner = Me
                fMagazzino.BtnAdatta.Visible = True
                fMagazzino.Show()
                fMagazzino.InserisciNuovo()
            End If
        End If
        NuovoArticolo = False
    End Sub
    ''' <summary>
    ''' Cancels by reloading the table from the database, which drops the new or edited row that was
    ''' never saved, and then refreshes the detail lists for whichever row becomes current.
    ''' </summary>
    Private Sub BtnAnnulla_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnAnnulla.Click
        SetEditMode(False)
        SetbuttonState()
        MDIParent1.TabControl1.Enabled = True
        Me.AArticoliTableAdapter.Fill(Me.BaseDataSet.AArticoli)
        CodiceTextBox_TextChanged(CodiceTextBox, e)
        NuovoArticolo = False
    End Sub
    ''' <summary>
    ''' Acts as a toggle. When the button is checked, a filter is active and a click clears it and
    ''' reloads. Otherwise a click opens Filtro_articoli and applies its fields as a filter.
    ''' </summary>
    Private Sub BtnCerca_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnCerca.Click
        If BtnCerca.Checked Then
            Me.AArticoliBindingSource.Filter = Nothing
            Me.AArticoliTableAdapter.Fill(Me.BaseDataSet.AArticoli)
            SetbuttonState()
            BtnCerca.Checked = False
        Else
            Dim fFiltro As New Filtro_articoli
            fFiltro.Owner = Me
            If fFiltro.ShowDialog = Windows.Forms.DialogResult.OK Then
                Dim filtro As String = Nothing
                ' Each non-empty field adds a "starts with" LIKE clause, joined with AND. For
                ' example, code "AR1" and brand "X" give "codice like 'AR1%' and marca like 'X%'".
                If fFiltro.TxtCodice.Text <> "" Then filtro = "codice like '" & EscapeLike(fFiltro.TxtCodice.Text) & "%'"
                If fFiltro.TxtCodiceABarre.Text <> "" Then
                    ' In VB, comparing a String with Nothing treats Nothing as "", so this is true
                    ' once any clause has been added.
                    If filtro <> Nothing Then filtro = filtro & " and "
                    filtro = filtro & "[codice a barre] like '" & EscapeLike(fFiltro.TxtCodiceABarre.Text) & "%'"
                End If
                If fFiltro.TxtDescrizione.Text <> "" Then
                    If filtro <> Nothing Then filtro = filtro & " and "
                    filtro = filtro & "[descrizione] like '" & EscapeLike(fFiltro.TxtDescrizione.Text) & "%'"
                End If
                If fFiltro.TxtTipologia.Text <> "" Then
                    If filtro <> Nothing Then filtro = filtro & " and "
                    filtro = filtro & "[tipologia] like '" & EscapeLike(fFiltro.TxtTipologia.Text) & "%'"
                End If
                If fFiltro.TxtMarca.Text <> "" Then
                    If filtro <> Nothing Then filtro = filtro & " and "
                    filtro = filtro & "marca like '" & EscapeLike(fFiltro.TxtMarca.Text) & "%'"
                End If
                If fFiltro.TxtFornitorePrincipale.Text <> "" Then
                    If filtro <> Nothing Then filtro = filtro & " and "
                    filtro = filtro & "[fornitore] like '" & EscapeLike(fFiltro.TxtFornitorePrincipale.Text) & "%'"
                End If
                If fFiltro.TxtMagazzinoPrincipale.Text <> "" Then
                    If filtro <> Nothing Then filtro = filtro & " and "
                    filtro = filtro & "[magazzino] like '" & EscapeLike(fFiltro.TxtMagazzinoPrincipale.Text) & "%'"
                End If
                ' If every field is empty, the filter is Nothing and all rows show, but the button
                ' is still checked, so the next click only clears.
                Me.AArticoliBindingSource.Filter = filtro
                SetbuttonState()
                BtnCerca.Enabled = True
                BtnCerca.Checked = True
            End If
        End If
        If Me.AArticoliBindingSource.Count = 0 Then
            BtnSeleziona.Enabled = False
        Else
            BtnSeleziona.Enabled = True
        End If
    End Sub
    ''' <summary>
    ''' Public so that other forms can open the filter from their own button. The sender must expose
    ''' a Checked property, which is set late-bound to mirror BtnCerca.
    ''' </summary>
    Public Sub BtnFiltro_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles BtnFiltro.Click
        BtnCerca_Click(sender, e)
        sender.checked = BtnCerca.Checked
    End Sub
    Private Sub BtnSeleziona_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnSeleziona.Click
        ' When the form is shown with ShowDialog as a picker, OK tells the caller that the current
        ' row is the chosen item.
        Me.DialogResult = System.Windows.Forms.DialogResult.OK
        Me.Close()
    End Sub
    Private Sub BtnChiudi_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnChiudi.Click
        Me.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.Close()
    End Sub
    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        Dim bis As New AFornitori
        bis.ToolStrip1.Visible = False
        bis.ToolStrip2.Visible = True
        bis.BtnFiltro_Click(sender, e)
        bis.ShowDialog()
        If bis.DialogResult = Windows.Forms.DialogResult.OK Then

        End If
    End Sub
    Private Sub BtnModifica_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnModifica.Click
        ' Captures the values before editing, so BtnSalva can tell whether the description or the
        ' code has changed.
        Me.CodiceOLD = CodiceTextBox.Text
        DescrizioneOLD = DescrizioneTextBox.Text
        SetEditMode(True)
        Me.TabPage1.Focus()
        Me.CodiceTextBox.Focus()
        LoadFields()
        GroupBox1.Visible = False
        GroupBox2.Visible = False
        ' Shows the stored VAT text in the combo, so saving without touching it keeps the same
        ' rate.
        Aliquota_IVAComboBox.Text = Aliquota_IVATextBox.Text
    End Sub
    ''' <summary>
    ''' Supplier links are deleted with a direct command before the item row is removed. On a failed
    ''' update the table is reloaded, so the grid matches the database again.
    ''' </summary>
    Private Sub BtnElimina_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnElimina.Click
        If MsgBox("Eliminare il record selezionato?", MsgBoxStyle.Question + MsgBoxStyle.YesNo, System.Windows.Forms.Application.ProductName) = MsgBoxResult.No Then Exit Sub
        Dim Cmd As New OleDbCommand
        Cmd.Connection = Me.AArticoliTableAdapter.Connection
        Cmd.Connection.Open()
        Cmd.CommandText = "delete * from [articoli-fornitori] where [codice articolo]='" & CodiceTextBox.Text.Replace("'", "''") & "'"
        Cmd.ExecuteNonQuery()
        Cmd.Connection.Close()
        Try
            Me.AArticoliBindingSource.RemoveCurrent()
            Me.TableAdapterManager.UpdateAll(Me.BaseDataSet)
        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.Critical)
            Me.AArticoliTableAdapter.Fill(Me.BaseDataSet.AArticoli)
        End Try
        SetbuttonState()
        CodiceTextBox_TextChanged(CodiceTextBox, e)
    End Sub
    ''' <summary>
    ''' Fills ListView1 with one row per listino for the current item: its name, a price without VAT
    ''' and a price with VAT. The caller must clear ListView1 first. Example: valore 100, ricarico
    ''' 20 and sconto 10 give 100 × 120/100 × 90/100 = 108.00, and with a 22 rate 108 × 122/100 =
    ''' 131.76.
    ''' </summary>
    Private Sub CalcListini()
        Dim Cmd As New OleDbCommand
        Dim Conn As New OleDbConnection
        Dim dvView As DataRowView = AArticoliBindingSource.Current
        Dim dbReader As OleDbDataReader
        Dim Aliquota As Integer

        Conn.ConnectionString = AArticoliTableAdapter.Connection.ConnectionString
        Cmd.Connection = Conn
        Cmd.Connection.Open()

        ' The VAT code is taken from characters 7-8 of the stored value, the "(Cod. xx) …" layout
        ' built in LoadFields. If no tabellaiva row matches, or the value is null, the rate is 0
        ' and both price columns are equal.
        If IsDBNull(dvView("aliquota iva")) = False Then
            Cmd.CommandText = "select aliquota from tabellaiva where codice='" & Mid(dvView("aliquota iva"), 7, 2).Replace("'", "''") & "'"
            dbReader = Cmd.ExecuteReader()
            If dbReader.Read <> True Then
                Aliquota = 0
            Else
                ' Assigned to an Integer, so a fractional rate is rounded to a whole percent.
                Aliquota = dbReader!aliquota
            End If
            dbReader.Close()
        Else
            Aliquota = 0
        End If

        Cmd.CommandText = "select * from listini"
        dbReader = Cmd.ExecuteReader()
        Do While dbReader.Read = True
            ListView1.Items.Add(dbReader("nome"))
            ListView1.Items(ListView1.Items.Count - 1).SubItems.Add(Format(dvView("valore") * (CDbl(dbReader("ricarico")) + 100) / 100 * ((100 - CDbl(dbReader("sconto"))) / 100), "#,0.00"))
            ' The VAT price is computed from the formatted text of the previous column, so it uses
            ' the price already rounded to two decimals.
            ListView1.Items(ListView1.Items.Count - 1).SubItems.Add(Format(CDbl(ListView1.Items(ListView1.Items.Count - 1).SubItems(1).Text) * (Aliquota + 100) / 100, "#,0.00"))
        Loop
        Cmd.Connection.Close()
        Cmd.Dispose()
        Conn.Dispose()

        ' The placeholder row has no price sub-items. SchedaToolStripMenuItem1_Click checks the
        ' sub-item count to skip it.
        If ListView1.Items.Count = 0 Then ListView1.Items.Add("Nessun listino presente")
    End Sub
    Private Sub CodiceTextBox_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CodiceTextBox.TextChanged
        ' The handler works only in browse mode, when the code box is read-only. Typing a code
        ' while editing therefore does not reload the lists, and the manual calls after save,
        ' cancel or delete work because edit mode is already off.
        If sender.readonly = True Then
            If Me.AArticoliBindingSource.Count = 0 Then
                GroupBox1.Visible = False
                GroupBox2.Visible = False
                Exit Sub
            End If
            ListView1.Items.Clear()
            Dim Cmd As New OleDbCommand
            Dim Conn As New OleDbConnection
            ' A connection of its own, with the same connection string, so this does not depend on
            ' whether the adapter's shared connection is open.
            Conn.ConnectionString = Me.AArticoliTableAdapter.Connection.ConnectionString
            Cmd.Connection = Conn
            Cmd.Connection.Open()
            Cmd.CommandText = "select * from [articoli-fornitori] where [codice articolo]='" & CodiceTextBox.Text.Replace("'", "''") & "'"
            Dim dbReader As OleDbDataReader = Cmd.ExecuteReader
            ListView2.Items.Clear()
            ListView3.Items.Clear()
            PictureBox1.Image = Nothing
            Do While dbReader.Read = True
                ListView2.Items.Add(dbReader("codice"))
                ListView2.Items(ListView2.Items.Count - 1).SubItems.Add(dbReader("descrizione"))
                ListView2.Items(ListView2.Items.Count - 1).SubItems.Add(dbReader("prezzo"))
            Loop
            dbReader.Close()
            Cmd.CommandText = "select * from [articoli-immagini] where [codice articolo]='" & CodiceTextBox.Text.Replace("'", "''") & "'"
            dbReader = Cmd.ExecuteReader
            ListView3.Items.Clear()
            Do While dbReader.Read = True
                ListView3.Items.Add(dbReader("percorso"))
            Loop
            dbReader.Close()
            Conn.Close()
            Cmd.Dispose()
            Conn.Dispose()
            LblPromo1.Text = ""
            GroupBox2.Visible = False
            GroupBox1.Visible = True
            CalcListini()
            ' Selecting the first image raises ListView3_SelectedIndexChanged, which loads it into
            ' PictureBox1.
            If ListView3.Items.Count <> 0 Then ListView3.Items.Item(0).Selected = True
        End If

    End Sub
    ''' <summary>
    ''' Rejects a key when the current text with the character appended at the end would no longer
    ''' be numeric. Backspace always passes. The test ignores the caret position, so a key typed in
    ''' the middle is judged as if appended.
    ''' </summary>
    Private Sub ValoreTextBox_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles ValoreTextBox.KeyPress
        If e.KeyChar = ControlChars.Back Then
            Exit Sub
        End If
        If Not IsNumeric(sender.text & e.KeyChar) Then
            e.KeyChar = ControlChars.NullChar
        End If
    End Sub
    Private Sub ValoreTextBox_Validating(ByVal sender As Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles ValoreTextBox.Validating
        ' Non-numeric text becomes 0, then the value is shown with group separators and exactly
        ' two decimals. For example, 1234.5 is shown as 1,234.50 under the current culture's
        ' separators.
        If Not IsNumeric(sender.text) Then sender.text = "0"
        sender.text = Format(CDbl(sender.text), "#,0.00")
    End Sub
    Private Sub Giacenza_minimaTextBox_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs)
        If e.KeyChar = ControlChars.Back Then
            Exit Sub
        End If
        If Not IsNumeric(sender.text & e.KeyChar) Then
            e.KeyChar = ControlChars.NullChar
        End If
    End Sub
    Private Sub Giacenza_minimaTextBox_Validating(ByVal sender As Object, ByVal e As System.ComponentModel.CancelEventArgs)
        If Not IsNumeric(sender.text) Then sender.text = "0"
        sender.text = Format(CDbl(sender.text), "#,0.###")
    End Sub
    Private Sub Giacenza_massimaTextBox_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs)
        If e.KeyChar = ControlChars.Back Then
            Exit Sub
        End If
        If Not IsNumeric(sender.text & e.KeyChar) Then
            e.KeyChar = ControlChars.NullChar
        End If
    End Sub
    Private Sub Giacenza_massimaTextBox_Validating(ByVal sender As Object, ByVal e As System.ComponentModel.CancelEventArgs)
        If Not IsNumeric(sender.text) Then sender.text = "0"
        sender.text = Format(CDbl(sender.text), "#,0.###")
    End Sub
    Private Sub Giacenza_magazzinoTextBox_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs)
        If e.KeyChar = ControlChars.Back Then
            Exit Sub
        End If
        If Not IsNumeric(sender.text & e.KeyChar) Then
            e.KeyChar = ControlChars.NullChar
        End If
    End Sub
    Private Sub Giacenza_magazzinoTextBox_Validating(ByVal sender As Object, ByVal e As System.ComponentModel.CancelEventArgs)
        If Not IsNumeric(sender.text) Then sender.text = "0"
        sender.text = Format(CDbl(sender.text), "#,0.###")
    End Sub
    Private Sub BtnAdatta_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        Me.Top = 0
        Me.Left = (Me.ParentForm.ClientSize.Width - Me.Width) / 2
        Me.Height = Me.ParentForm.ClientSize.Height - MDIParent1.MenuStrip.Height - MDIParent1.Panel1.Height - 4
    End Sub
    ''' <summary>
    ''' ArticoliFornitori's own Button3_Click runs first, and an empty TxtCodice afterwards means no
    ''' supplier was chosen, so nothing opens. A supplier code already in ListView2 is refused.
    ''' </summary>
    Private Sub Button3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button3.Click
        Dim bis As New ArticoliFornitori
        bis.Button3_Click(sender, e)
        If bis.TxtCodice.Text = Nothing Then Exit Sub
        If bis.ShowDialog = System.Windows.Forms.DialogResult.OK Then
            For Ind As Integer = 0 To ListView2.Items.Count - 1
                If ListView2.Items(Ind).Text = bis.TxtCodice.Text Then
                    MsgBox("Fornitore già inserito.", MsgBoxStyle.Critical)
                    Exit Sub
                End If
            Next
            ListView2.Items.Add(bis.TxtCodice.Text)
            ListView2.Items(ListView2.Items.Count - 1).SubItems.Add(bis.TxtDescrizione.Text)
            ' Column order is code, description, price. BtnSalva, Button2_Click and the report
            ' read the columns by these indices.
            ListView2.Items(ListView2.Items.Count - 1).SubItems.Add(bis.TxtPrezzo.Text)
        End If
    End Sub
    Private Sub ListView2_ItemSelectionChanged(ByVal sender As Object, ByVal e As System.Windows.Forms.ListViewItemSelectionChangedEventArgs) Handles ListView2.ItemSelectionChanged
        ' BtnSalva being enabled means edit mode, so selection changes while browsing leave
        ' Button4 and Button5 disabled.
        If BtnSalva.Enabled Then
            If ListView2.SelectedItems.Count > 0 Then
                Button5.Enabled = True
                Button4.Enabled = True
            Else
                Button5.Enabled = False
                Button4.Enabled = False
            End If
        End If
    End Sub
    Private Sub ListView2_MouseMove(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles ListView2.MouseMove
    End Sub

    Private Sub ListView2_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ListView2.SelectedIndexChanged
    End Sub
    Private Sub Button4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button4.Click
        ' Removes only the first selected supplier. The button is enabled only while a row is
        ' selected in edit mode.
        ListView2.SelectedItems.Item(0).Remove()
    End Sub
    ''' <summary>
    ''' The VAT table may change in TabIva, so the lists are reloaded. Then the text typed before is
    ''' restored, because LoadFields resets the selection to the first rate.
    ''' </summary>
    Private Sub Button1_Click_1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        Dim bis As New TabIva
        Dim AliquotaCorrente As String = Aliquota_IVAComboBox.Text
        bis.ShowDialog()
        LoadFields()
        Aliquota_IVAComboBox.Text = AliquotaCorrente
    End Sub
    ''' <summary>
    ''' Proposes a price from the average supplier price. For example, prices 10 and 14 give 24 / 2
    ''' = 12.00. With no suppliers, Totale stays 0 and the division is skipped.
    ''' </summary>
    Private Sub Button2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button2.Click
        Dim bis As New AiutoPrezzo
        Dim Totale As Double
        For Ind As Integer = 0 To ListView2.Items.Count - 1
            Totale = Totale + CDbl(ListView2.Items(Ind).SubItems(2).Text)
        Next
        bis.TxtCosto.Text = Format(0, "#,0.00")
        bis.TxtSpese.Text = Format(0, "#,0.00")
        bis.TxtPrezzo.Text = Format(0, "#,0.00")
        bis.TxtRicarico.Text = "0"
        If Totale <> 0 Then bis.TxtPrezzo.Text = Format(Totale / ListView2.Items.Count, "#,0.00")
        bis.ShowDialog()
        If bis.DialogResult = Windows.Forms.DialogResult.OK Then
            ' The helper's total becomes the item's base price only when the dialog returns OK.
            ValoreTextBox.Text = bis.TxtTotale.Text
        End If
    End Sub
    Private Sub ValoreTextBox_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ValoreTextBox.TextChanged

    End Sub
    Private Sub Button5_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button5.Click
        Dim bis As New ArticoliFornitori
        bis.TxtCodice.Text = ListView2.SelectedItems(0).SubItems(0).Text
        bis.TxtDescrizione.Text = ListView2.SelectedItems(0).SubItems(1).Text
        bis.TxtPrezzo.Text = ListView2.SelectedItems(0).SubItems(2).Text
        If bis.ShowDialog = System.Windows.Forms.DialogResult.OK Then
            For Ind As Integer = 0 To ListView2.Items.Count - 1
                ' The duplicate check skips the selected row's own index, so keeping the same code
                ' is allowed and taking another row's code is refused.
                If ListView2.Items(Ind).Text = bis.TxtCodice.Text And ListView2.SelectedItems(0).Index <> Ind Then
                    MsgBox("Fornitore già inserito.", MsgBoxStyle.Critical)
                    Exit Sub
                End If
            Next
            ListView2.SelectedItems(0).SubItems(0).Text = bis.TxtCodice.Text
            ListView2.SelectedItems(0).SubItems(1).Text = bis.TxtDescrizione.Text
            ListView2.SelectedItems(0).SubItems(2).Text = bis.TxtPrezzo.Text
        End If
    End Sub
    ''' <summary>
    ''' Copies every row of the binding source into the report database, starts the external print
    ''' preview, and keeps the current position.
    ''' </summary>
    Private Sub ElencoToolStripMenuItem2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ElencoToolStripMenuItem2.Click
        Dim p As System.Diagnostics.Process
        Dim dconnexion As String = "Provider=Microsoft.Jet.OLEDB.4.0;Data Source=" & Application.StartupPath & "\ComponenteStampa\Rptdata.mdb"
        Dim dbConnection As New OleDbConnection
        dbConnection.ConnectionString = dconnexion
        dbConnection.Open()

        ' Saved so the user is back on the same item after the loop moves through every row.
        Dim Pos As Integer = AArticoliBindingSource.Position

        Dim Cmd As New OleDbCommand
        Cmd.Connection = dbConnection
        Cmd.CommandText = "delete from [anagrafica articoli-dettagli]"
        Cmd.ExecuteNonQuery()
        AArticoliBindingSource.MoveFirst()
        ' The count is taken from the binding source, so an active filter limits the printed list
        ' to the rows it shows.
        For Ind As Integer = 0 To AArticoliBindingSource.Count - 1
            ' Each pass reads the form's text boxes, so each inserted row depends on those boxes
            ' showing the row that MoveNext has just made current.
            Cmd.CommandText = "insert into [anagrafica articoli-dettagli] (codice,[codice a barre],[descrizione],[tipologia],marca,[unità di misura],[prezzo base di vendita],[aliquota iva]) values('" & CodiceTextBox.Text.Replace("'", "''") & "','" & Codice_a_barreTextBox.Text.Replace("'", "''") & "','" & DescrizioneTextBox.Text.Replace("'", "''") & "','" & TipologiaTextBox.Text.Replace("'", "''") & "','" & MarcaTextBox.Text.Replace("'", "''") & "','" & Unita_di_misuraTextBox.Text.Replace("'", "''") & "','" & ValoreTextBox.Text.Replace("'", "''") & "','" & Aliquota_IVATextBox.Text.Replace("'", "''") & "')"
            Cmd.ExecuteNonQuery()
            AArticoliBindingSource.MoveNext()
        Next
        dbConnection.Close()

        AArticoliBindingSource.Position = Pos

        p = New System.Diagnostics.Process
        p.StartInfo.FileName = Application.StartupPath & "\ComponenteStampa\printprw.exe"
        ' The argument string is "|", the window handle, " |", the report folder, "|" and the
        ' report title.
        p.StartInfo.Arguments = "|" & CInt(Me.Handle) & " |" & Application.StartupPath & "\ComponenteStampa\Report\Anagrafica articoli\|Anagrafica articoli"
        p.Start()
    End Sub

    Private Sub CodiciABarreToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CodiciABarreToolStripMenuItem.Click
        Dim Proc As New System.Diagnostics.Process
        Proc.StartInfo.FileName = Application.StartupPath & "\cbarre.exe"
        ' Passes the barcode and the price to cbarre.exe, each preceded by "!".
        Proc.StartInfo.Arguments = "!" & Codice_a_barreTextBox.Text & "!" & ValoreTextBox.Text
        Proc.Start()
    End Sub

    ''' <summary>
    ''' Writes the current item as the header and pairs supplier rows with listino rows by index
    ''' into the detail table, then starts the print preview.
    ''' </summary>
    Private Sub SchedaToolStripMenuItem1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles SchedaToolStripMenuItem1.Click
        Dim p As System.Diagnostics.Process
        Dim dconnexion As String = "Provider=Microsoft.Jet.OLEDB.4.0;Data Source=" & Application.StartupPath & "\ComponenteStampa\Rptdata.mdb"
        Dim dbConnection As New OleDbConnection
        Dim Cmd As OleDbCommand
        dbConnection.ConnectionString = dconnexion
        dbConnection.Open()
        Cmd = New OleDbCommand
        Cmd.Connection = dbConnection
        Cmd.CommandText = "delete from [scheda anagrafica articoli-intestazione]"
        Cmd.ExecuteNonQuery()
        Cmd.CommandText = "delete from [scheda anagrafica articoli-dettagli]"
        Cmd.ExecuteNonQuery()
        Cmd.CommandText = "insert into [scheda anagrafica articoli-intestazione] (codice,[codice a barre],[descrizione],[tipologia],[marca],[unità di misura],[prezzo base di vendita],[aliquota iva],[note]) values('" & CodiceTextBox.Text.Replace("'", "''") & "','" & Codice_a_barreTextBox.Text.Replace("'", "''") & "','" & DescrizioneTextBox.Text.Replace("'", "''") & "','" & TipologiaTextBox.Text.Replace("'", "''") & "','" & MarcaTextBox.Text.Replace("'", "''") & "','" & Unita_di_misuraTextBox.Text.Replace("'", "''") & "','" & ValoreTextBox.Text.Replace("'", "''") & "','" & Aliquota_IVATextBox.Text.Replace("'", "''") & "','" & NoteTextBox.Text.Replace("'", "''") & "')"
        Cmd.ExecuteNonQuery()

        Dim MaxCount As Integer
        ' The number of detail rows is the larger of the two list counts. For example, 2 suppliers
        ' and 3 listini give 3 rows, and the third has empty supplier fields.
        If ListView1.Items.Count > ListView2.Items.Count Then MaxCount = ListView1.Items.Count - 1 Else MaxCount = ListView2.Items.Count - 1
        Dim Codice, RagioneSociale, Prezzo As String
        Dim Listino, Prezzo1, Prezzo2 As String
        For Ind As Integer = 0 To MaxCount
            If ListView2.Items.Count > Ind Then
                Codice = ListView2.Items(Ind).SubItems(0).Text
                RagioneSociale = ListView2.Items(Ind).SubItems(1).Text
                Prezzo = ListView2.Items(Ind).SubItems(2).Text
            Else
                Codice = ""
                RagioneSociale = ""
                Prezzo = ""
            End If
            ' Rows with fewer than three sub-items, such as the "Nessun listino presente"
            ' placeholder, are written with empty listino fields.
            If ListView1.Items.Count > Ind AndAlso ListView1.Items(Ind).SubItems.Count > 2 Then
                Listino = ListView1.Items(Ind).SubItems(0).Text
                Prezzo1 = ListView1.Items(Ind).SubItems(1).Text
                Prezzo2 = ListView1.Items(Ind).SubItems(2).Text
            Else
                Listino = ""
                Prezzo1 = ""
                Prezzo2 = ""
            End If
            Cmd.CommandText = "insert into [scheda anagrafica articoli-dettagli] ([codice fornitore],[ragione sociale],[prezzo],listino,[prezzo iva esclusa],[prezzo iva inclusa]) values('" & Codice.Replace("'", "''") & "','" & RagioneSociale.Replace("'", "''") & "','" & Prezzo.Replace("'", "''") & "','" & Listino.Replace("'", "''") & "','" & Prezzo1.Replace("'", "''") & "','" & Prezzo2.Replace("'", "''") & "')"
            Cmd.ExecuteNonQuery()
        Next
        dbConnection.Close()

        p = New System.Diagnostics.Process
        p.StartInfo.FileName = Application.StartupPath & "\ComponenteStampa\printprw.exe"
        p.StartInfo.Arguments = "|" & CInt(Me.Handle) & " |" & Application.StartupPath & "\ComponenteStampa\Report\scheda anagrafica articoli\|scheda anagrafica articoli"
        p.Start()
    End Sub

    ''' <summary>
    ''' Starts rptmanager.exe for the scheda report folder and title. It writes no data first.
    ''' </summary>
    Private Sub SchedaToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles SchedaToolStripMenuItem.Click
        Dim p As System.Diagnostics.Process
        p = New System.Diagnostics.Process
        p.StartInfo.FileName = Application.StartupPath & "\ComponenteStampa\rptmanager.exe"
        p.StartInfo.Arguments = " |" & Application.StartupPath & "\ComponenteStampa\Report\Scheda anagrafica articoli|Scheda anagrafica articoli"
        p.Start()
    End Sub

    Private Sub TabPage1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TabPage1.Click

    End Sub

    ''' <summary>
    ''' Starts rptmanager.exe for the list report. It uses the same argument layout as the other
    ''' report handlers but no window handle.
    ''' </summary>
    Private Sub ElencoToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ElencoToolStripMenuItem.Click
        Dim p As System.Diagnostics.Process
        p = New System.Diagnostics.Process
        p.StartInfo.FileName = Application.StartupPath & "\ComponenteStampa\rptmanager.exe"
        p.StartInfo.Arguments = " |" & Application.StartupPath & "\ComponenteStampa\Report\Anagrafica articoli|Anagrafica articoli"
        p.Start()
    End Sub

    Private Sub Giacenza_minimaTextBox_KeyPress1(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles Giacenza_minimaTextBox.KeyPress
        If e.KeyChar = ControlChars.Back Then
            Exit Sub
        End If
        If Not IsNumeric(sender.text & e.KeyChar) Then
            e.KeyChar = ControlChars.NullChar
        End If
    End Sub

    Private Sub Giacenza_minimaTextBox_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Giacenza_minimaTextBox.TextChanged

    End Sub

    Private Sub Giacenza_minimaTextBox_Validated(ByVal sender As Object, ByVal e As System.EventArgs) Handles Giacenza_minimaTextBox.Validated

    End Sub

    ''' <summary>
    ''' Minimum stock allows up to two decimals and drops trailing zeros. For example, 3.50 is shown
    ''' as 3.5 and 3 as 3.
    ''' </summary>
    Private Sub Giacenza_minimaTextBox_Validating1(ByVal sender As Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles Giacenza_minimaTextBox.Validating
        If Not IsNumeric(sender.text) Then sender.text = "0"
        sender.text = Format(CDbl(sender.text), "#,0.##")
    End Sub
    Private Sub Button8_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button8.Click
        ' The chosen path is added and selected, which loads the image, and Button7 is enabled
        ' because there is now a selection to remove.
        If OpenFileDialog1.ShowDialog() <> Windows.Forms.DialogResult.Cancel Then
            ListView3.Items.Add(OpenFileDialog1.FileName)
            ListView3.Items(ListView3.Items.Count - 1).Selected = True
            Button7.Enabled = True
        End If
    End Sub

    Private Sub ListView3_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ListView3.SelectedIndexChanged
        If ListView3.SelectedItems.Count > 0 Then
            PictureBox1.Load(ListView3.SelectedItems(0).Text)
        End If
    End Sub

    Private Sub Button7_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button7.Click
        If ListView3.SelectedItems.Count = 0 Then Exit Sub
        ListView3.SelectedItems(0).Remove()
        PictureBox1.Image = Nothing
        ' Selecting the first remaining path reloads the picture. With no paths left, the picture
        ' stays cleared.
        If ListView3.Items.Count <> 0 Then ListView3.Items.Item(0).Selected = True
    End Sub

    Private Sub AArticoliDataGridView_ColumnHeaderMouseClick(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewCellMouseEventArgs) Handles AArticoliDataGridView.ColumnHeaderMouseClick
        ' A header click re-sorts the grid. Finding the remembered code returns the binding source
        ' to the same item.
        Me.AArticoliBindingSource.Position = AArticoliBindingSource.Find("Codice", CodiceCorrente)
    End Sub

    Private Sub AArticoliBindingSource_PositionChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles AArticoliBindingSource.PositionChanged
        ' Reads the code shown in the text box at the moment the position changes.
        CodiceCorrente = CodiceTextBox.Text
    End Sub
End Class
