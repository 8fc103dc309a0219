Partial Public Class BaseDataSet
    Inherits Global.System.Data.DataSet
    
    Partial Public Class RCTecnicoRow
        Inherits Global.System.Data.DataRow
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Anno() As String
            Get
                Try 
                    Return CType(Me(Me.tableRCTecnico.AnnoColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'Anno' nella tabella 'RCTecnico' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableRCTecnico.AnnoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Riscaldamento() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableRCTecnico.RiscaldamentoColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'Riscaldamento' nella tabella 'RCTecnico' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableRCTecnico.RiscaldamentoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Acqua() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableRCTecnico.AcquaColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'Acqua' nella tabella 'RCTecnico' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableRCTecnico.AcquaColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Pot() As String
            Get
                Try 
                    Return CType(Me(Me.tableRCTecnico.PotColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'Pot' nella tabella 'RCTecnico' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableRCTecnico.PotColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property TipoB() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableRCTecnico.TipoBColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'TipoB' nella tabella 'RCTecnico' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableRCTecnico.TipoBColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property TipoC() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableRCTecnico.TipoCColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'TipoC' nella tabella 'RCTecnico' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableRCTecnico.TipoCColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property TNaturale() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableRCTecnico.TNaturaleColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'TNaturale' nella tabella 'RCTecnico' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableRCTecnico.TNaturaleColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property TForzato() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableRCTecnico.TForzatoColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'TForzato' nella tabella 'RCTecnico' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableRCTecnico.TForzatoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Gas() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableRCTecnico.GasColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'Gas' nella tabella 'RCTecnico' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableRCTecnico.GasColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Gpl() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableRCTecnico.GplColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'Gpl' nella tabella 'RCTecnico' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableRCTecnico.GplColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Kerosene() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableRCTecnico.KeroseneColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'Kerosene' nella tabella 'RCTecnico' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableRCTecnico.KeroseneColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Altri() As String
            Get
                Try 
                    Return CType(Me(Me.tableRCTecnico.AltriColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'Altri' nella tabella 'RCTecnico' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableRCTecnico.AltriColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Data_Installazione() As Date
            Get
                Try 
                    Return CType(Me(Me.tableRCTecnico.Data_InstallazioneColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'Data Installazione' nella tabella 'RCTecnico' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableRCTecnico.Data_InstallazioneColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Data_controllo() As Date
            Get
                Try 
                    Return CType(Me(Me.tableRCTecnico.Data_controlloColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'Data controllo' nella tabella 'RCTecnico' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableRCTecnico.Data_controlloColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Locale() As String
            Get
                Try 
                    Return CType(Me(Me.tableRCTecnico.LocaleColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'Locale' nella tabella 'RCTecnico' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableRCTecnico.LocaleColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Dconformita() As String
            Get
                Try 
                    Return CType(Me(Me.tableRCTecnico.DconformitaColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'Dconformita' nella tabella 'RCTecnico' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableRCTecnico.DconformitaColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Libretto_impianto() As String
            Get
                Try 
                    Return CType(Me(Me.tableRCTecnico.Libretto_impiantoColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'Libretto impianto' nella tabella 'RCTecnico' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableRCTecnico.Libretto_impiantoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Libretto_uso() As String
            Get
                Try 
                    Return CType(Me(Me.tableRCTecnico.Libretto_usoColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'Libretto uso' nella tabella 'RCTecnico' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableRCTecnico.Libretto_usoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Idoneita() As String
            Get
                Try 
                    Return CType(Me(Me.tableRCTecnico.IdoneitaColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'Idoneita' nella tabella 'RCTecnico' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableRCTecnico.IdoneitaColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Adeguate() As String
            Get
                Try 
                    Return CType(Me(Me.tableRCTecnico.AdeguateColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'Adeguate' nella tabella 'RCTecnico' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableRCTecnico.AdeguateColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Aperture() As String
            Get
                Try 
                    Return CType(Me(Me.tableRCTecnico.ApertureColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'Aperture' nella tabella 'RCTecnico' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableRCTecnico.ApertureColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Pendenza() As String
            Get
                Try 
                    Return CType(Me(Me.tableRCTecnico.PendenzaColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'Pendenza' nella tabella 'RCTecnico' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableRCTecnico.PendenzaColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Sezioni() As String
            Get
                Try 
                    Return CType(Me(Me.tableRCTecnico.SezioniColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'Sezioni' nella tabella 'RCTecnico' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableRCTecnico.SezioniColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Curve() As String
            Get
                Try 
                    Return CType(Me(Me.tableRCTecnico.CurveColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'Curve' nella tabella 'RCTecnico' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableRCTecnico.CurveColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Lunghezza() As String
            Get
                Try 
                    Return CType(Me(Me.tableRCTecnico.LunghezzaColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'Lunghezza' nella tabella 'RCTecnico' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableRCTecnico.LunghezzaColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Buono_stato() As String
            Get
                Try 
                    Return CType(Me(Me.tableRCTecnico.Buono_statoColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'Buono stato' nella tabella 'RCTecnico' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableRCTecnico.Buono_statoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Scarico_camino() As String
            Get
                Try 
                    Return CType(Me(Me.tableRCTecnico.Scarico_caminoColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'Scarico camino' nella tabella 'RCTecnico' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableRCTecnico.Scarico_caminoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Scarico_canna() As String
            Get
                Try 
                    Return CType(Me(Me.tableRCTecnico.Scarico_cannaColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'Scarico canna' nella tabella 'RCTecnico' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableRCTecnico.Scarico_cannaColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Scarico_parete() As String
            Get
                Try 
                    Return CType(Me(Me.tableRCTecnico.Scarico_pareteColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'Scarico parete' nella tabella 'RCTecnico' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableRCTecnico.Scarico_pareteColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Riflussi() As String
            Get
                Try 
                    Return CType(Me(Me.tableRCTecnico.RiflussiColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'Riflussi' nella tabella 'RCTecnico' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableRCTecnico.RiflussiColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Perdite() As String
            Get
                Try 
                    Return CType(Me(Me.tableRCTecnico.PerditeColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'Perdite' nella tabella 'RCTecnico' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableRCTecnico.PerditeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Ugelli() As String
            Get
                Try 
                    Return CType(Me(Me.tableRCTecnico.UgelliColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'Ugelli' nella tabella 'RCTecnico' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableRCTecnico.UgelliColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Dispositivo_rompitiraggio() As String
            Get
                Try 
                    Return CType(Me(Me.tableRCTecnico.Dispositivo_rompitiraggioColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'Dispositivo rompitiraggio' nella tabella 'RCTecnico' è DBNu"& _ 
                            "ll.", e)
                End Try
            End Get
            Set
                Me(Me.tableRCTecnico.Dispositivo_rompitiraggioColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Scambiatore() As String
            Get
                Try 
                    Return CType(Me(Me.tableRCTecnico.ScambiatoreColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'Scambiatore' nella tabella 'RCTecnico' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableRCTecnico.ScambiatoreColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Accensione() As String
            Get
                Try 
                    Return CType(Me(Me.tableRCTecnico.AccensioneColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'Accensione' nella tabella 'RCTecnico' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableRCTecnico.AccensioneColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Dispositivi_comando() As String
            Get
                Try 
                    Return CType(Me(Me.tableRCTecnico.Dispositivi_comandoColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'Dispositivi comando' nella tabella 'RCTecnico' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableRCTecnico.Dispositivi_comandoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Assenza_perdite() As String
            Get
                Try 
                    Return CType(Me(Me.tableRCTecnico.Assenza_perditeColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'Assenza perdite' nella tabella 'RCTecnico' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableRCTecnico.Assenza_perditeColumn) = value
            End Set
        End Property
        
    End Class
    
End Class
