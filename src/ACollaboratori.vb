''' <summary>
''' Maintains the collaborator records in a Jet database through a bound grid and detail text boxes,
''' with browse and edit modes toggled by SetEditMode and SetbuttonState. New records get the next
''' "TE" code after the highest existing one; saving, cancelling and deleting write through
''' TableAdapterManager and reload the table. A search dialog builds a prefix filter on the binding
''' source, and the print menus copy the current or all filtered rows into a separate report
''' database before launching an external print program. The form can also act as a picker,
''' returning OK or Cancel as its DialogResult.
''' </summary>
Public Class ACollaboratori
    Private Sub CollaboratoriBindingNavigatorSaveItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        ' Validate and EndEdit push pending text-box edits into the current row, so UpdateAll sees
        ' them; without EndEdit the last edit would not be written.
        Me.Validate()
        Convalida(Me, Me.CollaboratoriBindingSource)
        Me.CollaboratoriBindingSource.EndEdit()
        Me.TableAdapterManager.UpdateAll(Me.BaseDataSet)

    End Sub

    Private Sub ACollaboratori_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' The adapter's connection is repointed at Common.PathArchivio plus Common.DBName before
        ' the first Fill, so the data comes from that file rather than the designer-time
        ' connection.
        CollaboratoriTableAdapter.Connection.ConnectionString = "Provider=Microsoft.Jet.OLEDB.4.0;Data Source='" & Common.PathArchivio & Common.DBName & "'"
        Me.CollaboratoriTableAdapter.Fill(Me.BaseDataSet.Collaboratori)

        ' The form opens in browse mode, and the buttons are then set from whether any rows were
        ' loaded.
        SetEditMode(False)
        SetbuttonState()
    End Sub

    Private Sub BtnNuovo_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnNuovo.Click

        Dim dvw As DataView
        ' A separate view over the same table is used, so filtering and sorting here do not
        ' disturb the grid's binding source.
        dvw = New DataView(BaseDataSet.Collaboratori)

        dvw.Table = BaseDataSet.Tables("Collaboratori")
        dvw.RowFilter = "codice like 'te%'"
        ' Codes are zero-padded to a fixed width, so text sorting matches numeric order (TE00009
        ' before TE00012) and the last row holds the highest number.
        dvw.Sort = "codice"

        Dim PRfinale As String = Nothing
        Dim PRcount As Integer

        ' Rows are walked from the last sorted row backwards (PRcount 1 is the last row) until a
        ' 7-character code yields a number; after Exit For, PRcount still points at that row for
        ' the use further down.
        For PRcount = 1 To dvw.Count
            If Len(Trim(dvw(dvw.Count - PRcount)("codice"))) = 7 Then
                Try
                    ' For TE00012, Mid gives "00012", adding 1 gives 13, CStr gives "13", so 5-2 =
                    ' 3 zeros are kept for padding. A non-numeric suffix, or a result longer than
                    ' five digits (which makes the count negative), throws and moves on to the
                    ' previous row.
                    PRfinale = New String("0"c, 5 - Len(CStr(Mid(dvw(dvw.Count - PRcount)("codice"), 3) + 1)))
                Catch
                    Continue For
                End Try
                Exit For
            End If
        Next
        CollaboratoriBindingSource.AddNew()
        CollaboratoriBindingSource.Position = CollaboratoriBindingSource.Count - 1

        ' With no usable code found, PRfinale stays Nothing and the first code TE00000 is
        ' proposed.
        If PRfinale IsNot Nothing Then
            ' Rebuilds the code from the same row found by the loop: "TE" & "000" & 13 gives
            ' TE00013.
            CodiceTextBox.Text = "TE" & PRfinale & Mid(dvw(dvw.Count - PRcount)("codice"), 3) + 1
        Else
            CodiceTextBox.Text = "TE" & "00000"
        End If
        SetEditMode(True)

        ' A new record starts with the personal-data consent box cleared.
        AutDatiPersCheckBox.Checked = False
        TabPage1.Focus()
        CodiceTextBox.Focus()
    End Sub
    Private Sub SetEditMode(ByVal Enabled As Boolean)

        ' Walks controls in tab order, switching every text box found between read-only and
        ' editable; the loop ends when GetNextControl returns Nothing.
        Dim ctrl As Control = SplitContainer1.Panel2.GetNextControl(Me, True)
        Do While ctrl IsNot Nothing

            If TypeOf ctrl Is TextBox Then
                DirectCast(ctrl, TextBox).ReadOnly = Not Enabled
                ' Copying CodiceTextBox's colour keeps read-only and editable boxes looking the
                ' same.
                DirectCast(ctrl, TextBox).BackColor = CodiceTextBox.BackColor
            End If

            ctrl = Me.GetNextControl(ctrl, True)
        Loop
        ' NoteTextBox is set explicitly so it follows the edit mode even if the walk above does
        ' not reach it.
        NoteTextBox.ReadOnly = Not Enabled
        NoteTextBox.BackColor = CodiceTextBox.BackColor

        ' While editing, the main window's tab control, the grid and the browse buttons are
        ' locked, so the user can't move to another record or form until Salva or Annulla is
        ' pressed.
        MDIParent1.TabControl1.Enabled = Not Enabled
        BtnNuovo.Enabled = Not Enabled
        BtnModifica.Enabled = Not Enabled
        BtnElimina.Enabled = Not Enabled
        BtnCerca.Enabled = Not Enabled
        BtnStampa.Enabled = Not Enabled
        BtnPersonalizza.Enabled = Not Enabled

        BtnSalva.Enabled = Enabled
        BtnAnnulla.Enabled = Enabled
        CollaboratoriDataGridView.Enabled = Not Enabled
        AutDatiPersCheckBox.AutoCheck = Enabled

    End Sub

    Private Sub BtnModifica_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnModifica.Click

        SetEditMode(True)
        TabPage1.Focus()
        CodiceTextBox.Focus()

    End Sub

    Private Sub BtnSalva_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnSalva.Click

        Dim tmpPOS As Integer
        ' A blank code is rejected before any database work.
        If CodiceTextBox.Text = Nothing Then
            MsgBox("Inserire un codice.", MsgBoxStyle.Critical, Application.ProductName)
            Exit Sub
        End If
        ' Fill reloads the table and resets the current position, so the position is remembered
        ' and restored afterwards.
        tmpPOS = CollaboratoriBindingSource.Position
        Try
            Me.Validate()
            Convalida(Me, Me.CollaboratoriBindingSource)
            Me.CollaboratoriBindingSource.EndEdit()
            Me.TableAdapterManager.UpdateAll(Me.BaseDataSet)
            CollaboratoriTableAdapter.Fill(Me.BaseDataSet.Collaboratori)
            MDIParent1.TabControl1.Enabled = True
            Me.CollaboratoriBindingSource.Position = tmpPOS
            SetEditMode(False)
        Catch ex As System.Data.DBConcurrencyException
            MessageBox.Show("Il record che si vuole aggiornare è stato nel frattempo modificato o eliminato da un altro utente.", "Accesso simultaneo", MessageBoxButtons.OK, MessageBoxIcon.Stop)
            Me.CollaboratoriTableAdapter.Fill(Me.BaseDataSet.Collaboratori)
        Catch ex As Exception
            ' Error number 5 is reported as a duplicate only when GiaPresente finds the typed code
            ' already in the table; other errors show their own message.
            If Err.Number = 5 AndAlso GiaPresente(BaseDataSet.Collaboratori, "codice", CodiceTextBox.Text) Then
                MsgBox("Il codice inserito '" & CodiceTextBox.Text & "' è già presente.", MsgBoxStyle.Critical)
            Else
                MsgBox(ex.Message, MsgBoxStyle.Critical)
            End If
        Finally
        End Try
    End Sub

    Private Sub BtnAnnulla_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnAnnulla.Click

        MDIParent1.TabControl1.Enabled = True

        ' Reloading from the database drops every unsaved change, including a row just added by
        ' Nuovo.
        Me.CollaboratoriTableAdapter.Fill(Me.BaseDataSet.Collaboratori)

        SetEditMode(False)
        SetbuttonState()

    End Sub

    Private Sub BtnElimina_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnElimina.Click

        If MsgBox("Eliminare il record selezionato?", MsgBoxStyle.YesNo Or MsgBoxStyle.Question, Application.ProductName) = MsgBoxResult.No Then
            Exit Sub
        Else
            Try
                ' The row is removed locally first; if the delete can't be written, the Fill in
                ' the handler puts the stored rows back.
                CollaboratoriBindingSource.RemoveCurrent()
                Me.TableAdapterManager.UpdateAll(Me.BaseDataSet)
            Catch ex As Exception
                MsgBox(ex.Message, MsgBoxStyle.Critical)
                CollaboratoriTableAdapter.Fill(BaseDataSet.Collaboratori)
            End Try
            SetbuttonState()
        End If

    End Sub

    Private Sub BtnCerca_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnCerca.Click

        ' BtnCerca works as a toggle: when checked, the filter is cleared, the table reloaded and
        ' the button unchecked.
        If BtnCerca.Checked Then
            CollaboratoriBindingSource.Filter = Nothing
            Me.CollaboratoriTableAdapter.Fill(Me.BaseDataSet.Collaboratori)
            SetbuttonState()
            BtnCerca.Checked = False
        Else
            Dim g As New FiltroNC
            g.Owner = Me
            If g.ShowDialog = Windows.Forms.DialogResult.OK Then

                ' Each filled dialog field adds a prefix LIKE condition joined with "and".
                ' Comparing a string to Nothing treats an empty string as Nothing, so the joiner
                ' is added only once a condition exists.
                Dim PRcriterio As String = Nothing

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

                ' If every field was empty, PRcriterio is still Nothing, so the filter is cleared
                ' even though the button ends up checked.
                CollaboratoriBindingSource.Filter = PRcriterio
                SetbuttonState()
                ' SetbuttonState disables BtnCerca when the filter matches no rows, so it is
                ' re-enabled here to let the user clear the filter.
                BtnCerca.Enabled = True
                BtnCerca.Checked = True
            End If
        End If

    End Sub

    Private Sub ElencoToolStripMenuItem2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ElencoToolStripMenuItem2.Click
        Dim connstring As String = "Provider=Microsoft.Jet.OLEDB.4.0;" _
          & "Data Source=" & Application.StartupPath & "\ComponenteStampa\Rptdata.mdb"
        Dim MyCnn As New OleDb.OleDbConnection()
        MyCnn.ConnectionString = connstring
        MyCnn.Open()
        Dim MyCmd As OleDb.OleDbCommand
        Dim primaRiga As Integer = CollaboratoriBindingSource.Position
        MyCmd = New OleDb.OleDbCommand
        MyCmd.Connection = MyCnn
        ' The report table is emptied first, so the printout holds only the rows copied below.
        MyCmd.CommandText = "delete from [anagrafica tecnici-dettagli]"
        MyCmd.ExecuteNonQuery()

        ' Each MoveNext makes the bound text boxes show the next row, so reading the text boxes
        ' copies every row in the binding source, in its current filter and order. Single quotes
        ' are doubled to fit the SQL string literals.
        CollaboratoriBindingSource.MoveFirst()
        Try
        For PRcount As Integer = 0 To CollaboratoriBindingSource.Count - 1

            MyCmd.CommandText = "insert into [anagrafica tecnici-dettagli] (codice,[ragione sociale],[codice fiscale],[partita iva],indirizzo,telefono,cellulare,fax,[e-mail],web,cciaa,[registro iva]) values('" & _
            CodiceTextBox.Text.Replace("'", "''") & "','" & _
            Ragione_socialeTextBox.Text.Replace("'", "''") & "','" & _
            Codice_fiscaleTextBox.Text.Replace("'", "''") & "','" & _
            Partita_IVATextBox.Text.Replace("'", "''") & "','" & _
            IndirizzoTextBox.Text.Replace("'", "''") & "','" & _
            TelefonoTextBox.Text.Replace("'", "''") & "','" & _
            CellulareTextBox.Text.Replace("'", "''") & "','" & _
            FaxTextBox.Text.Replace("'", "''") & "','" & _
            EmailTextBox.Text.Replace("'", "''") & "','" & _
            WebTextBox.Text.Replace("'", "''") & "','" & _
            C_I_A_A_TextBox.Text.Replace("'", "''") & "','" & _
            Registro_IVATextBox.Text.Replace("'", "''") & "')"

            MyCmd.ExecuteNonQuery()
            CollaboratoriBindingSource.MoveNext()

        Next
        Finally
            MyCnn.Close()
        End Try
        ' The user's original position is restored once all rows have been copied.
        CollaboratoriBindingSource.Position = primaRiga
        Dim newProc As New Process()
        newProc.StartInfo.FileName = Application.StartupPath & "\ComponenteStampa\printprw.exe"
        ' The print program receives pipe-separated arguments: this form's window handle, the
        ' report folder and the report name.
        newProc.StartInfo.Arguments = "|" & CStr(Me.Handle) & " |" & Application.StartupPath & "\ComponenteStampa\Report\Anagrafica tecnici\|Anagrafica tecnici"
        newProc.Start()

    End Sub


    Private Sub SchedaToolStripMenuItem1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles SchedaToolStripMenuItem1.Click
        Dim connstring As String = "Provider=Microsoft.Jet.OLEDB.4.0;" _
          & "Data Source=" & Application.StartupPath & "\ComponenteStampa\Rptdata.mdb"
        Dim MyCnn As New OleDb.OleDbConnection()
        MyCnn.ConnectionString = connstring
        MyCnn.Open()


        Dim MyCmd As OleDb.OleDbCommand
        MyCmd = New OleDb.OleDbCommand
        MyCmd.Connection = MyCnn
        ' Unlike the list report, the card report holds only the current record, with the full set
        ' of fields including bank details and notes.
        MyCmd.CommandText = "delete from [scheda anagrafica tecnici-intestazione]"
        MyCmd.ExecuteNonQuery()

        MyCmd.CommandText = "insert into [scheda anagrafica tecnici-intestazione] (codice,[ragione sociale],[codice fiscale],[partita iva],indirizzo,cap,città,provincia,nazione,telefono,cellulare,fax,[e-mail],web,banca,[codice iban],[codice bic],cciaa,[registro iva],[note]) values('" & _
        CodiceTextBox.Text.Replace("'", "''") & "','" & _
        Ragione_socialeTextBox.Text.Replace("'", "''") & "','" & _
        Codice_fiscaleTextBox.Text.Replace("'", "''") & "','" & _
        Partita_IVATextBox.Text.Replace("'", "''") & "','" & _
        IndirizzoTextBox.Text.Replace("'", "''") & "','" & _
        CAPTextBox.Text.Replace("'", "''") & "','" & _
        CittaTextBox.Text.Replace("'", "''") & "','" & _
        ProvinciaTextBox.Text.Replace("'", "''") & "','" & _
        NazioneTextBox.Text.Replace("'", "''") & "','" & _
        TelefonoTextBox.Text.Replace("'", "''") & "','" & _
        CellulareTextBox.Text.Replace("'", "''") & "','" & _
        FaxTextBox.Text.Replace("'", "''") & "','" & _
        EmailTextBox.Text.Replace("'", "''") & "','" & _
        WebTextBox.Text.Replace("'", "''") & "','" & _
        BancaTextBox.Text.Replace("'", "''") & "','" & _
        Codice_IBANTextBox.Text.Replace("'", "''") & "','" & _
        Codice_BICTextBox.Text.Replace("'", "''") & "','" & _
        C_I_A_A_TextBox.Text.Replace("'", "''") & "','" & _
        Registro_IVATextBox.Text.Replace("'", "''") & "','" & _
        NoteTextBox.Text.Replace("'", "''") & "')"
        Try
            MyCmd.ExecuteNonQuery()
        Finally
            MyCnn.Close()
        End Try
        Dim newProc As New Process()
        newProc.StartInfo.FileName = Application.StartupPath & "\ComponenteStampa\printprw.exe"
        newProc.StartInfo.Arguments = "|" & CStr(Me.Handle) & " |" & Application.StartupPath & "\ComponenteStampa\Report\Scheda anagrafica tecnici\|Scheda anagrafica tecnici"
        newProc.Start()

    End Sub

    Private Sub ElencoToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ElencoToolStripMenuItem.Click
        Dim newProc As New Process()
        ' Opens the report manager for the list layout, with no window handle before the first
        ' separator.
        newProc.StartInfo.FileName = Application.StartupPath & "\ComponenteStampa\rptmanager.exe"
        newProc.StartInfo.Arguments = " |" & Application.StartupPath & "\ComponenteStampa\Report\Anagrafica Tecnici|Anagrafica Tecnici"
        newProc.Start()
    End Sub

    Private Sub SchedaToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles SchedaToolStripMenuItem.Click
        Dim newProc As New Process()
        ' Same as above, for the single-record card layout.
        newProc.StartInfo.FileName = Application.StartupPath & "\ComponenteStampa\rptmanager.exe"
        newProc.StartInfo.Arguments = " |" & Application.StartupPath & "\ComponenteStampa\Report\Scheda anagrafica Tecnici|Scheda anagrafica Tecnici"
        newProc.Start()
    End Sub

    Private Sub BtnAdatta_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        Me.Top = 0
        ' Centres the form horizontally in the parent's client area: a parent 1000 wide and a form
        ' 600 wide give Left = 200.
        Me.Left = (Me.ParentForm.ClientSize.Width - Me.Width) / 2
        ' The height fills the parent's client area below the menu strip and Panel1, with 4 pixels
        ' spare.
        Me.Height = Me.ParentForm.ClientSize.Height - MDIParent1.MenuStrip.Height - MDIParent1.Panel1.Height - 4
    End Sub
    Private Sub SetbuttonState()
        ' With no rows, every record action is disabled; otherwise browse actions are enabled and
        ' Salva and Annulla stay off until edit mode turns them on.
        If CollaboratoriBindingSource.Count = 0 Then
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

    Private Sub BtnSeleziona_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnSeleziona.Click
        ' When this form is used as a picker, OK tells the caller to read the selected record from
        ' the binding source.
        Me.DialogResult = Windows.Forms.DialogResult.OK
        Me.Close()
    End Sub

    Private Sub BtnFiltro_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnFiltro.Click
        BtnCerca_Click(sender, e)
        ' The late-bound Checked assignment mirrors BtnCerca's toggle state onto whichever button
        ' raised the event.
        sender.checked = BtnCerca.Checked
    End Sub

    Private Sub BtnChiudi_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnChiudi.Click
        Me.DialogResult = Windows.Forms.DialogResult.Cancel
        Me.Close()
    End Sub

End Class
