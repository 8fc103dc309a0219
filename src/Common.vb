Module Common
    ' Folder of the archive in use, without the trailing backslash.
    Public PathArchivio As String
    ' File name of the archive in use, with a leading backslash (\Base.mdb).
    Public DBName As String

    ' Doubles the single quotes of a value written inside a quoted SQL or filter literal.
    Public Function ToSql(ByVal s As String) As String
        If s Is Nothing Then Return ""
        Return s.Replace("'", "''")
    End Function
End Module
