''' <summary>
''' A form that lists cash operations between two picked dates, sums incoming and outgoing amounts
''' and sends them to an external print program. On load, the table adapter is pointed at the
''' archive database and filled, then a date filter is set and the totals are computed. Changing
''' either date picker rebuilds that same filter and recomputes the totals. CalcolaTotali appends
''' the filter text to SQL sums for 'entrata' and 'uscita' and writes their difference to TextBox4.
''' Printing rewrites two tables in a separate report database from those totals and the grid rows,
''' then launches the printer executable.
''' </summary>
Public Class LibroCassa

    ''' <summary>
    ''' The order matters: Validate pushes the focused control's value into the binding source, and
    ''' EndEdit commits the current row, so UpdateAll sees that edit.
    ''' </summary>
    Private Sub OperazioniCassaBindingNavigatorSaveItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        Me.Validate()
        Convalida(Me, Me.OperazioniCassaBindingSource)
        Me.OperazioniCassaBindingSource.EndEdit()
        Me.TableAdapterManager.UpdateAll(Me.BaseDataSet)

    End Sub

    Private Sub LibroCassa_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' Set before Fill, because both Fill and CalcolaTotali use this connection. PathArchivio
        ' and DBName are joined with no separator between them.
        OperazioniCassaTableAdapter.Connection.ConnectionString = "Provider=Microsoft.Jet.OLEDB.4.0;Data Source='" & Common.PathArchivio & Common.DBName & "'"
        Me.OperazioniCassaTableAdapter.Fill(Me.BaseDataSet.OperazioniCassa)
        ' The filter uses #MM/dd/yyyy# literals because the same string is appended to Jet SQL in
        ' CalcolaTotali, so it must stay valid both as a BindingSource filter and as SQL. Both
        ' dates are inclusive.
        OperazioniCassaBindingSource.Filter = "data>=#" & Format(DateTimePicker1.Value, "MM/dd/yyyy") & "# and data<=#" & Format(DateTimePicker2.Value, "MM/dd/yyyy") & "#"
        ' CalcolaTotali reads the filter, so the filter must be set before it is called.
        CalcolaTotali(sender, e)
        ' Printing reads grid rows by index, so the detail rows are exported in this date-column
        ' order.
        ClientiDataGridView.Sort(ClientiDataGridView.Columns(0), System.ComponentModel.ListSortDirection.Ascending)

    End Sub
    Private Sub CalcolaTotali(ByVal sender As System.Object, ByVal e As System.EventArgs)
        Dim comando As New System.Data.OleDb.OleDbCommand
        Dim reader3 As System.Data.OleDb.OleDbDataReader
        ' Reusing the adapter's connection keeps the sums on the same database file. It is opened
        ' here and closed after both queries.
        comando.Connection = OperazioniCassaTableAdapter.Connection
        comando.Connection.Open()
        comando.CommandText = "select sum(cb1) as totale from operazionicassa where operazione='entrata' and " & OperazioniCassaBindingSource.Filter
        reader3 = comando.ExecuteReader
        While reader3.Read
            If IsDBNull(reader3.Item("totale")) = False Then
                ' For example, 1234.5 becomes "1,234.50" under a culture that uses comma grouping.
                TextBox1.Text = Format(reader3.Item("totale"), "#,0.00")
            Else
                ' SUM over no matching rows returns DBNull, so an empty date range shows "0"
                ' instead of a blank.
                TextBox1.Text = "0"
            End If

        End While
        reader3.Close()
        comando.CommandText = "select sum(cb1) as totale from operazionicassa where operazione='uscita' and " & OperazioniCassaBindingSource.Filter
        reader3 = comando.ExecuteReader
        While reader3.Read
            If IsDBNull(reader3.Item("totale")) = False Then
                TextBox2.Text = Format(reader3.Item("totale"), "#,0.00")
            Else
                TextBox2.Text = "0"
            End If
        End While
        reader3.Close()
        comando.Connection.Close()
        comando.Dispose()

        ' The boxes hold formatted text, so they are checked and parsed back. For example,
        ' "1,234.50" minus "200.00" gives "1,034.50".
        If IsNumeric(TextBox1.Text) And IsNumeric(TextBox2.Text) Then
            TextBox4.Text = Format(CDbl(TextBox1.Text) - CDbl(TextBox2.Text), "#,0.00")
        End If
    End Sub

    Private Sub DateTimePicker1_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles DateTimePicker1.ValueChanged
        ' Both pickers are read each time, so changing either end refreshes the grid and the
        ' totals. A start date later than the end date matches no rows, which gives 0 for both
        ' totals.
        OperazioniCassaBindingSource.Filter = "data>=#" & Format(DateTimePicker1.Value, "MM/dd/yyyy") & "# and data<=#" & Format(DateTimePicker2.Value, "MM/dd/yyyy") & "#"
        CalcolaTotali(sender, e)
    End Sub

    Private Sub DateTimePicker2_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles DateTimePicker2.ValueChanged
        OperazioniCassaBindingSource.Filter = "data>=#" & Format(DateTimePicker1.Value, "MM/dd/yyyy") & "# and data<=#" & Format(DateTimePicker2.Value, "MM/dd/yyyy") & "#"
        CalcolaTotali(sender, e)
    End Sub

    Private Sub BtnStampa_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnStampa.Click
        Dim str As String
        Dim command As System.Data.OleDb.OleDbCommand
        ' The report data lives in its own database under the application folder, not in the
        ' archive.
        str = "Provider=Microsoft.Jet.OLEDB.4.0;Data Source=" & Application.StartupPath & "\ComponenteStampa\" & "Rptdata.mdb"

        Dim connessione As New System.Data.OleDb.OleDbConnection()
        connessione.ConnectionString = str
        connessione.Open()
        ' Finally closes the connection even if a delete or insert throws. The exception then
        ' propagates, so the print program is not started.
        Try

        command = New System.Data.OleDb.OleDbCommand
        command.Connection = connessione

        ' This method clears both report tables before inserting.
        command.CommandText = "delete from [libro cassa-intestazione]"
        command.ExecuteNonQuery()
        command.CommandText = "delete from [libro cassa-dettagli]"
        command.ExecuteNonQuery()
        ' The header stores the on-screen text of the pickers and the already formatted totals.
        command.CommandText = "insert into [libro cassa-intestazione] ([movimenti dal], [al], [totale entrate],[totale uscite],[totale a pareggio]) values ('" & DateTimePicker1.Text & "','" & DateTimePicker2.Text & "','" & TextBox1.Text & "','" & TextBox2.Text & "','" & TextBox4.Text & "')"
        command.ExecuteNonQuery()

        ' The bound is the filtered row count, and each index reads the grid row at that position.
        For r As Integer = 0 To OperazioniCassaBindingSource.Count - 1
            ' ToShortDateString makes the stored date text follow the current culture's short date
            ' format.
            Dim data As Date = CDate(ClientiDataGridView.Rows(r).Cells(0).Value)
            ' Doubling single quotes keeps each text value a single SQL literal. Cell 4 goes
            ' through Common.ToSql instead.
            command.CommandText = "insert into [libro cassa-dettagli] ([data],[descrizione],[operazione],[partita],nominativo,importo) values('" & data.ToShortDateString & "','" & Convert.ToString(ClientiDataGridView.Rows(r).Cells(1).Value).Replace("'", "''") & "','" & Convert.ToString(ClientiDataGridView.Rows(r).Cells(2).Value).Replace("'", "''") & "','" & Convert.ToString(ClientiDataGridView.Rows(r).Cells(3).Value).Replace("'", "''") & "','" & Common.ToSql(ClientiDataGridView.Rows(r).Cells(4).Value.ToString) & "','" & Convert.ToString(ClientiDataGridView.Rows(r).Cells(5).Value).Replace("'", "''") & "')"
            command.ExecuteNonQuery()
        Next

        Finally
            connessione.Close()
        End Try
        Dim myProcess As New Process
        myProcess.StartInfo.FileName = Application.StartupPath & "\ComponenteStampa\printprw.exe"
        ' The arguments are pipe-separated: this form's window handle, the report folder with a
        ' trailing backslash, and the report name.
        myProcess.StartInfo.Arguments = "|" & CInt(Me.Handle) & " |" & Application.StartupPath & "\ComponenteStampa\Report\Libro cassa\" & "|Libro cassa"
        myProcess.Start()
    End Sub


    Private Sub BtnPersonalizza_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnPersonalizza.Click
        Dim myProcess As New Process
        myProcess.StartInfo.FileName = Application.StartupPath & "\ComponenteStampa\" & "rptmanager.exe"
        ' The same report folder and name are passed without a window handle and without a
        ' trailing backslash.
        myProcess.StartInfo.Arguments = " |" & Application.StartupPath & "\ComponenteStampa\Report\Libro cassa" & "|Libro cassa"

        myProcess.Start()

    End Sub
End Class
