''' <summary>
''' A Windows Forms editor for cash operations, bound through a BindingSource and table adapter to
''' the OperazioniCassa table of a Jet database. It switches between a read-only view and an edit
''' mode: edit mode swaps the bound text boxes for combo boxes that LoadFields and LoadVBilancio
''' fill from the banche and vocibilancio tables. Saving, cancelling and deleting all reload the
''' table and then reset the buttons through SetEditMode and SetbuttonState. The table adapter's
''' single connection is shared by the fill calls and by both list loaders, which open and close it
''' around each query. A toggle search button applies a row filter built from the FiltroCassa
''' dialog.
''' </summary>
Public Class OperazioniCassa

    Private Sub OperazioniCassa_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' The connection string has to be set before the first Fill. LoadFields and LoadVBilancio
        ' borrow this same connection object.
        OperazioniCassaTableAdapter.Connection.ConnectionString = "Provider=Microsoft.Jet.OLEDB.4.0;Data Source='" & PathArchivio & DBName & "'"
        Me.OperazioniCassaTableAdapter.Fill(Me.BaseDataSet.OperazioniCassa)
        SetEditMode(False)
        SetbuttonState()
        ' Sorts the grid by its first column so rows appear in ascending order after loading.
        ClientiDataGridView.Sort(ClientiDataGridView.Columns(0), System.ComponentModel.ListSortDirection.Ascending)

    End Sub


