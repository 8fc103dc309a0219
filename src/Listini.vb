' A Windows Forms editor for the Listini table, with rows loaded into BaseDataSet through
' ListiniTableAdapter and written back with TableAdapterManager.UpdateAll. SetEditMode switches
' the form between browsing and editing. Nuovo and Modifica enter edit mode, while Salva, Annulla
' and the load reload the table and leave it. SetbuttonState then enables the browse buttons
' according to whether any rows exist. The Ricarico and Sconto boxes accept only keystrokes that
' keep their text numeric and are reformatted when they lose focus.
Imports System.Windows.Forms

Public Class Listini

    Private Sub ListiniBindingNavigatorSaveItem_Click(sender As System.Object, e As System.EventArgs)
        Me.Validate()
        Convalida(Me, Me.ListiniBindingSource)
        Me.ListiniBindingSource.EndEdit()
        Me.TableAdapterManager.UpdateAll(Me.BaseDataSet)
    End Sub

    Private Sub Listini_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' The connection must point at the archive file before the first Fill, or the adapter
        ' would read whatever database its designer string names.
        Me.ListiniTableAdapter.Connection.ConnectionString = ("Provider=Microsoft.Jet.OLEDB.4.0;Data Source='" + (Common.PathArchivio + (Common.DBName + "'")))

        Me.ListiniTableAdapter.Fill(Me.BaseDataSet.Listini)
        SetEditMode(False)
        Me.SetbuttonState()
    End Sub

    Private Sub BtnNuovo_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnNuovo.Click
        Me.ListiniBindingSource.AddNew()
        ' AddNew appends the row, so moving to Count - 1 makes the bound controls show the new
        ' row.
        Me.ListiniBindingSource.Position = Me.ListiniBindingSource.Count - 1
        Me.SetEditMode(True)
        ' Both numeric fields start at "0" so a new row is saved with valid numbers even if they
        ' are never touched.
        Me.RicaricoTextBox.Text = "0"
        Me.ScontoTextBox.Text = "0"
    End Sub

    Private Sub BtnSalva_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnSalva.Click

        Dim pos As Integer
        ' The position is captured before Fill reloads the table, which would otherwise leave the
        ' navigator on a different row.
        pos = Me.ListiniBindingSource.Position

        Try
            ' An empty name aborts before anything is written, and the form stays in edit mode so
            ' the user can correct it.
            If Me.NomeTextBox.Text = "" Then
                MsgBox("Inserire un nome.", MsgBoxStyle.Critical)
                Exit Sub
            End If
            Me.Validate()
            Convalida(Me, Me.ListiniBindingSource)
            Me.ListiniBindingSource.EndEdit()
            Me.TableAdapterManager.UpdateAll(Me.BaseDataSet)
            Me.ListiniTableAdapter.Fill(Me.BaseDataSet.Listini)
            MDIParent1.TabControl1.Enabled = True
            Me.ListiniBindingSource.Position = pos
            Me.SetEditMode(False)
        Catch con As System.Data.DBConcurrencyException
            MessageBox.Show("Il record che si vuole aggiornare è stato nel frattempo modificato o eliminato da un altro utente.", "Accesso simultaneo", MessageBoxButtons.OK, MessageBoxIcon.Error)
            ' Reloading discards the local edits in favour of the database copy, but edit mode is
            ' left on.
            Me.ListiniTableAdapter.Fill(Me.BaseDataSet.Listini)
        Catch ex As Exception
            ' When the error number is 5 and GiaPresente finds the typed name in the nome column,
            ' the failure is reported as a duplicate name. Any other failure shows the raw
            ' message.
            If Err.Number = 5 AndAlso GiaPresente(BaseDataSet.Listini, "nome", NomeTextBox.Text) Then
                MsgBox("Il nome inserito è già presente.", MsgBoxStyle.Critical)
            Else
                MsgBox(ex.Message, MsgBoxStyle.Critical)
            End If
        Finally

        End Try
    End Sub
    Private Sub SetEditMode(ByVal Enabled As Boolean)

        For Each ctr As Control In Me.TabPage1.Controls
            Try
                ' Assigning a non-TextBox control throws InvalidCastException, which is swallowed
                ' below, so only text boxes are toggled.
                Dim txt As TextBox = ctr
                txt.ReadOnly = Not Enabled
                ' Copying the name box's colour keeps read-only boxes from turning grey in browse
                ' mode.
                txt.BackColor = Me.NomeTextBox.BackColor
            Catch ex As InvalidCastException

            End Try
        Next ctr
        ' The parent tab control is locked while editing so the user cannot leave the pending
        ' record.
        MDIParent1.TabControl1.Enabled = Not Enabled

        Me.BtnNuovo.Enabled = Not Enabled
        Me.BtnModifica.Enabled = Not Enabled
        Me.BtnElimina.Enabled = Not Enabled
        Me.BtnSalva.Enabled = Enabled
        Me.BtnAnnulla.Enabled = Enabled
        Me.ClientiDataGridView.Enabled = Not Enabled

        Me.ControlBox = Not Enabled
        Me.BtnAdatta.Enabled = Not Enabled

    End Sub

    Private Sub BtnAnnulla_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnAnnulla.Click
        MDIParent1.TabControl1.Enabled = True
        Me.ListiniTableAdapter.Fill(Me.BaseDataSet.Listini)
        Me.SetEditMode(False)
        Me.SetbuttonState()
    End Sub

    Private Sub SetbuttonState()

        ' With no rows there is nothing to edit or delete. Salva and Annulla are off in both
        ' branches because this runs only outside edit mode.
        If ListiniBindingSource.Count = 0 Then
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

    Private Sub BtnModifica_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnModifica.Click
        Me.TabPage1.Focus()
        Me.SetEditMode(True)
        Me.NomeTextBox.Focus()
    End Sub

    Private Sub BtnElimina_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnElimina.Click
        If MsgBox("Eliminare il record selezionato?", vbQuestion + vbYesNo, Application.ProductName) = vbNo Then Exit Sub

        Try
            Me.ListiniBindingSource.RemoveCurrent()
            ' RemoveCurrent only marks the row, and UpdateAll sends the delete. If that fails, the
            ' refill brings the row back from the database.
            Me.TableAdapterManager.UpdateAll(Me.BaseDataSet)
        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.Critical)
            Me.ListiniTableAdapter.Fill(Me.BaseDataSet.Listini)
        End Try
        ' This disables Modifica and Elimina when the last row has just been removed.
        Me.SetbuttonState()
    End Sub

