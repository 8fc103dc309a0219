' Lets the user choose a Jet database file as the archive, verify it, and record its location in
' PathArchivio and DBName, or create a new archive. Button2 fills TextBox1 through the file
' dialog. Button1 accepts that path only if CheckDB can open it and query the clienti table;
' otherwise it keeps the dialog open. Button3 copies Base.dat from the startup folder into a
' chosen folder, naming the copy after the assembly with the .fin extension.
Imports System.ComponentModel

Public Class SelezionaArchivio

    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        ' Button1 closes the dialog with OK only when the archive passes the check (Mono closes a dialog as soon as
        ' a button hands it its result, before the button's Click handler runs).
        If Not CheckDB() Then
            'mostra di nuovo la finestra
            Me.DialogResult = Windows.Forms.DialogResult.None
            Exit Sub
        End If
        PathArchivio = IO.Path.GetDirectoryName(TextBox1.Text)
        ' The leading backslash lets PathArchivio & DBName rebuild the chosen path, e.g.
        ' C:\Dati\A.fin gives C:\Dati and \A.fin.
        DBName = "\" & IO.Path.GetFileName(TextBox1.Text)
        MDIParent1.SelezionaArchivioEsternoToolStripMenuItem.Checked = True
        Me.DialogResult = Windows.Forms.DialogResult.OK
    End Sub

    ''' <summary>
    ''' Returns True only when the connection opens and the query on clienti.codice executes; any
    ''' exception in those steps shows the error box and returns False. The connection is closed and
    ''' disposed after the Try either way.
    ''' </summary>
    Public Function CheckDB()
        Dim dbcmd As New OleDb.OleDbCommand
        Dim dbcon As New OleDb.OleDbConnection
        Dim dbreadercl As OleDb.OleDbDataReader
        Dim ritorno As Boolean = True
        Dim csb As New OleDb.OleDbConnectionStringBuilder
        csb.Provider = "Microsoft.Jet.OLEDB.4.0"
        csb.DataSource = TextBox1.Text
        dbcon.ConnectionString = csb.ConnectionString
        Try
            dbcmd.Connection = dbcon
            dbcmd.Connection.Open()
            dbcmd.CommandText = "select codice from clienti;"

            ' The reader is closed at once, because only whether the query runs matters, not its
            ' rows.
            dbreadercl = dbcmd.ExecuteReader
            dbreadercl.Close()
        Catch
            MsgBox("Archivio non valido", MsgBoxStyle.Critical + MsgBoxStyle.OkOnly, Application.ProductName)
            ritorno = False
        End Try
        dbcmd.Connection.Close()
        dbcmd.Dispose()
        dbcon.Dispose()
        Return ritorno
    End Function

    Private Sub Button2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button2.Click
        If OpenFileDialog1.ShowDialog() = Windows.Forms.DialogResult.OK Then
            TextBox1.Text = OpenFileDialog1.FileName
        End If
    End Sub

    Private Sub Button3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button3.Click
        Dim result As DialogResult
        Dim folderdlg As New FolderBrowserDialog
        folderdlg.Description = "Selezionare il percorso in cui creare l'archivio"
        result = folderdlg.ShowDialog
        If result = Windows.Forms.DialogResult.OK Then
            ' An existing archive with the same name is never overwritten, so the user must pick
            ' another folder.
            If IO.File.Exists(folderdlg.SelectedPath & "\" & My.Application.Info.AssemblyName & ".fin") Then
                MsgBox("Nel percorso di destinazione indicato è già presente un archivio. Selezionare un altro percorso o eliminare l'archivio manualmente per continuare.", MsgBoxStyle.Critical + MsgBoxStyle.OkOnly, Application.ProductName)
            Else
                FileCopy(Application.StartupPath & "\Base.dat", folderdlg.SelectedPath & "\" & My.Application.Info.AssemblyName & ".fin")
                MsgBox("Archivio creato su: " & folderdlg.SelectedPath, MsgBoxStyle.Exclamation + MsgBoxStyle.OkOnly, Application.ProductName)
            End If
        End If

    End Sub

    Private Sub Button4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button4.Click
        'esce senza salvare

    End Sub

    Private Sub OpenFileDialog1_FileOk(ByVal sender As System.Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles OpenFileDialog1.FileOk

    End Sub
End Class
