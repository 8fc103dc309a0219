' Maintains the Tariffe table in a Jet database through a bound form. Load points the table
' adapter at the archive file named in Common and fills BaseDataSet; edits flow from the bound
' text boxes through TariffeBindingSource into the dataset and back to the file via
' TableAdapterManager.UpdateAll. SetEditMode and SetbuttonState switch the form between browsing
' and editing, so Nuovo or Modifica must precede Salva or Annulla. After each save, cancel or
' failed delete, the table is refilled from the file, so the dataset never keeps changes that were
' not written.
Imports System.Data.OleDb
Public Class Tariffe

    Private Sub Tariffe_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Me.Load
        ' Common.PathArchivio and Common.DBName are concatenated directly, so the path must end
        ' with a separator.
        TariffeTableAdapter.Connection.ConnectionString = "Provider=Microsoft.Jet.OLEDB.4.0;Data Source='" + Common.PathArchivio + Common.DBName + "'"
        Me.TariffeTableAdapter.Fill(Me.BaseDataSet.Tariffe)
        SetEditMode(False)
        SetbuttonState()
    End Sub

    Private Sub BtnNuovo_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnNuovo.Click
        Me.TariffeBindingSource.AddNew()
        ' AddNew appends the row at the end, so moving to Count - 1 shows the new blank record for
        ' editing.
        Me.TariffeBindingSource.Position = Me.TariffeBindingSource.Count - 1
        SetEditMode(True)
        RicaricoTextBox.Text = "0"
        ScontoTextBox.Text = "0"
    End Sub


    ''' <summary>
    ''' Every TabPage1 child is cast to TextBox. Other controls throw InvalidCastException, which is
    ''' caught, so only text boxes change ReadOnly and BackColor.
    ''' </summary>
    Private Sub SetEditMode(ByVal Enabled As Boolean)
        Dim ctl As Control
        For Each ctl In TabPage1.Controls
            Try
                Dim t As TextBox = ctl
                t.ReadOnly = Not Enabled
                ' Copying NomeTextBox's colour keeps all boxes the same colour whatever their
                ' ReadOnly state.
                t.BackColor = NomeTextBox.BackColor
            Catch exp As InvalidCastException
            End Try
        Next

        ' Disabling the parent tabs, grid, ControlBox and BtnAdatta keeps the user from leaving or
        ' moving to another row while a record is being edited.
        MDIParent1.TabControl1.Enabled = Not Enabled
        BtnNuovo.Enabled = Not Enabled
        BtnModifica.Enabled = Not Enabled
        BtnElimina.Enabled = Not Enabled
        BtnSalva.Enabled = Enabled
        BtnAnnulla.Enabled = Enabled
        ClientiDataGridView.Enabled = Not Enabled
        Me.ControlBox = Not Enabled
        BtnAdatta.Enabled = Not Enabled

    End Sub

    Private Sub BtnSalva_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnSalva.Click
        ' Fill below rebinds the rows and resets the position, so the current index is saved to
        ' restore it.
        Dim pos As Integer = TariffeBindingSource.Position
        Try
            If (NomeTextBox.Text = "") Then
                MsgBox("Inserire un nome.", MsgBoxStyle.Critical)
                ' Exits without leaving edit mode, so the user can correct the name.
                Exit Sub
            End If
            ' Validate runs the Validating handlers of the focused box, normalizing Ricarico or
            ' Sconto before EndEdit commits the row.
            Me.Validate()
            Convalida(Me, Me.TariffeBindingSource)
            Me.TariffeBindingSource.EndEdit()

            Me.TableAdapterManager.UpdateAll(Me.BaseDataSet)

            Me.TariffeTableAdapter.Fill(Me.BaseDataSet.Tariffe)
            MDIParent1.TabControl1.Enabled = True

            TariffeBindingSource.Position = pos
            SetEditMode(False)
            Exit Sub
        Catch ex As System.Data.DBConcurrencyException
            'Gestione eccezione DBConcurrencyException'
            MessageBox.Show("Il record che si vuole aggiornare è stato nel frattempo modificato o eliminato da un altro utente.", "Accesso simultaneo", MessageBoxButtons.OK, MessageBoxIcon.Error)
            'Ripristino alla situazione precedente'
            Me.TariffeTableAdapter.Fill(Me.BaseDataSet.Tariffe)
            ' The refill discards the pending edit, but the form stays in edit mode.
            Exit Sub
        Catch ex As Exception
            'Gestione eccezioni generiche'
            If Err.Number = 5 AndAlso GiaPresente(BaseDataSet.Tariffe, "nome", NomeTextBox.Text) Then
                MsgBox("Il nome inserito è già presente.", MsgBoxStyle.Critical)
            Else
                MsgBox(ex.Message, MsgBoxStyle.Critical)
            End If
            Exit Sub
        Finally
        End Try
    End Sub

    Private Sub BtnModifica_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnModifica.Click
        TabPage1.Focus()
        SetEditMode(True)
        NomeTextBox.Focus()
    End Sub

    Private Sub BtnAdatta_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnAdatta.Click
        Me.Close()
    End Sub

    Private Sub BtnAnnulla_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnAnnulla.Click
        MDIParent1.TabControl1.Enabled = True
        Me.TariffeTableAdapter.Fill(Me.BaseDataSet.Tariffe)
        SetEditMode(False)
        SetbuttonState()
    End Sub

    Private Sub SetbuttonState()

        ' Salva and Annulla are turned off in both branches. Modifica and Elimina are enabled only
        ' when at least one row exists. BtnNuovo is not changed here.
        If (TariffeBindingSource.Count = 0) Then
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

    Private Sub BtnElimina_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles BtnElimina.Click
        If (MsgBox("Eliminare il record selezionato?", MsgBoxStyle.Question + MsgBoxStyle.YesNo, Application.ProductName) = MsgBoxResult.No) Then Exit Sub
        Try
            ' If UpdateAll fails, the row has already been removed from the dataset, so the
            ' handlers below refill it from the file.
            Me.TariffeBindingSource.RemoveCurrent()
            Me.TableAdapterManager.UpdateAll(Me.BaseDataSet)
        Catch ex As System.Data.DBConcurrencyException
            MessageBox.Show("Il record che si vuole aggiornare è stato nel frattempo modificato o eliminato da un altro utente.", "Accesso simultaneo", MessageBoxButtons.OK, MessageBoxIcon.Error)
            'Ripristino alla situazione precedente'
            Me.TariffeTableAdapter.Fill(Me.BaseDataSet.Tariffe)
        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.Critical)
            'Ripristino alla situazione precedente'
            Me.TariffeTableAdapter.Fill(Me.BaseDataSet.Tariffe)
        End Try
        SetbuttonState()
    End Sub

    Private Sub RicaricoTextBox_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles RicaricoTextBox.KeyPress
        If (e.KeyChar = ControlChars.Back) Then Exit Sub
        ' The key is tested as if it were appended to the end of the text. For example, "12" plus
        ' "a" gives "12a", which is not numeric, so the key becomes NullChar and is dropped.
        ' Backspace is always allowed.
        If (Not IsNumeric(sender.text & e.KeyChar)) Then
            e.KeyChar = ControlChars.NullChar
        End If
    End Sub

    Private Sub ScontoTextBox_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles ScontoTextBox.KeyPress
        If (e.KeyChar = ControlChars.Back) Then Exit Sub
        If (Not IsNumeric(sender.text & e.KeyChar)) Then
            e.KeyChar = ControlChars.NullChar
        End If
    End Sub

    Private Sub ScontoTextBox_Validating(ByVal sender As Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles ScontoTextBox.Validating
        If Not IsNumeric(sender.text) Then
            ' Empty or non-numeric text becomes "0".
            sender.text = "0"
        End If
        ' This formats with grouping and up to three decimals in the current culture. For example,
        ' 1234.5678 becomes "1,234.568" under a comma-grouping, dot-decimal culture.
        sender.text = Format(CDbl(sender.text), "#,0.###")
    End Sub

    Private Sub RicaricoTextBox_Validating(ByVal sender As Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles RicaricoTextBox.Validating
        If Not IsNumeric(sender.text) Then
            sender.text = "0"
        End If
        ' This uses the same normalization as ScontoTextBox_Validating, so both fields hold
        ' formatted numbers when Salva commits them.
        sender.text = Format(CDbl(sender.text), "#,0.###")

    End Sub
End Class
