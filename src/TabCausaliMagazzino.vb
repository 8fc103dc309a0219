''' <summary>
''' Edits the TabCausaliMagazzino table through a table adapter, binding source and table adapter
''' manager. Load opens the Jet database, fills the dataset and puts the form in browse mode.
''' BtnNuovo and BtnModifica switch to edit mode, and only BtnSalva or BtnAnnulla switch back. Save
''' and delete push changes with UpdateAll, and save and cancel reload the table with Fill.
''' SetEditMode and SetbuttonState set the same buttons, so where both run, SetbuttonState comes
''' second and its row-count choice wins.
''' </summary>
Public Class TabCausaliMagazzino

    Private Sub TabCausaliMagazzino_Disposed(sender As System.Object, e As System.EventArgs) Handles Me.Disposed
    End Sub

    Private Sub TabCausaliMagazzino_FormClosing(sender As System.Object, e As System.Windows.Forms.FormClosingEventArgs) Handles Me.FormClosing
    End Sub

    Private Sub TabCausaliMagazzino_Load(sender As System.Object, e As System.EventArgs) Handles Me.Load
        ' The connection string is rebuilt from PathArchivio and DBName before the first Fill.
        Me.TabCausaliMagazzinoTableAdapter.Connection.ConnectionString =
            "Provider=Microsoft.Jet.OLEDB.4.0;Data Source='" & PathArchivio & DBName & "'"
        Me.TabCausaliMagazzinoTableAdapter.Fill(Me.BaseDataSet.TabCausaliMagazzino)
        ' Clearing first keeps the combo at exactly two entries, so index 0 is always Carico when
        ' BtnNuovo selects it.
        MovimentoComboBox.Items.Clear()
        MovimentoComboBox.Items.Add("Carico")
        MovimentoComboBox.Items.Add("Scarico")
        SetEditMode(False)
        SetbuttonState()
    End Sub

    Private Sub BtnNuovo_Click(sender As System.Object, e As System.EventArgs) Handles BtnNuovo.Click
        TabCausaliMagazzinoBindingSource.AddNew()
        ' Points the bound controls at the last row so that the new row is the one shown.
        TabCausaliMagazzinoBindingSource.Position = TabCausaliMagazzinoBindingSource.Count - 1
        SetEditMode(True)
        MovimentoComboBox.Focus()
        ' Clearing Text and then selecting index 0 makes each new record start as Carico.
        MovimentoComboBox.Text = Nothing
        MovimentoComboBox.SelectedIndex = 0
    End Sub

    Private Sub SetEditMode(Enabled As Boolean)
        ' Modalita' editing (Enabled=True) ON/OFF
        For Each ctrl As Control In TabPage1.Controls
            ' Any control that is not a TextBox throws InvalidCastException on this cast and is
            ' skipped. Only text boxes get the read-only toggle and the colour copied from
            ' MovimentoTextBox.
            Try
                Dim my As TextBox = ctrl
                my.ReadOnly = Not Enabled
                my.BackColor = MovimentoTextBox.BackColor
            Catch ex As InvalidCastException
            End Try
        Next
        ' The combo takes the place of the text box only while editing.
        MovimentoComboBox.Visible = Enabled
        MovimentoTextBox.Visible = Not Enabled
        BtnNuovo.Enabled = Not Enabled
        BtnModifica.Enabled = Not Enabled
        BtnElimina.Enabled = Not Enabled
        BtnSalva.Enabled = Enabled
        BtnAnnulla.Enabled = Enabled
        ' Disabling the grid and the control box keeps the user from changing rows or closing the
        ' form while an edit is pending.
        ClientiDataGridView.Enabled = Not Enabled
        Me.ControlBox = Not Enabled
        BtnAdatta.Enabled = Not Enabled
    End Sub

    Private Sub BtnModifica_Click(sender As System.Object, e As System.EventArgs) Handles BtnModifica.Click
        TabPage1.Focus()
        SetEditMode(True)
        MovimentoComboBox.Focus()
    End Sub

    Private Sub BtnSalva_Click(sender As System.Object, e As System.EventArgs) Handles BtnSalva.Click

        ' Position is kept because the Fill after UpdateAll reloads the table. Restoring it keeps
        ' the same index selected, so row 3 of 10 stays at index 3.
        Dim pos As Int32 = TabCausaliMagazzinoBindingSource.Position
        Try
            ' An empty description returns before anything is saved, and the form stays in edit
            ' mode.
            If DescrizioneTextBox.Text = "" Then MsgBox("Inserire una descrizione.", MsgBoxStyle.Critical) : Exit Sub

            Me.Validate()
            Convalida(Me, Me.TabCausaliMagazzinoBindingSource)
            Me.TabCausaliMagazzinoBindingSource.EndEdit()
            Me.TableAdapterManager.UpdateAll(Me.BaseDataSet)
            Me.TabCausaliMagazzinoTableAdapter.Fill(Me.BaseDataSet.TabCausaliMagazzino)
            MDIParent1.TabControl1.Enabled = True
            TabCausaliMagazzinoBindingSource.Position = pos
            SetEditMode(False)
        Catch ex As Data.DBConcurrencyException
            MessageBox.Show("Il record che si vuole aggiornare è stato nel " _
                & "frattempo modificato o eliminato da un altro utente.", "Accesso simultaneo", _
                MessageBoxButtons.OK, MessageBoxIcon.Error)
            ' Reloading discards the local changes, but edit mode stays on, so the user can edit
            ' again or cancel.
            Me.TabCausaliMagazzinoTableAdapter.Fill(Me.BaseDataSet.TabCausaliMagazzino)
        Catch ex As Exception
            ' An exception whose Err.Number is 5 is reported as a duplicate description only when
            ' another row already holds the same description.
            If Err.Number = 5 AndAlso GiaPresente(BaseDataSet.TabCausaliMagazzino, "descrizione", DescrizioneTextBox.Text) Then
                MsgBox("La descrizione inserita è già presente.", MsgBoxStyle.Critical)
            Else
                MsgBox(ex.Message, MsgBoxStyle.Critical)
            End If
        Finally

        End Try
    End Sub

    Private Sub BtnElimina_Click(sender As System.Object, e As System.EventArgs) Handles BtnElimina.Click
        If MsgBox("Eliminare il record selezionato?", vbQuestion + vbYesNo, Application.ProductName) = vbNo Then Exit Sub

        Try
            Me.TabCausaliMagazzinoBindingSource.RemoveCurrent()
            Me.TableAdapterManager.UpdateAll(Me.BaseDataSet)
        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.Critical)
            ' Undoes the removal and any other unsaved change in the table, so the rows match the
            ' database again.
            Me.BaseDataSet.TabCausaliMagazzino.RejectChanges()
        End Try
        ' Runs whether or not the delete succeeded. Deleting the last row leaves BtnModifica and
        ' BtnElimina disabled.
        SetbuttonState()
    End Sub

    Private Sub SetbuttonState()
        If TabCausaliMagazzinoBindingSource.Count = 0 Then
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

    Private Sub BtnAdatta_Click(sender As System.Object, e As System.EventArgs) Handles BtnAdatta.Click
        Close()
    End Sub

    Private Sub BtnAnnulla_Click(sender As System.Object, e As System.EventArgs) Handles BtnAnnulla.Click
        ' Refilling from the database throws away unsaved edits, including a row added by
        ' BtnNuovo.
        Me.TabCausaliMagazzinoTableAdapter.Fill(Me.BaseDataSet.TabCausaliMagazzino)
        SetEditMode(False)
        SetbuttonState()
    End Sub

End Class
