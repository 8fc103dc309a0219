' Maintains the TabellaIVA rows of BaseDataSet through TabellaIVABindingSource, switching the form
' between a browse mode and an edit mode with SetEditMode. New and Modify enter edit mode. Save
' validates, writes the changes through TableAdapterManager, reloads the table and returns to
' browse mode, while Cancel reloads the table to discard edits. OldIva and OldCode are captured
' when Modify is pressed, so that Save can offer to rewrite the matching text in the aarticoli
' table.
Partial Public Class TabIva
    ''' <summary>
    ''' Holds the "(Cod. code) description" label captured by Modify; an empty string marks a new
    ''' record, so Save skips the article update.
    ''' </summary>
    Private OldIva As String
    ''' <summary>
    ''' The code before editing, used only in Save's confirmation prompt.
    ''' </summary>
    Private OldCode As String

    ''' <summary>
    ''' Validate runs the focused control's Validating handler, and EndEdit commits the pending row,
    ''' before UpdateAll sends it to the database.
    ''' </summary>
    Private Sub TabellaIVABindingNavigatorSaveItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        Me.Validate()
        Convalida(Me, Me.TabellaIVABindingSource)
        Me.TabellaIVABindingSource.EndEdit()
        Me.TableAdapterManager.UpdateAll(Me.BaseDataSet)

    End Sub

    Private Sub TabIva_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' The connection string is set from PathArchivio and DBName at load time; this must happen
        ' before Fill.
        TabellaIVATableAdapter.Connection.ConnectionString = "Provider=Microsoft.Jet.OLEDB.4.0;Data Source='" + PathArchivio + DBName + "'"
        Me.TabellaIVATableAdapter.Fill(Me.BaseDataSet.TabellaIVA)
        SetEditMode(False)
    End Sub

    Private Sub BtnNuovo_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnNuovo.Click
        TabellaIVABindingSource.AddNew()
        ' AddNew appends a row, so the last index selects it: with 5 rows, Count becomes 6 and
        ' Position becomes 5.
        TabellaIVABindingSource.Position = TabellaIVABindingSource.Count - 1
        SetEditMode(True)
        ' The default "00" matches the two-character padding done in CodiceTextBox_Validating.
        CodiceTextBox.Text = "00"
        AliquotaTextBox.Text = "0"
        DescrizioneTextBox.Text = ""
        OldIva = ""
    End Sub

    Private Sub SetEditMode(ByVal Enabled As Boolean)
        Dim c As Control
        For Each c In TabPage1.Controls
            Try
                ' The implicit cast throws InvalidCastException for any control that is not a
                ' TextBox, and the empty Catch skips it, so only text boxes are changed.
                Dim t As TextBox = c
                t.ReadOnly = Not Enabled
                ' Setting BackColor explicitly keeps read-only boxes from taking the greyed
                ' read-only look.
                t.BackColor = CodiceTextBox.BackColor
            Catch ex As InvalidCastException

            End Try
        Next
        BtnNuovo.Enabled = Not Enabled
        BtnModifica.Enabled = Not Enabled
        BtnElimina.Enabled = Not Enabled
        BtnSalva.Enabled = Enabled
        BtnAnnulla.Enabled = Enabled

        ' The grid and the close box are disabled while editing, so the current row cannot change
        ' and the form cannot be closed mid-edit.
        ClientiDataGridView.Enabled = Not Enabled
        Me.ControlBox = Not Enabled
        BtnAdatta.Enabled = Not Enabled
    End Sub

    Private Sub BtnSalva_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnSalva.Click

        Dim current As Integer
        ' Fill rebuilds the table, so the position is saved here and restored after the reload.
        current = TabellaIVABindingSource.Position

        Try
            If CodiceTextBox.Text = "" Then
                MsgBox("Inserire un codice.", MsgBoxStyle.Critical)
                Exit Sub
            End If
            Me.Validate()
            Convalida(Me, Me.TabellaIVABindingSource)
            Me.TabellaIVABindingSource.EndEdit()
            Me.TableAdapterManager.UpdateAll(Me.BaseDataSet)
            TabellaIVATableAdapter.Fill(BaseDataSet.TabellaIVA)
            MDIParent1.TabControl1.Enabled = True
            TabellaIVABindingSource.Position = current

            ' Only true after Modify, because New sets OldIva to an empty string.
            If OldIva <> "" Then
                If MsgBox("Aggiornare tutti gli articoli corrispondenti al codice IVA " & OldCode + "?", MsgBoxStyle.Question + MsgBoxStyle.YesNo, Application.ProductName) = MsgBoxResult.Yes Then
                    Dim cmd As OleDb.OleDbCommand = New OleDb.OleDbCommand
                    cmd.Connection = TabellaIVATableAdapter.Connection
                    cmd.Connection.Open()
                    Try
                    ' OleDb parameters are positional, so the AddWithValue calls must follow the
                    ' order of the ? marks; their names are ignored.
                    cmd.CommandText = "update aarticoli set [aliquota iva]=? where [aliquota iva]=?"
                    ' Builds the label in the same format as OldIva: code "05" with description
                    ' "X" gives "(Cod. 05) X".
                    cmd.Parameters.AddWithValue("@nuova", "(Cod. " & CodiceTextBox.Text & ") " & DescrizioneTextBox.Text)
                    cmd.Parameters.AddWithValue("@vecchia", OldIva)
                    cmd.ExecuteNonQuery()
                    Finally
                    cmd.Connection.Close()
                    End Try
                End If
            End If
            SetEditMode(False)
        Catch ex As DBConcurrencyException
            MessageBox.Show _
                        ("Il record che si vuole aggiornare è stato nel frattempo " _
                          + "modificato o eliminato da un altro utente.", _
                            "Accesso simultaneo", _
                            MessageBoxButtons.OK, MessageBoxIcon.Error)
            ' Reloads to show the other user's change; the form stays in edit mode.
            TabellaIVATableAdapter.Fill(BaseDataSet.TabellaIVA)
        Catch eErrore As Exception
            ' Err.Number 5 combined with GiaPresente finding the code already in the table is
            ' reported as a duplicate code; any other error shows its own message.
            If Err.Number = 5 AndAlso GiaPresente(BaseDataSet.TabellaIVA, "codice", CodiceTextBox.Text) Then
                MsgBox("Il codice inserito è già presente.", MsgBoxStyle.Critical)
            Else
                MsgBox(eErrore.Message, MsgBoxStyle.Critical)
            End If

        Finally
        End Try


    End Sub

    Private Sub BtnModifica_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnModifica.Click
        TabPage1.Focus()
        SetEditMode(True)
        CodiceTextBox.Focus()
        OldIva = "(Cod. " & CodiceTextBox.Text & ") " & DescrizioneTextBox.Text
        OldCode = CodiceTextBox.Text

    End Sub

    Private Sub BtnElimina_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnElimina.Click
        If MsgBox("Eliminare il record selezionato?", MsgBoxStyle.Question + MsgBoxStyle.YesNo, Application.ProductName) = MsgBoxResult.No Then
            Exit Sub
        End If
        Try
            ' RemoveCurrent marks the row as deleted and UpdateAll sends the delete; if it fails,
            ' the reload in the Catch restores the row.
            TabellaIVABindingSource.RemoveCurrent()
            Me.TableAdapterManager.UpdateAll(Me.BaseDataSet)
        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.Critical)
            TabellaIVATableAdapter.Fill(BaseDataSet.TabellaIVA)
        End Try
        ' Disables Modify and Delete when no rows remain.
        SetbuttonState()
    End Sub

    Private Sub SetbuttonState()
        If TabellaIVABindingSource.Count = 0 Then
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

    Private Sub BtnAnnulla_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnAnnulla.Click
        ' Reloading discards uncommitted edits, including a row added by New.
        TabellaIVATableAdapter.Fill(BaseDataSet.TabellaIVA)
        SetEditMode(False)
        SetbuttonState()
    End Sub


    Private Sub AliquotaTextBox_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles AliquotaTextBox.TextChanged

    End Sub


    Private Sub CodiceTextBox_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CodiceTextBox.TextChanged

    End Sub

    Private Sub CodiceTextBox_Validating(ByVal sender As Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles CodiceTextBox.Validating
        ' Pads only one zero: "5" becomes "05", and an empty string becomes "0".
        If sender.text.length < 2 Then
            sender.text = "0" & sender.text
        End If
    End Sub

    Private Sub AliquotaTextBox_Validating(ByVal sender As Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles AliquotaTextBox.Validating
        ' Non-numeric text becomes "0". The "#,0" format then rounds to a whole number with the
        ' current culture's group separator, e.g. 1234 becomes "1,234" in an English culture.
        If Not IsNumeric(sender.text) Then
            sender.text = "0"
        End If
        sender.text = Format(CDbl(sender.text), "#,0")
    End Sub

    Private Sub BtnAdatta_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnAdatta.Click
        ' This button is disabled in edit mode, so closing only happens while browsing.
        Me.Close()
    End Sub
End Class
