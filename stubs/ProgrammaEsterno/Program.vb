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
        ' One write through the system's append mode: Mono's own append seeks to the end first, so the programs
        ' that are started together overwrote each other's lines.
        Dim dati As Byte() = Text.Encoding.UTF8.GetBytes(riga & vbLf)
        Dim fd As Integer = apri(IO.Path.Combine(IO.Path.GetDirectoryName(percorso), "ProgrammaEsterno.log"), &H441, &O644)
        scrivi(fd, dati, New IntPtr(dati.Length))
        chiudi(fd)
        Return 0
    End Function

    ' open(2) with O_WRONLY | O_CREAT | O_APPEND, write(2) and close(2).
    Private Declare Function apri Lib "libc" Alias "open" (ByVal percorso As String, ByVal modo As Integer, ByVal permessi As Integer) As Integer
    Private Declare Function scrivi Lib "libc" Alias "write" (ByVal fd As Integer, ByVal dati As Byte(), ByVal quanti As IntPtr) As IntPtr
    Private Declare Function chiudi Lib "libc" Alias "close" (ByVal fd As Integer) As Integer

End Module
