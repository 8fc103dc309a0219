Option Strict Off
Option Explicit On

Partial Public Class BaseDataSet
    Inherits Global.System.Data.DataSet
    
    Partial Public Class DConformitaRow
        Inherits Global.System.Data.DataRow
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Commissionato_da() As String
            Get
                Try 
                    Return CType(Me(Me.tableDConformita.Commissionato_daColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'Commissionato da' nella tabella 'DConformita' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDConformita.Commissionato_daColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property IComune() As String
            Get
                Try 
                    Return CType(Me(Me.tableDConformita.IComuneColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'IComune' nella tabella 'DConformita' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDConformita.IComuneColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property IProvincia() As String
            Get
                Try 
                    Return CType(Me(Me.tableDConformita.IProvinciaColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'IProvincia' nella tabella 'DConformita' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDConformita.IProvinciaColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property IVia() As String
            Get
                Try 
                    Return CType(Me(Me.tableDConformita.IViaColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'IVia' nella tabella 'DConformita' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDConformita.IViaColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property _IN() As String
            Get
                Try 
                    Return CType(Me(Me.tableDConformita.INColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'IN' nella tabella 'DConformita' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDConformita.INColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property IScala() As String
            Get
                Try 
                    Return CType(Me(Me.tableDConformita.IScalaColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'IScala' nella tabella 'DConformita' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDConformita.IScalaColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property IPiano() As String
            Get
                Try 
                    Return CType(Me(Me.tableDConformita.IPianoColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'IPiano' nella tabella 'DConformita' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDConformita.IPianoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property IInterno() As String
            Get
                Try 
                    Return CType(Me(Me.tableDConformita.IInternoColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'IInterno' nella tabella 'DConformita' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDConformita.IInternoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property IProprieta() As String
            Get
                Try 
                    Return CType(Me(Me.tableDConformita.IProprietaColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'IProprieta' nella tabella 'DConformita' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDConformita.IProprietaColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Adibito() As String
            Get
                Try 
                    Return CType(Me(Me.tableDConformita.AdibitoColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'Adibito' nella tabella 'DConformita' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDConformita.AdibitoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Progetto() As String
            Get
                Try 
                    Return CType(Me(Me.tableDConformita.ProgettoColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'Progetto' nella tabella 'DConformita' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDConformita.ProgettoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Norma() As String
            Get
                Try 
                    Return CType(Me(Me.tableDConformita.NormaColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'Norma' nella tabella 'DConformita' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDConformita.NormaColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Allegati_facoltativi() As String
            Get
                Try 
                    Return CType(Me(Me.tableDConformita.Allegati_facoltativiColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'Allegati facoltativi' nella tabella 'DConformita' è DBNu"& _ 
                            "ll.", e)
                End Try
            End Get
            Set
                Me(Me.tableDConformita.Allegati_facoltativiColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Data() As Date
            Get
                Try 
                    Return CType(Me(Me.tableDConformita.DataColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'Data' nella tabella 'DConformita' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDConformita.DataColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Settore() As String
            Get
                Try 
                    Return CType(Me(Me.tableDConformita.SettoreColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'Settore' nella tabella 'DConformita' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDConformita.SettoreColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NCCIAA() As String
            Get
                Try 
                    Return CType(Me(Me.tableDConformita.NCCIAAColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'NCCIAA' nella tabella 'DConformita' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDConformita.NCCIAAColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Allegati_obbligatori() As String
            Get
                Try 
                    Return CType(Me(Me.tableDConformita.Allegati_obbligatoriColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'Allegati obbligatori' nella tabella 'DConformita' è DBNu"& _ 
                            "ll.", e)
                End Try
            End Get
            Set
                Me(Me.tableDConformita.Allegati_obbligatoriColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property All1() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableDConformita.All1Column),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'All1' nella tabella 'DConformita' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDConformita.All1Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property All2() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableDConformita.All2Column),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'All2' nella tabella 'DConformita' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDConformita.All2Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property All3() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableDConformita.All3Column),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'All3' nella tabella 'DConformita' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDConformita.All3Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property All4() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableDConformita.All4Column),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'All4' nella tabella 'DConformita' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDConformita.All4Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property All5() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableDConformita.All5Column),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'All5' nella tabella 'DConformita' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDConformita.All5Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property All6() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableDConformita.All6Column),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'All6' nella tabella 'DConformita' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDConformita.All6Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property InstallatoComponenti() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableDConformita.InstallatoComponentiColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'InstallatoComponenti' nella tabella 'DConformita' è DBNu"& _ 
                            "ll.", e)
                End Try
            End Get
            Set
                Me(Me.tableDConformita.InstallatoComponentiColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property ControllatoImpianto() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableDConformita.ControllatoImpiantoColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'ControllatoImpianto' nella tabella 'DConformita' è DBNu"& _ 
                            "ll.", e)
                End Try
            End Get
            Set
                Me(Me.tableDConformita.ControllatoImpiantoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NImpianto() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableDConformita.NImpiantoColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'NImpianto' nella tabella 'DConformita' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDConformita.NImpiantoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Trasformazione() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableDConformita.TrasformazioneColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'Trasformazione' nella tabella 'DConformita' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDConformita.TrasformazioneColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Ampliamento() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableDConformita.AmpliamentoColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'Ampliamento' nella tabella 'DConformita' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDConformita.AmpliamentoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Manutenzione() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableDConformita.ManutenzioneColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'Manutenzione' nella tabella 'DConformita' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDConformita.ManutenzioneColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property CheckProgetto() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableDConformita.CheckProgettoColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'CheckProgetto' nella tabella 'DConformita' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDConformita.CheckProgettoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property CheckNTecnica() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableDConformita.CheckNTecnicaColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'CheckNTecnica' nella tabella 'DConformita' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDConformita.CheckNTecnicaColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Altro() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableDConformita.AltroColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'Altro' nella tabella 'DConformita' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDConformita.AltroColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Industriale() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableDConformita.IndustrialeColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'Industriale' nella tabella 'DConformita' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDConformita.IndustrialeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Civile() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableDConformita.CivileColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'Civile' nella tabella 'DConformita' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDConformita.CivileColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Commercio() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableDConformita.CommercioColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'Commercio' nella tabella 'DConformita' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDConformita.CommercioColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property AltriUsi() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableDConformita.AltriUsiColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'AltriUsi' nella tabella 'DConformita' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDConformita.AltriUsiColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Registro() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableDConformita.RegistroColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'Registro' nella tabella 'DConformita' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDConformita.RegistroColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Albo() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableDConformita.AlboColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'Albo' nella tabella 'DConformita' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDConformita.AlboColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsSottoscrittoNull() As Boolean
            Return Me.IsNull(Me.tableDConformita.SottoscrittoColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetSottoscrittoNull()
            Me(Me.tableDConformita.SottoscrittoColumn) = Global.System.Convert.DBNull
        End Sub
        
    End Class
    
End Class