#Region "Gestione campi textbox con priorità"


    Private Sub RicaricoTextBox_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles RicaricoTextBox.KeyPress

        ' Backspace is let through because the text plus a backspace would never pass IsNumeric.
        If e.KeyChar = ControlChars.Back Then
            Exit Sub
        End If

        If Not (IsNumeric(sender.text & e.KeyChar)) Then
            ' NullChar swallows the keystroke, so the text only grows when the result is still
            ' numeric.
            e.KeyChar = ControlChars.NullChar
        End If

    End Sub

    Private Sub RicaricoTextBox_Validating(ByVal sender As Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles RicaricoTextBox.Validating

        If Not (IsNumeric(sender.text)) Then
            sender.text = "0"

        End If
        ' Format rounds to three decimals and groups thousands. With point decimals and comma
        ' grouping, 1234.5678 becomes "1,234.568".
        sender.text = Format(CDbl(sender.text), "#,0.###")

    End Sub

    Private Sub ScontoTextBox_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles ScontoTextBox.KeyPress

        If e.KeyChar = ControlChars.Back Then
            Exit Sub
        End If

        If Not (IsNumeric(sender.text & e.KeyChar)) Then
            e.KeyChar = ControlChars.NullChar
        End If
    End Sub
    Private Sub ScontoTextBox_Validating(ByVal sender As Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles ScontoTextBox.Validating
        If Not (IsNumeric(sender.text)) Then
            sender.text = "0"
        End If
        sender.text = Format(CDbl(sender.text), "#,0.###")

    End Sub
#End Region

    ''' <summary>
    ''' This button only closes the form, which is why SetEditMode disables it while editing.
    ''' </summary>
    Private Sub BtnAdatta_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnAdatta.Click
        Me.Close()
    End Sub
End Class
