' Maintains the DatiArticoli table of a Jet database from a two-tab form, where each tab's caption
' names the column being edited. Entering a tab refills the shared BaseDataSet.DatiArticoli
' through that tab's adapter query. Button1 inserts a value and Button3 deletes matching rows, and
' both then refill the grid.
Imports System.Data.OleDb

Public Class TabAbbonamento

    Private Sub TabAbbonamento_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' The path and name are joined with no separator, so PathArchivio must already end with
        ' one.
        DatiArticoliTableAdapter.Connection.ConnectionString = "Provider=Microsoft.Jet.OLEDB.4.0;Data Source='" & Common.PathArchivio & Common.DBName & "'"
        DatiArticoliTableAdapter.FillByCategoria(BaseDataSet.DatiArticoli)
    End Sub

    Private Sub TabPage2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TabPage2.Click

    End Sub

    Private Sub TabPage2_Enter(ByVal sender As Object, ByVal e As System.EventArgs) Handles TabPage2.Enter
        DatiArticoliTableAdapter.FillByAbbonamento(BaseDataSet.DatiArticoli)
    End Sub

    Private Sub TabPage1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TabPage1.Click

    End Sub

    Private Sub TabPage1_Enter(ByVal sender As Object, ByVal e As System.EventArgs) Handles TabPage1.Enter
        DatiArticoliTableAdapter.FillByCategoria(BaseDataSet.DatiArticoli)
    End Sub

    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        Dim cmd As New OleDbCommand
        Dim Campo, ValoreInput As String
        ' The tab caption becomes a bracketed column name in the SQL; only the value is passed as
        ' a parameter.
        Campo = TabControl1.SelectedTab.Text
        ' Mid keeps at most the first 50 characters; a cancelled or empty prompt gives "" and
        ' nothing is inserted.
        ValoreInput = Mid(InputBox(TabControl1.SelectedTab.Text, "Descrizione"), 1, 50)
        If ValoreInput = "" Then Exit Sub
        cmd.Connection = DatiArticoliTableAdapter.Connection
        Try
            cmd.Connection.Open()
            cmd.CommandText = "insert into DatiArticoli ([" & Campo & "]) values (?)"
            cmd.Parameters.AddWithValue("?", ValoreInput)
            cmd.ExecuteNonQuery()
        Finally
            cmd.Connection.Close()
            cmd.Dispose()
        End Try

        ' Index 0 refills by Categoria and 1 by Abbonamento; any other index leaves the grid
        ' unrefreshed.
        Select Case TabControl1.SelectedIndex
            Case 0
                DatiArticoliTableAdapter.FillByCategoria(BaseDataSet.DatiArticoli)
            Case 1
                DatiArticoliTableAdapter.FillByAbbonamento(BaseDataSet.DatiArticoli)
        End Select
    End Sub

    Private Sub Button3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button3.Click
        If DatiArticoliBindingSource.Count = 0 Then Exit Sub
        If MsgBox("Eliminare il record selezionato?", MsgBoxStyle.YesNo Or MsgBoxStyle.Question, Application.ProductName) = MsgBoxResult.No Then Exit Sub
        Dim cmd As New OleDbCommand
        Dim Campo As String
        Campo = TabControl1.SelectedTab.Text
        cmd.Connection = DatiArticoliTableAdapter.Connection
        Try
            cmd.Connection.Open()
            cmd.CommandText = "delete * from DatiArticoli where [" & Campo & "]=?"
            ' Every row whose selected column equals the current row's Descrizione is removed, so
            ' duplicate values all go together.
            cmd.Parameters.AddWithValue("?", DatiArticoliBindingSource.Current("Descrizione").ToString)
            cmd.ExecuteNonQuery()
        Finally
            cmd.Connection.Close()
            cmd.Dispose()
        End Try

        Select Case TabControl1.SelectedIndex
            Case 0
                DatiArticoliTableAdapter.FillByCategoria(BaseDataSet.DatiArticoli)
            Case 1
                DatiArticoliTableAdapter.FillByAbbonamento(BaseDataSet.DatiArticoli)
        End Select
    End Sub

End Class
