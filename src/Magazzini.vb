''' <summary>
''' Maintains the list of warehouses in an Access database through a bound grid and text boxes on
''' TabPage1. Load points the table adapter at the database file, fills the Magazzini table and
''' starts in read-only mode. Nuovo or Modifica switches to edit mode and records the name before
''' editing in NomePrecedente. Salva writes the row through TableAdapterManager, reloads, and
''' renames matching rows in the magazzino table. Elimina first deletes that warehouse's rows from
''' magazzino, then removes the warehouse, and Annulla reloads to drop unsaved edits.
''' </summary>
Public Class Magazzini
    ''' <summary>
    ''' Uses the same validate, end-edit and update-all order as BtnSalva_Click, but has no
    ''' empty-name check, no reload and no rename carry-over.
    ''' </summary>
    Private Sub MagazziniBindingNavigatorSaveItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        Me.Validate()
        Convalida(Me, Me.MagazziniBindingSource)
        Me.MagazziniBindingSource.EndEdit()
        Me.TableAdapterManager.UpdateAll(Me.BaseDataSet)

    End Sub

    Private Sub Magazzini_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' The path is quoted in Data Source so it may contain spaces; the commands in
        ' BtnSalva_Click and BtnElimina_Click reuse this connection and so reach the same file.
        Me.MagazziniTableAdapter.Connection.ConnectionString = "Provider=Microsoft.Jet.OLEDB.4.0;Data Source='" & PathArchivio & DBName & "'"
        Me.MagazziniTableAdapter.Fill(Me.BaseDataSet.Magazzini)
        SetEditMode(False)
    End Sub

    Private Sub CommentiTextBox_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CommentiTextBox.TextChanged

    End Sub

    Private Sub CommentiLabel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)

    End Sub
    ''' <summary>
    ''' An empty string marks a new warehouse, so BtnSalva_Click has no old name to rename.
    ''' </summary>
    Dim NomePrecedente As String
    Private Sub BtnNuovo_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnNuovo.Click
        MagazziniBindingSource.AddNew()
        ' AddNew appends the row, and moving to the last position makes the bound controls show
        ' it.
        MagazziniBindingSource.Position = MagazziniBindingSource.Count - 1
        SetEditMode(True)
        NomeTextBox.Focus()
        NomePrecedente = ""
    End Sub

    Private Sub BtnModifica_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnModifica.Click
        TabPage1.Focus()
        SetEditMode(True)
        NomeTextBox.Focus()
        ' Read before any typing, so it holds the stored name of the current row.
        NomePrecedente = NomeTextBox.Text
    End Sub

    Private Sub BtnSalva_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnSalva.Click
        Dim I As Integer
        ' Fill reloads the rows and moves the position, so the index is kept and restored
        ' afterwards by position, not by key.
        I = MagazziniBindingSource.Position
        Try
            If NomeTextBox.Text = "" Then
                MsgBox("Inserire un nome.", MsgBoxStyle.Critical)
                Exit Sub
            End If
            ' Validate pushes pending control values into the binding, EndEdit commits them to the
            ' DataSet row, and only then can UpdateAll write them.
            Me.Validate()
            Convalida(Me, Me.MagazziniBindingSource)
            Me.MagazziniBindingSource.EndEdit()
            Me.TableAdapterManager.UpdateAll(Me.BaseDataSet)
            Me.MagazziniTableAdapter.Fill(Me.BaseDataSet.Magazzini)

            MDIParent1.TabControl1.Enabled = True
            MagazziniBindingSource.Position = I
            ' NomePrecedente holds the name from before the edit, or "" for a new warehouse. Only a rename
            ' is carried over to the stock movements in magazzino, which are matched by the old
            ' name.
            If NomePrecedente <> "" Then
                Dim C As New OleDb.OleDbCommand()
                C.Connection = Me.MagazziniTableAdapter.Connection
                C.Connection.Open()
                Try
                    ' OleDb parameters are positional, so the new name must be added before the
                    ' old one to match the two ? marks; renaming "A" to "B" changes every
                    ' magazzino row holding "A" into "B".
                    C.CommandText = "update magazzino set magazzino=? where magazzino=?"
                    C.Parameters.AddWithValue("@NuovoNome", NomeTextBox.Text)
                    C.Parameters.AddWithValue("@VecchioNome", NomePrecedente)
                    C.ExecuteNonQuery()
                Finally
                    C.Connection.Close()
                End Try
            End If
            SetEditMode(False)
        Catch ex As System.Data.DBConcurrencyException
            MessageBox.Show("Il record che si vuole aggiornare è stato nel frattempo modificato o eliminato da un altro utente.", "Accesso simultaneo", MessageBoxButtons.OK, MessageBoxIcon.Error)
            ' The reload drops local changes, and edit mode stays on so the user can retry.
            Me.MagazziniTableAdapter.Fill(Me.BaseDataSet.Magazzini)
        Catch ex As Exception
            ' A duplicate-name message is shown only when error 5 comes with GiaPresente finding
            ' the typed name in the table.
            If Err.Number = 5 AndAlso GiaPresente(BaseDataSet.Magazzini, "nome", NomeTextBox.Text) Then
                MsgBox("Il codice inserito è già presente.", MsgBoxStyle.Critical)
            Else
                MsgBox(ex.Message, MsgBoxStyle.Critical)
            End If
        Finally

        End Try
    End Sub

    Private Sub BtnElimina_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnElimina.Click
        ' The last warehouse cannot be removed; with none left, SetbuttonState has already
        ' disabled this button.
        If MagazziniBindingSource.Count = 1 Then
            MsgBox("Impossibile eliminare l'unico magazzino presente.", MsgBoxStyle.Information, Application.ProductName)
            Exit Sub
        End If
        If MsgBox("Eliminare il record selezionato?", MsgBoxStyle.YesNo Or MsgBoxStyle.Question, Application.ProductName) = MsgBoxResult.No Then Exit Sub
        If MsgBox("Tutte le operazioni effettuate in questo magazzino saranno eliminate. Continuare?", MsgBoxStyle.YesNo Or MsgBoxStyle.Question, Application.ProductName) = MsgBoxResult.No Then Exit Sub

        Dim C As New OleDb.OleDbCommand()
        C.Connection = Me.MagazziniTableAdapter.Connection
        C.Connection.Open()
        ' This delete runs on its own, outside the later UpdateAll, so these rows stay deleted
        ' even if removing the warehouse then fails and the table is reloaded.
        Try
            C.CommandText = "delete * from magazzino where magazzino=?"
            C.Parameters.AddWithValue("@Nome", NomeTextBox.Text)
            C.ExecuteNonQuery()
        Finally
            C.Connection.Close()
        End Try

        Try
            MagazziniBindingSource.RemoveCurrent()

            Me.TableAdapterManager.UpdateAll(BaseDataSet)
        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.Critical)
            MagazziniTableAdapter.Fill(BaseDataSet.Magazzini)
        End Try
        SetbuttonState()
    End Sub

    Private Sub SetbuttonState()
        ' Called only outside edit mode, so Save and Cancel are off in both branches.
        If Me.MagazziniBindingSource.Count = 0 Then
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

    Private Sub SetEditMode(ByVal Enabled As Boolean)
        Dim Ctrl As Control
        ' Controls that are not TextBoxes make CType throw InvalidCastException and are skipped.
        For Each Ctrl In Me.TabPage1.Controls
            Try 'TextBox
                Dim txt As TextBox = CType(Ctrl, TextBox)
                txt.ReadOnly = Not Enabled
                txt.BackColor = NomeTextBox.BackColor
            Catch ex As System.InvalidCastException
            End Try
        Next
        ' Disabling the parent tabs, the control box and BtnAdatta keeps the user on this form
        ' until Save or Cancel ends editing.
        MDIParent1.TabControl1.Enabled = Not Enabled
        BtnNuovo.Enabled = Not Enabled
        BtnModifica.Enabled = Not Enabled
        BtnElimina.Enabled = Not Enabled
        BtnSalva.Enabled = Enabled
        BtnAnnulla.Enabled = Enabled
        ClientiDataGridView.Enabled = Not Enabled
        ControlBox = Not Enabled
        BtnAdatta.Enabled = Not Enabled
    End Sub


    Private Sub BtnAnnulla_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnAnnulla.Click
        ' Reloading discards any unsaved change, including a row added by BtnNuovo_Click.
        Me.MagazziniTableAdapter.Fill(Me.BaseDataSet.Magazzini)
        SetEditMode(False)
        SetbuttonState()
    End Sub

    Private Sub BtnAdatta_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnAdatta.Click
        Me.Close()
    End Sub
End Class
