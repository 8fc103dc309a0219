Imports System.Data.OleDb

''' <summary>
''' Shows one year's turnover month by month in a grid and a chart, drawn in a chosen chart style.
''' Load fills the year list with the current year and the five before it and sets the style. It
''' then selects the last year, which runs the monthly query. The style handler only changes the
''' look of the series that the query built.
''' </summary>
Public Class Statistiche

    ''' <summary>
    ''' Turnover of the chosen year, month by month: the amounts of the lines of closed invoices
    ''' and receipts. Months with no sales show 0,00.
    ''' </summary>
    Private Sub ComboBox1_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ComboBox1.SelectedIndexChanged
        Dim cmd As New OleDbCommand
        Dim conn As New OleDbConnection
        Dim myReader As OleDbDataReader
        ' There are twelve slots, 0 to 11, for January to December. Totals start at 0, so a month
        ' that the query does not return stays 0.
        Dim Mesi As String() = New String(11) {}
        Dim TotaleY As Double() = New Double(11) {}
        Chart1.Series.Clear()
        Chart1.Series.Add("Fatturato")

        DataGridView2.Rows.Clear()
        conn.ConnectionString = "Provider=Microsoft.Jet.OLEDB.4.0;Data Source='" & PathArchivio & DBName & "'"
        cmd.Connection = conn

        cmd.Connection.Open()
        ' Lines are joined to their document by number, type and year concatenated. quantita<>''
        ' drops free-text note lines, which have an empty quantity.
        cmd.CommandText = "SELECT month(data) AS mese, sum([dettagli-documenti].importo) AS totale FROM Documenti INNER JOIN [Dettagli-Documenti] ON (Documenti.Numero+ Documenti.Tipo+  Documenti.Anno = [Dettagli-Documenti].IDDocumento)where year(data)= ? and (documenti.tipo='fattura' or documenti.tipo='ricevuta fiscale') and quantita<>'' and [stato documento]='chiuso'  GROUP BY month(data)"
        cmd.Parameters.AddWithValue("?", CInt(ComboBox1.Text))

        myReader = cmd.ExecuteReader()
        While myReader.Read()
            ' Month 1 goes into index 0. A null sum leaves the slot at 0.
            If Not IsDBNull(myReader("totale")) Then TotaleY(CInt(myReader("mese")) - 1) = myReader("totale")
        End While

        cmd.Connection.Close()
        cmd.Dispose()
        conn.Dispose()

        For Mese As Integer = 0 To 11
            Mesi(Mese) = MonthName(Mese + 1)
            DataGridView2.Rows.Add(Mesi(Mese), Format(TotaleY(Mese), "#,0.00"))
        Next
        ' The extra row sums all twelve slots: 1,000.00 in March and 500.00 in June give 1,500.00.
        DataGridView2.Rows.Add("Totale anno", Format(TotaleY.Sum, "#,0.00"))
        ' Month names are the X values, so each point is labelled. Interval 1 keeps every month
        ' label instead of letting the axis skip some.
        Chart1.Series("Fatturato").Points.DataBindXY(Mesi, TotaleY)
        Chart1.ChartAreas(0).AxisX.LabelStyle.Interval = 1

    End Sub

    Private Sub Statistiche_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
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
        ' An item other than these four leaves the chart type unchanged.
        Select Case ComboBox2.SelectedItem
            Case "Punti"
                Chart1.Series(0).ChartType = DataVisualization.Charting.SeriesChartType.Point
            Case "Linee"
                Chart1.Series(0).ChartType = DataVisualization.Charting.SeriesChartType.Line
            Case "Colonne"
                Chart1.Series(0).ChartType = DataVisualization.Charting.SeriesChartType.Column
            Case "Area"
                Chart1.Series(0).ChartType = DataVisualization.Charting.SeriesChartType.Area
        End Select
    End Sub
End Class
