Imports System.IO

Public Class SceltaArchivio

    Private Sub SceltaArchivio_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' Until a choice is confirmed there is no archive: MDIParent1 reads Nothing as "stop".
        DBName = Nothing
        Dim fso As New DirectoryInfo(Application.StartupPath)
        For Each fi As FileInfo In fso.GetFiles("*.mdb")
            ListBox1.Items.Add(fi.Name)
        Next
        If ListBox1.Items.Count > 0 Then ListBox1.SelectedIndex = 0
    End Sub

    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        If ListBox1.SelectedItem Is Nothing Then
            Me.DialogResult = Windows.Forms.DialogResult.None
            Exit Sub
        End If
        ' For Soci.mdb, PathArchivio gets the program's folder and DBName gets \Soci.mdb.
        PathArchivio = Application.StartupPath
        DBName = "\" & ListBox1.SelectedItem
        ' Button1 closes with OK only here: Mono closes a dialog as soon as a button hands it its result.
        Me.DialogResult = Windows.Forms.DialogResult.OK
    End Sub
End Class
