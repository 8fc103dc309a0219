''' <summary>
''' Shows the stock of each warehouse item with its average value in one grid and the per-warehouse
''' value totals in a second grid. The print button copies both grids into a separate report
''' database and then starts an external print tool. Load must run first: it builds the grid columns
''' in a fixed order, and the print handler reads cells by those column indexes. A second button
''' starts the report editor on the same report folder.
''' </summary>
Public Class Valorizzazione

    Private Sub Valorizzazione_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' The adapter's connection string is built from PathArchivio and DBName, so it must be set
        ' before the Fill calls below.
        Me.MagazzinoTableAdapter.Connection.ConnectionString = "Provider=Microsoft.Jet.OLEDB.4.0;Data Source='" & PathArchivio & DBName & "'"

        ' This fills BaseDataSet, while the totals fill uses BaseDataSet1, so the two queries do
        ' not overwrite each other's Magazzino table.
        Me.MagazzinoTableAdapter.FillByValore(Me.BaseDataSet.Magazzino)
        ' Existing columns are removed and rebuilt in the order 0 to 4, and BtnStampa relies on
        ' these indexes.
        Me.MagazzinoDataGridView.Columns.Clear()

        MagazzinoDataGridView.Columns.Add("Magazzino", "Magazzino")
        MagazzinoDataGridView.Columns(0).DataPropertyName = "magazzino"
        MagazzinoDataGridView.Columns(0).AutoSizeMode = DataGridViewAutoSizeColumnMode.AllCells

        MagazzinoDataGridView.Columns.Add("Codice articolo", "Codice articolo")
        MagazzinoDataGridView.Columns(1).DataPropertyName = "codice articolo"
        MagazzinoDataGridView.Columns(1).AutoSizeMode = DataGridViewAutoSizeColumnMode.AllCells

        MagazzinoDataGridView.Columns.Add("Descrizione", "Descrizione")
        MagazzinoDataGridView.Columns(2).DataPropertyName = "articolo"
        ' The description column takes the width left over by the auto-sized columns.
        MagazzinoDataGridView.Columns(2).AutoSizeMode = DataGridViewAutoSizeColumnMode.Fill

        MagazzinoDataGridView.Columns.Add("Giacenza", "Giacenza")
        MagazzinoDataGridView.Columns(3).DataPropertyName = "giacenza"
        MagazzinoDataGridView.Columns(3).AutoSizeMode = DataGridViewAutoSizeColumnMode.AllCells

        MagazzinoDataGridView.Columns.Add("Valore medio", "Valore medio")
        MagazzinoDataGridView.Columns(4).DataPropertyName = "valore"
        MagazzinoDataGridView.Columns(4).AutoSizeMode = DataGridViewAutoSizeColumnMode.AllCells

        ' The same adapter fills a second data set with one total row per warehouse for the lower
        ' grid.
        MagazzinoTableAdapter.FillByTotaleMagazzini(BaseDataSet1.Magazzino)
        DataGridView1.Columns.Clear()
        DataGridView1.Columns.Add("Magazzino", "Magazzino")
        DataGridView1.Columns(0).DataPropertyName = "magazzino"
        DataGridView1.Columns.Add("Valore medio", "Valore medio")
        DataGridView1.Columns(1).DataPropertyName = "valore"
        ' The grids are bound again now that their columns stand (Mono fills only the columns present at binding).
        MagazzinoDataGridView.DataSource = Nothing
        MagazzinoDataGridView.DataSource = MagazzinoBindingSource
        DataGridView1.DataSource = Nothing
        DataGridView1.DataSource = BindingSource1
    End Sub

    Private Sub BtnStampa_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnStampa.Click
        Dim myConnection As OleDb.OleDbConnection
        Dim conStr As String
        Dim myCommand As OleDb.OleDbCommand
        conStr = "Provider=Microsoft.Jet.OLEDB.4.0;Data Source=" & Application.StartupPath & "\ComponenteStampa\Rptdata.mdb"

        myConnection = New OleDb.OleDbConnection
        myConnection.ConnectionString = conStr
        myConnection.Open()
        myCommand = New OleDb.OleDbCommand
        myCommand.Connection = myConnection

        ' Both report tables are emptied first, so each print shows only the current rows. The
        ' header table gets no rows here.
        myCommand.CommandText = "delete * from [valorizzazione-dettagli]"
        myCommand.ExecuteNonQuery()
        myCommand.CommandText = "delete * from [valorizzazione-intestazione]"
        myCommand.ExecuteNonQuery()

        ' The loop is bounded by the binding source count and reads grid cells by index: 0
        ' warehouse, 1 code, 3 stock, 4 average value. The description column, index 2, is not
        ' copied.
        For i As Integer = 0 To MagazzinoBindingSource.Count - 1
            myCommand.CommandText = "insert into [valorizzazione-dettagli] (magazzino,articolo,giacenza,[valore medio]) values('" & ToSql(MagazzinoDataGridView(0, i).Value.ToString) & "','" & ToSql(MagazzinoDataGridView(1, i).Value.ToString) & "','" & ToSql(MagazzinoDataGridView(3, i).Value.ToString) & "','" & ToSql(MagazzinoDataGridView(4, i).Value.ToString) & "')"
            myCommand.ExecuteNonQuery()
        Next

        ' The three rows (blank, dashes, blank) separate the detail lines from the totals in the
        ' report.
        myCommand.CommandText = "insert into [valorizzazione-dettagli] (magazzino,[valore medio]) values('','')"
        myCommand.ExecuteNonQuery()
        myCommand.CommandText = "insert into [valorizzazione-dettagli] (magazzino,[valore medio]) values('-----','')"
        myCommand.ExecuteNonQuery()
        myCommand.CommandText = "insert into [valorizzazione-dettagli] (magazzino,[valore medio]) values('','')"
        myCommand.ExecuteNonQuery()


        For i As Integer = 0 To BindingSource1.Count - 1
            ' Each total row gets "Totale " before the warehouse name. For example, warehouse "A"
            ' is written as "Totale A".
            myCommand.CommandText = "insert into [valorizzazione-dettagli] (magazzino,[valore medio]) values('Totale " & ToSql(DataGridView1(0, i).Value.ToString) & "','" & ToSql(DataGridView1(1, i).Value.ToString) & "')"
            myCommand.ExecuteNonQuery()
        Next

        myConnection.Close()
        Dim Stampa As New Process
        Stampa.StartInfo.FileName = Application.StartupPath & "\ComponenteStampa\printprw.exe"
        ' The arguments are separated by pipes: this form's window handle, the report folder, and
        ' the report name.
        Stampa.StartInfo.Arguments = "|" & CInt(Handle) & " |" & Application.StartupPath & "\ComponenteStampa\Report\Valorizzazione\|" & "Valorizzazione"
        Stampa.Start()
    End Sub

    Private Sub BtnPersonalizza_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnPersonalizza.Click
        Dim Person As New Process
        Person.StartInfo.FileName = Application.StartupPath & "\ComponenteStampa\rptmanager.exe"
        ' The editor gets the same report folder and name as the print tool, but no window handle.
        Person.StartInfo.Arguments = " |" & Application.StartupPath & "\ComponenteStampa\Report\Valorizzazione|Valorizzazione"
        Person.Start()
    End Sub
End Class
