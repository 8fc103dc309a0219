' Saves, deletes and totals the document shown on the Documenti form. Saving first rewrites the
' document's detail rows in one OleDb transaction on the table adapter's connection. Those rows
' are keyed by the number, type and year joined into one string. Only then does it push the header
' through TableAdapterManager.UpdateAll and reload the Documenti table. Deleting removes the
' detail rows the same way before removing the header row. CalcTotale reads the ListView rows
' together with ListBox1 and ListBox2 at the same index, and the expense boxes' validating
' handlers call it after normalising their text.
Imports System.ComponentModel
Imports System.Data.OleDb


Partial Public Class Documenti
    Inherits System.Windows.Forms.Form

    Private Sub BtnSalva_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnSalva.Click
        ' Kept so that, after Fill reloads the table, the binding source can return to the same
        ' row.
        Dim CurrentPosition As Integer = DocumentiBindingSource.Position

        Try
            TipoLabel1.Text = Me.Text
            ' A title starting with "Compilazione" loses its first 13 characters, so "Compilazione
            ' Fattura" gives the type "Fattura".
            If InStr(Me.Text, "Compilazione") = 1 Then
                TipoLabel1.Text = Mid(Me.Text, 14)
            End If
            AnnoLbl.Text = Year(DataDateTimePicker.Text)
            Stato_documentoLabel1.Text = "Aperto"
            Me.Validate()
            Dim cmd As New OleDbCommand
            cmd.Connection = DocumentiTableAdapter.Connection
            cmd.Connection.Open()
            cmd.Transaction = cmd.Connection.BeginTransaction()
            cmd.CommandText = "delete * from [dettagli-documenti] where iddocumento=?"
            ' The detail key is the number, the type text and the four-digit year joined with no
            ' separator, e.g. "0000042" and "Fattura" followed by the year.
            cmd.Parameters.AddWithValue("@iddocumento", NumeroTextBox.Text & TipoLabel1.Text & Year(DataDateTimePicker.Text))
            cmd.ExecuteNonQuery()
            ' The inserts below embed their values as quoted literals with no placeholders, so the
            ' delete's parameter is cleared first.
            cmd.Parameters.Clear()
            Dim i As Integer
            For i = 0 To ListView1.Items.Count - 1
                ' Each ListView row becomes one insert, with quotes doubled. The VAT rate comes
                ' from ListBox1 and its description from ListBox2 at the same index. Each list
                ' must therefore hold at least as many items as the ListView, or the loop throws
                ' before the commit.
                cmd.CommandText = "insert into [dettagli-documenti] (codicearticolo,descrizione, um, quantita, prezzo,sconto,importo,iva,codiceiva,descrizioneiva,iddocumento) VALUES ('" & _
                ListView1.Items(i).Text.Replace("'", "''") & "','" & ListView1.Items(i).SubItems(1).Text.Replace("'", "''") & "','" & ListView1.Items(i).SubItems(2).Text.Replace("'", "''") & _
                "','" & ListView1.Items(i).SubItems(3).Text.Replace("'", "''") & "','" & ListView1.Items(i).SubItems(4).Text.Replace("'", "''") & "','" & ListView1.Items(i).SubItems(5).Text.Replace("'", "''") & _
                "','" & ListView1.Items(i).SubItems(6).Text.Replace("'", "''") & "','" & ListBox1.Items(i).ToString.Replace("'", "''") & "','" & ListView1.Items(i).SubItems(7).Text.Replace("'", "''") & "','" & _
                ListBox2.Items(i).ToString.Replace("'", "''") & "','" & (NumeroTextBox.Text & TipoLabel1.Text & Year(DataDateTimePicker.Text)).Replace("'", "''") & "')"
                cmd.ExecuteNonQuery()
            Next
            Try
                ' Any failure of this payment-terms insert is swallowed, so it never stops the
                ' detail rows from being committed.
                cmd.CommandText = "insert into condizionipagamento (descrizione,[rimessa immediata]) values ('" & Condizioni_di_pagamentoTextBox.Text.Replace("'", "''") & "',1)"
                cmd.ExecuteNonQuery()
            Catch
            End Try
            cmd.Transaction.Commit()
            cmd.Connection.Close()
            cmd.Dispose()
            ' The header is validated, ended and saved only after the detail transaction has
            ' committed. Fill then reloads the Documenti table, which is why the position is
            ' restored afterwards.
            Convalida(Me, Me.DocumentiBindingSource)
            Me.DocumentiBindingSource.EndEdit()
            Me.TableAdapterManager.UpdateAll(Me.BaseDataSet)
            Me.DocumentiTableAdapter.Fill(Me.BaseDataSet.Documenti)
            MDIParent1.TabControl1.Enabled = True
            DocumentiBindingSource.Position = CurrentPosition
            SetEditMode(False)
        Catch ex1 As DBConcurrencyException
            MessageBox.Show("Il record che si vuole aggiornare è stato nel frattempo modificato o eliminato da un altro utente.", "Accesso simultaneo", _
            MessageBoxButtons.OK, MessageBoxIcon.Error)
            Me.DocumentiTableAdapter.Fill(Me.BaseDataSet.Documenti)
        Catch ex As Exception
            ' An error whose Err.Number is 5 is reported as a duplicate document number. Any other
            ' exception shows its own message.
            If Err.Number = 5 Then
                MsgBox("Il numero del documento inserito '" & NumeroTextBox.Text & "' è già presente.", MsgBoxStyle.Critical)
            Else
                MsgBox(ex.Message, MsgBoxStyle.Critical)
            End If
        Finally
            ' Closes the connection if a failure left it open.
            If DocumentiTableAdapter.Connection.State = System.Data.ConnectionState.Open Then DocumentiTableAdapter.Connection.Close()
        End Try
        ' Any form whose title contains "Compilazione" is disposed after the attempt, whether or
        ' not the save succeeded.
        If InStr(Me.Text, "Compilazione") > 0 Then
            Me.Dispose()
        End If
    End Sub

    Private Sub BtnElimina_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnElimina.Click
        If MsgBox("Eliminare il record selezionato?", MsgBoxStyle.Question + MsgBoxStyle.YesNo, Application.ProductName) = MsgBoxResult.No Then
            Exit Sub
        End If
        Dim cmd As New OleDbCommand
        Dim CurrentPosition As Integer = DocumentiBindingSource.Position

        cmd.Connection = DocumentiTableAdapter.Connection
        cmd.Connection.Open()
        ' The detail rows are deleted outside any transaction and before the header. If the header
        ' update then fails, the details are already gone and only the header table is refilled.
        cmd.CommandText = "delete * from [dettagli-documenti] where iddocumento=?"
        cmd.Parameters.AddWithValue("@iddocumento", NumeroTextBox.Text & TipoLabel1.Text & Year(DataDateTimePicker.Text))
        cmd.ExecuteNonQuery()
        cmd.Connection.Close()
        Try
            DocumentiBindingSource.RemoveCurrent()
            Me.TableAdapterManager.UpdateAll(Me.BaseDataSet)
        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.Critical)
            DocumentiTableAdapter.Fill(BaseDataSet.Documenti)
        End Try
        SetbuttonState()
        ' With one row left, the first grid row is selected and the position handler runs.
        ' Otherwise the position steps back one row. If the deleted row was the last, the position
        ' steps forward again. With 5 rows, deleting index 4 ends at 3; deleting index 2 ends at
        ' 1.
        If DocumentiBindingSource.Count = 1 Then
            Me.ClientiDataGridView.Rows(0).Selected = True
            Me.DocumentiBindingSource_PositionChanged(sender, e)
        Else
            DocumentiBindingSource.MovePrevious()
            If CurrentPosition = DocumentiBindingSource.Count Then DocumentiBindingSource.MoveNext()
        End If
        ' Called explicitly so the fields are refreshed even when the position is 0.
        If DocumentiBindingSource.Position = 0 Then DocumentiBindingSource_PositionChanged(sender, e)
    End Sub

    Private Sub NumeroTextBox_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles NumeroTextBox.TextChanged
    End Sub

    Private Sub NumeroTextBox_Validating(ByVal sender As Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles NumeroTextBox.Validating
        If sender.readonly Then Exit Sub
        ' A non-numeric entry falls back to NumeroIniziale, and then it is padded to seven digits, so 42
        ' becomes "0000042".
        If Not IsNumeric(sender.text) Then sender.text = NumeroIniziale
        sender.text = Format(CDbl(sender.text), "0000000")
    End Sub

    ''' <summary>
    ''' The total is the sum of the numeric amounts in column 6, plus bank and transport expenses
    ''' (non-numeric boxes are reset to "0"), plus the taxes in ImposteList. ImposteList is rebuilt
    ''' only from rows whose columns 5 and 6 are both numeric.
    ''' </summary>
    Private Sub CalcTotale()
        Dim i As Integer
        Dim Totale As Double
        For i = 0 To ListView1.Items.Count - 1
            If IsNumeric(ListView1.Items(i).SubItems(6).Text) Then Totale += CDbl(ListView1.Items(i).SubItems(6).Text)
        Next
        If Not IsNumeric(Spese_bancarieTextBox.Text) Then Spese_bancarieTextBox.Text = "0"
        If Not IsNumeric(Spese_di_trasportoTextBox.Text) Then Spese_di_trasportoTextBox.Text = "0"
        Totale = Totale + CDbl(Spese_bancarieTextBox.Text) + CDbl(Spese_di_trasportoTextBox.Text)
        ImposteList.Clear()
        For i = 0 To ListView1.Items.Count - 1
            If IsNumeric(ListView1.Items(i).SubItems(6).Text) And IsNumeric(ListView1.Items(i).SubItems(5).Text) Then
                ' Passes the rate from ListBox1, the code from column 7, the description from
                ' ListBox2 and the amount from column 6.
                ImposteList.Add(CDbl(ListBox1.Items(i)), ListView1.Items(i).SubItems(7).Text, CStr(ListBox2.Items(i)), CDbl(ListView1.Items(i).SubItems(6).Text))
            End If
        Next
        TotaleLabel1.Text = Format(Totale + ImposteList.TotaleImposte, "#,0.00")
        If ChkRitenuta.Checked Then
            ' The withholding is 4% of the total before taxes, so 1000 gives "40.00" under an
            ' English culture.
            TxtRitenuta.Text = Format(Totale * 4 / 100, "#,0.00")
        End If
    End Sub
    Private Sub Button6_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        CalcTotale()
    End Sub

    Private Sub Spese_di_trasportoTextBox_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Spese_di_trasportoTextBox.TextChanged
    End Sub

    Private Sub Spese_di_trasportoTextBox_Validating(ByVal sender As Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles Spese_di_trasportoTextBox.Validating
        If sender.readonly Then Exit Sub
        If Not IsNumeric(sender.text) Then sender.text = "0"
        ' Non-numeric text becomes "0.00" and 1234.5 becomes "1,234.50" under an English culture.
        ' The total is then recomputed.
        sender.text = Format(CDbl(sender.text), "#,0.00")
        CalcTotale()
    End Sub

    Private Sub Spese_bancarieTextBox_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Spese_bancarieTextBox.TextChanged
    End Sub

    Private Sub Spese_bancarieTextBox_Validating(ByVal sender As Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles Spese_bancarieTextBox.Validating
        ' Same normalisation as the transport box, applied here even when the box is read-only.
        If Not IsNumeric(sender.text) Then sender.text = "0"
        sender.text = Format(CDbl(sender.text), "#,0.00")
        CalcTotale()
    End Sub

    Private Sub BtnModifica_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnModifica.Click
        TabPage1.Focus()
        ' Edit mode and LoadFields run first, so the pickers are set after the fields are loaded.
        SetEditMode(True)
        LoadFields(False)
        ' The pickers take the values of the bound text boxes, so editing starts from the stored
        ' transport date and time (read as .NET's picker reads any date text; Mono's reads only its own format).
        Data_inizio_trasportoDateTimePicker.Value = If(Data_inizio_trasportoTextBox.Text = "", Now, Date.Parse(Data_inizio_trasportoTextBox.Text))
        Ora_inizio_trasportoDateTimePicker.Value = If(Ora_inizio_trasportoTextBox.Text = "", Now, Date.Parse(Ora_inizio_trasportoTextBox.Text))
        NumeroTextBox.Focus()
    End Sub


    Private Sub BtnAdatta_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        Me.Top = 0
        ' Centres the form horizontally in the parent's client area: a parent 1000 wide and a form
        ' 800 wide give Left 100. The height fills the space below the menu strip and panel, less
        ' 4 pixels.
        Me.Left = (Me.ParentForm.ClientSize.Width - Me.Width) / 2
        Me.Height = Me.ParentForm.ClientSize.Height - MDIParent1.MenuStrip.Height - MDIParent1.Panel1.Height - 4
    End Sub

End Class
