''' <summary>
''' Edits rows of the CondizioniPagamento table in BaseDataSet. The table is loaded through an OLE
''' DB Jet connection and saved back with TableAdapterManager.UpdateAll. Two states drive the form:
''' browse and edit. SetEditMode swaps read-only text boxes for editable twins (NumericUpDown1,
''' DistanzaComboBox) and flips the toolbar buttons. SetbuttonState then adjusts the buttons to the
''' row count. Save, cancel and delete all end by refilling or updating the table and returning to
''' browse state. Paired change handlers keep Numero_rateTextBox and NumericUpDown1 showing the same
''' number.
''' </summary>
Public Class TapCondizioniPagamento

    Private Sub CondizioniPagamentoBindingNavigatorSaveItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        Me.Validate()
        Convalida(Me, Me.CondizioniPagamentoBindingSource)
        Me.CondizioniPagamentoBindingSource.EndEdit()
        Me.TableAdapterManager.UpdateAll(Me.BaseDataSet)
    End Sub

    Private Sub CondizioniPagamentoBindingNavigatorSaveItem_Click_1(ByVal sender As System.Object, ByVal e As System.EventArgs)
        Me.Validate()
        Convalida(Me, Me.CondizioniPagamentoBindingSource)
        Me.CondizioniPagamentoBindingSource.EndEdit()
        Me.TableAdapterManager.UpdateAll(Me.BaseDataSet)

    End Sub

#Region "Evento Load"

    Private Sub TapCondizioniPagamento_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' The connection string must be set before Fill, because Fill opens the adapter's
        ' connection to the file formed by PathArchivio and DBName.
        Me.CondizioniPagamentoTableAdapter.Connection.ConnectionString = "Provider=Microsoft.Jet.OLEDB.4.0;Data Source='" + PathArchivio + DBName + "'"
        Me.CondizioniPagamentoTableAdapter.Fill(Me.BaseDataSet.CondizioniPagamento)
        SetEditMode(False)
        SetbuttonState()
    End Sub

#End Region

#Region "Impostazione della modalita di modifica ed abilitazione pulsanti"

    Private Sub SetEditMode(ByVal Enabled As Boolean)
        Dim ctrl As Control
        ' Walks the controls in tab order until GetNextControl returns Nothing. Copying
        ' DescrizioneTextBox's BackColor keeps every text box one colour, whether or not it is
        ' read-only.
        ctrl = SplitContainer1.Panel2.GetNextControl(Me, True)
        Do While Not ctrl Is Nothing
            If TypeOf ctrl Is TextBox Then
                CType(ctrl, TextBox).ReadOnly = Not Enabled
                CType(ctrl, TextBox).BackColor = Me.DescrizioneTextBox.BackColor
            End If
            ctrl = GetNextControl(ctrl, True)
        Loop

        ' Each editable control is shown only in edit mode, with its bound text-box twin shown
        ' otherwise. Hiding ControlBox takes away the title-bar close button while a record is
        ' being edited.
        NumericUpDown1.Visible = Enabled 'abilita la modifica del numero delle rate.
        Numero_rateTextBox.Visible = Not Enabled 'abilita la modifica del numero delle rate.
        BtnNuovo.Enabled = Not Enabled
        BtnModifica.Enabled = Not Enabled
        BtnElimina.Enabled = Not Enabled
        BtnSalva.Enabled = Enabled
        BtnAnnulla.Enabled = Enabled
        DistanzaComboBox.Visible = Enabled
        DistanzaTextBox.Visible = Not Enabled
        ClientiDataGridView.Enabled = Not Enabled
        Me.ControlBox = Not Enabled
        BtnAdatta.Enabled = Not Enabled
        DecorrenzaFatturaRadioButton.Enabled = Enabled
        DecorrenzaMeseRadioButton.Enabled = Enabled
        Rimessa_immediataCheckBox.Enabled = Enabled

        ' Non-numeric text, such as that of a freshly added row, gives the hidden editors a
        ' starting value before the text box is synced from NumericUpDown1.
        If Not IsNumeric(DistanzaTextBox.Text) Then
            DistanzaComboBox.SelectedIndex = 0 'imposto l'indice del ciombobox su 30.
        End If
        If Not IsNumeric(Numero_rateTextBox.Text) Then
            NumericUpDown1.Value = 1 'imposto il numero delle rate a 1.
        End If
        Numero_rateTextBox.Text = NumericUpDown1.Value
    End Sub


    Private Sub SetbuttonState()

        ' Salva and Annulla end disabled in both branches. Modifica and Elimina are enabled only
        ' when at least one row exists; BtnNuovo is left as it is.
        If CondizioniPagamentoBindingSource.Count = 0 Then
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
#End Region

#Region "Eventi in risposta agli eventi sui pulsanti della barra"

    Private Sub BtnNuovo_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnNuovo.Click
        CondizioniPagamentoBindingSource.AddNew()
        ' Moves to the last position so that the row AddNew appended becomes current before the
        ' defaults below are written into its bound controls.
        CondizioniPagamentoBindingSource.Position = CondizioniPagamentoBindingSource.Count - 1
        SetEditMode(True)
        NumericUpDown1.Value = 1 'imposto il numero delle rate a 1.
        DecorrenzaFatturaRadioButton.Checked = True
        ' The text is set directly because assigning 1 to a NumericUpDown that already holds 1
        ' raises no ValueChanged to copy it across.
        Numero_rateTextBox.Text = "1"
        Rimessa_immediataCheckBox.Checked = False
        NumericUpDown1.Value = 1
    End Sub

    Private Sub BtnModifica_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnModifica.Click
        TabPage1.Focus()
        SetEditMode(True)
    End Sub

    Private Sub BtnSalva_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnSalva.Click
        Dim pos As Integer

        ' Keeps the current index so the same position can be reselected after the table is
        ' refilled.
        pos = CondizioniPagamentoBindingSource.Position
        Try

            ' Leaves before anything is committed, so the form stays in edit mode for the
            ' description to be entered.
            If DescrizioneTextBox.Text = "" Then
                MsgBox("Inserire una descrizione.", MsgBoxStyle.Critical)
                Exit Sub
            End If

            ' Copies the chosen combo item into the bound text box so that EndEdit stores it. If
            ' no item is selected this throws, and the general handler below shows the message.
            DistanzaTextBox.Text = DistanzaComboBox.SelectedItem.ToString

            Me.Validate()
            Convalida(Me, Me.CondizioniPagamentoBindingSource)
            Me.CondizioniPagamentoBindingSource.EndEdit()
            Me.TableAdapterManager.UpdateAll(Me.BaseDataSet)
            Me.CondizioniPagamentoTableAdapter.Fill(Me.BaseDataSet.CondizioniPagamento)
            My.Forms.MDIParent1.TabControl1.Enabled = True
            CondizioniPagamentoBindingSource.Position = pos

            ' Edit mode is left only on success. On any exception the form stays editable so the
            ' user can retry or cancel.
            SetEditMode(False)

        Catch ex As System.Data.DBConcurrencyException
            MessageBox.Show _
                  ("Il record che si vuole aggiornare è stato nel" _
                               & " frattempo modificato o eliminato da un altro" _
                               & " utente.", _
                  "Accesso simultaneo", _
                   MessageBoxButtons.OK, _
                   MessageBoxIcon.Error)
            ' Reloading replaces the local copy with the database's current rows; the form remains
            ' in edit mode.
            Me.CondizioniPagamentoTableAdapter.Fill(Me.BaseDataSet.CondizioniPagamento)
        Catch ex As Exception

            ' When Err.Number is 5 and GiaPresente finds the description already in the table, a
            ' duplicate-description message replaces the raw exception text.
            If Err.Number = 5 AndAlso GiaPresente(BaseDataSet.CondizioniPagamento, "descrizione", DescrizioneTextBox.Text) Then
                MsgBox("La descrizione inserita è già presente.", MsgBoxStyle.Critical)
            Else
                MsgBox(ex.Message, MsgBoxStyle.Critical)
            End If

        Finally

        End Try

    End Sub

    Private Sub BtnAnnulla_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnAnnulla.Click
        ' Nothing is written here. Refilling from the database is how the pending edit or added
        ' row is abandoned.
        Me.CondizioniPagamentoTableAdapter.Fill(Me.BaseDataSet.CondizioniPagamento)
        SetEditMode(False)
        SetbuttonState()
    End Sub

    Private Sub BtnElimina_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnElimina.Click
        If MsgBox("Eliminare il record selezionato?", vbYesNo + vbQuestion, Application.ProductName) = MsgBoxResult.No Then
            Exit Sub
        End If
        Try
            ' The row is removed locally first; UpdateAll then sends the deletion to the database.
            CondizioniPagamentoBindingSource.RemoveCurrent()
            Me.TableAdapterManager.UpdateAll(Me.BaseDataSet)
        Catch ex As Exception
            ' The row is put back locally, since the database still holds it.
            Me.BaseDataSet.CondizioniPagamento.RejectChanges()
            MsgBox(ex.Message, MsgBoxStyle.Critical)
        End Try
        ' Deleting the last row must disable Modifica and Elimina.
        SetbuttonState()
    End Sub

    Private Sub BtnAdatta_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnAdatta.Click
        ' BtnAdatta closes the form; SetEditMode enables it only outside edit mode.
        Me.Close()
    End Sub

#End Region


#Region "Eventi stadard dei controlli"

    Private Sub Numero_rateTextBox_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Numero_rateTextBox.TextChanged

        ' Empty or non-numeric text, as on an empty row, is ignored. A number outside
        ' NumericUpDown1's Minimum–Maximum range makes the Value setter throw.
        If IsNumeric(sender.text) Then
            NumericUpDown1.Value = sender.text
        End If
    End Sub

    Private Sub Numero_rateLabel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)

    End Sub

    Private Sub NumericUpDown1_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles NumericUpDown1.ValueChanged
        ' This handler and the TextChanged one set each other. The echo stops because ValueChanged
        ' fires only when the value actually changes.
        Numero_rateTextBox.Text = sender.value
    End Sub

    Private Sub Rimessa_immediataCheckBox_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Rimessa_immediataCheckBox.CheckedChanged
        ' Rimessa_immediata rules out instalments: checking it clears both decorrenza options and
        ' locks the rate and distance fields. Unchecking restores DecorrenzaFattura as the
        ' default.
        If sender.checked Then
            GroupBox1.Enabled = False
            DecorrenzaFatturaRadioButton.Checked = False
            DecorrenzaMeseRadioButton.Checked = False
            NumericUpDown1.Enabled = False
            Numero_rateTextBox.Enabled = False
            DistanzaComboBox.Enabled = False
            DistanzaTextBox.Enabled = False
        Else
            GroupBox1.Enabled = True
            DecorrenzaFatturaRadioButton.Checked = True
            DecorrenzaMeseRadioButton.Checked = False
            NumericUpDown1.Enabled = True
            Numero_rateTextBox.Enabled = True
            DistanzaComboBox.Enabled = True
            DistanzaTextBox.Enabled = True
        End If
    End Sub
#End Region
End Class
