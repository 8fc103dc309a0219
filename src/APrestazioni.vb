' Edits the APrestazioni table of an Access database opened through Jet OLE DB, switching the form
' between a read-only browse state and an edit state. SetEditMode and SetbuttonState together set
' which controls and buttons are active, and every save, cancel or delete ends by refilling the
' table. New rows get the next "PR" code, found by scanning existing codes from the highest down.
' In browse mode, a change of the code box calls CalcListini, which prices the row for each tariff
' with markup, discount and VAT. LoadFields fills the VAT combo, and CalcListini later parses that
' combo's text format.
Imports System.Data, System.Data.OleDb

Public Class APrestazioni

    ''' <summary>
    ''' Runs the same Validate, Convalida, EndEdit and UpdateAll sequence as BtnSalva_Click, but
    ''' without the refill or the error handling.
    ''' </summary>
    Private Sub APrestazioniBindingNavigatorSaveItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        Me.Validate()
        Convalida(Me, Me.APrestazioniBindingSource)
        Me.APrestazioniBindingSource.EndEdit()
        Me.TableAdapterManager.UpdateAll(Me.BaseDataSet)
    End Sub

    Private Sub APrestazioni_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' PathArchivio and DBName are joined with nothing in between, and this must be set before
        ' the first Fill.
        APrestazioniTableAdapter.Connection.ConnectionString = "Provider=Microsoft.Jet.OLEDB.4.0;Data Source='" & PathArchivio & DBName & "'"
        Me.APrestazioniTableAdapter.Fill(Me.BaseDataSet.APrestazioni)
        ' The form opens read-only; SetbuttonState then disables the record buttons if the table
        ' came back empty.
        SetEditMode(False)
        SetbuttonState()
    End Sub

    Private Sub CodiceLabel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)

    End Sub

    Private Sub BtnNuovo_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnNuovo.Click
        SetEditMode(True)
        Dim Zeri As String
        Dim dv As New DataView(Me.BaseDataSet.Clienti)
        ' The view is built on Clienti and then pointed at the aprestazioni table, so only that
        ' table's codes are filtered and sorted.
        dv.Table = Me.BaseDataSet.Tables("aprestazioni")
        dv.RowFilter = "codice like 'pr%'"
        dv.Sort = "codice"
        Zeri = Nothing
        Dim i As Integer
        ' Walks from the last row of the sorted view backwards and stops at the first 7-character
        ' code whose part from position 3 parses as a number. For "PR00041": 41+1 = 42 has 2
        ' digits, so Zeri = "000". With "PR99999", 100000 has 6 digits, the string count becomes
        ' -1 and throws, so that row is skipped.
        For i = 1 To dv.Count
            '###DO UNTIL
            If Len(Trim(dv.Item(dv.Count - i).Item("codice"))) = 7 Then
                Try
                    Zeri = New String("0"c, 5 - Len(CStr((CDbl(Mid(dv.Item(dv.Count - i).Item("codice"), 3)) + 1))))
                Catch
                    Continue For
                End Try
                Exit For
            End If
        Next i

        GroupBox1.Visible = False

        APrestazioniBindingSource.AddNew()
        APrestazioniBindingSource.Position = APrestazioniBindingSource.Count - 1

        ' Zeri stays Nothing when there are no rows or no parsable code, and numbering then starts
        ' at PR00000.
        If Zeri IsNot Nothing Then
            ' Rebuilds the number from the row found above, so "PR00041" gives "PR" & "000" & 42 =
            ' "PR00042".
            CodiceTextBox.Text = "PR" & Zeri & CDbl(Mid(dv.Item(dv.Count - i).Item("codice"), 3)) + 1
        Else
            CodiceTextBox.Text = "PR00000"
        End If

        TabPage1.Focus()
        CodiceTextBox.Focus()
        dv.Dispose()

        ' The VAT combo must be filled before the user picks a rate for the new row.
        LoadFields()
        Costo_orarioTextBox.Text = Format(0, "#,0.00")
    End Sub

    Private Sub SetEditMode(ByVal Enabled As Boolean)

        'SERVE PER LA PARTE INSERIMENTO, MODIFICA, ANNULLAMENTO
        'TabPageDatiGenerali
        Dim ctr As Control
        Dim t As TextBox
        ' Only TextBoxes among TabPage1's direct children are changed; any other control fails the
        ' cast and is skipped.
        For Each ctr In TabPage1.Controls
            Try
                t = ctr
                t.ReadOnly = Not (Enabled)
                t.BackColor = CodiceTextBox.BackColor
            Catch ex As InvalidCastException
            End Try
        Next
        NoteTextBox.ReadOnly = Not Enabled
        NoteTextBox.BackColor = CodiceTextBox.BackColor

        ' While editing, the parent window's tab control is locked, but only when this form's
        ' toolbar is shown.
        If ToolStrip1.Visible Then MDIParent1.TabControl1.Enabled = Not (Enabled) '###aggionto 02/05/08

        BtnNuovo.Enabled = Not Enabled
        BtnModifica.Enabled = Not Enabled
        BtnElimina.Enabled = Not Enabled
        BtnCerca.Enabled = Not Enabled
        BtnStampa.Enabled = Not Enabled
        BtnPersonalizza.Enabled = Not Enabled
        BtnSalva.Enabled = Enabled
        BtnAnnulla.Enabled = Enabled

        ClientiDataGridView.Enabled = Not Enabled
        Aliquota_IVATextBox.Visible = Not Enabled
        Aliquota_IVAComboBox.Visible = Enabled

        Aliquota_IVATextBox.Visible = Not Enabled
        Aliquota_IVAComboBox.Visible = Enabled

        ' The button that opens the VAT table editor is only visible in edit mode.
        Button1.Visible = Enabled

    End Sub

    Private Sub LoadFields()
        Dim cmd As New OleDbCommand
        cmd.Connection = APrestazioniTableAdapter.Connection
        cmd.Connection.Open()
        ' Grouping on all three columns removes duplicate VAT rows. The adapter's own connection
        ' is opened and closed here, so it must not already be open.
        cmd.CommandText = "select codice,aliquota,descrizione from tabellaiva group by codice,aliquota,descrizione"
        Dim rs = cmd.ExecuteReader
        Aliquota_IVAComboBox.Items.Clear()
        While rs.Read
            ' The text "(Cod. xx) description" is what CalcListini later reads back, taking
            ' characters 7 and 8 as the VAT code.
            Aliquota_IVAComboBox.Items.Add("(Cod. " & rs("codice") & ") " & rs("descrizione"))
        End While
        cmd.Connection.Close()
        cmd.Dispose()

    End Sub

    Private Sub BtnAnnulla_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnAnnulla.Click
        SetEditMode(False)

        SetbuttonState()

        MDIParent1.TabControl1.Enabled = True

        ' Refilling throws away any row that was added or changed but not saved.
        Me.APrestazioniTableAdapter.Fill(Me.BaseDataSet.APrestazioni)

        ' Called directly so the price list is rebuilt for the current row after the refill.
        CodiceTextBox_TextChanged(CodiceTextBox, e)

    End Sub

    Private Sub SetbuttonState()
        ' With no rows, search is disabled too; BtnCerca_Click turns it back on after filtering so
        ' the filter can still be cleared.
        If APrestazioniBindingSource.Count = 0 Then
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

    Private Sub CodiceTextBox_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CodiceTextBox.TextChanged
        ' Prices are recomputed only in browse mode, when the box is read-only, not while the user
        ' types a code.
        If (sender.readonly) Then
            ListView1.Items.Clear()
            GroupBox1.Visible = True
            CalcListini()
        End If
    End Sub

    Private Sub CalcListini()

        ' Hides the price panel when there is no current row to price.
        If APrestazioniBindingSource.Count = 0 Then
            GroupBox1.Visible = False
            Exit Sub
        End If

        Dim cmd As New OleDbCommand
        Dim con As New OleDbConnection
        Dim rs As OleDbDataReader = Nothing
        Dim rw As DataRowView = APrestazioniBindingSource.Current
        Dim Aliquota As Integer
        ' Uses a separate connection built from the adapter's connection string, so the adapter's
        ' connection is left untouched.
        con.ConnectionString = APrestazioniTableAdapter.Connection.ConnectionString
        cmd.Connection = con
        cmd.Connection.Open()
        Try

        If Not IsDBNull(rw("aliquota iva")) Then
            cmd.CommandText = "select aliquota from tabellaiva where codice=?"
            ' Takes the VAT code from the stored combo text: "(Cod. 22) ..." gives "22". If no row
            ' matches, or the field is null, the rate is 0.
            cmd.Parameters.AddWithValue("@codice", Mid(CStr(rw("aliquota iva")), 7, 2))
            rs = cmd.ExecuteReader
            If Not rs.Read Then
                Aliquota = 0
            Else
                Aliquota = CInt(rs("aliquota"))
            End If
            rs.Close()
            cmd.Parameters.Clear()
        Else
            Aliquota = 0
        End If

        cmd.CommandText = "select * from tariffe"
        rs = cmd.ExecuteReader
        While rs.Read
            ListView1.Items.Add(rs("nome"))
            ' Net price = hourly cost × (100 + ricarico)/100 × (100 − sconto)/100. For a cost of
            ' 50, ricarico 20 and sconto 10: 50 × 1.2 × 0.9 = 54.
            ListView1.Items(ListView1.Items.Count - 1).SubItems.Add(Format(rw("costo orario") * (CDbl(rs("ricarico")) + 100) / 100 * ((100 - CDbl(rs("sconto"))) / 100), "#,0.00"))
            ' Parses the net column's formatted text back and adds VAT: 54 × (22 + 100)/100 =
            ' 65.88.
            ListView1.Items(ListView1.Items.Count - 1).SubItems.Add(Format(CDbl(ListView1.Items(ListView1.Items.Count - 1).SubItems(1).Text) * (Aliquota + 100) / 100, "#,0.00"))
        End While

        Finally
            If rs IsNot Nothing Then rs.Close()
            cmd.Connection.Close()
            cmd.Dispose()
            con.Dispose()
        End Try
        ' A placeholder row shows when no tariffs exist. It is added after the connection is
        ' closed.
        If ListView1.Items.Count = 0 Then
            ListView1.Items.Add("Nessuna tariffa presente")
        End If
    End Sub

    Private Sub BtnSalva_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnSalva.Click

        ' Comparing with Nothing also catches an empty string.
        If CodiceTextBox.Text = Nothing Then
            MsgBox("Inserire un codice.", MsgBoxStyle.Critical, Application.ProductName)
            Exit Sub
        End If

        Dim pos As Integer
        ' The position is saved because the refill below resets the current row.
        pos = Me.APrestazioniBindingSource.Position

        'COME PER LA RITRASMISSIONE DATI ALTRO COMPUTER SE SI PERDE LA MEMSH
        Try
            Me.Validate()
            Convalida(Me, Me.APrestazioniBindingSource)
            Me.APrestazioniBindingSource.EndEdit()
            Me.TableAdapterManager.UpdateAll(Me.BaseDataSet)
            Me.APrestazioniTableAdapter.Fill(Me.BaseDataSet.APrestazioni)
            MDIParent1.TabControl1.Enabled = True

            APrestazioniBindingSource.Position = pos

            SetEditMode(False)
            CodiceTextBox_TextChanged(CodiceTextBox, e)

        Catch exc As DBConcurrencyException
            'Gestione Errore
            MessageBox.Show("Il record che si vuole aggiornare è stato nel frattempo modificato o eliminato da un altro utente.", _
                                  "Accesso simultaneo", MessageBoxButtons.OK, MessageBoxIcon.Error)
            ' After a conflict, the table is reloaded from the database but the form stays in edit
            ' mode.
            Me.APrestazioniTableAdapter.Fill(Me.BaseDataSet.APrestazioni)
        Catch exc As Exception
            'Gestione Errore
            If Err.Number = 5 AndAlso GiaPresente(BaseDataSet.APrestazioni, "codice", CodiceTextBox.Text) Then
                MsgBox("Il codice inserito '" & CodiceTextBox.Text & "' è già presente.", MsgBoxStyle.Critical)
            Else
                MsgBox(exc.Message, MsgBoxStyle.Critical)
            End If
        Finally
        End Try

    End Sub

    Private Sub BtnSeleziona_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnSeleziona.Click
        ' Returns OK so the caller can use the current row as the selection.
        Me.DialogResult = Windows.Forms.DialogResult.OK
        Me.Close()
    End Sub

    Private Sub BtnCerca_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnCerca.Click

        ' A checked button means a filter is active, so this click clears the filter and reloads
        ' all rows.
        If BtnCerca.Checked Then
            APrestazioniBindingSource.Filter = Nothing
            APrestazioniTableAdapter.Fill(Me.BaseDataSet.APrestazioni)
            SetbuttonState()
            BtnCerca.Checked = False
        Else
            Dim filtro As String

            Dim fltr As New FiltroPrestazioni
            fltr.Owner = Me
            If fltr.ShowDialog = Windows.Forms.DialogResult.OK Then
                filtro = Nothing

                If fltr.TxtCodice.Text <> "" Then
                    ' Both fields become prefix LIKE matches joined with "and". If both fields are
                    ' empty, the filter is Nothing and the button still ends up checked.
                    filtro = "codice like '" & EscapeLike(fltr.TxtCodice.Text) & "%'"
                End If

                If fltr.TxtDescrizione.Text <> "" Then
                    If filtro <> Nothing Then filtro &= " and "
                    filtro &= "[descrizione] like '" & EscapeLike(fltr.TxtDescrizione.Text) & "%'"
                End If

                APrestazioniBindingSource.Filter = filtro

                SetbuttonState()

                ' Re-enabled here because SetbuttonState disables search when no rows match.
                BtnCerca.Enabled = True
                BtnCerca.Checked = True
            End If
        End If
        If APrestazioniBindingSource.Count = 0 Then
            BtnSeleziona.Enabled = False
        Else
            BtnSeleziona.Enabled = True
        End If
    End Sub

    Private Sub BtnFiltro_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnFiltro.Click
        BtnCerca_Click(sender, e)
        ' Mirrors the search button's checked state on this toolbar button.
        sender.checked = BtnCerca.Checked
    End Sub

    Private Sub BtnChiudi_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnChiudi.Click
        DialogResult = Windows.Forms.DialogResult.Cancel
        Close()
    End Sub

    Private Sub BtnModifica_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnModifica.Click
        SetEditMode(True)
        TabPage1.Focus()
        CodiceTextBox.Focus()
        LoadFields()
        ' After the combo is refilled, it is set to the row's stored VAT text.
        Aliquota_IVAComboBox.Text = Aliquota_IVATextBox.Text
    End Sub

    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        Dim tiva As New TabIva
        tiva.ShowDialog()
        ' Reloads the combo so rates changed in the VAT dialog appear.
        LoadFields()
    End Sub

    Private Sub BtnElimina_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnElimina.Click
        If MsgBox("Eliminare il record selezionato?", MsgBoxStyle.Question Or MsgBoxStyle.YesNo, Application.ProductName) = MsgBoxResult.No Then Exit Sub
        Try
            APrestazioniBindingSource.RemoveCurrent()
            TableAdapterManager.UpdateAll(Me.BaseDataSet)
        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.Critical)
            ' When the delete fails, refilling restores the row that was removed locally.
            APrestazioniTableAdapter.Fill(BaseDataSet.APrestazioni)
        End Try
        SetbuttonState()
    End Sub

    Private Sub Costo_orarioTextBox_KeyPress(ByVal sender As Object, _
                                       ByVal e As System.Windows.Forms.KeyPressEventArgs) _
                                       Handles Costo_orarioTextBox.KeyPress
        If e.KeyChar = ControlChars.Back Then Exit Sub
        ' Checks the text as if the key were appended at the end, whatever the caret position, and
        ' cancels the key if the result is not numeric.
        If Not IsNumeric(sender.text & e.KeyChar) Then
            e.KeyChar = ControlChars.NullChar
        End If
    End Sub

    Private Sub Costo_orarioTextBox_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles Costo_orarioTextBox.TextChanged

    End Sub

    Private Sub Costo_orarioTextBox_Validating(ByVal sender As Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles Costo_orarioTextBox.Validating
        ' Non-numeric text becomes 0; the value is then shown with grouping and two decimals, for
        ' example 1234.5 as "1,234.50" in an English culture.
        If Not IsNumeric(sender.text) Then sender.text = "0"
        sender.text = Format(CDbl(sender.text), "#,0.00")
    End Sub
End Class
