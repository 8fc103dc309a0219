''' <summary>
''' Lets the user browse, add, edit, delete, filter and print rows of the dataset's Fornitori table,
''' loaded through FornitoriTableAdapter and shown through FornitoriBindingSource and its grid.
''' SetEditMode toggles between browsing and editing, and SetbuttonState recomputes the toolbar from
''' the row count, so Nuovo or Modifica lead into edit mode and Salva or Annulla lead back out.
''' Writes go through TableAdapterManager.UpdateAll and are followed by a reload, or by a reload
''' alone after a failure. Printing fills tables of a separate report database and launches an
''' external viewer, and Seleziona and Chiudi set the dialog result for a caller that shows the form
''' modally.
''' </summary>
Public Class AFornitori

    Private Sub AFornitori_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' The adapter's connection has to point at Common.PathArchivio and Common.DBName before
        ' the first Fill, because the path is only known at run time.
        FornitoriTableAdapter.Connection.ConnectionString = "Provider=Microsoft.Jet.OLEDB.4.0;Data Source='" & Common.PathArchivio & Common.DBName & "'"
        Me.FornitoriTableAdapter.Fill(Me.BaseDataSet.Fornitori)

        ' Browse mode first; SetbuttonState then disables the record buttons when no supplier was
        ' loaded.
        SetEditMode(False)
        SetbuttonState()
    End Sub

    Private Sub BtnNuovo_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnNuovo.Click

        Dim dvw As DataView
        ' The numbering scans its own DataView over the full table, unaffected by any filter set
        ' on FornitoriBindingSource.
        dvw = New DataView(BaseDataSet.Fornitori)

        dvw.Table = BaseDataSet.Tables("Fornitori")
        dvw.RowFilter = "codice like 'fo%'"
        ' Codes are filtered on the fo prefix and sorted as text; zero padding makes that order
        ' match numeric order, so the highest code is last.
        dvw.Sort = "codice"

        Dim PRfinale As String = Nothing
        Dim PRcount As Integer

        ' Same numbering as the other registries: prefix and five zero-padded digits.
        For PRcount = 1 To dvw.Count
            ' Walks backwards from the last row and stops at the first code whose trimmed length
            ' is 7; any other length is ignored.
            If Len(Trim(dvw(dvw.Count - PRcount)("codice"))) = 7 Then
                Try
                    ' Mid from position 3 keeps the five digits and "+ 1" converts them to a
                    ' number, so "FO00007" yields 8, one digit, and 4 padding zeros. A non-numeric
                    ' tail throws and the previous row is tried, as does "FO99999", whose 100000
                    ' makes the padding count negative.
                    PRfinale = New String("0"c, 5 - Len(CStr(Mid(dvw(dvw.Count - PRcount)("codice"), 3) + 1)))
                Catch
                    Continue For
                End Try
                ' Leaving here keeps PRcount on the matched row, which the code assignment below
                ' reads again.
                Exit For
            End If
        Next
        ' The new row is added and made current first, so CodiceTextBox shows that row when it
        ' receives the code.
        FornitoriBindingSource.AddNew()
        FornitoriBindingSource.Position = FornitoriBindingSource.Count - 1

        If PRfinale IsNot Nothing Then
            ' From the matched row: "FO" + "0000" + 8 gives "FO00008". If no row qualified, the
            ' first code is "FO00000".
            CodiceTextBox.Text = "FO" & PRfinale & Mid(dvw(dvw.Count - PRcount)("codice"), 3) + 1
        Else
            CodiceTextBox.Text = "FO" & "00000"
        End If
        SetEditMode(True)

        AutDatiPersCheckBox.Checked = False
        TabPage1.Focus()
        CodiceTextBox.Focus()
    End Sub
    ''' <summary>
    ''' Enabled True makes the text boxes writable and leaves only Salva and Annulla active; the
    ''' grid and the parent's TabControl1 are disabled so the selected row and tab cannot change
    ''' during an edit. False reverses all of this.
    ''' </summary>
    Private Sub SetEditMode(ByVal Enabled As Boolean)

        ' Follows the tab order with GetNextControl until Nothing is returned, touching TextBoxes
        ' only.
        Dim ctrl As Control = SplitContainer1.Panel2.GetNextControl(Me, True)
        Do While ctrl IsNot Nothing

            If TypeOf ctrl Is TextBox Then
                DirectCast(ctrl, TextBox).ReadOnly = Not Enabled
                ' Using CodiceTextBox's colour keeps read-only boxes from turning grey.
                DirectCast(ctrl, TextBox).BackColor = CodiceTextBox.BackColor
            End If

            ctrl = Me.GetNextControl(ctrl, True)
        Loop
        ' NoteTextBox is handled by name in addition to the walk above.
        NoteTextBox.ReadOnly = Not Enabled
        NoteTextBox.BackColor = CodiceTextBox.BackColor

        MDIParent1.TabControl1.Enabled = Not Enabled
        BtnNuovo.Enabled = Not Enabled
        BtnModifica.Enabled = Not Enabled
        BtnElimina.Enabled = Not Enabled
        BtnCerca.Enabled = Not Enabled
        BtnStampa.Enabled = Not Enabled
        BtnPersonalizza.Enabled = Not Enabled

        BtnSalva.Enabled = Enabled
        BtnAnnulla.Enabled = Enabled
        FornitoriDataGridView.Enabled = Not Enabled
        ' AutoCheck False makes clicks ignored, so the check box keeps its value while browsing.
        AutDatiPersCheckBox.AutoCheck = Enabled

    End Sub

    Private Sub BtnModifica_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnModifica.Click

        ' The current row is edited directly, and cancelling relies on reloading it from the
        ' database.
        SetEditMode(True)
        TabPage1.Focus()
        CodiceTextBox.Focus()

    End Sub

    Private Sub BtnSalva_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnSalva.Click

        Dim tmpPOS As Integer
        ' An empty code also matches, since Visual Basic compares Nothing with a String as the
        ' empty string.
        If CodiceTextBox.Text = Nothing Then
            MsgBox("Inserire un codice.", MsgBoxStyle.Critical, Application.ProductName)
            Exit Sub
        End If
        ' Kept as a plain index; after Fill it selects whatever row occupies that position.
        tmpPOS = FornitoriBindingSource.Position
        Try
            ' Validate commits the focused box's value to the binding, EndEdit finishes the row,
            ' UpdateAll saves all dataset changes, and Fill reloads. Browse mode is restored only
            ' after every step succeeds.
            Me.Validate()
            Convalida(Me, Me.FornitoriBindingSource)
            Me.FornitoriBindingSource.EndEdit()
            Me.TableAdapterManager.UpdateAll(Me.BaseDataSet)
            FornitoriTableAdapter.Fill(Me.BaseDataSet.Fornitori)
            MDIParent1.TabControl1.Enabled = True
            Me.FornitoriBindingSource.Position = tmpPOS
            SetEditMode(False)
        Catch ex As System.Data.DBConcurrencyException
            MessageBox.Show("Il record che si vuole aggiornare è stato nel frattempo modificato o eliminato da un altro utente.", "Accesso simultaneo", MessageBoxButtons.OK, MessageBoxIcon.Stop)
            ' After a concurrency conflict the current database values are reloaded and the user
            ' remains in edit mode.
            Me.FornitoriTableAdapter.Fill(Me.BaseDataSet.Fornitori)
        Catch ex As Exception
            ' Error number 5 with GiaPresente confirming the code already exists in Fornitori
            ' gives the duplicate-code message; other errors show the exception text, and the form
            ' remains in edit mode either way.
            If Err.Number = 5 AndAlso GiaPresente(BaseDataSet.Fornitori, "codice", CodiceTextBox.Text) Then
                MsgBox("Il codice inserito '" & CodiceTextBox.Text & "' è già presente.", MsgBoxStyle.Critical)
            Else
                MsgBox(ex.Message, MsgBoxStyle.Critical)
            End If
        Finally
        End Try
    End Sub

    Private Sub BtnAnnulla_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnAnnulla.Click

        MDIParent1.TabControl1.Enabled = True

        ' Cancelling reloads the table from the database rather than cancelling the pending edit.
        Me.FornitoriTableAdapter.Fill(Me.BaseDataSet.Fornitori)

        SetEditMode(False)
        SetbuttonState()

    End Sub

    Private Sub BtnElimina_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnElimina.Click

        ' Nothing is deleted unless the user answers Yes; the removal is written to the database
        ' immediately.
        If MsgBox("Eliminare il record selezionato?", MsgBoxStyle.YesNo Or MsgBoxStyle.Question, Application.ProductName) = MsgBoxResult.No Then
            Exit Sub
        Else
            Try
                FornitoriBindingSource.RemoveCurrent()
                Me.TableAdapterManager.UpdateAll(Me.BaseDataSet)
            Catch ex As Exception
                MsgBox(ex.Message, MsgBoxStyle.Critical)
                ' A failed write is followed by a reload, which brings the removed row back.
                FornitoriTableAdapter.Fill(BaseDataSet.Fornitori)
            End Try
            ' Removing the last supplier leaves zero rows, so the record buttons are disabled.
            SetbuttonState()
        End If

    End Sub

    Private Sub BtnCerca_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnCerca.Click

        ' While checked, a click removes the filter and reloads; otherwise FiltroNC gathers
        ' criteria for FornitoriBindingSource.
        If BtnCerca.Checked Then
            FornitoriBindingSource.Filter = Nothing
            Me.FornitoriTableAdapter.Fill(Me.BaseDataSet.Fornitori)
            SetbuttonState()
            BtnCerca.Checked = False
        Else
            Dim g As New FiltroNC
            g.Owner = Me
            If g.ShowDialog = Windows.Forms.DialogResult.OK Then

                Dim PRcriterio As String = Nothing

                ' Every filled field contributes "column like 'text%'" with its text passed
                ' through EscapeLike, and clauses are combined with " and ". The test against
                ' Nothing detects a still-empty criterion, so no separator precedes the first
                ' clause.
                If g.Codice.Text <> "" Then
                    PRcriterio = "codice like '" & EscapeLike(g.Codice.Text) & "%'"
                End If

                If g.Nome.Text <> "" Then
                    If PRcriterio <> Nothing Then
                        PRcriterio = PRcriterio & " and "
                    End If
                    PRcriterio = PRcriterio & "[ragione sociale] like '" & EscapeLike(g.Nome.Text) & "%'"
                End If

                If g.CodiceFiscale.Text <> "" Then
                    If PRcriterio <> Nothing Then
                        PRcriterio = PRcriterio & " and "
                    End If
                    PRcriterio = PRcriterio & "[codice fiscale] like '" & EscapeLike(g.CodiceFiscale.Text) & "%'"
                End If

                If g.Cognome.Text <> "" Then
                    If PRcriterio <> Nothing Then
                        PRcriterio = PRcriterio & " and "
                    End If
                    ' The Cognome box of the dialog filters the [partita iva] column.
                    PRcriterio = PRcriterio & "[partita iva] like '" & EscapeLike(g.Cognome.Text) & "%'"
                End If

                If g.Telefono.Text <> "" Then
                    If PRcriterio <> Nothing Then
                        PRcriterio = PRcriterio & " and "
                    End If
                    PRcriterio = PRcriterio & "telefono like '" & EscapeLike(g.Telefono.Text) & "%'"
                End If

                If g.Cellulare.Text <> "" Then
                    If PRcriterio <> Nothing Then
                        PRcriterio = PRcriterio & " and "
                    End If
                    PRcriterio = PRcriterio & "cellulare like '" & EscapeLike(g.Cellulare.Text) & "%'"
                End If

                If g.EMail.Text <> "" Then
                    If PRcriterio <> Nothing Then
                        PRcriterio = PRcriterio & " and "
                    End If
                    PRcriterio = PRcriterio & "email like '" & EscapeLike(g.EMail.Text) & "%'"
                End If

                ' With every field left blank the filter is Nothing, so all rows are shown,
                ' although the button is still checked.
                FornitoriBindingSource.Filter = PRcriterio
                SetbuttonState()
                ' If the filter matches no rows SetbuttonState has just disabled BtnCerca, so it
                ' is re-enabled here to allow clearing the filter.
                BtnCerca.Enabled = True
                BtnCerca.Checked = True
            End If
        End If

    End Sub

    ''' <summary>
    ''' Rewrites the details table in Rptdata.mdb with one row per supplier visible in
    ''' FornitoriBindingSource, so an active filter restricts the list, then launches printprw.exe
    ''' on the list report.
    ''' </summary>
    Private Sub ElencoToolStripMenuItem2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ElencoToolStripMenuItem2.Click
        Dim connstring As String = "Provider=Microsoft.Jet.OLEDB.4.0;" _
          & "Data Source=" & Application.StartupPath & "\ComponenteStampa\Rptdata.mdb"
        Dim MyCnn As New OleDb.OleDbConnection()
        MyCnn.ConnectionString = connstring
        MyCnn.Open()
        Dim MyCmd As OleDb.OleDbCommand
        ' The loop changes the position on every pass, so the starting position is stored and put
        ' back at the end.
        Dim primaRiga As Integer = FornitoriBindingSource.Position
        MyCmd = New OleDb.OleDbCommand
        MyCmd.Connection = MyCnn
        MyCmd.CommandText = "delete from [anagrafica fornitori-dettagli]"
        MyCmd.ExecuteNonQuery()

        ' The values come from the text boxes, which are read after each move, so every pass
        ' captures the row the binding source is positioned on.
        FornitoriBindingSource.MoveFirst()
        For PRcount As Integer = 0 To FornitoriBindingSource.Count - 1

            ' The "?" placeholders are filled in order of addition, not by name, so the
            ' AddWithValue calls must follow the column list. The reused command needs Clear
            ' before each pass.
            MyCmd.CommandText = "insert into [anagrafica fornitori-dettagli] (codice,[ragione sociale],[codice fiscale],[partita iva],indirizzo,telefono,cellulare,fax,[e-mail],web,cciaa,[registro iva]) values(?,?,?,?,?,?,?,?,?,?,?,?)"
            MyCmd.Parameters.Clear()
            MyCmd.Parameters.AddWithValue("@codice", CodiceTextBox.Text)
            MyCmd.Parameters.AddWithValue("@ragione", Ragione_socialeTextBox.Text)
            MyCmd.Parameters.AddWithValue("@cf", Codice_fiscaleTextBox.Text)
            MyCmd.Parameters.AddWithValue("@piva", Partita_IVATextBox.Text)
            MyCmd.Parameters.AddWithValue("@indirizzo", IndirizzoTextBox.Text)
            MyCmd.Parameters.AddWithValue("@telefono", TelefonoTextBox.Text)
            MyCmd.Parameters.AddWithValue("@cellulare", CellulareTextBox.Text)
            MyCmd.Parameters.AddWithValue("@fax", FaxTextBox.Text)
            MyCmd.Parameters.AddWithValue("@email", EmailTextBox.Text)
            MyCmd.Parameters.AddWithValue("@web", WebTextBox.Text)
            MyCmd.Parameters.AddWithValue("@cciaa", C_I_A_A_TextBox.Text)
            MyCmd.Parameters.AddWithValue("@registro", Registro_IVATextBox.Text)

            MyCmd.ExecuteNonQuery()
            FornitoriBindingSource.MoveNext()

        Next

        MyCnn.Close()
        FornitoriBindingSource.Position = primaRiga
        Dim newProc As New Process()
        newProc.StartInfo.FileName = Application.StartupPath & "\ComponenteStampa\printprw.exe"
        ' Arguments are this form's handle, the report folder and the report name, separated by
        ' "|"; the report database connection was closed just above.
        newProc.StartInfo.Arguments = "|" & CStr(Me.Handle) & " |" & Application.StartupPath & "\ComponenteStampa\Report\Anagrafica fornitori\|Anagrafica fornitori"
        newProc.Start()

    End Sub


    ''' <summary>
    ''' Prints only the current supplier: the header table is cleared and given one row of 20 values
    ''' from the text boxes, notes included and no payment terms, then printprw.exe shows the card
    ''' report.
    ''' </summary>
    Private Sub SchedaToolStripMenuItem1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles SchedaToolStripMenuItem1.Click
        Dim connstring As String = "Provider=Microsoft.Jet.OLEDB.4.0;" _
          & "Data Source=" & Application.StartupPath & "\ComponenteStampa\Rptdata.mdb"
        Dim MyCnn As New OleDb.OleDbConnection()
        MyCnn.ConnectionString = connstring
        MyCnn.Open()


        Dim MyCmd As OleDb.OleDbCommand
        MyCmd = New OleDb.OleDbCommand
        MyCmd.Connection = MyCnn
        MyCmd.CommandText = "delete from [scheda anagrafica fornitori-intestazione]"
        MyCmd.ExecuteNonQuery()

        MyCmd.CommandText = "insert into [scheda anagrafica fornitori-intestazione] (codice,[ragione sociale],[codice fiscale],[partita iva],indirizzo,cap,città,provincia,nazione,telefono,cellulare,fax,[e-mail],web,banca,[codice iban],[codice bic],cciaa,[registro iva],[note]) values(?,?,?,?,?,?,?,?,?,?,?,?,?,?,?,?,?,?,?,?)"
        MyCmd.Parameters.AddWithValue("@codice", CodiceTextBox.Text)
        MyCmd.Parameters.AddWithValue("@ragione", Ragione_socialeTextBox.Text)
        MyCmd.Parameters.AddWithValue("@cf", Codice_fiscaleTextBox.Text)
        MyCmd.Parameters.AddWithValue("@piva", Partita_IVATextBox.Text)
        MyCmd.Parameters.AddWithValue("@indirizzo", IndirizzoTextBox.Text)
        MyCmd.Parameters.AddWithValue("@cap", CAPTextBox.Text)
        MyCmd.Parameters.AddWithValue("@citta", CittaTextBox.Text)
        MyCmd.Parameters.AddWithValue("@provincia", ProvinciaTextBox.Text)
        MyCmd.Parameters.AddWithValue("@nazione", NazioneTextBox.Text)
        MyCmd.Parameters.AddWithValue("@telefono", TelefonoTextBox.Text)
        MyCmd.Parameters.AddWithValue("@cellulare", CellulareTextBox.Text)
        MyCmd.Parameters.AddWithValue("@fax", FaxTextBox.Text)
        MyCmd.Parameters.AddWithValue("@email", EmailTextBox.Text)
        MyCmd.Parameters.AddWithValue("@web", WebTextBox.Text)
        MyCmd.Parameters.AddWithValue("@banca", BancaTextBox.Text)
        MyCmd.Parameters.AddWithValue("@iban", Codice_IBANTextBox.Text)
        MyCmd.Parameters.AddWithValue("@bic", Codice_BICTextBox.Text)
        MyCmd.Parameters.AddWithValue("@cciaa", C_I_A_A_TextBox.Text)
        MyCmd.Parameters.AddWithValue("@registro", Registro_IVATextBox.Text)
        MyCmd.Parameters.AddWithValue("@note", NoteTextBox.Text)
        MyCmd.ExecuteNonQuery()

        MyCnn.Close()
        Dim newProc As New Process()
        newProc.StartInfo.FileName = Application.StartupPath & "\ComponenteStampa\printprw.exe"
        newProc.StartInfo.Arguments = "|" & CStr(Me.Handle) & " |" & Application.StartupPath & "\ComponenteStampa\Report\Scheda anagrafica fornitori\|Scheda anagrafica fornitori"
        newProc.Start()

    End Sub

    ''' <summary>
    ''' Launches rptmanager.exe for the list report folder without writing any data or passing a
    ''' window handle.
    ''' </summary>
    Private Sub ElencoToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ElencoToolStripMenuItem.Click
        Dim newProc As New Process()
        newProc.StartInfo.FileName = Application.StartupPath & "\ComponenteStampa\rptmanager.exe"
        newProc.StartInfo.Arguments = " |" & Application.StartupPath & "\ComponenteStampa\Report\Anagrafica fornitori|Anagrafica fornitori"
        newProc.Start()
    End Sub

    Private Sub SchedaToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles SchedaToolStripMenuItem.Click
        Dim newProc As New Process()
        newProc.StartInfo.FileName = Application.StartupPath & "\ComponenteStampa\rptmanager.exe"
        newProc.StartInfo.Arguments = " |" & Application.StartupPath & "\ComponenteStampa\Report\Scheda anagrafica fornitori|Scheda anagrafica fornitori"
        newProc.Start()
    End Sub

    ''' <summary>
    ''' Browse-mode toolbar: with no visible rows all record buttons except Nuovo are off; otherwise
    ''' everything but Salva and Annulla is on, and those two are never turned on here.
    ''' </summary>
    Private Sub SetbuttonState()
        If FornitoriBindingSource.Count = 0 Then
            BtnModifica.Enabled = False
            BtnCerca.Enabled = False
            BtnAnnulla.Enabled = False
            BtnElimina.Enabled = False
            BtnSalva.Enabled = False
            BtnStampa.Enabled = False
            BtnPersonalizza.Enabled = False
        Else
            BtnSalva.Enabled = False
            BtnAnnulla.Enabled = False
            BtnModifica.Enabled = True
            BtnCerca.Enabled = True
            BtnElimina.Enabled = True
            BtnStampa.Enabled = True
            BtnPersonalizza.Enabled = True
        End If

    End Sub

    Private Sub BtnSeleziona_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnSeleziona.Click
        ' DialogResult OK or Cancel lets a caller that used ShowDialog tell a chosen supplier from
        ' a plain close.
        Me.DialogResult = Windows.Forms.DialogResult.OK
        Me.Close()
    End Sub

    Public Sub BtnFiltro_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnFiltro.Click
        ' Delegates to BtnCerca_Click and mirrors its checked state onto the clicked item through
        ' late binding, which requires a Checked property on sender.
        BtnCerca_Click(sender, e)
        sender.checked = BtnCerca.Checked
    End Sub

    Private Sub BtnChiudi_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnChiudi.Click
        Me.DialogResult = Windows.Forms.DialogResult.Cancel
        Me.Close()
    End Sub

End Class
