' Edits the company record: on load it points the table adapter at the Jet database under
' Common.PathArchivio, fills the dataset, then lists banks from the banche table over the same
' connection. Saving commits the bound edits through the TableAdapterManager and closes the form.
Imports System.Data.OleDb
Public Class AAzienda

    Private Sub AAziendaBindingNavigatorSaveItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)

    End Sub

    Private Sub AAzienda_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' The connection string must be set before Fill and LoadFields, since both use this
        ' connection.
        Me.AAziendaTableAdapter.Connection.ConnectionString = "Provider=Microsoft.Jet.OLEDB.4.0;Data Source='" & Common.PathArchivio & Common.DBName & "'"
        Me.AAziendaTableAdapter.Fill(Me.BaseDataSet.AAzienda)
        LoadFields()
        'Seleziono la corretta banca
        BancaComboBox.Text = BancaTextBox.Text
    End Sub
    Private Sub LoadFields()
        'Ricavo le banche
        Dim cmd As OleDbCommand = New OleDbCommand
        cmd.Connection = AAziendaTableAdapter.Connection()
        cmd.Connection.Open()
        ' Grouping on both columns drops duplicate pairs; each item reads like "(Cod. 3) Name", so
        ' the bank text must use that format to reselect.
        cmd.CommandText = "select codice,banca from banche group by codice,banca"
        Dim Reader As OleDbDataReader = cmd.ExecuteReader()
        'Azzerro la combobox
        BancaComboBox.Items.Clear()
        ' The blank first item allows choosing no bank.
        BancaComboBox.Items.Add("")
        While Reader.Read()
            BancaComboBox.Items.Add("(Cod. " & Reader("codice") & ") " & Reader("banca"))
        End While
        Reader.Close()
        cmd.Connection.Close()
        cmd.Dispose()

    End Sub

    Private Sub BtnSalva_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnSalva.Click
        Me.Validate()
        Convalida(Me, Me.AAziendaBindingSource)
        ' EndEdit pushes the pending edit into the dataset row, otherwise UpdateAll would not save
        ' it.
        Me.AAziendaBindingSource.EndEdit()
        Me.TableAdapterManager.UpdateAll(Me.BaseDataSet)
        Me.Close()
        Me.Dispose()
    End Sub

    Private Sub BtnAnnulla_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnAnnulla.Click
        Me.Close()
        Me.Dispose()
    End Sub

    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        If OpenFileDialog1.ShowDialog() = Windows.Forms.DialogResult.OK Then
            LogoTextBox.Text = OpenFileDialog1.FileName
        End If
    End Sub


    Private Sub Button2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button2.Click
        Dim Form As New Banche
        'Apro la finestra
        Form.ShowDialog()
        ' LoadFields clears the items, so the current text is kept to restore it.
        Dim BancaCorrente As String = BancaComboBox.Text
        LoadFields()
        'Riseleziono la banca corrente
        BancaComboBox.Text = BancaCorrente
    End Sub
End Class
