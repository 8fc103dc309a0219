Imports System.Data.OleDb

Public Class StatisticheArticoli

    ''' <summary>
    ''' Runs on each change of year: the query's rows go into the grid, and the chart series are
    ''' then built by reading the grid back, not the reader.
    ''' </summary>
    Private Sub ComboBox1_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ComboBox1.SelectedIndexChanged
        Dim Indice As Integer
        Dim cmd As New OleDbCommand
        Dim conn As New OleDbConnection
        Dim myReader As OleDbDataReader
        Dim somma, totale As Double
        Chart1.Series.Clear()
        Chart1.Series.Add("Quantità")
        Chart1.Series.Add("Totale")
        ' Eleven slots: indexes 0 to 9 for single rows, index 10 for the "Altro" group.
        Dim ValoriY As Double() = New Double(10) {}
        Dim Categorie As String() = New String(10) {}
        Dim TotaleY As Double() = New Double(10) {}

        DataGridView2.Rows.Clear()
        conn.ConnectionString = "Provider=Microsoft.Jet.OLEDB.4.0;Data Source='" & PathArchivio & DBName & "'"
        cmd.Connection = conn

        cmd.Connection.Open()
        ' The same form serves two reports, chosen by the title MDIParent1 sets. Only lines of
        ' closed invoices and receipts count; a type groups the lines of its articles.
        If Me.Text = "Statistiche vendite per tipologia articoli" Then
            ' The join key is Numero, Tipo and Anno run together, so IDDocumento must hold the
            ' same three values in that order with nothing between them; lines with an empty
            ' Quantita are left out.
            cmd.CommandText = "SELECT aarticoli.tipologia AS voce,  Sum([Dettagli-Documenti].Quantita) AS somma,sum([dettagli-documenti].importo)as totale FROM (Documenti INNER JOIN [Dettagli-Documenti] ON (Documenti.Numero+ Documenti.Tipo+  Documenti.Anno = [Dettagli-Documenti].IDDocumento)) INNER JOIN aarticoli ON [Dettagli-Documenti].codicearticolo = aarticoli.codice where year(data)= ? and (documenti.tipo='fattura' or documenti.tipo='ricevuta fiscale') and quantita<>'' and [stato documento]='chiuso'  GROUP BY aarticoli.tipologia"
        Else
            cmd.CommandText = "SELECT [dettagli-documenti].descrizione AS voce,  Sum([Dettagli-Documenti].Quantita) AS somma,sum([dettagli-documenti].importo)as totale FROM Documenti INNER JOIN [Dettagli-Documenti] ON (Documenti.Numero+ Documenti.Tipo+  Documenti.Anno = [Dettagli-Documenti].IDDocumento)where year(data)= ? and (documenti.tipo='fattura' or documenti.tipo='ricevuta fiscale') and quantita<>'' and [stato documento]='chiuso'  GROUP BY [dettagli-documenti].descrizione"
        End If
        ' The one ? is filled by position; ComboBox1 text that is not a whole number makes CInt
        ' throw.
        cmd.Parameters.AddWithValue("?", CInt(ComboBox1.Text))

        myReader = cmd.ExecuteReader()
        While myReader.Read()
            ' A Null voce drops the row, so its quantity and amount reach neither the grid nor the
            ' Altro total.
            If Not IsDBNull(myReader("voce")) Then
                ' The amount is stored as formatted text and later read back into a Double through
                ' the current culture: under Italian settings 1234.5 becomes '1.234,50' and
                ' returns as 1234.5.
                DataGridView2.Rows.Add(myReader("voce"), myReader("somma"), Format(myReader("totale"), "#,0.00"))
            End If
        End While

        cmd.Connection.Close()
        cmd.Dispose()
        conn.Dispose()

        ' Rows 0 to 9 are charted singly, and the rows from 10 onward are summed into slot 10.
        Indice = DataGridView2.RowCount - 1
        ' Indice is the last row copied singly. With 14 rows it is capped at 10, rows 0 to 10 are
        ' copied, and then rows 10 to 13 are summed over slot 10. With 5 rows it is 4, and slot 4
        ' just gets row 4 again.
        Dim NomeCampo As String = "Altro"
        If Indice > 10 Then
            Indice = 10
        End If

        If Indice < 0 Then Indice = -1

        For row As Integer = 0 To Indice
            Categorie(row) = DataGridView2.Rows(row).Cells(0).Value
            ValoriY(row) = DataGridView2.Rows(row).Cells(1).Value
            TotaleY(row) = DataGridView2.Rows(row).Cells(2).Value
        Next

        ' With no rows, slot 0 ends up as a zero point.
        If Indice < 0 Then
            Indice = 0
        End If
        ' Starting at Indice, not Indice + 1, makes the last slot include its own row.
        For row As Integer = Indice To DataGridView2.RowCount - 1
            somma += DataGridView2.Rows(row).Cells(1).Value
            totale += DataGridView2.Rows(row).Cells(2).Value
        Next
        ' Only rows beyond Indice earn the Altro label: with 11 rows slot 10 keeps row 10's name,
        ' and with 12 rows it is relabelled.
        If DataGridView2.RowCount > Indice + 1 Then Categorie(Indice) = NomeCampo
        ValoriY(Indice) = somma
        TotaleY(Indice) = totale
        ' All eleven slots are bound, so with 3 rows slots 3 to 10 become points with value 0 and
        ' no label.
        Chart1.Series("Quantità").Points.DataBindXY(Categorie, ValoriY)
        Chart1.Series("Totale").Points.DataBindXY(Categorie, TotaleY)
        ' An interval of 1 puts a label on every category instead of letting the axis skip some.
        Chart1.ChartAreas(0).AxisX.LabelStyle.Interval = 1

    End Sub

    ''' <summary>
    ''' Offers the current year and the five before it, newest last, and renames the first grid
    ''' column only for the type report.
    ''' </summary>
    Private Sub StatisticheArticoli_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        If Me.Text = "Statistiche vendite per tipologia articoli" Then Column1.HeaderText = "Tipologia"
        Chart1.Series.Clear()
        ComboBox1.Items.Add(Year(Today()) - 5)
        ComboBox1.Items.Add(Year(Today()) - 4)
        ComboBox1.Items.Add(Year(Today()) - 3)
        ComboBox1.Items.Add(Year(Today()) - 2)
        ComboBox1.Items.Add(Year(Today()) - 1)
        ComboBox1.Items.Add(Year(Today()))
        ComboBox2.SelectedItem = "Colonne"
        ' Selecting the current year runs the query for it.
        ComboBox1.SelectedIndex = ComboBox1.Items.Count - 1
    End Sub

    Private Sub ComboBox2_SelectedIndexChanged(sender As Object, e As EventArgs) Handles ComboBox2.SelectedIndexChanged
        ' Load sets the chart type before any series exist, so this skips that first call.
        If Chart1.Series.Count = 0 Then Exit Sub
        ' Both series always share one type; a choice outside these four leaves them unchanged.
        Select Case ComboBox2.SelectedItem
            Case "Punti"
                Chart1.Series(0).ChartType = DataVisualization.Charting.SeriesChartType.Point
                Chart1.Series(1).ChartType = DataVisualization.Charting.SeriesChartType.Point
            Case "Linee"
                Chart1.Series(0).ChartType = DataVisualization.Charting.SeriesChartType.Line
                Chart1.Series(1).ChartType = DataVisualization.Charting.SeriesChartType.Line
            Case "Colonne"
                Chart1.Series(0).ChartType = DataVisualization.Charting.SeriesChartType.Column
                Chart1.Series(1).ChartType = DataVisualization.Charting.SeriesChartType.Column
            Case "Area"
                Chart1.Series(0).ChartType = DataVisualization.Charting.SeriesChartType.Area
                Chart1.Series(1).ChartType = DataVisualization.Charting.SeriesChartType.Area
        End Select
    End Sub
End Class
