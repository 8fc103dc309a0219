' Shows a cash balance for a date range, splitting income ('entrata') and expense ('uscita')
' operations that have a balance item. On load and whenever either date picker changes, the
' OperazioniCassa table is refilled through FillByTotale. CalcTotale then sums the two grids into
' TextBox1, TextBox2 and their difference in TextBox4. Printing copies those totals and the grid
' rows into a separate report database and then starts an external print program.
Imports System.Data.OleDb

Public Class Bilancio

    Private Sub Bilancio_Load(sender As System.Object, e As System.EventArgs) Handles MyBase.Load

        ' PathArchivio and DBName are joined with no separator added between them.
        Me.OperazioniCassaTableAdapter.Connection.ConnectionString = _
            "Provider=Microsoft.Jet.OLEDB.4.0;Data Source='" & PathArchivio & DBName & "'"

        ' Day and month are both 01, so the parse gives January 1 of the current year whatever the
        ' date order of the culture. The end date in DateTimePicker2 keeps its current value.
        Me.DateTimePicker1.Value = CDate("01/01/" & DateAndTime.Year(Now))

        Me.OperazioniCassaTableAdapter.FillByTotale(Me.BaseDataSet.OperazioniCassa, DateTimePicker1.Value, DateTimePicker2.Value)


        ' Both filters work on the same filled table, so changing them never queries the database
        ' again. Rows with an empty vocebilancio fall out of both views.
        Me.OperazioniCassaBindingSource.Filter = "operazione='entrata' and vocebilancio<>''"
        Me.BindingSource1.Filter = "operazione='uscita' and vocebilancio <>''"

        ' The totals are computed only after the filters are set, so each grid holds just its own
        ' side.
        CalcTotale()


    End Sub


    Sub CalcTotale()

        Dim i As Integer


        Dim totale_entrate As Double = 0
        Dim totale_uscite As Double = 0

        ' Column index 1 of each row is added to a Double through late-bound conversion, so a
        ' DBNull cell cannot be converted.
        For i = 0 To Me.ClientiDataGridView.RowCount - 1

            totale_entrate += ClientiDataGridView.Item(1, i).Value

        Next

        ' With "#,0.00", a sum of 1234.5 shows as 1,234.50, using the separators of the current
        ' culture.
        Me.TextBox1.Text = Format(totale_entrate, "#,0.00")


        For i = 0 To Me.DataGridView1.RowCount - 1

            totale_uscite += DataGridView1.Item(1, i).Value

        Next

        Me.TextBox2.Text = Format(totale_uscite, "#,0.00")


        ' The difference is taken by parsing the formatted texts back. For example, 1,234.50 minus
        ' 200.00 shows 1,034.50.
        If IsNumeric(Me.TextBox1.Text) And IsNumeric(Me.TextBox2.Text) Then

            Me.TextBox4.Text = Format(CDbl(Me.TextBox1.Text) - CDbl(Me.TextBox2.Text), "#,0.00")

        End If


    End Sub

    ''' <summary>
    ''' Recomputes the two totals with SQL SUM(cb1), using the binding-source filter text as the
    ''' WHERE clause. This ignores the date range and leaves TextBox4 unchanged. A NULL sum over no
    ''' rows shows "0".
    ''' </summary>
    Private Sub Button1_Click(sender As Object, e As EventArgs)

        Dim OleDbCommand1 As New OleDbCommand

        OleDbCommand1.Connection = Me.OperazioniCassaTableAdapter.Connection

        OleDbCommand1.Connection.Open()

        OleDbCommand1.CommandText = "select sum(cb1) as totale from operazionicassa where " & Me.OperazioniCassaBindingSource.Filter

        Dim OleDbReader1 As OleDbDataReader = OleDbCommand1.ExecuteReader

        While OleDbReader1.Read

            If Not IsDBNull(OleDbReader1("totale")) Then

                Me.TextBox1.Text = Format(OleDbReader1("totale"), "#,0.00")

            Else

                Me.TextBox1.Text = "0"

            End If


        End While

        OleDbReader1.Close()

        ' The first reader is closed before the same command and open connection are reused for
        ' the second query.
        OleDbCommand1.CommandText = "select sum(cb1) as totale from operazionicassa where " & Me.BindingSource1.Filter

        OleDbReader1 = OleDbCommand1.ExecuteReader

        While OleDbReader1.Read

            If Not IsDBNull(OleDbReader1("totale")) Then

                Me.TextBox2.Text = Format(OleDbReader1("totale"), "#,0.00")

            Else

                Me.TextBox2.Text = "0"

            End If


        End While

        OleDbReader1.Close()


        OleDbCommand1.Connection.Close()
        OleDbCommand1.Dispose()


    End Sub

    Private Sub DateTimePicker1_ValueChanged(sender As System.Object, e As System.EventArgs) Handles DateTimePicker1.ValueChanged

        Me.OperazioniCassaTableAdapter.FillByTotale(Me.BaseDataSet.OperazioniCassa, DateTimePicker1.Value, DateTimePicker2.Value)

        CalcTotale()

    End Sub

    Private Sub DateTimePicker2_ValueChanged(sender As System.Object, e As System.EventArgs) Handles DateTimePicker2.ValueChanged

        Me.OperazioniCassaTableAdapter.FillByTotale(Me.BaseDataSet.OperazioniCassa, DateTimePicker1.Value, DateTimePicker2.Value)

        CalcTotale()

    End Sub

    Private Sub BtnStampa_Click(sender As System.Object, e As System.EventArgs) Handles BtnStampa.Click


        Dim cnstr As String = "Provider=Microsoft.Jet.OLEDB.4.0;Data Source=" & Application.StartupPath() & "\ComponenteStampa\Rptdata.mdb"

        Dim cn As New OleDbConnection
        cn.ConnectionString = cnstr
        cn.Open()




        Dim cm As New OleDbCommand


        cm.Connection = cn

        ' Both report tables are emptied first, so they hold only the balance being printed.
        cm.CommandText = "delete from [bilancio-intestazione]"
        cm.ExecuteNonQuery()
        cm.CommandText = "delete from [bilancio-dettagli]"
        cm.ExecuteNonQuery()

        cm.CommandText = "insert into [bilancio-intestazione] ([movimenti dal], [al], [totale entrate],[totale uscite],[totale a pareggio]) " & _
                               "values (?, ?, ?, ?, ?)"
        ' OleDb parameters are positional, so the order of these additions must match the column
        ' list. The names are ignored. Each value is the displayed text, not a number or a date.
        cm.Parameters.AddWithValue("@dal", Me.DateTimePicker1.Text)
        cm.Parameters.AddWithValue("@al", Me.DateTimePicker2.Text)
        cm.Parameters.AddWithValue("@entrate", Me.TextBox1.Text)
        cm.Parameters.AddWithValue("@uscite", Me.TextBox2.Text)
        cm.Parameters.AddWithValue("@pareggio", Me.TextBox4.Text)

        cm.ExecuteNonQuery()


        Dim numr As Integer

        ' Covers the longer grid. With 5 income rows and 3 expense rows, numr is 4, so five detail
        ' rows are written and the last two have empty uscite fields.
        If Me.ClientiDataGridView.RowCount > Me.DataGridView1.RowCount Then
            numr = Me.ClientiDataGridView.RowCount - 1

        Else

            numr = Me.DataGridView1.RowCount - 1

        End If

        Dim index As Integer

        For index = 0 To numr



            Dim dscEntrata As String = ""
            Dim dscUscita As String = ""
            Dim impEntrata As String = ""
            Dim impUscita As String = ""

            If Me.ClientiDataGridView.Rows.Count > index Then
                dscEntrata = CStr(Me.ClientiDataGridView.Rows(index).Cells(0).Value)
                impEntrata = Format(Me.ClientiDataGridView.Rows(index).Cells(1).Value, "#,0.00")
            End If


            If Me.DataGridView1.Rows.Count > index Then
                dscUscita = CStr(Me.DataGridView1.Rows(index).Cells(0).Value)
                impUscita = Format(Me.DataGridView1.Rows(index).Cells(1).Value, "#,0.00")
            End If

            ' Clearing removes the five header parameters and the previous row's values before the
            ' four new ones are added.
            cm.Parameters.Clear()
            cm.CommandText = "insert into [bilancio-dettagli] ([descrizione (entrate)],[importo (entrate)],[descrizione (uscite)],[importo (uscite)]) " & _
                               "values(?, ?, ?, ?)"
            cm.Parameters.AddWithValue("@dscEntrata", dscEntrata)
            cm.Parameters.AddWithValue("@impEntrata", impEntrata)
            cm.Parameters.AddWithValue("@dscUscita", dscUscita)
            cm.Parameters.AddWithValue("@impUscita", impUscita)

            cm.ExecuteNonQuery()


        Next


        cn.Close()


        Dim p As New Process
        p.StartInfo.FileName = Application.StartupPath() & "\ComponenteStampa\printprw.exe"
        ' The pipe-separated arguments pass the form handle, the report folder and the report name
        ' Bilancio.
        p.StartInfo.Arguments = "|" & CInt(Me.Handle) & " |" & Application.StartupPath() & "\ComponenteStampa\Report\Bilancio\|Bilancio"
        p.Start()


    End Sub

    Private Sub BtnPersonalizza_Click(sender As System.Object, e As System.EventArgs) Handles BtnPersonalizza.Click

        Dim p As New Process
        p.StartInfo.FileName = Application.StartupPath() & "\ComponenteStampa\rptmanager.exe"
        ' The same report folder and name are passed to the report editor, without a window
        ' handle.
        p.StartInfo.Arguments = " |" & Application.StartupPath() & "\ComponenteStampa\Report\Bilancio" & "|Bilancio"
        p.Start()


    End Sub

    Private Sub SplitContainer1_SplitterMoved(sender As System.Object, e As System.Windows.Forms.SplitterEventArgs) Handles SplitContainer1.SplitterMoved

    End Sub
End Class
