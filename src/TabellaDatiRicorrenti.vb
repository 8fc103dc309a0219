' Maintains the lists of recurring article values stored in the DatiArticoli table, with one tab
' for each column. On load, the form points the adapter's connection at the archive database and
' fills the table. Entering a tab reloads the table through that column's Fill query. The add and
' delete buttons turn the selected tab's caption into a column name and run their own command on
' the adapter's connection. They then refill according to the tab index, so the tab order must
' match the Select Case branches.
Imports System.Data.OleDb
Public Class TabellaDatiRicorrenti
    Private Sub DatiArticoliBindingNavigatorSaveItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        Me.Validate()
        Convalida(Me, Me.DatiArticoliBindingSource)
        Me.DatiArticoliBindingSource.EndEdit()
        Me.TableAdapterManager.UpdateAll(Me.BaseDataSet)

    End Sub

    Private Sub TabellaDatiRicorrenti_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' The Jet connection string is built from PathArchivio and DBName and has to be set before
        ' the first Fill, because every adapter query and the button commands use this connection.
        Me.DatiArticoliTableAdapter.Connection.ConnectionString = "Provider=Microsoft.Jet.OLEDB.4.0;Data Source='" & PathArchivio & DBName & "'"
        Me.DatiArticoliTableAdapter.Fill(Me.BaseDataSet.DatiArticoli)

    End Sub

    Private Sub TabPage1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TabPage1.Click

    End Sub

    Private Sub TabControl1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TabControl1.Click

    End Sub

    Private Sub DatiArticoliBindingNavigatorSaveItem_Click_1(ByVal sender As System.Object, ByVal e As System.EventArgs)
        Me.Validate()
        Convalida(Me, Me.DatiArticoliBindingSource)
        Me.DatiArticoliBindingSource.EndEdit()
        Me.TableAdapterManager.UpdateAll(Me.BaseDataSet)

    End Sub

    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        Dim MyCmd As New OleDbCommand

        ' The tab caption doubles as the column name. Only three captions are remapped (for
        ' example "Gruppo" becomes Reparto), so the other captions must equal their column names.
        Dim NomeCampo As String = TabControl1.SelectedTab.Text
        If NomeCampo = "Unità di misura" Then NomeCampo = "UM"
        If NomeCampo = "Gruppo" Then NomeCampo = "Reparto"
        If NomeCampo = "Tipo di capello" Then NomeCampo = "Materiale"

        ' Mid keeps at most 50 characters. Cancelling the InputBox returns an empty string, so the
        ' method exits before the connection is opened.
        Dim Temp As String = Mid(InputBox(TabControl1.SelectedTab.Text, "Descrizione"), 1, 50)
        If Temp = "" Then Exit Sub

        With MyCmd
            ' The command borrows the adapter's connection and closes it in Finally, leaving it
            ' closed for the adapter's next Fill.
            .Connection = Me.DatiArticoliTableAdapter.Connection
            .Connection.Open()
            Try
                ' The new row sets only the selected tab's column. The value is passed as a
                ' positional OleDb parameter, while the column name is concatenated into the SQL.
                .CommandText = "insert into DatiArticoli ([" & NomeCampo & "]) values (?)"
                .Parameters.AddWithValue("?", Temp)
                .ExecuteNonQuery()
            Finally
                .Connection.Close()
                .Dispose()
            End Try
        End With

        ' Indices 0 to 4 map to Tipologia, Marca, UM, Reparto and Materiale. Any other index skips
        ' the refill, so the grid would not show the change.
        Select Case TabControl1.SelectedIndex
            Case 0
                Me.DatiArticoliTableAdapter.FillByTipologia(Me.BaseDataSet.DatiArticoli)
            Case 1
                Me.DatiArticoliTableAdapter.FillByMarca(Me.BaseDataSet.DatiArticoli)
            Case 2
                Me.DatiArticoliTableAdapter.FillByUM(Me.BaseDataSet.DatiArticoli)
            Case 3
                Me.DatiArticoliTableAdapter.FillByReparto(Me.BaseDataSet.DatiArticoli)
            Case 4
                Me.DatiArticoliTableAdapter.FillByMateriale(Me.BaseDataSet.DatiArticoli)
        End Select


    End Sub

    ''' <summary>
    ''' Each Enter handler loads only the list for its own tab.
    ''' </summary>
    Private Sub TabPage1_Enter(ByVal sender As Object, ByVal e As System.EventArgs) Handles TabPage1.Enter
        Me.DatiArticoliTableAdapter.FillByTipologia(Me.BaseDataSet.DatiArticoli)
    End Sub

    Private Sub TabPage2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TabPage2.Click

    End Sub

    Private Sub TabPage2_Enter(ByVal sender As Object, ByVal e As System.EventArgs) Handles TabPage2.Enter
        Me.DatiArticoliTableAdapter.FillByMarca(Me.BaseDataSet.DatiArticoli)
    End Sub

    Private Sub Button2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)

    End Sub

    Private Sub Button3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button3.Click

        ' With an empty list there is no current row to read. Answering No to the confirmation
        ' also ends the method.
        If DatiArticoliBindingSource.Count = 0 Then Exit Sub
        If MsgBox("Eliminare il record selezionato?", MsgBoxStyle.YesNo + MsgBoxStyle.Question, Application.ProductName) = MsgBoxResult.No Then Exit Sub

        Dim MyCmd As New OleDbCommand

        Dim NomeCampo As String = TabControl1.SelectedTab.Text
        If NomeCampo = "Unità di misura" Then NomeCampo = "UM"
        If NomeCampo = "Gruppo" Then NomeCampo = "Reparto"
        If NomeCampo = "Tipo di capello" Then NomeCampo = "Materiale"

        With MyCmd
            .Connection = Me.DatiArticoliTableAdapter.Connection
            .Connection.Open()
            Try
                ' This removes every row whose selected column equals the current row's
                ' Descrizione, so duplicates all go. For example, on the Marca tab with
                ' Descrizione "X", it runs delete where Marca='X'.
                .CommandText = "delete * from DatiArticoli where " & NomeCampo & "=?"
                .Parameters.AddWithValue("?", Me.DatiArticoliBindingSource.Current("Descrizione").ToString)
                .ExecuteNonQuery()
            Finally
                .Connection.Close()
                .Dispose()
            End Try
        End With

        ' Refills with the same index-to-query mapping as the add button.
        Select Case TabControl1.SelectedIndex
            Case 0
                Me.DatiArticoliTableAdapter.FillByTipologia(Me.BaseDataSet.DatiArticoli)
            Case 1
                Me.DatiArticoliTableAdapter.FillByMarca(Me.BaseDataSet.DatiArticoli)
            Case 2
                Me.DatiArticoliTableAdapter.FillByUM(Me.BaseDataSet.DatiArticoli)
            Case 3
                Me.DatiArticoliTableAdapter.FillByReparto(Me.BaseDataSet.DatiArticoli)
            Case 4
                Me.DatiArticoliTableAdapter.FillByMateriale(Me.BaseDataSet.DatiArticoli)
        End Select

    End Sub

    Private Sub TabPage3_Enter(ByVal sender As Object, ByVal e As System.EventArgs) Handles TabPage3.Enter
        Me.DatiArticoliTableAdapter.FillByUM(Me.BaseDataSet.DatiArticoli)
    End Sub

    Private Sub TabPage4_Enter(ByVal sender As Object, ByVal e As System.EventArgs) Handles TabPage4.Enter
        ' Loads the Reparto list, which backs the tab captioned "Gruppo".
        Me.DatiArticoliTableAdapter.FillByReparto(Me.BaseDataSet.DatiArticoli)

    End Sub
End Class
