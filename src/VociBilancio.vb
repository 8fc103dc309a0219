''' <summary>
''' Edits the rows of the VociBilancio table in a Jet database through a typed dataset, a binding
''' source and a table adapter manager. Load points the adapter at the file formed from PathArchivio
''' and DBName, fills the table and starts in browse mode. New and edit switch to edit mode, and
''' save or cancel lead back to browse mode. Save and cancel reload the table after their work, so
''' the bound controls show the stored rows; delete reloads only when the update fails.
''' </summary>
Public Class VociBilancio

    Private Sub VociBilancio_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Me.VociBilancioTableAdapter.Connection.ConnectionString = "Provider=Microsoft.Jet.OLEDB.4.0;Data Source='" & PathArchivio & DBName & "'"
        Me.VociBilancioTableAdapter.Fill(Me.BaseDataSet.VociBilancio)
        SetEditMode(False)
        SetbuttonState()
    End Sub

    Private Sub BtnNuovo_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnNuovo.Click
        Me.VociBilancioBindingSource.AddNew()
        ' Moves to the last row so the bound controls show the row that AddNew has just appended.
        Me.VociBilancioBindingSource.Position = Me.VociBilancioBindingSource.Count - 1
        SetEditMode(True)
        EntrataRadioButton.Checked = True
        Me.DenominazioneTextBox.Focus()
    End Sub
    Private Sub BtnSalva_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnSalva.Click
        ' Fill below rebinds the rows, so the index is kept and restored afterwards; if the reload
        ' puts rows in a different order, the same index can select a different row.
        Dim current As Integer = VociBilancioBindingSource.Position
        Try
            'Controllo se la denominazione è vuota
            If Me.DenominazioneTextBox.Text = "" Then
                MsgBox("Inserire una denominazione.", MsgBoxStyle.Critical)
                Return
            End If
            Me.Validate()
            'Obbligatorio quando si utilizza un datagrid, fa terminare le modifiche
            Convalida(Me, Me.VociBilancioBindingSource)
            ' Commits the pending row into the dataset; without it UpdateAll would not send the
            ' edit.
            Me.VociBilancioBindingSource.EndEdit()
            Me.TableAdapterManager.UpdateAll(Me.BaseDataSet)
            Me.VociBilancioTableAdapter.Fill(Me.BaseDataSet.VociBilancio)
            MDIParent1.TabControl1.Enabled = True
            Me.VociBilancioBindingSource.Position = current
            SetEditMode(False)

        Catch dbcx As DBConcurrencyException
            MessageBox.Show("Il record che si vuole aggiornare è stato nel frattempo modificato o eliminato da un altro utente.", _
                                       "Accesso simultaneo", MessageBoxButtons.OK, MessageBoxIcon.Error)
            ' The reload drops the local changes, but edit mode stays on, so the user can edit
            ' again or cancel.
            Me.VociBilancioTableAdapter.Fill(Me.BaseDataSet.VociBilancio)
        Catch ex As Exception
            ' Error number 5, together with GiaPresente finding the name in the denominazione
            ' column, gives the duplicate message; any other failure shows the exception text, and
            ' the form stays in edit mode.
            If Err.Number = 5 AndAlso GiaPresente(BaseDataSet.VociBilancio, "denominazione", DenominazioneTextBox.Text) Then MsgBox("Il codice inserito è già presente.", MsgBoxStyle.Critical) Else MsgBox(ex.Message, MsgBoxStyle.Critical)
        Finally

        End Try

    End Sub
    Private Sub SetEditMode(ByVal Enabled As Boolean)

        Dim Control As Control
        ' Starts at the first control of Panel2, but the loop then steps through the whole form's
        ' tab order until GetNextControl returns Nothing.
        Control = SplitContainer1.Panel2.GetNextControl(Me, True)
        'loop through all controls
        Do Until Control Is Nothing
            If TypeOf Control Is TextBox Then
                DirectCast(Control, TextBox).ReadOnly = Not Enabled
                ' Copies the name box's colour so that read-only boxes do not turn grey.
                DirectCast(Control, TextBox).BackColor = DenominazioneTextBox.BackColor
            End If
            Control = GetNextControl(Control, True)

        Loop

        Me.BtnNuovo.Enabled = Not Enabled
        Me.BtnModifica.Enabled = Not Enabled
        Me.BtnElimina.Enabled = Not Enabled
        Me.BtnSalva.Enabled = Enabled
        Me.BtnAnnulla.Enabled = Enabled
        Me.ClientiDataGridView.Enabled = Not Enabled
        ' With the close box and the closing button both off, the form can only leave edit mode
        ' through save or cancel.
        Me.ControlBox = Not Enabled
        Me.BtnAdatta.Enabled = Not Enabled
        Me.EntrataRadioButton.Enabled = Enabled
        Me.UscitaRadioButton.Enabled = Enabled

    End Sub

    Private Sub BtnAnnulla_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnAnnulla.Click
        ' Refilling throws away unsaved edits, including a row added by New.
        Me.VociBilancioTableAdapter.Fill(Me.BaseDataSet.VociBilancio)
        SetEditMode(False)
        SetbuttonState()
    End Sub

    Private Sub SetbuttonState()
        ' Save and cancel are off in both branches, and with no rows there is nothing to edit or
        ' delete.
        If Me.VociBilancioBindingSource.Count = 0 Then
            Me.BtnModifica.Enabled = False
            Me.BtnAnnulla.Enabled = False
            Me.BtnElimina.Enabled = False
            Me.BtnSalva.Enabled = False
        Else
            Me.BtnSalva.Enabled = False
            Me.BtnAnnulla.Enabled = False
            Me.BtnModifica.Enabled = True
            Me.BtnElimina.Enabled = True
        End If
    End Sub


    Private Sub BtnElimina_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnElimina.Click
        If MsgBox("Eliminare il record selezionato?", MsgBoxStyle.Question + MsgBoxStyle.YesNo, Application.ProductName) = MsgBoxResult.No Then
            Exit Sub
        End If
        ' The row is only marked as deleted in the dataset, and UpdateAll sends the delete to the
        ' database.
        Me.VociBilancioBindingSource.RemoveCurrent()
        Try
            Me.TableAdapterManager.UpdateAll(Me.BaseDataSet)
        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.Critical)
            ' Reloading shows the rows as they are in the database.
            Me.VociBilancioTableAdapter.Fill(Me.BaseDataSet.VociBilancio)
        End Try
        ' Deleting the last row leaves the count at zero, which turns off edit and delete.
        SetbuttonState()

    End Sub



    Private Sub BtnAdatta_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnAdatta.Click
        Me.Close()
    End Sub
    Private Sub BtnModifica_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnModifica.Click
        Me.TabPage1.Focus()
        SetEditMode(True)
        Me.DenominazioneTextBox.Focus()
    End Sub
End Class
