''' <summary>
''' Shows the appointments stored for the day chosen in DateTimePicker1 and lets the user add, edit,
''' delete and save them. On load it points the table adapter at the database file, fills the
''' Appuntamenti table and filters the binding source by date. SetEditMode switches the form between
''' browsing and editing, and SetbuttonState then adjusts the buttons to the number of visible rows.
''' Saving writes changes through TableAdapterManager and reloads the table. Cancelling, or a failed
''' delete, reloads it to discard local changes.
''' </summary>
Public Class AgendaAppuntamenti

    Private Sub AgendaAppuntamenti_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' The connection string must be set before the first Fill. The path is quoted so that
        ' folders with spaces still work.
        AppuntamentiTableAdapter.Connection.ConnectionString = "Provider=Microsoft.Jet.OLEDB.4.0;Data Source='" & Common.PathArchivio & Common.DBName & "'"
        Me.AppuntamentiTableAdapter.Fill(Me.BaseDataSet.Appuntamenti)
        ' DataView date literals go between # in month/day/year order, so 3 April 2024 becomes
        ' "data=#04/03/2024#" whatever the machine's culture.
        AppuntamentiBindingSource.Filter = "data=#" & Format(DateTimePicker1.Value, "MM/dd/yyyy") & "#"
        ' SetEditMode(False) enables Modifica and Elimina unconditionally, so SetbuttonState must
        ' run after it to disable them when the day has no rows.
        SetEditMode(False)
        SetbuttonState()
    End Sub

    ''' <summary>
    ''' Salva and Annulla are off in both branches, and Nuovo is left as SetEditMode set it.
    ''' </summary>
    Private Sub SetbuttonState()
        If AppuntamentiBindingSource.Count = 0 Then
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

    Private Sub ClienteTextBox_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ClienteTextBox.TextChanged

    End Sub

    Private Sub BtnNuovo_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnNuovo.Click
        AppuntamentiBindingSource.AddNew()
        ' The new row is appended at the end, so moving to the last position makes the bound
        ' controls show it.
        AppuntamentiBindingSource.Position = AppuntamentiBindingSource.Count - 1
        SetEditMode(True)
        DataDateTimePicker.Text = Nothing
    End Sub

    Private Sub SetEditMode(ByVal Enabled As Boolean)

        ' The walk follows tab order over the whole form. Copying ClienteTextBox's BackColor keeps
        ' read-only boxes from taking the default grey look.
        Dim ctrl As Control = SplitContainer1.Panel2.GetNextControl(Me, True)
        Do While ctrl IsNot Nothing
            If TypeOf (ctrl) Is TextBox Then
                CType(ctrl, TextBox).ReadOnly = Not Enabled
                CType(ctrl, TextBox).BackColor = ClienteTextBox.BackColor
            End If
            ctrl = Me.GetNextControl(ctrl, True)
        Loop

        BtnNuovo.Enabled = Not Enabled
        BtnModifica.Enabled = Not Enabled
        BtnElimina.Enabled = Not Enabled
        BtnSalva.Enabled = Enabled
        BtnAnnulla.Enabled = Enabled

        ' Disabling the grid and the close box while editing stops the user from leaving the
        ' current record or the form with changes pending.
        ClientiDataGridView.Enabled = Not Enabled

        ControlBox = Not Enabled
        BtnAdatta.Enabled = Not Enabled

        ' During editing the date and time pickers replace their read-only text boxes.
        DataDateTimePicker.Visible = Enabled
        DataTextBox.Visible = Not Enabled
        OraDateTimePicker.Visible = Enabled
        OraTextBox.Visible = Not Enabled

        Button1.Visible = Enabled
        Button2.Visible = Enabled

    End Sub

    Private Sub BtnSalva_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnSalva.Click

        ' Fill reloads every row and resets the position, so the current index is saved here and
        ' restored afterwards.
        Dim CurrentItem As Integer = AppuntamentiBindingSource.Position
        Try

            ' The order matters: Validate pushes control values into the binding, EndEdit commits
            ' them to the row, and only then does UpdateAll write to the database.
            Me.Validate()

            Convalida(Me, AppuntamentiBindingSource)
            AppuntamentiBindingSource.EndEdit()
            TableAdapterManager.UpdateAll(Me.BaseDataSet)

            Me.AppuntamentiTableAdapter.Fill(Me.BaseDataSet.Appuntamenti)
            MDIParent1.TabControl1.Enabled = True

            AppuntamentiBindingSource.Position = CurrentItem

            SetEditMode(False)

        Catch DBConcurrencyEx As System.Data.DBConcurrencyException
            MessageBox.Show("Il record che si vuole aggiornare è stato nel frattempo modificato o eliminato da un altro utente.", "Accesso simultaneo", MessageBoxButtons.OK, MessageBoxIcon.Stop)
            ' After a concurrency failure the form stays in edit mode, showing the reloaded data.
            Me.AppuntamentiTableAdapter.Fill(Me.BaseDataSet.Appuntamenti)
        Catch ex As System.Exception
            If Err.Number = 5 Then 'Codice già utilizzato
                MsgBox("Il codice inserito è già presente.", MsgBoxStyle.Critical, Nothing)
            Else
                MsgBox(ex.Message, MsgBoxStyle.Critical, Nothing)
            End If
        Finally
        End Try
    End Sub

    Private Sub BtnAnnulla_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnAnnulla.Click

        ' Reloading drops uncommitted edits, including a row added by BtnNuovo that was never
        ' saved.
        Me.AppuntamentiTableAdapter.Fill(Me.BaseDataSet.Appuntamenti)
        SetEditMode(False)
        SetbuttonState()

    End Sub

    Private Sub BtnElimina_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnElimina.Click
        ' Answering No returns before anything is removed.
        If MsgBox("Eliminare il record selezionato?", MsgBoxStyle.Question + MsgBoxStyle.YesNo, Application.ProductName) = vbNo Then Exit Sub
        ' RemoveCurrent marks the row deleted, and UpdateAll then sends the delete to the
        ' database.
        AppuntamentiBindingSource.RemoveCurrent()
        Try
            TableAdapterManager.UpdateAll(Me.BaseDataSet)
        Catch ex As System.Exception
            MsgBox(ex.Message, MsgBoxStyle.Critical, Nothing)
            ' Reloading brings the local table back in step with the database.
            Me.AppuntamentiTableAdapter.Fill(Me.BaseDataSet.Appuntamenti)
        End Try
        SetbuttonState()
    End Sub

    Private Sub DateTimePicker1_ValueChanged(sender As System.Object, e As System.EventArgs) Handles DateTimePicker1.ValueChanged

        AppuntamentiBindingSource.Filter = "data=#" & Format(DateTimePicker1.Value, "MM/dd/yyyy") & "#"
        ' Buttons are recalculated only while browsing, so changing the date during editing does
        ' not override the edit-mode buttons.
        If BtnNuovo.Enabled Then SetbuttonState()

    End Sub

    Private Sub BtnModifica_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnModifica.Click
        SetEditMode(True)
        TabPage1.Focus()
        ClienteTextBox.Focus()

    End Sub

    Private Sub BtnAdatta_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnAdatta.Click
        Me.Close()
    End Sub


    ''' <summary>
    ''' The client list opens as a modal dialog. On OK its code and name are written as "(Cod. 12)
    ''' Name".
    ''' </summary>
    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        ' Carica la selezione di un cliente dalla tabella clienti
        Dim C As New AClienti
        C.ToolStrip1.Visible = False
        C.ToolStrip2.Visible = True
        C.ControlBox = True
        C.MinimizeBox = False
        C.MaximizeBox = False
        C.ShowDialog()

        If C.DialogResult = Windows.Forms.DialogResult.OK Then
            ClienteTextBox.Text = "(Cod. " & C.CodiceTextBox.Text & ") " & C.Ragione_socialeTextBox.Text
        End If
    End Sub

    ''' <summary>
    ''' This works like Button1_Click but fills CollaboratoreTextBox from the collaborators list.
    ''' </summary>
    Private Sub Button2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button2.Click
        ' Carica la selezione di un tecnico dalla tabella collaboratori
        Dim C As New ACollaboratori
        C.ToolStrip1.Visible = False
        C.ToolStrip2.Visible = True
        C.ControlBox = True
        C.MinimizeBox = False
        C.MaximizeBox = False
        C.ShowDialog()

        If C.DialogResult = Windows.Forms.DialogResult.OK Then
            CollaboratoreTextBox.Text = "(Cod. " & C.CodiceTextBox.Text & ") " & C.Ragione_socialeTextBox.Text
        End If
    End Sub
End Class
