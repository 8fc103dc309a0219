Option Strict Off
Option Explicit On

Partial Public Class BaseDataSet
    Inherits Global.System.Data.DataSet
    
    Partial Public Class RCTecnicoRow
        Inherits Global.System.Data.DataRow
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Valvola_sicurezza() As String
            Get
                Try 
                    Return CType(Me(Me.tableRCTecnico.Valvola_sicurezzaColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'Valvola sicurezza' nella tabella 'RCTecnico' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableRCTecnico.Valvola_sicurezzaColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Vaso_espansione() As String
            Get
                Try 
                    Return CType(Me(Me.tableRCTecnico.Vaso_espansioneColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'Vaso espansione' nella tabella 'RCTecnico' è DBNul"& _ 
                            "l.", e)
                End Try
            End Get
            Set
                Me(Me.tableRCTecnico.Vaso_espansioneColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Dispositivi_sicurezza() As String
            Get
                Try 
                    Return CType(Me(Me.tableRCTecnico.Dispositivi_sicurezzaColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'Dispositivi sicurezza' nella tabella 'RCTecnico' è DB"& _ 
                            "Null.", e)
                End Try
            End Get
            Set
                Me(Me.tableRCTecnico.Dispositivi_sicurezzaColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Organi_soggetti() As String
            Get
                Try 
                    Return CType(Me(Me.tableRCTecnico.Organi_soggettiColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'Organi soggetti' nella tabella 'RCTecnico' è DBNull."& _ 
                            "", e)
                End Try
            End Get
            Set
                Me(Me.tableRCTecnico.Organi_soggettiColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Circuito_aria() As String
            Get
                Try 
                    Return CType(Me(Me.tableRCTecnico.Circuito_ariaColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'Circuito aria' nella tabella 'RCTecnico' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableRCTecnico.Circuito_ariaColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Guarnizione() As String
            Get
                Try 
                    Return CType(Me(Me.tableRCTecnico.GuarnizioneColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'Guarnizione' nella tabella 'RCTecnico' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableRCTecnico.GuarnizioneColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Controllo_fughe() As String
            Get
                Try 
                    Return CType(Me(Me.tableRCTecnico.Controllo_fugheColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'Controllo fughe' nella tabella 'RCTecnico' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableRCTecnico.Controllo_fugheColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Verifica_visiva() As String
            Get
                Try 
                    Return CType(Me(Me.tableRCTecnico.Verifica_visivaColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'Verifica visiva' nella tabella 'RCTecnico' è DBNull."& _ 
                            "", e)
                End Try
            End Get
            Set
                Me(Me.tableRCTecnico.Verifica_visivaColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Verifica_efficienza() As String
            Get
                Try 
                    Return CType(Me(Me.tableRCTecnico.Verifica_efficienzaColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'Verifica efficienza' nella tabella 'RCTecnico' è DBNu"& _ 
                            "ll.", e)
                End Try
            End Get
            Set
                Me(Me.tableRCTecnico.Verifica_efficienzaColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Temp_fumi() As String
            Get
                Try 
                    Return CType(Me(Me.tableRCTecnico.Temp_fumiColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'Temp fumi' nella tabella 'RCTecnico' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableRCTecnico.Temp_fumiColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Temp_amb() As String
            Get
                Try 
                    Return CType(Me(Me.tableRCTecnico.Temp_ambColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'Temp amb' nella tabella 'RCTecnico' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableRCTecnico.Temp_ambColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property o2() As String
            Get
                Try 
                    Return CType(Me(Me.tableRCTecnico.o2Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'o2' nella tabella 'RCTecnico' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableRCTecnico.o2Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Co2() As String
            Get
                Try 
                    Return CType(Me(Me.tableRCTecnico.Co2Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'Co2' nella tabella 'RCTecnico' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableRCTecnico.Co2Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Bacharach() As String
            Get
                Try 
                    Return CType(Me(Me.tableRCTecnico.BacharachColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'Bacharach' nella tabella 'RCTecnico' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableRCTecnico.BacharachColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property CO() As String
            Get
                Try 
                    Return CType(Me(Me.tableRCTecnico.COColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'CO' nella tabella 'RCTecnico' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableRCTecnico.COColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Rendto_combustione() As String
            Get
                Try 
                    Return CType(Me(Me.tableRCTecnico.Rendto_combustioneColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'Rendto combustione' nella tabella 'RCTecnico' è DBNul"& _ 
                            "l.", e)
                End Try
            End Get
            Set
                Me(Me.tableRCTecnico.Rendto_combustioneColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Tiraggio() As String
            Get
                Try 
                    Return CType(Me(Me.tableRCTecnico.TiraggioColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'Tiraggio' nella tabella 'RCTecnico' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableRCTecnico.TiraggioColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Osservazioni() As String
            Get
                Try 
                    Return CType(Me(Me.tableRCTecnico.OsservazioniColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'Osservazioni' nella tabella 'RCTecnico' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableRCTecnico.OsservazioniColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Raccomandazioni() As String
            Get
                Try 
                    Return CType(Me(Me.tableRCTecnico.RaccomandazioniColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'Raccomandazioni' nella tabella 'RCTecnico' è DBNull."& _ 
                            "", e)
                End Try
            End Get
            Set
                Me(Me.tableRCTecnico.RaccomandazioniColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Puo_funzionare() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableRCTecnico.Puo_funzionareColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'Puo funzionare' nella tabella 'RCTecnico' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableRCTecnico.Puo_funzionareColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Prescrizioni() As String
            Get
                Try 
                    Return CType(Me(Me.tableRCTecnico.PrescrizioniColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'Prescrizioni' nella tabella 'RCTecnico' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableRCTecnico.PrescrizioniColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Nome_cognome() As String
            Get
                Try 
                    Return CType(Me(Me.tableRCTecnico.Nome_cognomeColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'Nome cognome' nella tabella 'RCTecnico' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableRCTecnico.Nome_cognomeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Ragione_sociale() As String
            Get
                Try 
                    Return CType(Me(Me.tableRCTecnico.Ragione_socialeColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'Ragione sociale' nella tabella 'RCTecnico' è DBNull."& _ 
                            "", e)
                End Try
            End Get
            Set
                Me(Me.tableRCTecnico.Ragione_socialeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Indirizzo2() As String
            Get
                Try 
                    Return CType(Me(Me.tableRCTecnico.Indirizzo2Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'Indirizzo2' nella tabella 'RCTecnico' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableRCTecnico.Indirizzo2Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Telefono() As String
            Get
                Try 
                    Return CType(Me(Me.tableRCTecnico.TelefonoColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'Telefono' nella tabella 'RCTecnico' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableRCTecnico.TelefonoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Estremi() As String
            Get
                Try 
                    Return CType(Me(Me.tableRCTecnico.EstremiColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'Estremi' nella tabella 'RCTecnico' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableRCTecnico.EstremiColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Ora_arrivo() As Date
            Get
                Try 
                    Return CType(Me(Me.tableRCTecnico.Ora_arrivoColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'Ora arrivo' nella tabella 'RCTecnico' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableRCTecnico.Ora_arrivoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Ora_partenza() As Date
            Get
                Try 
                    Return CType(Me(Me.tableRCTecnico.Ora_partenzaColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'Ora partenza' nella tabella 'RCTecnico' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableRCTecnico.Ora_partenzaColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Note1() As String
            Get
                Try 
                    Return CType(Me(Me.tableRCTecnico.Note1Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'Note1' nella tabella 'RCTecnico' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableRCTecnico.Note1Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Note2() As String
            Get
                Try 
                    Return CType(Me(Me.tableRCTecnico.Note2Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'Note2' nella tabella 'RCTecnico' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableRCTecnico.Note2Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Note3() As String
            Get
                Try 
                    Return CType(Me(Me.tableRCTecnico.Note3Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'Note3' nella tabella 'RCTecnico' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableRCTecnico.Note3Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property N() As String
            Get
                Try 
                    Return CType(Me(Me.tableRCTecnico.NColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'N' nella tabella 'RCTecnico' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableRCTecnico.NColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Rend_effettuato() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableRCTecnico.Rend_effettuatoColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'Rend effettuato' nella tabella 'RCTecnico' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableRCTecnico.Rend_effettuatoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Rend_noneffettuato() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableRCTecnico.Rend_noneffettuatoColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'Rend noneffettuato' nella tabella 'RCTecnico' è DBNul"& _ 
                            "l.", e)
                End Try
            End Get
            Set
                Me(Me.tableRCTecnico.Rend_noneffettuatoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsComuneNull() As Boolean
            Return Me.IsNull(Me.tableRCTecnico.ComuneColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetComuneNull()
            Me(Me.tableRCTecnico.ComuneColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsViaNull() As Boolean
            Return Me.IsNull(Me.tableRCTecnico.ViaColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetViaNull()
            Me(Me.tableRCTecnico.ViaColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsNcNull() As Boolean
            Return Me.IsNull(Me.tableRCTecnico.NcColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetNcNull()
            Me(Me.tableRCTecnico.NcColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsPianoNull() As Boolean
            Return Me.IsNull(Me.tableRCTecnico.PianoColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetPianoNull()
            Me(Me.tableRCTecnico.PianoColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsInternoNull() As Boolean
            Return Me.IsNull(Me.tableRCTecnico.InternoColumn)
        End Function
        
    End Class
    
End Class
