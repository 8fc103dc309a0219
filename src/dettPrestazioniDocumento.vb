' A form for choosing a service and pricing it from a tariff. On load it reads every row of the
' tariffe table into TxtListino and into matching markup and discount collections, then opens the
' service picker at once. A confirmed pick copies the code, description, VAT and hourly cost into
' the fields and computes the price. If no code is set after the picker closes, the form closes.
' Changing the tariff or validating the discount recomputes the price.
Imports System.Data.OleDb
Imports System.Math
Imports System.ComponentModel

Public Class DettPrestazioniDocumento
    ''' <summary>
    ''' Both collections are filled in the same order as TxtListino's items, and Collection is
    ''' 1-based, so list index i matches item i+1.
    ''' </summary>
    Public Class ListiniVal
        Public Ricarico As New Collection()
        Public Sconto As New Collection()
    End Class

    Dim Listini As New ListiniVal

    Private Sub Button2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button2.Click
        Dim appo As New APrestazioni
        appo.ToolStrip1.Visible = False : appo.ToolStrip2.Visible = True
        appo.ControlBox = True
        appo.MinimizeBox = False
        appo.MaximizeBox = False

        appo.ShowDialog()

        If appo.DialogResult = DialogResult.OK Then
            TxtCodice.Text = appo.CodiceTextBox.Text
            TxtDescrizione.Text = appo.DescrizioneTextBox.Text

            TxtIva.Text = appo.Aliquota_IVATextBox.Text
            TxtImporto.Text = appo.Costo_orarioTextBox.Text

            TxtListino.Enabled = True : LblListino.Enabled = True
            CalcPrezzo()

        End If
        appo.Dispose()
        If TxtCodice.Text = Nothing Then
            Me.Close()
        End If
    End Sub

    Private Sub CalcPrezzo()
        ' When the amount field is disabled, the shown price is never recomputed.
        If TxtImporto.Enabled = False Then Exit Sub
        If TxtListino.Items.Count = 0 Then
            TxtPrezzo.Text = TxtImporto.Text
        Else
            ' Markup is applied first, then discount. For example, amount 100, markup 20 and
            ' discount 10 give 100*120/100 = 120, then 120*90/100 = 108, shown as "108.00".
            TxtPrezzo.Text = Format((TxtImporto.Text * (Listini.Ricarico(TxtListino.SelectedIndex + 1) + 100) / 100) * ((100 - Listini.Sconto(TxtListino.SelectedIndex + 1)) / 100), "#,0.00")
        End If
    End Sub


    Private Sub DettPrestazioniDocumento_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Dim cmd As New OleDbCommand
        Dim connessione As New OleDbConnection
        connessione.ConnectionString = "Provider=Microsoft.Jet.OLEDB.4.0;Data Source=" & Chr(39) + Common.PathArchivio & Common.DBName & Chr(39)
        cmd.Connection = connessione
        cmd.Connection.Open()
        cmd.CommandText = "select * from tariffe"
        Dim Leggi As OleDbDataReader = cmd.ExecuteReader
        While Leggi.Read = True
            TxtListino.Items.Add(Leggi.Item("nome"))

            Listini.Ricarico.Add(Leggi.Item("ricarico"))
            Listini.Sconto.Add(Leggi.Item("sconto"))

        End While

        cmd.Connection.Close()
        cmd.Dispose()


        ' With the amount disabled, the defaults and the automatic picker are skipped, so the
        ' current values stay.
        If TxtImporto.Enabled = False Then
            Exit Sub
        End If
        TxtImporto.Text = Format(0, "#,0.00")
        TxtPrezzo.Text = Format(0, "#,0.00")
        TxtSconto.Text = Format(0, "#,0")
        TxtQuantita.Text = "1"


        If TxtListino.Items.Count > 0 Then
            ' Selecting the first tariff raises SelectedIndexChanged, which prices the zero amount
            ' before the picker opens.
            TxtListino.SelectedIndex = 0
        End If

        Button2_Click(sender, e)
    End Sub

    Private Sub TxtListino_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TxtListino.SelectedIndexChanged
        CalcPrezzo()
    End Sub

    Private Sub TxtSconto_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TxtSconto.TextChanged

    End Sub

    Private Sub TxtSconto_Validated(ByVal sender As Object, ByVal e As System.EventArgs) Handles TxtSconto.Validated
        CalcPrezzo()
    End Sub

    Private Sub TxtSconto_Validating(ByVal sender As Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles TxtSconto.Validating
        If Not IsNumeric(sender.text) Then
            sender.text = "0"
        End If

        ' Non-numeric text was reset to "0". The value is then rounded to a whole number with
        ' group separators, so "12.6" becomes "13".
        sender.text = Format(CDbl(sender.text), "#,0")
    End Sub



    Private Sub TxtQuantita_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TxtQuantita.TextChanged

    End Sub

    Private Sub TxtQuantita_Validating(ByVal sender As Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles TxtQuantita.Validating
        If Not IsNumeric(sender.text) Then
            sender.text = "0"
        End If
        ' The quantity keeps at most two decimals, so 2.456 becomes "2.46" and 3 stays "3".
        sender.text = Format(CDbl(sender.text), "0.##")
    End Sub

End Class
