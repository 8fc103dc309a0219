' When the bound document row changes while the form is in browse mode, the handler shows that
' row, reads its detail lines from the [dettagli-documenti] table into ListView1 and two list
' boxes, and then enables or disables the compile and modify buttons according to the document's
' state. The nested DivImposte class groups taxable amounts by rate and code, keeping per-rate tax
' in parallel list boxes along with running totals.
Partial Public Class Documenti
    Inherits System.Windows.Forms.Form

    Private Sub DocumentiBindingSource_PositionChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles DocumentiBindingSource.PositionChanged
        ' The handler only runs while NumeroTextBox is read-only, so moving between rows during an
        ' edit does not reload the detail lines.
        If Me.NumeroTextBox.ReadOnly = False Then Exit Sub
        ' Mono raises this while InitializeComponent ends, before Load has set the connection.
        If Me.DocumentiTableAdapter.Connection.ConnectionString = "" Then Exit Sub
        ' Mono raises this before its bindings show the new row, .NET after: the row is shown first.
        Mostra(Me.DocumentiBindingSource)
        ' OPEN SORGENTE DATI
        Dim OleDbCommand1 As New System.Data.OleDb.OleDbCommand
        Dim OleDbConnection1 As New System.Data.OleDb.OleDbConnection
        OleDbConnection1.ConnectionString = Me.DocumentiTableAdapter.Connection.ConnectionString
        OleDbCommand1.Connection = OleDbConnection1
        Dim reader As System.Data.OleDb.OleDbDataReader = Nothing
        Try
        OleDbCommand1.Connection.Open()
        OleDbCommand1.CommandText = "select * from [dettagli-documenti] where iddocumento=?"
        ' The detail key joins number, type label and year. For example, number 12 with type label
        ' A becomes "12A" followed by the four-digit year.
        OleDbCommand1.Parameters.AddWithValue("iddocumento", Me.NumeroTextBox.Text & Me.TipoLabel1.Text & Year(Me.DataDateTimePicker.Text))
        reader = OleDbCommand1.ExecuteReader
        ' All three lists are cleared first so that no lines remain from the previous document.
        ' Each row then adds one item to each list, which keeps the lists index-aligned.
        Me.ListView1.Items.Clear()
        Me.ListBox1.Items.Clear()
        Me.ListBox2.Items.Clear()
        While reader.Read
            Me.ListView1.Items.Add(reader.Item("codicearticolo"))
            ' Sub-items are appended in column order to the item just added, which is always the
            ' last one.
            Me.ListView1.Items(Me.ListView1.Items.Count - 1).SubItems.Add(reader.Item("descrizione"))
            Me.ListView1.Items(Me.ListView1.Items.Count - 1).SubItems.Add(reader.Item("um"))
            Me.ListView1.Items(Me.ListView1.Items.Count - 1).SubItems.Add(reader.Item("quantita"))
            Me.ListView1.Items(Me.ListView1.Items.Count - 1).SubItems.Add(reader.Item("prezzo"))
            Me.ListView1.Items(Me.ListView1.Items.Count - 1).SubItems.Add(reader.Item("sconto"))
            Me.ListView1.Items(Me.ListView1.Items.Count - 1).SubItems.Add(reader.Item("importo"))
            Me.ListView1.Items(Me.ListView1.Items.Count - 1).SubItems.Add(reader.Item("codiceiva"))
            Me.ListBox1.Items.Add(reader.Item("iva"))
            Me.ListBox2.Items.Add(reader.Item("descrizioneiva"))
        End While
        Finally
            ' Finally closes the reader and the connection even when the query throws. The
            ' exception still propagates, so the button-state checks below are skipped in that
            ' case.
            If reader IsNot Nothing Then reader.Close()
            OleDbCommand1.Connection.Close()
            OleDbCommand1.Dispose()
            OleDbConnection1.Dispose()
        End Try
        '***
        ' CONTROLLO STATO DEL DOCUMENTO
        If Me.Stato_documentoLabel1.Text = "Chiuso" Then
            ' The compile controls are enabled only for a closed document. The one exception is a
            ' closed "Fattura" whose MagazzinoCheckBox is checked.
            If Me.Text = "Fattura" Then
                If Me.MagazzinoCheckBox.Checked = True Then
                    Me.CmbCompila.Enabled = False
                    Me.BtnCompila.Enabled = False
                Else
                    Me.CmbCompila.Enabled = True
                    Me.BtnCompila.Enabled = True
                End If
            Else
                Me.CmbCompila.Enabled = True
                Me.BtnCompila.Enabled = True
            End If
        Else
            Me.CmbCompila.Enabled = False
            Me.BtnCompila.Enabled = False
        End If
        '***
        ' CONTROLLO STATO DEL DOCUMENTO
        If Me.Stato_documentoLabel1.Text = "Chiuso" Then
            ' Modifying is allowed only while the document is not "Chiuso".
            Me.BtnModifica.Enabled = False
        Else
            Me.BtnModifica.Enabled = True
        End If
        '***

    End Sub

    ''' <summary>
    ''' Handling DataError with an empty body stops the grid from showing its default error dialog.
    ''' </summary>
    Private Sub ClientiDataGridView_DataError(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewDataErrorEventArgs) Handles ClientiDataGridView.DataError

    End Sub

    ''' <summary>
    ''' The four list boxes serve as parallel lists with one entry per distinct rate and code, and
    ''' Count holds the number of entries.
    ''' </summary>
    Public Class DivImposte
        Public ValAliquota As New ListBox
        Public CodAliquota As New ListBox
        Public DescAliquota As New ListBox
        Public Imposta As New ListBox
        Public Count As Integer
        Public TotaleImposte As Double
        Public TotaleImponibile As Double

        Public Sub Clear()
            Me.ValAliquota.Items.Clear()
            Me.CodAliquota.Items.Clear()
            Me.DescAliquota.Items.Clear()
            Me.Imposta.Items.Clear()
            Me.Count = 0
            Me.TotaleImposte = 0
            Me.TotaleImponibile = 0
        End Sub

        Public Sub Add(ByVal Aliquota As Double, ByVal CodiceAliquota As String, ByVal DescrizioneAliquota As String, ByVal Prezzo As Double)
            Dim Trovato As Boolean = False
            Dim c As Integer
            For c = 0 To Me.Count - 1
                ' An entry matches only if both the numeric rate and the rate code are equal.
                If Aliquota = Me.ValAliquota.Items.Item(c) And CodiceAliquota = Me.CodAliquota.Items.Item(c) Then
                    Trovato = True
                    Exit For
                End If
            Next
            ' After Exit For, c is the index of the match. When there is no match, a new entry is
            ' appended at the end.
            If Trovato = True Then
                ' A price of 200 at rate 22 adds 44 to that entry's tax.
                Me.Imposta.Items.Item(c) += Prezzo * Aliquota / 100
            Else
                Me.ValAliquota.Items.Add(Aliquota)
                Me.CodAliquota.Items.Add(CodiceAliquota)
                Me.DescAliquota.Items.Add(DescrizioneAliquota)
                Me.Imposta.Items.Add(Prezzo * Aliquota / 100)
                Me.Count += 1
            End If
            ' Both totals grow on every call, whether the line created a new entry or was merged
            ' into an existing one.
            Me.TotaleImposte += Prezzo * Aliquota / 100
            Me.TotaleImponibile += Prezzo
        End Sub
    End Class

End Class
