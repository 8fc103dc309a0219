' Stands in for the host programs that the program starts but that are not built here: the report
' printer ComponenteStampa\printprw.exe, the report designer ComponenteStampa\rptmanager.exe, the
' barcode maker cbarre.exe / CBarre.exe and backup.exe. The build copies it under each of those names.
' It appends one line, the name it was started as and its arguments, to ProgrammaEsterno.log beside
' itself, and exits 0. Mono starts it under the program's backslash path, so its own base folder
' comes out wrong: the folder is taken from that path with its backslashes turned into slashes.
' Mono splits the arguments as a shell would, so a backslash in them reaches this program consumed.
Module Program

    Function Main() As Integer
        Dim argomenti As String() = Environment.GetCommandLineArgs()
        Dim percorso As String = Reflection.Assembly.GetEntryAssembly().Location.Replace("\", "/")
        Dim riga As String = IO.Path.GetFileName(percorso)
        For i As Integer = 1 To argomenti.Length - 1
            riga &= " " & argomenti(i)
        Next
        IO.File.AppendAllText(IO.Path.Combine(IO.Path.GetDirectoryName(percorso), "ProgrammaEsterno.log"), riga & vbLf)
        Return 0
    End Function

End Module
