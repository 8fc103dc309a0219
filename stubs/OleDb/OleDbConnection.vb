' Stands in for the Jet OLE DB provider (System.Data.OleDb, Microsoft.Jet.OLEDB.4.0): the archive named by
' the connection string's Data Source is opened as a SQLite file through Mono.Data.Sqlite.
Imports System.Data.Common
Imports Mono.Data.Sqlite

Namespace Global.System.Data.OleDb

    Public Class OleDbConnection
        Inherits DbConnection

        Private _connectionString As String = ""
        Friend Sqlite As SqliteConnection

        Shared Sub New()
            JetFunctions.Registra()
        End Sub

        Public Sub New()
        End Sub

        Public Sub New(ByVal connectionString As String)
            _connectionString = connectionString
        End Sub

        Public Overrides Property ConnectionString() As String
            Get
                Return _connectionString
            End Get
            Set(ByVal value As String)
                _connectionString = If(value, "")
            End Set
        End Property

        Public Overrides ReadOnly Property DataSource() As String
            Get
                Dim csb As New OleDbConnectionStringBuilder
                csb.ConnectionString = _connectionString
                Return csb.DataSource
            End Get
        End Property

        Public Overrides ReadOnly Property Database() As String
            Get
                Return ""
            End Get
        End Property

        ''' <summary>
        ''' Gives the SQLite version even when closed; the library's ServerVersion gives the
        ''' provider's version and throws InvalidOperationException on a closed connection.
        ''' </summary>
        Public Overrides ReadOnly Property ServerVersion() As String
            Get
                Return SqliteConnection.SQLiteVersion
            End Get
        End Property

        Public Overrides ReadOnly Property State() As ConnectionState
            Get
                If Sqlite Is Nothing Then Return ConnectionState.Closed
                Return ConnectionState.Open
            End Get
        End Property

        ' Like Jet: opening an open connection throws, and a missing archive is not created.
        Public Overrides Sub Open()
            If Sqlite IsNot Nothing Then Throw New InvalidOperationException("La connessione non è stata chiusa.")
            ' WAL: as with Jet, a reader open on one connection does not stop another from writing.
            Dim c As New SqliteConnection("Data Source=""" & PercorsoLocale(DataSource) & """;FailIfMissing=True;Journal Mode=WAL")
            c.Open()
            Sqlite = c
            OnStateChange(New StateChangeEventArgs(ConnectionState.Closed, ConnectionState.Open))
        End Sub

        Public Overrides Sub Close()
            If Sqlite Is Nothing Then Return
            Sqlite.Dispose()
            Sqlite = Nothing
            OnStateChange(New StateChangeEventArgs(ConnectionState.Open, ConnectionState.Closed))
        End Sub

        Protected Overrides Sub Dispose(ByVal disposing As Boolean)
            If disposing Then Close()
            MyBase.Dispose(disposing)
        End Sub

        Public Overrides Sub ChangeDatabase(ByVal databaseName As String)
            Throw New NotSupportedException()
        End Sub

        ' Like Jet: closing the connection before Commit undoes what the transaction wrote.
        Protected Overrides Function BeginDbTransaction(ByVal isolationLevel As IsolationLevel) As DbTransaction
            ' On a closed connection Sqlite is Nothing and this throws NullReferenceException,
            ' where the library throws InvalidOperationException.
            Return Sqlite.BeginTransaction(isolationLevel)
        End Function

        Public Shadows Function CreateCommand() As OleDbCommand
            Return New OleDbCommand("", Me)
        End Function

        Protected Overrides Function CreateDbCommand() As DbCommand
            Return CreateCommand()
        End Function

        ' The program names archives with Windows paths (folder\Base.mdb) in any letter case; native SQLite
        ' sees neither, so each part of the path is matched against this machine's names.
        Friend Shared Function PercorsoLocale(ByVal percorso As String) As String
            Dim parti() As String = percorso.Replace("\"c, "/"c).Split("/"c)
            Dim risultato As String = If(percorso.StartsWith("/") OrElse percorso.StartsWith("\"), "/", "")
            For Each parte As String In parti
                If parte = "" OrElse parte = "." Then Continue For
                Dim cartella As String = If(risultato = "", ".", risultato)
                Dim nome As String = parte
                If IO.Directory.Exists(cartella) Then
                    Dim nomi() As String = Array.ConvertAll(IO.Directory.GetFileSystemEntries(cartella), Function(v) IO.Path.GetFileName(v))
                    If Array.IndexOf(nomi, parte) < 0 Then
                        Dim trovato As String = Array.Find(nomi, Function(v) String.Equals(v, parte, StringComparison.OrdinalIgnoreCase))
                        If trovato IsNot Nothing Then nome = trovato
                    End If
                End If
                risultato = IO.Path.Combine(risultato, nome)
            Next
            Return risultato
        End Function
    End Class

    Public Class OleDbConnectionStringBuilder
        Inherits DbConnectionStringBuilder

        Public Property Provider() As String
            Get
                Return Valore("Provider")
            End Get
            Set(ByVal value As String)
                Me("Provider") = value
            End Set
        End Property

        Public Property DataSource() As String
            Get
                Return Valore("Data Source")
            End Get
            Set(ByVal value As String)
                Me("Data Source") = value
            End Set
        End Property

        Private Function Valore(ByVal chiave As String) As String
            Dim v As Object = Nothing
            If TryGetValue(chiave, v) Then Return CStr(v)
            Return ""
        End Function
    End Class

End Namespace