#Region "Bottoni"

    Private Sub BtnNuovo_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnNuovo.Click
        ' AddNew appends the new row at the end, so moving to Count - 1 makes it the current
        ' record that the controls edit.
        OperazioniCassaBindingSource.AddNew()
        OperazioniCassaBindingSource.Position = OperazioniCassaBindingSource.Count - 1
        SetEditMode(True)
        ' Setting Checked fires the CheckedChanged handlers only when the value actually changes,
        ' so Cb2TextBox is set to "Cassa" explicitly further down as well.
        CassaRadioButton.Checked = True
        Cassa1RadioButton.Checked = True
        DescrizioneTextBox.Focus()
        LoadVBilancio()
        DataDateTimePicker.Text = Nothing
        Cb1TextBox.Text = Format(0, "#,0.00")
        OperazioneComboBox.Text = "asd"
        Cb2TextBox.Text = "Cassa"
        ' Selecting index 0 raises SelectedIndexChanged, which calls LoadVBilancio again. The
        ' budget-item list is then loaded for the first operation type rather than for the
        ' placeholder text.
        OperazioneComboBox.SelectedIndex = 0

    End Sub

    Private Sub Cassa1RadioButton_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles Cassa1RadioButton.CheckedChanged
        ' When the cash option is chosen for the second account, no bank is needed, so the bank
        ' combo box is disabled.
        If sender.checked Then
            Conto_movimentato_2ComboBox.Enabled = False
        Else
            Conto_movimentato_2ComboBox.Enabled = True
        End If
    End Sub
    Private Sub SetEditMode(ByVal Enabled As Boolean)
        ' Walks the form's controls in tab order. It makes every TextBox read-only outside edit
        ' mode, and gives each one DescrizioneTextBox's colour so that ReadOnly does not grey it
        ' out.
        Dim cnt As Control = SplitContainer1.Panel2.GetNextControl(Me, True)
        Do While cnt IsNot Nothing
            If TypeOf cnt Is TextBox Then
                DirectCast(cnt, TextBox).ReadOnly = Not Enabled
                DirectCast(cnt, TextBox).BackColor = DescrizioneTextBox.BackColor
            End If
            cnt = Me.GetNextControl(cnt, True)
        Loop
        ' The parent's tab control is locked while editing, so the user cannot switch away with
        ' unsaved changes. This is skipped when ToolStrip1 is hidden.
        If ToolStrip1.Visible Then MDIParent1.TabControl1.Enabled = Not Enabled

        BtnNuovo.Enabled = Not Enabled

        BtnModifica.Enabled = Not Enabled
        BtnElimina.Enabled = Not Enabled
        BtnSalva.Enabled = Enabled
        BtnAnnulla.Enabled = Enabled
        ClientiDataGridView.Enabled = Not Enabled
        Button1.Visible = Enabled
        Button2.Visible = Enabled
        Button3.Visible = Enabled
        Button4.Visible = Enabled
        ' Each field has a combo box shown while editing and a bound text box shown while viewing;
        ' each pair is toggled in opposite directions.
        OperazioneComboBox.Visible = Enabled
        OperazioneTextBox.Visible = Not Enabled
        Conto_movimentatoComboBox.Visible = Enabled
        Conto_movimentatoTextBox.Visible = Not Enabled
        Conto_movimentato_2ComboBox.Visible = Enabled
        Conto_movimentato_2TextBox.Visible = Not Enabled
        VoceBilancioComboBox.Visible = Enabled
        VoceBilancioTextBox.Visible = Not Enabled

        DataDateTimePicker.Visible = Enabled
        DataTextBox.Visible = Not Enabled
        Cassa1RadioButton.Enabled = Enabled
        CassaRadioButton.Enabled = Enabled
        Banca1RadioButton.Enabled = Enabled
        BancaRadioButton.Enabled = Enabled

        BtnCerca.Enabled = Not Enabled
        ' Refreshes the bank lists every time the mode changes, so banks added elsewhere appear.
        LoadFields()

    End Sub

    Private Sub CassaRadioButton_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles CassaRadioButton.CheckedChanged
        ' Cash as the first account disables the bank choice and records "Cassa" in Cb2TextBox;
        ' any other choice records "Banca".
        If sender.checked Then
            Me.Conto_movimentatoComboBox.Enabled = False
            Cb2TextBox.Text = "Cassa"
        Else
            Me.Conto_movimentatoComboBox.Enabled = True
            Cb2TextBox.Text = "Banca"
        End If
    End Sub

    Private Sub BtnSalva_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnSalva.Click
        ' Fill repositions the binding source, so the current position is saved and restored after
        ' the reload.
        Dim Ps As Integer = OperazioniCassaBindingSource.Position
        Try
            If DescrizioneTextBox.Text = "" Then
                MsgBox("Inserire una descrizione.", MsgBoxStyle.Critical)
                Exit Sub
            End If
            ' The order matters: Validate pushes pending control values, EndEdit commits the row,
            ' and UpdateAll writes it. After that, Fill reloads the table with the database
            ' values.
            Me.Validate()
            Convalida(Me, Me.OperazioniCassaBindingSource)
            Me.OperazioniCassaBindingSource.EndEdit()
            Me.TableAdapterManager.UpdateAll(Me.BaseDataSet)
            Me.OperazioniCassaTableAdapter.Fill(Me.BaseDataSet.OperazioniCassa)
            MDIParent1.TabControl1.Enabled = True
            OperazioniCassaBindingSource.Position = Ps
            SetEditMode(False)
        Catch ex2 As DBConcurrencyException
            Dim Result As System.Windows.Forms.DialogResult = System.Windows.Forms.MessageBox.Show("Il record che si vuole aggiornare è stato nel frattempo modificato o eliminato da un altro utente.", "Accesso simultaneo", System.Windows.Forms.MessageBoxButtons.OK, System.Windows.Forms.MessageBoxIcon.Error)
            ' On a concurrency conflict the local change is discarded by reloading, and the form
            ' stays in edit mode.
            OperazioniCassaTableAdapter.Fill(BaseDataSet.OperazioniCassa)
        Catch ex As Exception
            ' An error numbered 5 is reported as a duplicate description. Any other error shows
            ' its own message, and the form stays in edit mode.
            If Err.Number = 5 Then
                MsgBox("La descrizione inserita è già presente.", MsgBoxStyle.Critical)
            Else
                MsgBox(ex.Message, MsgBoxStyle.Critical)
            End If
        Finally
        End Try
    End Sub

    Private Sub BtnAnnulla_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnAnnulla.Click
        ' Reloading the table replaces any pending edits or added row before the form leaves edit
        ' mode.
        Me.OperazioniCassaTableAdapter.Fill(Me.BaseDataSet.OperazioniCassa)
        SetEditMode(False)
        SetbuttonState()
    End Sub
    ''' <summary>
    ''' With no rows, Modifica and Elimina are disabled. Salva and Annulla are off in both branches,
    ''' so this belongs after leaving edit mode.
    ''' </summary>
    Private Sub SetbuttonState()
        If OperazioniCassaBindingSource.Count = 0 Then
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
    Private Sub LoadFields()
        Dim cm_Banche As New OleDb.OleDbCommand
        cm_Banche.Connection = OperazioniCassaTableAdapter.Connection
        cm_Banche.Connection.Open()
        Try
        ' Grouping on codice and banca removes duplicate pairs. Each entry is formatted as "(Cod.
        ' code) name" and added to both account lists.
        cm_Banche.CommandText = "select codice,banca from banche group by codice,banca"
        Dim R_Banche As OleDb.OleDbDataReader = cm_Banche.ExecuteReader
        Conto_movimentatoComboBox.Items.Clear()
        Conto_movimentato_2ComboBox.Items.Clear()
        While R_Banche.Read
            Conto_movimentatoComboBox.Items.Add("(Cod. " & R_Banche.Item("codice") & ") " & R_Banche.Item("banca"))
            Conto_movimentato_2ComboBox.Items.Add("(Cod. " & R_Banche.Item("codice") & ") " & R_Banche.Item("banca"))
        End While
        R_Banche.Close()
        Finally
            ' The Finally block closes the shared connection even if the query or reading fails,
            ' so later Fill calls find it closed.
            cm_Banche.Connection.Close()
            cm_Banche.Dispose()
        End Try

    End Sub
    Private Sub LoadVBilancio()
        Dim cm_Voci As New OleDb.OleDbCommand
        cm_Voci.Connection = OperazioniCassaTableAdapter.Connection
        ' If the shared connection is already open, the method returns without touching the list,
        ' and the previous items stay.
        If Not cm_Voci.Connection.State = ConnectionState.Open Then
            cm_Voci.Connection.Open()
        Else
            Exit Sub
        End If

        If Me.OperazioneComboBox.Text = "Entrata" Then
            ' Jet stores Yes/No as -1 for true and 0 for false. "Entrata" lists income items; any
            ' other operation text lists the rest.
            cm_Voci.CommandText = "select denominazione from vocibilancio where entrata=-1 group by denominazione"
        Else
            cm_Voci.CommandText = "select denominazione from vocibilancio where entrata=0 group by denominazione"
        End If

        Dim R_Voci As OleDb.OleDbDataReader = cm_Voci.ExecuteReader
        Me.VoceBilancioComboBox.Items.Clear()
        ' The leading empty item lets the user leave the budget item blank.
        Me.VoceBilancioComboBox.Items.Add("")
        While R_Voci.Read
            Me.VoceBilancioComboBox.Items.Add(R_Voci.Item("denominazione"))
        End While
        R_Voci.Close()
        cm_Voci.Connection.Close()
        cm_Voci.Dispose()
    End Sub
    Private Sub BtnModifica_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnModifica.Click
        SetEditMode(True)
        TabPage1.Focus()
        DescrizioneTextBox.Focus()
        ' SetEditMode has already loaded the bank lists. The budget list is then loaded for the
        ' record's current operation.
        LoadFields()
        LoadVBilancio()
    End Sub
    Private Sub Button3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button3.Click
        Dim F As New VociBilancio
        F.ShowDialog()
        ' Reloads after the dialog closes so items added there are offered right away.
        LoadVBilancio()
    End Sub

    Private Sub Button2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button2.Click
        ' The picker shows its second toolbar instead of the first. On OK the chosen code and name
        ' become the counterparty, in the same "(Cod. code) name" form as the bank entries.
        Dim F As New AFornitori
        F.ToolStrip1.Visible = False
        F.ToolStrip2.Visible = True
        F.ControlBox = True
        F.MinimizeBox = False
        F.MaximizeBox = False
        F.ShowDialog()
        If F.DialogResult = Windows.Forms.DialogResult.OK Then
            Me.ContropartitaTextBox.Text = "(Cod. " & F.CodiceTextBox.Text & ") " & F.Ragione_socialeTextBox.Text
        End If
    End Sub

    Private Sub OperazioneComboBox_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles OperazioneComboBox.SelectedIndexChanged
        LoadVBilancio()
    End Sub

    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        Dim F As New AClienti
        F.ToolStrip1.Visible = False
        F.ToolStrip2.Visible = True
        F.ControlBox = True
        F.MinimizeBox = False
        F.MaximizeBox = False
        F.ShowDialog()
        If F.DialogResult = Windows.Forms.DialogResult.OK Then
            Me.ContropartitaTextBox.Text = "(Cod. " & F.CodiceTextBox.Text & ") " & F.Ragione_socialeTextBox.Text
        End If
    End Sub

    Private Sub Cb1TextBox_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles Cb1TextBox.KeyPress
        ' Backspace is always allowed.
        If e.KeyChar = ControlChars.Back Then Exit Sub
        ' Tests the text as it would be after the key. For example, "12" plus "a" gives "12a",
        ' which is not numeric, so the key is discarded by blanking KeyChar.
        If Not IsNumeric(sender.text & e.KeyChar) Then
            e.KeyChar = ""
        End If
    End Sub

    Private Sub Cb1TextBox_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles Cb1TextBox.TextChanged

    End Sub

    Private Sub Cb1TextBox_Validating(ByVal sender As Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles Cb1TextBox.Validating
        ' Non-numeric text such as an empty box becomes "0". The value is then rewritten with
        ' group separators and two decimals, e.g. 1234.5 becomes 1,234.50 under an English
        ' culture.
        If Not IsNumeric(sender.text) Then
            sender.text = "0"
        End If
        sender.text = Format(CDbl(sender.text), "#,0.00")
    End Sub

    Private Sub BtnElimina_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnElimina.Click
        ' Answering No leaves the record untouched.
        If MsgBox("Eliminare il record selezionato?", MsgBoxStyle.Question Or MsgBoxStyle.YesNo, Application.ProductName) = MsgBoxResult.No Then Exit Sub
        Try
            OperazioniCassaBindingSource.RemoveCurrent()
            TableAdapterManager.UpdateAll(Me.BaseDataSet)
        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.Critical)
            ' If the delete cannot be written, reloading restores the removed row in the grid.
            OperazioniCassaTableAdapter.Fill(BaseDataSet.OperazioniCassa)
        End Try
        SetbuttonState()
    End Sub


