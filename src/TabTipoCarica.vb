''' <summary>
''' Maintains two lookup lists kept in the DatiArticoli table of the Access archive, one per tab
''' page, where the selected tab's caption names the column being edited. Loading the form and
''' entering a tab refill the shared DatiArticoli data table with that tab's query. Add and delete
''' run one command on the adapter's own connection, then refill using the selected tab index, so
''' index 0 must stay paired with FillByTipoSocio and index 1 with FillByCarica.
''' </summary>
Public Class TabTipoCarica

    Private Sub TabTipoCarica_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' The connection string has to be set before the first fill, since every later command
        ' reuses this connection.
        DatiArticoliTableAdapter.Connection.ConnectionString = "Provider=Microsoft.Jet.OLEDB.4.0;Data Source='" & PathArchivio & DBName & "'"
        DatiArticoliTableAdapter.FillByTipoSocio(BaseDataSet.DatiArticoli)
    End Sub

    Private Sub TabPage1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TabPage1.Click

    End Sub

    Private Sub TabPage1_Enter(ByVal sender As Object, ByVal e As System.EventArgs) Handles TabPage1.Enter
        Me.DatiArticoliTableAdapter.FillByTipoSocio(Me.BaseDataSet.DatiArticoli)
    End Sub

    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        Dim db As New OleDb.OleDbCommand
        Dim ValoreInput As String
        Dim Campo As String

        Campo = TabControl1.SelectedTab.Text
        ' Input is cut to 50 characters; Cancel or a blank entry both give an empty string and
        ' abort.
        ValoreInput = Mid(InputBox(TabControl1.SelectedTab.Text, "Descrizione"), 1, 50)
        If ValoreInput = "" Then Exit Sub
        db.Connection = DatiArticoliTableAdapter.Connection
        Try
        db.Connection.Open()
        ' The column name comes from the tab caption, bracketed because captions may contain
        ' spaces; only the value is a parameter, bound by position to the ?.
        db.CommandText = "insert into DatiArticoli ([" & Campo & "]) values (?)"
        db.Parameters.AddWithValue("@Valore", ValoreInput)
        db.ExecuteNonQuery()
        Finally
        db.Connection.Close()
        db.Dispose()
        End Try
        Select Case TabControl1.SelectedIndex
            Case 0
                Me.DatiArticoliTableAdapter.FillByTipoSocio(Me.BaseDataSet.DatiArticoli)
            Case 1

                Me.DatiArticoliTableAdapter.FillByCarica(Me.BaseDataSet.DatiArticoli)
        End Select

    End Sub

    Private Sub TabPage2_Enter(ByVal sender As Object, ByVal e As System.EventArgs) Handles TabPage2.Enter
        Me.DatiArticoliTableAdapter.FillByCarica(Me.BaseDataSet.DatiArticoli)
    End Sub

    Private Sub Button3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button3.Click
        Dim Campo As String

        If DatiArticoliBindingSource.Count = 0 Then Exit Sub
        If MsgBox("Eliminare il record selezionato?", MsgBoxStyle.Question + MsgBoxStyle.YesNo, Application.ProductName) = MsgBoxResult.No Then Exit Sub
        Dim db As New OleDb.OleDbCommand
        Campo = TabControl1.SelectedTab.Text
        db.Connection = DatiArticoliTableAdapter.Connection
        Try
        db.Connection.Open()
        ' Removes every row whose column equals the selected value, so duplicate entries such as
        ' two "Presidente" rows all go at once.
        db.CommandText = "delete * from DatiArticoli where [" & Campo & "]=?"
        db.Parameters.AddWithValue("@Valore", DatiArticoliBindingSource.Current("Descrizione").ToString)
        db.ExecuteNonQuery()
        Finally
        db.Connection.Close()
        db.Dispose()
        End Try

        Select Case TabControl1.SelectedIndex
            Case 0
                Me.DatiArticoliTableAdapter.FillByTipoSocio(Me.BaseDataSet.DatiArticoli)
            Case 1

                Me.DatiArticoliTableAdapter.FillByCarica(Me.BaseDataSet.DatiArticoli)
        End Select

    End Sub
End Class
