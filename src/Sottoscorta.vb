' Lists the articles that are below their minimum stock and hands them to external print tools. On
' load it sets null minimum stock to 0 in the main archive, fills the Magazzino table with
' FillBySottoscorta and rebuilds five grid columns. Printing copies the grid rows into a separate
' report database, then starts printprw.exe; the customize button starts rptmanager.exe on the
' same report folder. Printing reads cells by column index 0 to 4, so it depends on the column
' order set up in Load.
Imports System.Data.OleDb

Public Class Sottoscorta
    Private Sub Sottoscorta_Load(sender As Object, e As EventArgs) Handles MyBase.Load

        ' The update command below borrows this connection, so the connection string has to be set
        ' first.
        MagazzinoTableAdapter.Connection.ConnectionString = "Provider=Microsoft.Jet.OLEDB.4.0;Data Source='" & Common.PathArchivio & Common.DBName & "'"

        'una query per evitare la presenza di null in giacenza minima
        Dim Cmd As OleDbCommand
        Cmd = New OleDbCommand
        Cmd.Connection = MagazzinoTableAdapter.Connection
        Cmd.CommandText = "update aarticoli set [giacenza minima]=0 where isnull([giacenza minima])"
        Cmd.Connection.Open()
        Cmd.ExecuteNonQuery()
        ' The connection is closed again before the fill, so the adapter works from a closed
        ' connection.
        Cmd.Connection.Close()
        MagazzinoTableAdapter.FillBySottoscorta(Me.BaseDataSet.Magazzino)

        MagazzinoDataGridView.Columns.Clear()
        MagazzinoDataGridView.Columns.Add("Magazzino", "Magazzino")
        MagazzinoDataGridView.Columns(0).DataPropertyName = "magazzino"
        MagazzinoDataGridView.Columns.Add("Articolo", "Articolo")
        MagazzinoDataGridView.Columns(1).DataPropertyName = "articolo"
        MagazzinoDataGridView.Columns.Add("Giacenza", "Giacenza")
        MagazzinoDataGridView.Columns(2).DataPropertyName = "giacenza"
        MagazzinoDataGridView.Columns.Add("Impegnato", "Impegnato")
        MagazzinoDataGridView.Columns(3).DataPropertyName = "impegnato"
        MagazzinoDataGridView.Columns.Add("Scorta minima", "Scorta minima")
        ' The data property name contains a space and must match the column name exactly; only the
        ' header text reads "Scorta minima".
        MagazzinoDataGridView.Columns(4).DataPropertyName = "giacenza minima"
        ' The grid is bound again now that its columns stand (Mono fills only the columns present at binding).
        MagazzinoDataGridView.DataSource = Nothing
        MagazzinoDataGridView.DataSource = MagazzinoBindingSource

    End Sub

    Private Sub BtnStampa_Click(sender As Object, e As EventArgs) Handles BtnStampa.Click
        Dim CnString As String = "Provider=Microsoft.Jet.OLEDB.4.0;Data Source=" & Application.StartupPath & "\ComponenteStampa\Rptdata.mdb"
        Dim Cn As OleDbConnection
        Dim Cmd As OleDbCommand
        Cn = New OleDbConnection
        Cn.ConnectionString = CnString
        Cn.Open()
        Try

        Cmd = New OleDbCommand
        Cmd.Connection = Cn
        ' Rows from the previous print are removed, so the report holds only the current list.
        Cmd.CommandText = "delete from [sottoscorta-dettagli]"
        Cmd.ExecuteNonQuery()


        ' Rows are read from the grid by position, so the report follows the grid's current row
        ' order.
        For r As Integer = 0 To (MagazzinoBindingSource.Count - 1)
            Cmd.CommandText = "insert into [sottoscorta-dettagli] (magazzino,articolo,giacenza,impegnato,[scorta minima]) values(?,?,?,?,?)"
            ' OleDb binds the "?" markers by position, so the order in which parameters are added
            ' must match the column list; the parameter names are ignored.
            Cmd.Parameters.Clear()
            Cmd.Parameters.AddWithValue("@magazzino", MagazzinoDataGridView(0, r).Value.ToString())
            Cmd.Parameters.AddWithValue("@articolo", MagazzinoDataGridView(1, r).Value.ToString())
            Cmd.Parameters.AddWithValue("@giacenza", MagazzinoDataGridView(2, r).Value.ToString())
            Cmd.Parameters.AddWithValue("@impegnato", MagazzinoDataGridView(3, r).Value.ToString())
            Cmd.Parameters.AddWithValue("@scortaminima", MagazzinoDataGridView(4, r).Value.ToString())
            Cmd.ExecuteNonQuery()
        Next r
        Finally
        ' If an insert fails, the connection is still closed and the exception stops the print
        ' tool from starting.
        Cn.Close()
        End Try


        Dim ExtProcess As New Process

        'lancia stampare
        ExtProcess.StartInfo.FileName = Application.StartupPath & "\ComponenteStampa\printprw.exe"

        ' The arguments are separated by pipes: the form handle, the report folder with a trailing
        ' backslash, then the report name, e.g. "|1234 |...\Report\Sottoscorta\|Sottoscorta".
        ExtProcess.StartInfo.Arguments = "|" & CInt(Me.Handle) & " |" & Application.StartupPath & "\ComponenteStampa\Report\Sottoscorta\|" & "Sottoscorta"
        ExtProcess.Start()

    End Sub


    Private Sub BtnPersonalizza_Click(sender As Object, e As EventArgs) Handles BtnPersonalizza.Click
        'abre report manager
        Dim ExtProcess As New Process
        ExtProcess.StartInfo.FileName = Application.StartupPath & "\ComponenteStampa\rptmanager.exe"
        ' Unlike printing, no window handle is passed and the folder has no trailing backslash.
        ExtProcess.StartInfo.Arguments = " |" & Application.StartupPath & "\ComponenteStampa\Report\Sottoscorta|" & "Sottoscorta"
        ExtProcess.Start()
    End Sub

End Class
