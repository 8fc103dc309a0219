''' <summary>
''' A Windows Forms screen for browsing and editing the Beni table of a Jet OLEDB database through a
''' bound grid and the text boxes on TabPage1. On load it points the table adapter at the database
''' file and fills the dataset. New and Modifica switch the form into edit mode, and Salva writes
''' every dataset change with the TableAdapterManager and then reloads. Elimina deletes the current
''' row and saves at once, while Cerca toggles a row filter built from the FiltroBeni dialog.
''' SetEditMode and SetbuttonState share the toolbar buttons, so the later call decides their final
''' state.
''' </summary>
Public Class ABeni
    Private Sub ABeni_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' The connection string must be set before the first Fill, because the adapter opens its
        ' connection with it.
        Me.BeniTableAdapter.Connection.ConnectionString = "Provider=Microsoft.Jet.OLEDB.4.0;Data Source='" & PathArchivio & DBName & "'"
        Me.BeniTableAdapter.Fill(Me.BaseDataSet.Beni)
        ' SetEditMode(False) enables every browsing button, and SetbuttonState then disables them
        ' again when the table has no rows, so this order matters.
        SetEditMode(False)
        SetbuttonState()
    End Sub

    Private Sub ClientiDataGridView_CellContentClick(ByVal sender As System.Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles ClientiDataGridView.CellContentClick

    End Sub

    Private Sub BtnNuovo_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnNuovo.Click
        MDIParent1.TabControl1.Enabled = False
        BtnNuovo.Enabled = False
        BtnModifica.Enabled = False
        BtnElimina.Enabled = False
        BtnCerca.Enabled = False
        BtnStampa.Enabled = False
        BtnPersonalizza.Enabled = False
        BtnSalva.Enabled = True
        BtnAnnulla.Enabled = True
        Dim Codice As String
        ' The view is created on Fornitori but retargeted to Beni below, so only the Beni table is
        ' read.
        Dim dvw As New DataView(BaseDataSet.Fornitori)
        Dim i As Integer
        Dim Suffisso As String
        dvw.Table = BaseDataSet.Tables("Beni")
        dvw.RowFilter = "codice like 'be%'"
        dvw.Sort = "codice"
        Suffisso = Nothing
        ' Scans from the last sorted code backwards; the first 7-character code whose tail after
        ' the first two characters parses as a number is taken. A tail that does not parse jumps
        ' to Prosegui and tries the previous code.
        For i = 1 To dvw.Count
            If Len(Trim(dvw(dvw.Count - i).Item("codice"))) = 7 Then
                Try
                    ' Example: "BE00041" gives Mid "00041", which is 41 plus 1 = 42, two digits,
                    ' so three zeros of padding. "BE12344" gives 12345 and empty padding, which is
                    ' still not Nothing.
                    Suffisso = New String("0"c, 5 - Len(CStr(CDbl(Mid(dvw(dvw.Count - i).Item("codice"), 3)) + 1)))
                Catch
                    GoTo Prosegui
                End Try
                Exit For
            End If
Prosegui:
        Next
        BeniBindingSource.AddNew()
        BeniBindingSource.Position = BeniBindingSource.Count - 1
        ' i still indexes the row chosen by Exit For, so this rebuilds the number from it: BE00041
        ' becomes BE00042. With no usable code the default BE00000 is used.
        If Suffisso IsNot Nothing Then CodiceTextBox.Text = "BE" & Suffisso & CStr(CDbl(Mid(dvw(dvw.Count - i).Item("codice"), 3)) + 1) _
        Else CodiceTextBox.Text = "BE00000"
        TabPage1.Focus()
        SetEditMode(True)
        CodiceTextBox.Focus()
    End Sub

    Private Sub BtnModifica_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnModifica.Click
        TabPage1.Focus()
        SetEditMode(True)
        CodiceTextBox.Focus()
    End Sub

    Private Sub BtnSalva_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnSalva.Click
        ' Saving without a code is refused before anything is written.
        If CodiceTextBox.Text = Nothing Then
            MsgBox("Inserire un codice.", MsgBoxStyle.Critical, Application.ProductName)
            Exit Sub
        End If
        ' The position is saved because the Fill after UpdateAll rebuilds the rows and would
        ' otherwise move the selection.
        Dim pos As Integer = BeniBindingSource.Position
        Try
            ' Validate pushes values still being typed into the bound row, and EndEdit commits
            ' that row before UpdateAll sends it to the database.
            Me.Validate()
            Convalida(Me, Me.BeniBindingSource)
            Me.BeniBindingSource.EndEdit()
            Me.TableAdapterManager.UpdateAll(Me.BaseDataSet)
            Me.BeniTableAdapter.Fill(Me.BaseDataSet.Beni)
            MDIParent1.TabControl1.Enabled = True
            BeniBindingSource.Position = pos
            SetEditMode(False)
        Catch ex As System.Data.DBConcurrencyException
            'Se si tenta l'aggiornamento o la cancellazione di un record modificato
            'o cancellato da un'altra fonte,  la proprietà DBConcurrencyException viene restituita da TableAdapterManager.UpdateAll.
            MessageBox.Show("Il record che si vuole aggiornare è stato nel frattempo modificato o eliminato da un altro utente.", "Accesso simultaneo", MessageBoxButtons.OK, MessageBoxIcon.Error)
            ' Reloading replaces the local rows with the database copy, so the conflicting edit is
            ' lost and edit mode stays on.
            Me.BeniTableAdapter.Fill(Me.BaseDataSet.Beni)
        Catch exc As Exception
            ' Error number 5 is reported to the user as a duplicate code when another asset has it.
            If Err.Number = 5 AndAlso GiaPresente(BaseDataSet.Beni, "codice", CodiceTextBox.Text) Then
                MsgBox("Il codice inserito '" & CodiceTextBox.Text & "' è già presente.", MsgBoxStyle.Critical, Application.ProductName)
            Else
                MsgBox(exc.Message, MsgBoxStyle.Critical)
            End If
        Finally
        End Try

    End Sub

    Private Sub BtnAnnulla_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnAnnulla.Click
        MDIParent1.TabControl1.Enabled = True
        BtnNuovo.Enabled = True
        BtnModifica.Enabled = True
        BtnElimina.Enabled = True
        BtnCerca.Enabled = True
        BtnStampa.Enabled = True
        BtnPersonalizza.Enabled = True
        BtnSalva.Enabled = False
        BtnAnnulla.Enabled = False
        ' Refills the table from the database so the cancelled edits are not shown, then restores
        ' browse mode and the button state.
        BeniTableAdapter.Fill(BaseDataSet.Beni)
        SetEditMode(False)
        SetbuttonState()
    End Sub

    Private Sub BtnElimina_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnElimina.Click
        If MsgBox("Eliminare il record selezionato?", vbQuestion + vbYesNo, Application.ProductName) = vbNo Then Exit Sub
        Try
            ' The row is marked deleted in the dataset and removed from the database only by
            ' UpdateAll; on failure the reload brings the database rows back.
            BeniBindingSource.RemoveCurrent()
            TableAdapterManager.UpdateAll(BaseDataSet)
        Catch exc As Exception
            MsgBox(exc.Message, MsgBoxStyle.Critical)
            BeniTableAdapter.Fill(BaseDataSet.Beni)
        End Try
        SetbuttonState()
    End Sub

    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        ' The Soci form is used as a picker: ToolStrip2 is shown instead of ToolStrip1. On OK its
        ' fields are read into text such as "(Cod. 12) Nome Cognome" before Dispose, because a
        ' form shown with ShowDialog is not disposed when it closes.
        Dim A As New Soci
        A.ToolStrip1.Visible = False
        A.ToolStrip2.Visible = True
        A.ShowDialog()
        If A.DialogResult = Windows.Forms.DialogResult.OK Then Conferito_aTextBox.Text = "(Cod. " & A.CodiceTextBox.Text & ") " & A.NomeTextBox.Text & " " & A.CognomeTextBox.Text
        A.Dispose()
    End Sub

    Private Sub SetbuttonState()
        ' With no rows, every action except Nuovo is disabled. Otherwise browsing actions are on
        ' and Salva and Annulla stay off until edit mode.
        If BeniBindingSource.Count = 0 Then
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

    Private Sub SetEditMode(ByVal Enabled As Boolean)
        'We loop through all controls on the tab,
        'setting TextBoxes to ReadOnly.
        For Each ctrl As Control In TabPage1.Controls
            Try
                ' Controls that are not TextBoxes make CType throw InvalidCastException, which is
                ' caught so the loop just skips them.
                Dim TB As TextBox = CType(ctrl, TextBox)
                TB.ReadOnly = Not Enabled
                ' Copying the code box's BackColor keeps read-only boxes from changing colour.
                TB.BackColor = CodiceTextBox.BackColor
            Catch ex As InvalidCastException
            End Try
        Next
        NoteTextBox.ReadOnly = Not Enabled
        NoteTextBox.BackColor = CodiceTextBox.BackColor


        ' The parent tab control and the grid are disabled while editing, so the user cannot leave
        ' the form or move to another row before Salva or Annulla.
        MDIParent1.TabControl1.Enabled = Not Enabled
        BtnNuovo.Enabled = Not Enabled
        BtnModifica.Enabled = Not Enabled
        BtnElimina.Enabled = Not Enabled
        BtnCerca.Enabled = Not Enabled
        BtnStampa.Enabled = Not Enabled
        BtnPersonalizza.Enabled = Not Enabled

        BtnSalva.Enabled = Enabled
        BtnAnnulla.Enabled = Enabled
        Button1.Enabled = Enabled
        ClientiDataGridView.Enabled = Not Enabled
    End Sub

    Private Sub BtnCerca_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnCerca.Click
        ' A checked Cerca means a filter is active, so this click clears it, reloads and unchecks
        ' the button.
        If BtnCerca.Checked = True Then
            BeniBindingSource.Filter = Nothing
            BeniTableAdapter.Fill(BaseDataSet.Beni)
            SetbuttonState()
            BtnCerca.Checked = False
            Exit Sub
        End If
        Dim sel As New FiltroBeni
        sel.Owner = Me
        If sel.ShowDialog = DialogResult.OK Then
            Dim filtro As String
            filtro = Nothing
            ' Non-empty fields are joined with " and ". For example, code BE0 and category x give:
            ' codice like 'BE0%' and [categoria] like '%x%'.
            If sel.TxtCodice.Text <> "" Then
                ' Code matches by prefix and the other fields by substring. Quotes, wildcards and
                ' brackets are escaped to keep the filter expression valid.
                filtro = "codice like '" & EscapeLike(sel.TxtCodice.Text) & "%'"
            End If
            If sel.TxtDescrizione.Text <> "" Then
                If filtro <> Nothing Then filtro = filtro & " and "
                filtro = filtro & "[descrizione] like '%" & EscapeLike(sel.TxtDescrizione.Text) & "%'"
            End If
            If sel.TxtConferitoA.Text <> "" Then
                If filtro <> Nothing Then filtro = filtro & " and "
                filtro = filtro & "[Conferito a] like '%" & EscapeLike(sel.TxtConferitoA.Text) & "%'"
            End If
            If sel.TxtValore.Text <> "" Then
                If filtro <> Nothing Then filtro = filtro & " and "
                filtro = filtro & "valore like '%" & EscapeLike(sel.TxtValore.Text) & "%'"
            End If
            If sel.TxtCategoria.Text <> "" Then
                If filtro <> Nothing Then filtro = filtro & " and "
                filtro = filtro & "[categoria] like '%" & EscapeLike(sel.TxtCategoria.Text) & "%'"
            End If
            ' If every field was empty, filtro is Nothing, so no filter is applied, yet the button
            ' still shows as checked.
            BeniBindingSource.Filter = filtro
            SetbuttonState()
            BtnCerca.Enabled = True
            BtnCerca.Checked = True

        End If
        sel.Dispose()
    End Sub
End Class
