' Fills the Documenti table from a Jet database found at Common's archive path and saves edits
' back.
Imports System.Windows.Forms
Public Class Form3

    Private Sub DocumentiBindingNavigatorSaveItem_Click(sender As Object, e As EventArgs) Handles DocumentiBindingNavigatorSaveItem.Click
        Me.Validate()
        Convalida(Me, Me.DocumentiBindingSource)
        ' Commits the current row's pending edit so UpdateAll sends it.
        Me.DocumentiBindingSource.EndEdit()
        Me.TableAdapterManager.UpdateAll(Me.BaseDataSet)

    End Sub

    Private Sub Form3_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        ' Set before Fill, which uses this connection.
        DocumentiTableAdapter.Connection.ConnectionString = (("Provider=Microsoft.Jet.OLEDB.4.0;Data Source='" & (Common.PathArchivio & (Common.DBName & "'"))))
        Me.DocumentiTableAdapter.Fill(Me.BaseDataSet.Documenti)


    End Sub
End Class
