' Stands in for the Jet OLE DB provider (System.Data.OleDb): the command runs its Jet SQL on SQLite, giving
' each Jet construct that the program's SQL uses the meaning Jet gives it (see JetSql and JetFunctions.vb).
Imports System.Data.Common
Imports System.Globalization
Imports System.Text.RegularExpressions
Imports Mono.Data.Sqlite

Namespace Global.System.Data.OleDb

    Public Class OleDbCommand
        Inherits DbCommand

        Private _connection As OleDbConnection
        Private ReadOnly _parameters As New OleDbParameterCollection
        Private _updatedRowSource As UpdateRowSource = UpdateRowSource.Both

        ' Dates are stored as this text: it sorts and compares as the dates do.
        Friend Const FormatoData As String = "yyyy-MM-dd HH:mm:ss"

        Public Sub New()
        End Sub

        Public Sub New(ByVal cmdText As String)
            CommandText = cmdText
        End Sub

        Public Sub New(ByVal cmdText As String, ByVal connection As OleDbConnection)
            CommandText = cmdText
            _connection = connection
        End Sub

        Public Overrides Property CommandText() As String = ""
        Public Overrides Property CommandTimeout() As Integer = 30
        Public Overrides Property CommandType() As CommandType = CommandType.Text
        Public Overrides Property DesignTimeVisible() As Boolean = True

        Public Shadows Property Connection() As OleDbConnection
            Get
                Return _connection
            End Get
            Set(ByVal value As OleDbConnection)
                _connection = value
            End Set
        End Property

        Protected Overrides Property DbConnection() As DbConnection
            Get
                Return _connection
            End Get
            Set(ByVal value As DbConnection)
                _connection = CType(value, OleDbConnection)
            End Set
        End Property

        ''' <summary>
        ''' The transaction set here never reaches SQLite, so a command runs inside whatever
        ''' transaction its connection has begun. The library instead throws
        ''' InvalidOperationException when the connection has a pending transaction that the command
        ''' was not given.
        ''' </summary>
        Protected Overrides Property DbTransaction() As DbTransaction

        Public Shadows ReadOnly Property Parameters() As OleDbParameterCollection
            Get
                Return _parameters
            End Get
        End Property

        Protected Overrides ReadOnly Property DbParameterCollection() As DbParameterCollection
            Get
                Return _parameters
            End Get
        End Property

        Public Overrides Property UpdatedRowSource() As UpdateRowSource
            Get
                Return _updatedRowSource
            End Get
            Set(ByVal value As UpdateRowSource)
                _updatedRowSource = value
            End Set
        End Property

        ''' <summary>
        ''' Cancel and Prepare do nothing here; the library's Prepare throws
        ''' InvalidOperationException when the connection is unset or not open.
        ''' </summary>
        Public Overrides Sub Cancel()
        End Sub

        Public Overrides Sub Prepare()
        End Sub

        Protected Overrides Function CreateDbParameter() As DbParameter
            Return New OleDbParameter()
        End Function

        Public Overrides Function ExecuteNonQuery() As Integer
            Using c As SqliteCommand = ComandoSqlite()
                Return c.ExecuteNonQuery()
            End Using
        End Function

        Public Overrides Function ExecuteScalar() As Object
            Using r As OleDbDataReader = ExecuteReader()
                If r.Read() Then Return r.GetValue(0)
                Return Nothing
            End Using
        End Function

        Public Shadows Function ExecuteReader() As OleDbDataReader
            Return ExecuteReader(CommandBehavior.Default)
        End Function

        Public Shadows Function ExecuteReader(ByVal behavior As CommandBehavior) As OleDbDataReader
            Dim c As SqliteCommand = ComandoSqlite()
            ' Of the behaviours only CloseConnection is honoured; others such as SingleRow or
            ' SchemaOnly are ignored and the full result is read.
            Return New OleDbDataReader(c.ExecuteReader(), c, If((behavior And CommandBehavior.CloseConnection) <> 0, _connection, Nothing))
        End Function

        Protected Overrides Function ExecuteDbDataReader(ByVal behavior As CommandBehavior) As DbDataReader
            Return ExecuteReader(behavior)
        End Function

        ' The SQLite command for this one: Jet SQL rewritten, the values bound in the order of the "?" marks.
        Private Function ComandoSqlite() As SqliteCommand
            If _connection Is Nothing OrElse _connection.Sqlite Is Nothing Then Throw New InvalidOperationException("La connessione non è aperta.")
            Dim valori As New List(Of Object)
            For Each p As OleDbParameter In _parameters
                valori.Add(ValoreJet(p.Value))
            Next
            Dim c As New SqliteCommand(JetSql(CommandText, valori), _connection.Sqlite)
            c.CommandTimeout = CommandTimeout
            For Each v As Object In valori
                c.Parameters.Add(New SqliteParameter With {.Value = v})
            Next
            Return c
        End Function

        ' Values as Jet stores them: yes/no as -1/0, dates as date text.
        Private Shared Function ValoreJet(ByVal v As Object) As Object
            If v Is Nothing Then Return DBNull.Value
            If TypeOf v Is Boolean Then Return If(CBool(v), -1, 0)
            If TypeOf v Is Date Then Return CDate(v).ToString(FormatoData, CultureInfo.InvariantCulture)
            Return v
        End Function

        Private Shared ReadOnly Testo As New Regex("'(?:[^']|'')*'")

        ' Jet SQL -> SQLite SQL, outside the quoted texts:
        '   DELETE * FROM t         -> DELETE FROM t
        '   #MM/dd/yyyy#            -> the stored date text
        '   isnull(x)               -> [isnull](x), the function in JetFunctions.vb (isnull is a keyword in SQLite)
        '   sum(-x)                 -> -sum(x), so that sum converts the texts as Jet does ('1,5')
        '   a + b between names     -> a || b (Jet joins texts with +)
        ' and an INSERT ... VALUES gives yes/no and date columns their Jet values (see ValoriInseriti).
        Friend Function JetSql(ByVal sql As String, ByVal valori As List(Of Object)) As String
            Dim pezzi() As String = Testo.Split(sql)
            Dim testi As MatchCollection = Testo.Matches(sql)
            Dim r As New Text.StringBuilder
            For i As Integer = 0 To pezzi.Length - 1
                Dim p As String = pezzi(i)
                p = Regex.Replace(p, "(?i)\bdelete\s+\*\s*from\b", "DELETE FROM")
                p = Regex.Replace(p, "#([^#]+)#", Function(m) "'" & Date.Parse(m.Groups(1).Value, CultureInfo.InvariantCulture).ToString(FormatoData, CultureInfo.InvariantCulture) & "'")
                p = Regex.Replace(p, "(?i)\bisnull\s*\(", "[isnull](")
                p = Regex.Replace(p, "(?i)\bsum\(\s*-\s*([\w.\[\] ]+)\)", "-sum($1)")
                ' This ignores column types: two numeric fields that Jet would add are joined as
                ' text here, and a name ending in a digit before + is left as addition.
                p = Regex.Replace(p, "(?<=[A-Za-z_\]`])\s*\+\s*(?=[A-Za-z_\[`])", " || ")
                r.Append(p)
                If i < testi.Count Then r.Append(testi(i).Value)
            Next
            Return ValoriInseriti(r.ToString(), valori)
        End Function

        Private Shared ReadOnly Inserimento As New Regex("^\s*insert\s+into\s+(\[[^\]]+\]|`[^`]+`|\w+)\s*\(((?:\[[^\]]*\]|[^)])*)\)\s*values\s*\((.*)\)\s*;?\s*$", RegexOptions.IgnoreCase Or RegexOptions.Singleline)
        Private Shared ReadOnly Valore As New Regex("'(?:[^']|'')*'|[^,']+")

        ' Jet converts what an INSERT writes to the column's type: a date written as text in the current
        ' culture ('" & Today & "', ToShortDateString, a DateTimePicker's Text) is stored as that date (an
        ' empty text as Null), and any true value in a yes/no column as -1.
        Private Function ValoriInseriti(ByVal sql As String, ByVal valori As List(Of Object)) As String
            Dim m As Match = Inserimento.Match(sql)
            ' Only an INSERT with a column list and VALUES is converted; UPDATE ... SET and INSERT
            ' ... SELECT pass through, although Jet converts those values to the column types too.
            If Not m.Success Then Return sql
            Dim tipi As Dictionary(Of String, String) = TipiColonne(m.Groups(1).Value.Trim("["c, "]"c, "`"c))
            Dim colonne() As String = m.Groups(2).Value.Split(","c)
            Dim elementi As New List(Of String)
            For Each v As Match In Valore.Matches(m.Groups(3).Value)
                If v.Value.Trim() <> "" Then elementi.Add(v.Value.Trim())
            Next
            ' When the values do not split into one item per column, as with an unquoted comma
            ' inside a function call, nothing is converted.
            If elementi.Count <> colonne.Length Then Return sql
            Dim domande As Integer = 0
            For i As Integer = 0 To colonne.Length - 1
                Dim tipo As String = Nothing
                tipi.TryGetValue(colonne(i).Trim().Trim("["c, "]"c, "`"c).ToLowerInvariant(), tipo)
                Dim e As String = elementi(i)
                If e = "?" Then
                    If domande < valori.Count Then valori(domande) = ValoreColonna(tipo, valori(domande))
                    domande += 1
                ElseIf e.StartsWith("'") Then
                    Dim v As Object = ValoreColonna(tipo, e.Substring(1, e.Length - 2).Replace("''", "'"))
                    If v Is DBNull.Value Then
                        e = "NULL"
                    ElseIf TypeOf v Is String Then
                        e = "'" & CStr(v).Replace("'", "''") & "'"
                    Else
                        e = CStr(v)
                    End If
                ElseIf tipo = "BOOLEAN" AndAlso IsNumeric(e) Then
                    e = If(CDbl(e) <> 0, "-1", "0")
                End If
                elementi(i) = e
            Next
            Return sql.Substring(0, m.Groups(3).Index) & String.Join(",", elementi) & sql.Substring(m.Groups(3).Index + m.Groups(3).Length)
        End Function

        Private Shared Function ValoreColonna(ByVal tipo As String, ByVal v As Object) As Object
            Dim d As Date
            If tipo <> "DATETIME" OrElse Not TypeOf v Is String Then Return v
            If CStr(v) = "" Then Return DBNull.Value
            If Date.TryParse(CStr(v), CultureInfo.CurrentCulture, DateTimeStyles.None, d) Then Return d.ToString(FormatoData, CultureInfo.InvariantCulture)
            Return v
        End Function

        Private Function TipiColonne(ByVal tabella As String) As Dictionary(Of String, String)
            Dim tipi As New Dictionary(Of String, String)
            Using c As New SqliteCommand("PRAGMA table_info(""" & tabella.Replace("""", """""") & """)", _connection.Sqlite)
                Using r As SqliteDataReader = c.ExecuteReader()
                    While r.Read()
                        tipi(r.GetString(1).ToLowerInvariant()) = r.GetString(2).ToUpperInvariant()
                    End While
                End Using
            End Using
            Return tipi
        End Function
    End Class

End Namespace
