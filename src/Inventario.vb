' A form that lists stock records for an inventory view and reports on them. On load, the table
' adapter is pointed at the Jet database at PathArchivio + DBName and filled with the inventory
' query. The search button toggles state through its Checked flag: one click opens
' FiltroInventario, refills by date and applies a row filter, and the next click removes the
' filter and reloads. Printing copies the grid rows into a separate report database and starts an
' external print program. The customize button starts the report manager on the same report
' folder.
Imports System.Data.OleDb

Public Class Inventario

    Private Sub Inventario_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

        Me.MagazzinoTableAdapter.Connection.ConnectionString = "Provider=Microsoft.Jet.OLEDB.4.0;Data Source='" + PathArchivio + DBName + "'"

        Me.MagazzinoTableAdapter.FillByInventario(Me.BaseDataSet.Magazzino)

    End Sub

    Private Sub MagazzinoBindingNavigatorSaveItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        Me.Validate()
        Convalida(Me, Me.MagazzinoBindingSource)
        ' EndEdit commits the pending row edit into BaseDataSet; without it, UpdateAll would not
        ' write the last change.
        Me.MagazzinoBindingSource.EndEdit()
        Me.TableAdapterManager.UpdateAll(Me.BaseDataSet)

    End Sub

    Private Sub BtnStampa_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnStampa.Click

        Dim StringaDiConnessione As String
        Dim s As Integer
        Dim OleDbCommand1 As OleDbCommand

        StringaDiConnessione = "Provider=Microsoft.Jet.OLEDB.4.0;Data Source=" + Application.StartupPath + "\ComponenteStampa\Rptdata.mdb"
        Dim Con1 As New OleDbConnection
        With Con1
            .ConnectionString = StringaDiConnessione
            .Open()
        End With

        OleDbCommand1 = New OleDbCommand
        OleDbCommand1.Connection = Con1
        ' Clears the previous run so the report table holds only the rows copied below.
        OleDbCommand1.CommandText = "delete from [inventario-dettagli]"
        OleDbCommand1.ExecuteNonQuery()
        ' Loops over the binding source count, so only rows that pass the current filter are
        ' copied, read by index from the grid.
        For s = 0 To MagazzinoBindingSource.Count - 1
            OleDbCommand1.CommandText = "insert into [inventario-dettagli] (magazzino,articolo,giacenza,impegnato) values(?,?,?,?)"
            ' OleDb matches ? placeholders by position, not by name, so the parameters must be
            ' added in column order.
            OleDbCommand1.Parameters.Clear()
            OleDbCommand1.Parameters.AddWithValue("@magazzino", MagazzinoDataGridView(0, s).Value.ToString)
            ' Grid columns 1 and 2 are joined with a space, e.g. "A12" and "Vite" become "A12
            ' Vite".
            OleDbCommand1.Parameters.AddWithValue("@articolo", MagazzinoDataGridView(1, s).Value.ToString & " " & MagazzinoDataGridView(2, s).Value.ToString)
            OleDbCommand1.Parameters.AddWithValue("@giacenza", MagazzinoDataGridView(3, s).Value.ToString)
            OleDbCommand1.Parameters.AddWithValue("@impegnato", MagazzinoDataGridView(4, s).Value.ToString)
            OleDbCommand1.ExecuteNonQuery()
        Next

        Con1.Close()
        Dim MyProcess As Process
        MyProcess = New Process
        MyProcess.StartInfo.FileName = Application.StartupPath + "\ComponenteStampa\printprw.exe"
        ' The arguments are separated by |: the form's window handle as an integer, the report
        ' folder and the report name.
        MyProcess.StartInfo.Arguments = "|" & CInt(Handle) & " |" + Application.StartupPath + "\ComponenteStampa\Report\Inventario\|Inventario"
        MyProcess.Start()

    End Sub

    Private Sub BtnPersonalizza_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnPersonalizza.Click

        'Personalizzazione del report
        Dim MyProcess As Process
        MyProcess = New Process
        MyProcess.StartInfo.FileName = Application.StartupPath + "\ComponenteStampa\rptmanager.exe"
        MyProcess.StartInfo.Arguments = " |" + Application.StartupPath + "\ComponenteStampa\Report\Inventario|Inventario"
        MyProcess.Start()

    End Sub

    Private Sub BtnCerca_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnCerca.Click

        ' Checked means a filter is active; clicking again clears it and restores the full
        ' inventory fill.
        If BtnCerca.Checked = True Then
            MagazzinoBindingSource.Filter = Nothing
            MagazzinoTableAdapter.FillByInventario(BaseDataSet.Magazzino)
            BtnCerca.Checked = False
        Else
            Dim FInventario As New FiltroInventario
            FInventario.Owner = Me
            If FInventario.ShowDialog = Windows.Forms.DialogResult.OK Then
                Dim filtro As String = Nothing

                If FInventario.TxtNumero.Text <> "" Then
                    ' With TxtNumero "AB" and TxtDestinatario "vite", the result is "[codice
                    ' articolo] like 'AB%' and articolo like 'vite%'".
                    filtro = "[codice articolo] like '" & EscapeLike(FInventario.TxtNumero.Text) & "%'"
                End If

                If FInventario.TxtDestinatario.Text <> "" Then
                    If filtro <> Nothing Then
                        filtro = filtro & " and "
                    End If
                    filtro = filtro + "articolo like '" + EscapeLike(FInventario.TxtDestinatario.Text) + "%'"
                End If
                ' If neither radio button is set, the table keeps its current rows and only the
                ' text filter changes.
                If FInventario.RadioButton1.Checked = True Then
                    ' The single date is passed as both query parameters.
                    MagazzinoTableAdapter.FillByInventarioDataSingola(BaseDataSet.Magazzino, FInventario.TxtData.Value.Date, FInventario.TxtData.Value.Date)
                End If

                If FInventario.RadioButton2.Checked = True Then
                    MagazzinoTableAdapter.FillByInventarioDataDoppia(BaseDataSet.Magazzino, FInventario.TxtDal.Value.Date, FInventario.TxtAl.Value.Date, FInventario.TxtDal.Value.Date, FInventario.TxtAl.Value.Date)
                End If

                ' When both text boxes are empty, filtro stays Nothing and all refilled rows are
                ' shown.
                Me.MagazzinoBindingSource.Filter = filtro
                Me.BtnCerca.Enabled = True
                Me.BtnCerca.Checked = True
            End If
        End If


    End Sub

End Class
