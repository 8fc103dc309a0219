' Wraps rows of two tables, Appuntamenti and Soci, so that each column can be read and written as
' a property of its .NET type instead of through the untyped DataRow indexer. Each row class keeps
' a reference to its owning table cast to the typed table class. Every accessor fetches its
' DataColumn through that reference and passes it to the row indexer, so the field must be set
' before any property is touched. Getters for columns that may hold DBNull turn the resulting
' InvalidCastException into a StrongTypingException. The IsXxxNull and SetXxxNull pairs let
' callers test for DBNull first and write it back.
Option Strict Off
Option Explicit On

Partial Public Class BaseDataSet
    Inherits Global.System.Data.DataSet
    
    Partial Public Class AppuntamentiRow
        Inherits Global.System.Data.DataRow
        
        ''' <summary>
        ''' Typed owner table of this row; every property and null helper below reads its column
        ''' objects from here, so a Nothing value makes each of them fail with a
        ''' NullReferenceException before the row is even touched.
        ''' </summary>
        Private tableAppuntamenti As AppuntamentiDataTable
        
        ''' <summary>
        ''' Integer key column; unlike the other getters it has no DBNull guard.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property ID() As Integer
            Get
                ' With no Try around the cast, a DBNull ID surfaces as a plain
                ' InvalidCastException rather than the StrongTypingException the other getters
                ' raise, so a caller that catches only StrongTypingException will not catch it
                ' here.
                Return CType(Me(Me.tableAppuntamenti.IDColumn),Integer)
            End Get
            Set
                ' Assigning through the indexer lets the DataRow validate the value against the
                ' column's type and raise the table's ColumnChanging and ColumnChanged events
                ' before the value is stored.
                Me(Me.tableAppuntamenti.IDColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Date column read as a Date; when it may be empty, check with IsDataNull before reading.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Data() As Date
            Get
                ' The catch is needed because DBNull.Value cannot be converted to Date: for
                ' example, a freshly added row whose Data was never set makes the CType throw, and
                ' the handler rethrows with a message naming the column and table.
                Try 
                    Return CType(Me(Me.tableAppuntamenti.DataColumn),Date)
                Catch e As Global.System.InvalidCastException
                    ' The original cast exception is passed as the inner exception, so the
                    ' underlying conversion failure is still visible to whoever handles the
                    ' StrongTypingException.
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'Data' nella tabella 'Appuntamenti' è DBNull.", e)
                End Try
            End Get
            Set
                ' A Date value is boxed and stored as is; clearing the column must go through
                ' SetDataNull, because a Date cannot carry DBNull.
                Me(Me.tableAppuntamenti.DataColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Stored as a full Date even though only the time part may matter to callers; its date
        ''' part is whatever the caller stored.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Ora() As Date
            Get
                Try 
                    ' Same DBNull conversion guard as Data; IsOraNull is the check that avoids the
                    ' exception.
                    Return CType(Me(Me.tableAppuntamenti.OraColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'Ora' nella tabella 'Appuntamenti' è DBNull.", e)
                End Try
            End Get
            Set
                ' Writes to the Ora column only; Data and Fino are separate columns, and no setter
                ' here keeps the three consistent with each other.
                Me(Me.tableAppuntamenti.OraColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' String column; DBNull fails the String conversion in the same way as the Date columns.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Cliente() As String
            Get
                Try 
                    ' Reading an empty Cliente raises StrongTypingException rather than returning
                    ' Nothing or an empty string, so callers that display it should test
                    ' IsClienteNull first.
                    Return CType(Me(Me.tableAppuntamenti.ClienteColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'Cliente' nella tabella 'Appuntamenti' è DBNull.", e)
                End Try
            End Get
            Set
                ' The string is stored in the row as given; any length or format limit is enforced
                ' only by the column definition in the owning table.
                Me(Me.tableAppuntamenti.ClienteColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Same guarded read as Cliente, for the Collaboratore column.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Collaboratore() As String
            Get
                Try 
                    ' A DBNull here throws; IsCollaboratoreNull reports the same state without
                    ' throwing.
                    Return CType(Me(Me.tableAppuntamenti.CollaboratoreColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'Collaboratore' nella tabella 'Appuntamenti' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAppuntamenti.CollaboratoreColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Free-text column; being optional, it is the one most likely to be DBNull on rows loaded
        ''' from storage.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Annotazioni() As String
            Get
                Try 
                    ' The Try wraps only the conversion, so exceptions other than
                    ' InvalidCastException, such as reading a deleted row, pass through unchanged.
                    Return CType(Me(Me.tableAppuntamenti.AnnotazioniColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'Annotazioni' nella tabella 'Appuntamenti' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAppuntamenti.AnnotazioniColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Third Date column of the appointment, read with the same DBNull guard as Data and Ora.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Fino() As Date
            Get
                Try 
                    ' Reading Fino on a row where it was never set throws, so code that computes
                    ' with it should branch on IsFinoNull.
                    Return CType(Me(Me.tableAppuntamenti.FinoColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'Fino' nella tabella 'Appuntamenti' è DBNull.", e)
                End Try
            End Get
            Set
                ' No check against Data or Ora is made when Fino is assigned; ordering between
                ' them is left to the caller.
                Me(Me.tableAppuntamenti.FinoColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Tests the current value of the Data column for DBNull without converting it, so unlike
        ''' the Data getter it never throws on an empty value.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsDataNull() As Boolean
            ' Passing the DataColumn object rather than a name avoids a lookup by name on each
            ' call.
            Return Me.IsNull(Me.tableAppuntamenti.DataColumn)
        End Function
        
        ''' <summary>
        ''' The only way to empty the Data column, because the Date-typed property cannot be
        ''' assigned DBNull.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetDataNull()
            ' Convert.DBNull is the same object as DBNull.Value; after this, IsDataNull returns
            ' True and the Data getter throws until a Date is assigned again.
            Me(Me.tableAppuntamenti.DataColumn) = Global.System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' Null test for Ora; pair it with the Ora getter to read safely.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsOraNull() As Boolean
            Return Me.IsNull(Me.tableAppuntamenti.OraColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetOraNull()
            ' Clears Ora to DBNull; the row indexer still raises the column change events for this
            ' assignment.
            Me(Me.tableAppuntamenti.OraColumn) = Global.System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' Null test for Cliente; True also for a new row whose Cliente was never assigned and that
        ''' has no column default.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsClienteNull() As Boolean
            Return Me.IsNull(Me.tableAppuntamenti.ClienteColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetClienteNull()
            ' Stores DBNull rather than an empty string, so IsClienteNull distinguishes a cleared
            ' client from one set to "".
            Me(Me.tableAppuntamenti.ClienteColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsCollaboratoreNull() As Boolean
            ' Null test for Collaboratore, the guard before reading that property.
            Return Me.IsNull(Me.tableAppuntamenti.CollaboratoreColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetCollaboratoreNull()
            ' Writes DBNull into Collaboratore; the column must allow DBNull or the indexer
            ' rejects the assignment.
            Me(Me.tableAppuntamenti.CollaboratoreColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsAnnotazioniNull() As Boolean
            ' Null test for Annotazioni, letting code show an empty note without catching
            ' StrongTypingException.
            Return Me.IsNull(Me.tableAppuntamenti.AnnotazioniColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetAnnotazioniNull()
            ' Clears the notes; afterwards the Annotazioni getter throws until a string is
            ' written.
            Me(Me.tableAppuntamenti.AnnotazioniColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsFinoNull() As Boolean
            ' Null test for Fino, used to tell an open-ended appointment from one with a stored
            ' end value.
            Return Me.IsNull(Me.tableAppuntamenti.FinoColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetFinoNull()
            ' Resets Fino to DBNull; as with the other Date columns, this helper is the only way
            ' to empty it.
            Me(Me.tableAppuntamenti.FinoColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Partial Public Class SociRow
        Inherits Global.System.Data.DataRow
        
        ''' <summary>
        ''' Built only by the DataTable machinery through a DataRowBuilder; Friend access keeps
        ''' other assemblies from creating detached instances.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            ' The base constructor attaches the row to its table, which must happen before
            ' Me.Table is read on the next line.
            MyBase.New(rb)
            ' Caches the owner as SociDataTable once, so each property reaches its DataColumn
            ' without repeating the cast; the cast fails if the builder belongs to any other table
            ' type.
            Me.tableSoci = CType(Me.Table,SociDataTable)
        End Sub
        
        ''' <summary>
        ''' Integer key of Soci; like the Appuntamenti ID, a DBNull value throws
        ''' InvalidCastException directly instead of StrongTypingException.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property ID() As Integer
            Get
                ' Unguarded cast: a null key surfaces as InvalidCastException, not
                ' StrongTypingException.
                Return CType(Me(Me.tableSoci.IDColumn),Integer)
            End Get
            Set
                Me(Me.tableSoci.IDColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Code column read as String with the usual DBNull-to-StrongTypingException translation.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Codice() As String
            Get
                Try 
                    Return CType(Me(Me.tableSoci.CodiceColumn),String)
                Catch e As Global.System.InvalidCastException
                    ' The message quotes the table and column names so the failing field can be
                    ' identified from the exception alone.
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'Codice' nella tabella 'Soci' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSoci.CodiceColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' The property uses an underscore where the column name quoted in its error message has a
        ''' space.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Ragione_sociale() As String
            Get
                Try 
                    Return CType(Me(Me.tableSoci.Ragione_socialeColumn),String)
                Catch e As Global.System.InvalidCastException
                    ' Message quotes 'Ragione sociale', the stored column name, not the property
                    ' name, which matters when searching logs.
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'Ragione sociale' nella tabella 'Soci' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSoci.Ragione_socialeColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Address column; may be DBNull on member records, so read it after an external null
        ''' check.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Indirizzo() As String
            Get
                Try 
                    Return CType(Me(Me.tableSoci.IndirizzoColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'Indirizzo' nella tabella 'Soci' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSoci.IndirizzoColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' CAP is kept as a String, so leading zeros in a postal code survive storage.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property CAP() As String
            Get
                Try 
                    Return CType(Me(Me.tableSoci.CAPColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'CAP' nella tabella 'Soci' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSoci.CAPColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' City column, guarded like the other optional strings.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Citta() As String
            Get
                Try 
                    Return CType(Me(Me.tableSoci.CittaColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'Citta' nella tabella 'Soci' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSoci.CittaColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Province column; any length or format rule lives only in the column definition of the
        ''' table.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Provincia() As String
            Get
                Try 
                    Return CType(Me(Me.tableSoci.ProvinciaColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'Provincia' nella tabella 'Soci' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSoci.ProvinciaColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Country column; reading it while DBNull throws StrongTypingException.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Nazione() As String
            Get
                Try 
                    Return CType(Me(Me.tableSoci.NazioneColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'Nazione' nella tabella 'Soci' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSoci.NazioneColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Phone stored as String, so prefixes and separators are kept exactly as entered.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Telefono() As String
            Get
                Try 
                    Return CType(Me(Me.tableSoci.TelefonoColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'Telefono' nella tabella 'Soci' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSoci.TelefonoColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Fax number, same guarded String read.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Fax() As String
            Get
                Try 
                    Return CType(Me(Me.tableSoci.FaxColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'Fax' nella tabella 'Soci' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSoci.FaxColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Mobile number; like the other contact fields it is nullable and unchecked in this class.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Cellulare() As String
            Get
                Try 
                    Return CType(Me(Me.tableSoci.CellulareColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'Cellulare' nella tabella 'Soci' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSoci.CellulareColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Email stored as plain text; nothing here checks its format.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Email() As String
            Get
                Try 
                    Return CType(Me(Me.tableSoci.EmailColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'Email' nella tabella 'Soci' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSoci.EmailColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Web column, read and written with no transformation.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Web() As String
            Get
                Try 
                    Return CType(Me(Me.tableSoci.WebColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'Web' nella tabella 'Soci' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSoci.WebColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Only Boolean column of Soci; the getter needs the same DBNull guard as the strings.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property AutDatiPers() As Boolean
            Get
                Try 
                    ' CType on DBNull.Value to Boolean throws InvalidCastException, so a never-set
                    ' flag reads as an exception rather than False.
                    Return CType(Me(Me.tableSoci.AutDatiPersColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    ' Callers wanting a default of False must catch this or test the column for
                    ' DBNull first.
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'AutDatiPers' nella tabella 'Soci' è DBNull.", e)
                End Try
            End Get
            Set
                ' Setting the property writes an actual True or False, so DBNull cannot be
                ' restored through this setter.
                Me(Me.tableSoci.AutDatiPersColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' The underscore in the property name stands for the space in the column name quoted by
        ''' the error message.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Codice_fiscale() As String
            Get
                Try 
                    Return CType(Me(Me.tableSoci.Codice_fiscaleColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'Codice fiscale' nella tabella 'Soci' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSoci.Codice_fiscaleColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Partita_IVA maps to the column quoted as 'Partita IVA' in the error message.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Partita_IVA() As String
            Get
                Try 
                    Return CType(Me(Me.tableSoci.Partita_IVAColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'Partita IVA' nella tabella 'Soci' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSoci.Partita_IVAColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Bank column, optional free text.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Banca() As String
            Get
                Try 
                    Return CType(Me(Me.tableSoci.BancaColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'Banca' nella tabella 'Soci' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSoci.BancaColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' IBAN kept as a String as given; no length or checksum test is applied here.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Codice_IBAN() As String
            Get
                Try 
                    Return CType(Me(Me.tableSoci.Codice_IBANColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'Codice IBAN' nella tabella 'Soci' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSoci.Codice_IBANColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' BIC kept verbatim, with no validation in this class.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Codice_BIC() As String
            Get
                Try 
                    Return CType(Me(Me.tableSoci.Codice_BICColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'Codice BIC' nella tabella 'Soci' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSoci.Codice_BICColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Optional String column; the property name matches the column name quoted in the error
        ''' message.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property CCIAA() As String
            Get
                Try 
                    Return CType(Me(Me.tableSoci.CCIAAColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'CCIAA' nella tabella 'Soci' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSoci.CCIAAColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Registro_IVA maps to the column quoted as 'Registro IVA' in the error message.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Registro_IVA() As String
            Get
                Try 
                    Return CType(Me(Me.tableSoci.Registro_IVAColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'Registro IVA' nella tabella 'Soci' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSoci.Registro_IVAColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Free-text notes, nullable like Annotazioni in Appuntamenti.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Note() As String
            Get
                Try 
                    Return CType(Me(Me.tableSoci.NoteColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'Note' nella tabella 'Soci' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSoci.NoteColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Condizioni_di_pagamento maps to the column quoted as 'Condizioni di pagamento' in the
        ''' error message.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Condizioni_di_pagamento() As String
            Get
                Try 
                    Return CType(Me(Me.tableSoci.Condizioni_di_pagamentoColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'Condizioni di pagamento' nella tabella 'Soci' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSoci.Condizioni_di_pagamentoColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' First-name column, separate from Ragione_sociale; nothing here keeps the two in step.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Nome() As String
            Get
                Try 
                    Return CType(Me(Me.tableSoci.NomeColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'Nome' nella tabella 'Soci' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSoci.NomeColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Surname column, guarded like Nome.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Cognome() As String
            Get
                Try 
                    Return CType(Me(Me.tableSoci.CognomeColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'Cognome' nella tabella 'Soci' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSoci.CognomeColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Foto holds a String, not image bytes, so any image data must be reached through whatever
        ''' that string refers to.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Foto() As String
            Get
                Try 
                    Return CType(Me(Me.tableSoci.FotoColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'Foto' nella tabella 'Soci' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSoci.FotoColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Only Date column of Soci.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Data_di_nascita() As Date
            Get
                Try 
                    ' A member with no birth date stored makes this cast fail on DBNull, and the
                    ' catch below turns that into StrongTypingException.
                    Return CType(Me(Me.tableSoci.Data_di_nascitaColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'Data di nascita' nella tabella 'Soci' è DBNull.", e)
                End Try
            End Get
            Set
                ' Assigning a Date always stores a value; this class offers no null helper to
                ' clear the column again.
                Me(Me.tableSoci.Data_di_nascitaColumn) = value
            End Set
        End Property
        
    End Class
    
End Class