#End Region

    Private Sub BtnCerca_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles BtnCerca.Click
        ' BtnCerca works as a toggle: while checked, a click clears the filter and reloads all
        ' rows.
        If BtnCerca.Checked Then
            OperazioniCassaBindingSource.Filter = Nothing
            OperazioniCassaTableAdapter.Fill(BaseDataSet.OperazioniCassa)
            SetbuttonState()
            BtnCerca.Checked = False
        Else
            Dim n As New FiltroCassa
            n.Owner = Me
            If n.ShowDialog() = Windows.Forms.DialogResult.OK Then
                ' f stays Nothing until a criterion is added. In VB, Nothing compares equal to an
                ' empty string, so the first condition gets no leading " and ", and with no
                ' criteria the filter shows every row.
                Dim f As String = Nothing
                If n.Descrizione.Text <> "" Then f = "descrizione like '%" & EscapeLike(n.Descrizione.Text) & "%'"
                If n.Operazione.Text <> "" Then
                    If f <> Nothing Then f &= " and "
                    ' Operation matches by prefix, while description, accounts and counterparty
                    ' match anywhere in the text. For example, filling both description and
                    ' operation gives descrizione like '%X%' and [operazione] like 'Y%'.
                    f &= "[operazione] like '" & EscapeLike(n.Operazione.Text) & "%'"
                End If
                If n.Conto1.Text <> "" Then
                    If f <> Nothing Then f &= " and "
                    f &= "[conto movimentato] like '%" & EscapeLike(n.Conto1.Text) & "%'"
                End If
                If n.Conto2.Text <> "" Then
                    If f <> Nothing Then f &= " and "
                    f &= "[conto movimentato 2] like '%" & EscapeLike(n.Conto2.Text) & "%'"
                End If
                If n.Contropartita.Text <> "" Then
                    If f <> Nothing Then f &= " and "
                    f &= "[contropartita] like '%" & EscapeLike(n.Contropartita.Text) & "%'"
                End If
                If n.RadioButton2.Checked Then
                    If f <> Nothing Then f &= " and "
                    ' Row-filter date literals sit between # signs and are read month first, hence
                    ' the MM/dd/yyyy format.
                    f &= "[data] = #" & Format(n.DateTimePicker1.Value, "MM/dd/yyyy") & "#"
                End If
                OperazioniCassaBindingSource.Filter = f
                SetbuttonState()
                BtnCerca.Enabled = True
                BtnCerca.Checked = True
            End If
        End If
    End Sub

    Private Sub Button4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button4.Click
        Dim F As New Soci
        F.ToolStrip1.Visible = False
        F.ToolStrip2.Visible = True
        F.ControlBox = True
        F.MinimizeBox = False
        F.MaximizeBox = False
        F.ShowDialog()
        If F.DialogResult = Windows.Forms.DialogResult.OK Then
            ' Members are written as "(Cod. code) name surname", unlike the single business name
            ' used for clients and suppliers.
            Me.ContropartitaTextBox.Text = "(Cod. " & F.CodiceTextBox.Text & ") " & F.NomeTextBox.Text & " " & F.CognomeTextBox.Text
        End If
    End Sub

End Class
